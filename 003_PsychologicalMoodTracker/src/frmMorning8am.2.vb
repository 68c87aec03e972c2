Imports ChartDirector
Public Class frmMorning8am
    Private Sub frmMorning8am_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sqlstringMorning8am As String = "Select fldMorning8am From tblComparison"
        ' Scores and dates come from two separate queries with no ordering. The i-th score is
        ' drawn above the i-th date only by position, so both queries must return the same rows in
        ' the same order.
        Dim sqlstringDate As String = "Select fldDate From tblComparison"
        'retrieve data from tblComparison
        Dim dbconMorning8am As IDbConnection = New OleDb.OleDbConnection _
                                         ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PsychologicalStateTracker.mdb;")
        dbconMorning8am.Open()
        Dim dbcmdMorning8am As IDbCommand = dbconMorning8am.CreateCommand
        dbcmdMorning8am.CommandText = sqlstringMorning8am
        'create second command to retrieve dates
        Dim dbcmdMorning8am2 As IDbCommand = dbconMorning8am.CreateCommand
        dbcmdMorning8am2.CommandText = sqlstringDate
        Dim morning8amTable As DBTable = New DBTable(dbcmdMorning8am.ExecuteReader())
        Dim Morning8amDate As DBTable = New DBTable(dbcmdMorning8am2.ExecuteReader())
        dbconMorning8am.Close()

        'retrieve values and save into array
        Dim Morning8amScore() As Double = morning8amTable.getCol(0)
        Dim dateLbls() As Double = Morning8amDate.getCol(0)

        'Create line graph for a chart
        Dim c As XYChart = New XYChart(1160, 625, &HEEEEEE, &H0, 1)

        ' The chart is 1160 by 625, the same size as WinChartViewer1 in the designer. The plot
        ' area spans x 60 to 1060 and y 60 to 560.
        c.setRoundedFrame()

        'Add border to plot area
        c.setPlotArea(60, 60, 1000, 500, &HFFFFFF, -1, &HCCCCCC, &HCCCCCCC)

        'Add a title
        c.addTitle("Comparison - Morning (8am) ", "Times New Roman Bold Italic", 15).setBackground _
            (&HCCCCFF, 0, Chart.glassEffect())

        'Add the legend at the left pf the chart
        c.addLegend(70, 32, False, "Arial Bold", 9).setBackground(Chart.Transparent)

        ' Add line layer with defined data sets
        Dim lineLayer As Layer = c.addLineLayer(1)

        ' Add the data sets to the line layer
        lineLayer.addDataSet(Morning8amScore, &HFF0000, "Score")

        ' Use soft lighting effect
        lineLayer.setBorderColor(Chart.Transparent, Chart.softLighting(4))

        'Set labels
        Dim xLabels() As Double = dateLbls
        c.xAxis().setLabels(xLabels)
        ' Labels are placed one per row by index, and the half-step offset puts the ticks between
        ' the labels.
        c.xAxis().setTickOffset(0.5)

        'Set axis label
        c.xAxis().setTitle("Period")
        c.yAxis().setTitle("Score (max 12)")
        'Set line width
        c.xAxis().setWidth(2)
        c.yAxis().setWidth(2)

        WinChartViewer1.Image = c.makeImage()
        WinChartViewer1.ImageMap = c.getHTMLImageMap("", "", _
                                                     "title='Comparison - Morning (8am)'")
    End Sub
End Class
