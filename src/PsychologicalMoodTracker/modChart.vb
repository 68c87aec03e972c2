' Declares the contract for chart sources: a name, a chart count, and drawing a chosen chart into
' a WinChartViewer.
Imports ChartDirector

'
' The interface for demo module
'
Module modChart
 Public Interface DemoModule
    Function getName() As String
    Function getNoOfCharts() As Integer
    Sub createChart(ByVal viewer As WinChartViewer, ByVal chartNo As String)
 End Interface

End Module
