Imports ChartDirector
Imports System.Data.OleDb.OleDbConnection
Imports System.Data.OleDb

Public Class frmAfternoon6pm

    Private Sub frmAfternoon6pm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Connection to the database
        Dim SelectComparison As String = "Select fldAfternoon6pm From tblComparison"
        ' Scores and periods come from two separate queries with no ORDER BY, so each score is
        ' matched to its label only by row position in both results.
        Dim SelectDate As String = "Select fldDate From tblComparison"

        Dim connection As IDbConnection
        ' |DataDirectory| is resolved at run time to the application's data folder.
        connection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PsychologicalStateTracker.mdb;")

        connection.Open()

        'read the values from the database
        Dim commandScores As IDbCommand = connection.CreateCommand()
        commandScores.CommandText = SelectComparison
        Dim commandDateTime As IDbCommand = connection.CreateCommand()
        commandDateTime.CommandText = SelectDate

        ' Both tables are filled here, before the connection is closed below.
        Dim TabScores As New DBTable(commandScores.ExecuteReader())
        Dim TabDateTime As New DBTable(commandDateTime.ExecuteReader())
        connection.Close()

        Dim dataScores() As Double = TabScores.getCol(0)
        Dim dataDateTime() As Double = TabDateTime.getCol(0)

        Dim c As XYChart = New XYChart(1160, 625, &HEEEEEE, 0, 1)
        c.setRoundedFrame()
        c.setPlotArea(60, 60, 1000, 500, &HFFFFFF, -1, &HCCCCCC, &HCCCCCCC)
        c.addTitle("Comparison - Afternoon (6pm) ", "Times New Roman Bold Italic", 15).setBackground(&HCCCCFF, 0, Chart.glassEffect())

        'legend
        c.addLegend(70, 32, False, "Arial Bold", 9).setBackground(Chart.Transparent)

        ' Add a line layer to the chart
        Dim layer As LineLayer = c.addLineLayer(1)
        layer.addDataSet(dataScores, &HFF0000, "Score")
        layer.setBorderColor(Chart.Transparent, Chart.softLighting(4))

        'Set the labels on the x axis.

        Dim labels() As Double = dataDateTime
        ' One label per period, in the same row order as the scores.
        c.xAxis().setLabels(labels)
        ' A half-unit offset puts the ticks between adjacent periods.
        c.xAxis.setTickOffset(0.5)

        'x axis title
        c.xAxis.setTitle("Period")

        'y axis title
        c.yAxis.setTitle("Score (max 12)")

        'Adjusts the bordering line on the graph
        c.xAxis.setWidth(2)
        c.yAxis.setWidth(2)

        ' Output the chart
        WinChartViewer1.Image = c.makeImage()
        WinChartViewer1.ImageMap = c.getHTMLImageMap("", "", "title='Comparison - Afternoon (6pm)'")

    End Sub
End Class
