Imports System.Data.OleDb
''' <summary>
''' Shows the 6pm scores as a line chart, drawn at 1160 by 625 pixels to match the viewer size set
''' in the designer.
''' </summary>
Public Class frmAfternoon6pm
    ''' <summary>
    ''' The chart is built only here, so scores recorded while the form is open appear only after it
    ''' is reopened.
    ''' </summary>
    Private Sub frmAfternoon6pm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Establishes connection to Access Table
        'SQL Statement to select the relevant data from database tables
        Dim sqlAfternoon6pm As String = "Select fldAfternoon6pm From tblComparison"
        Dim sqlDate As String = "Select fldDate From tblComparison"

        'Read data from database
        Dim dbconMoodTracker As IDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PsychologicalStateTracker.mdb;")
        Dim dbcomMoodTracker As IDbCommand

        'Open a database connection
        dbconMoodTracker.Open()

        'Create a command and set its SQL statement
        dbcomMoodTracker = dbconMoodTracker.CreateCommand()
        dbcomMoodTracker.CommandText = sqlAfternoon6pm
        'Create a command and set its SQL statement
        Dim dbcomDate As IDbCommand
        dbcomDate = dbconMoodTracker.CreateCommand()
        dbcomDate.CommandText = sqlDate

        'Create a DBTable object from the DataReader
        Dim rstAfternoon6pm As New ChartDirector.DBTable(dbcomMoodTracker.ExecuteReader())
        ' Scores and dates come from separate queries and are paired by row position, so both must
        ' return the rows of tblComparison in the same order.
        Dim rstDate As New ChartDirector.DBTable(dbcomDate.ExecuteReader())

        ' Both DBTables are built before this close, and moving their creation below it would
        ' leave no open connection to read from.
        dbconMoodTracker.Close()

        'The data for the line chart
        Dim afternoon6pm() As Double = rstAfternoon6pm.getCol(0)
        Dim dblDate() As Double = rstDate.getCol(0)

        '************************* Plot chart *************************
        'Create a xychart object 1160 pixels wide by 625 pixels high
        Dim MyXYChart As New ChartDirector.XYChart(1160, 625, &HEEEEEE, &H0, 1)

        'Set the plotarea at (60, 60) with width 1000 pixels and height 500 pixels. Use white
        'as the background. Enable both horizontal and vertical grids by setting their colors to
        'light grey (0xcccccc).
        MyXYChart.setRoundedFrame()
        MyXYChart.setPlotArea(60, 60, 1000, 500, &HFFFFFF, -1, &HCCCCCC, &HCCCCCCC)

        'Add a title to the chart using 15 points Times New Roman Bold Italic font, with
        'a light blue (ccccff) background, black (000000) border, and a glass like raised effect.
        MyXYChart.addTitle("Comparison - Afternoon (6pm) ", "Times New Roman Bold Italic", 15 _
            ).setBackground(&HCCCCFF, &H0, ChartDirector.Chart.glassEffect())

        'Add a legend box at (70, 32) using vertical layout. Use 9 pts Arial Bold as font.
        'Set the background color to Transparent.
        'Add a line chart layer to the chart, set the border of the line to Transparent and
        'use a soft lighting effect.
        MyXYChart.addLegend(70, 32, False, "Arial Bold", 9).setBackground(ChartDirector.Chart.Transparent)

        Dim lineLayer As ChartDirector.LineLayer = MyXYChart.addLineLayer(1)
        ' "Score" is the name shown in the legend box added above.
        lineLayer.addDataSet(afternoon6pm, &HFF0000, "Score")
        lineLayer.setBorderColor(ChartDirector.Chart.Transparent, ChartDirector.Chart.softLighting(4))

        ' Each date value labels the data point at the same position.
        MyXYChart.xAxis().setLabels(dblDate)

        'Offset the ticks by half a unit
        MyXYChart.xAxis().setTickOffset(0.5)

        'Add a title to the x axis
        MyXYChart.xAxis().setTitle("Period")


        'Add title to y-axis
        MyXYChart.yAxis().setTitle("Score (max 12)")

        'Set the axes line width to 2 pixels
        MyXYChart.xAxis().setWidth(2)
        MyXYChart.yAxis().setWidth(2)

        'Display the image
        WinChartViewer1.Image = MyXYChart.makeImage()
        WinChartViewer1.ImageMap = MyXYChart.getHTMLImageMap("", "", "title='Comparison - Afternoon (6pm)'")



    End Sub
End Class
