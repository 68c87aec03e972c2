Imports System.Data.OleDb 'need these to connect to access database
Imports ChartDirector 'to be able to use ChartDirector

''' <summary>
''' Charts fldLunch2pm from tblComparison against fldDate, one point per row.
''' </summary>
Public Class frmLunch2pm

	Private Sub frmLunch2pm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'create an instance of an XY Chart
		Dim c As XYChart

		'create arrays to hold the data
		Dim arrScores() As Double
		Dim arrDates() As Double

		'variable holding the sql statement to be used to get data from database
		Dim sqlScores As String = "Select fldLunch2pm From tblComparison"
		' Neither query filters or sorts, so scores and dates pair up only because both read the
		' same rows in the same order.
		Dim sqlDates As String = "Select fldDate From tblComparison"

		'---OPEN DATABASE & GET DATA---
		'declare & set up the connection
		Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\PsychologicalStateTracker.mdb;")
		'open the connection to the database
		conn.Open()
		'declare & create & execute command object
		'---GET DATA FROM DATABASE FOR SCORES---
		Dim cmdScores As System.Data.IDbCommand = conn.CreateCommand()
		cmdScores.CommandText = sqlScores
		'---GET DATA FROM DATABASE FOR DATES---
		Dim cmdDates As System.Data.IDbCommand = conn.CreateCommand()
		' Both readers need the open connection, so they must be loaded into DBTable before
		' conn.Close() below.
		cmdDates.CommandText = sqlDates

		'assign retrieved values to the array from the command execution
		'---DATA FROM DATABASE FOR SCORES---
		Dim DBScoresTable As New ChartDirector.DBTable(cmdScores.ExecuteReader())
		'---DATA FROM DATABASE FOR DATES---
		Dim DBDatesTable As New ChartDirector.DBTable(cmdDates.ExecuteReader())

		'close connection
		conn.Close()

		'extract data from DBTable into two arrays
		arrScores = DBScoresTable.getCol(0)
		' Column 0 is the only column each query selects.
		arrDates = DBDatesTable.getCol(0)

		'create the chart object of width 1160 and height 625 
		c = New XYChart(1160, 625, &HEEEEEE, 0, 1)

		'add rounded frame around the plot area
		c.setRoundedFrame()

		'set the plot area at (60, 60) with width 1000 and height 500. Set the background
		'color of the plot area to white (&hffffff). Set the edge and the horizontal
		'grid lines to grey
		c.setPlotArea(60, 60, 1000, 500, &HFFFFFF, -1, &HCCCCCC, &HCCCCCCC)

		'add a title to the chart using 15 point Times Bold Italic font
		c.addTitle("Comparison - Lunch (2pm) ", "Times New Roman Bold Italic", 15).setBackground(&HCCCCFF, 0, Chart.glassEffect())

		'add a legend box at (70, 32) (top of the plot area) using horizontal layout.
		c.addLegend(70, 32, False, "Arial Bold", 9).setBackground(Chart.Transparent)

		'add a line layer to the chart
		Dim layer As Layer = c.addLineLayer(1)

		'add a data set to the layer with scores from the relevant array.
		layer.addDataSet(arrScores, &HFF0000, "Score")

		'use 4 pixel wide soft lighting effect
		layer.setBorderColor(Chart.Transparent, Chart.softLighting(4))

		'use the data table to provide the x-axis labels. the x-axis labels will be at the
		'middle of each horizontal grid line.
		' Labels attach to points by index, so arrDates must match arrScores in length and order.
		c.xAxis().setLabels(arrDates)
		' Ticks sit half a step off the labels: with dates at positions 0, 1, 2 the ticks fall at
		' 0.5, 1.5, 2.5.
		c.xAxis().setTickOffset(0.5)

		'add an x-axis title "Period"
		c.xAxis().setTitle("Period")

		'add a y-axis title "Score (max 12)"
		c.yAxis().setTitle("Score (max 12)")

		'set the width of the x-axis to 2 pixels wide
		c.xAxis().setWidth(2)
		'set the width of the y-axis to 2 pixels wide
		c.yAxis().setWidth(2)

		'output the chart to the chartviewer
		WinChartViewer1.Image = c.makeImage()

		'output the chart as an HTML image map
		WinChartViewer1.ImageMap = c.getHTMLImageMap("", "", "title='Comparison - Lunch (2pm)'")
	End Sub
End Class
