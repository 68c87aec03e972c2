Imports ChartDirector
Public Class frmMorning11am
    Private Sub frmMorning11am_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sqlstringMorning11am As String = "Select fldMorning11am From tblComparison"
        ' Scores and dates come from two separate queries with no ordering. The i-th score is
        ' drawn above the i-th date only by position, so both queries must return the same rows in
        ' the same order.
        Dim sqlstringDate As String = "Select fldDate From tblComparison"
        'retrieve data from tblComparison
        Dim dbconMorning11am As IDbConnection = New OleDb.OleDbConnection _
                                         ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PsychologicalStateTracker.mdb;")
        dbconMorning11am.Open()
        Dim dbcmdMorning11am As IDbCommand = dbconMorning11am.CreateCommand
        dbcmdMorning11am.CommandText = sqlstringMorning11am
        'create second command to retrieve dates
        Dim dbcmdMorning11am2 As IDbCommand = dbconMorning11am.CreateCommand
        dbcmdMorning11am2.CommandText = sqlstringDate
        Dim morning11amTable As DBTable = New DBTable(dbcmdMorning11am.ExecuteReader())
        Dim Morning11amDate As DBTable = New DBTable(dbcmdMorning11am2.ExecuteReader())
        dbconMorning11am.Close()

        'retrieve values and save into array
        Dim Morning11amScore() As Double = morning11amTable.getCol(0)
        Dim dateLbls() As Double = Morning11amDate.getCol(0)

        'Create line graph for a chart
        Dim c As XYChart = New XYChart(1160, 625, &HEEEEEE, &H0, 1)

        ' The chart is 1160 by 625, the same size as WinChartViewer1 in the designer. The plot
        ' area spans x 60 to 1060 and y 60 to 560.
        c.setRoundedFrame()

        'Add border to plot area
        c.setPlotArea(60, 60, 1000, 500, &HFFFFFF, -1, &HCCCCCC, &HCCCCCCC)

        'Add a title
        c.addTitle("Comparison - Morning (11am) ", "Times New Roman Bold Italic", 15).setBackground _
            (&HCCCCFF, 0, Chart.glassEffect())

        'Add the legend at the left pf the chart
        c.addLegend(70, 32, False, "Arial Bold", 9).setBackground(Chart.Transparent)

        ' Add line layer with defined data sets
        Dim lineLayer As Layer = c.addLineLayer(1)

        ' Add the data sets to the line layer
        lineLayer.addDataSet(Morning11amScore, &HFF0000, "Score")

        ' Use soft lighting effect
        lineLayer.setBorderColor(Chart.Transparent, Chart.softLighting(4))

        'Set labels
        Dim xLabels() As Double = dateLbls
        c.xAxis().setLabels(xLabels)
        ' Labels are placed one per row by index, and the half-step offset puts the ticks between
        ' each pair of them.
        c.xAxis().setTickOffset(0.5)

        'Set axis label
        c.xAxis().setTitle("Period")
        c.yAxis().setTitle("Score (max 12)")
        'Set line width
        c.xAxis().setWidth(2)
        c.yAxis().setWidth(2)

        WinChartViewer1.Image = c.makeImage()
        WinChartViewer1.ImageMap = c.getHTMLImageMap("", "", _
                                                     "title='Comparison - Morning (11am)'")
    End Sub
End Class
