' Plain stand-in for ChartDirector, a commercial chart renderer that NuGet does not serve. It holds
' only the members the chart forms call and draws a plain line chart of what was set: background,
' title, legend, plot area, each data set as a line in its colour scaled to the plot area, the x
' labels and the axis titles. Effects (glass, soft lighting, rounded frame) are ignored.
' A colour is &HTTRRGGBB, where TT is its transparency (&HFF is fully transparent).
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.ChartDirector

    Public Class Chart
        Public Const Transparent As Integer = &HFF000000

        Public Shared Function glassEffect() As Integer
            Return 0
        End Function

        Public Shared Function softLighting(ByVal width As Integer) As Integer
            Return 0
        End Function

        Friend Shared Function ToColor(ByVal color As Integer) As Color
            Return System.Drawing.Color.FromArgb(255 - ((color >> 24) And &HFF), (color >> 16) And &HFF, (color >> 8) And &HFF, color And &HFF)
        End Function

        Friend Shared Function ToFont(ByVal name As String, ByVal size As Double) As Font
            Dim style As FontStyle = If(name.Contains("Bold"), FontStyle.Bold, FontStyle.Regular) Or If(name.Contains("Italic"), FontStyle.Italic, FontStyle.Regular)
            Return New Font(name.Replace(" Bold", "").Replace(" Italic", ""), CSng(size), style)
        End Function
    End Class

    ''' <summary>The rows of a data reader, read in full when the table is made.</summary>
    Public Class DBTable
        Private ReadOnly rows As New List(Of Object())

        Public Sub New(ByVal reader As IDataReader)
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                rows.Add(values)
            End While
            reader.Close()
        End Sub

        ''' <summary>Numbers and numeric text as numbers; anything else as NaN, which drawing skips.</summary>
        Public Function getCol(ByVal i As Integer) As Double()
            Return rows.Select(Function(row) If(IsNumeric(row(i)), CDbl(row(i)), Double.NaN)).ToArray()
        End Function
    End Class

    ''' <summary>A title or legend: its text, font and background.</summary>
    Public Class ChartText
        Friend Text As String
        Friend Font As Font
        Friend Location As Point
        Friend BackColor As Integer = Chart.Transparent
        Friend EdgeColor As Integer = Chart.Transparent

        Public Sub setBackground(ByVal color As Integer, Optional ByVal edgeColor As Integer = Chart.Transparent, Optional ByVal effect As Integer = 0)
            BackColor = color
            Me.EdgeColor = edgeColor
        End Sub

        Friend Sub Draw(ByVal g As Graphics, ByVal area As Rectangle)
            g.FillRectangle(New SolidBrush(Chart.ToColor(BackColor)), area)
            g.DrawRectangle(New Pen(Chart.ToColor(EdgeColor)), area)
            g.DrawString(Text, Font, Brushes.Black, area, New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
        End Sub
    End Class

    Public Class Layer
        Friend ReadOnly LineWidth As Integer
        Friend ReadOnly DataSets As New List(Of Tuple(Of Double(), Integer, String))

        Friend Sub New(ByVal lineWidth As Integer)
            Me.LineWidth = lineWidth
        End Sub

        Public Sub addDataSet(ByVal data As Double(), ByVal color As Integer, ByVal name As String)
            DataSets.Add(Tuple.Create(data, color, name))
        End Sub

        ''' <summary>Lines are drawn with no border, so only effects could use it; they are ignored.</summary>
        Public Sub setBorderColor(ByVal color As Integer, ByVal effect As Integer)
        End Sub
    End Class

    Public Class LineLayer
        Inherits Layer

        Friend Sub New(ByVal lineWidth As Integer)
            MyBase.New(lineWidth)
        End Sub
    End Class

    Public Class Axis
        Friend Labels As Double() = {}
        Friend TickOffset As Double
        Friend Title As String = ""
        Friend Width As Integer = 1

        Public Sub setLabels(ByVal labels As Double())
            Me.Labels = labels
        End Sub

        Public Sub setTickOffset(ByVal offset As Double)
            TickOffset = offset
        End Sub

        Public Sub setTitle(ByVal text As String)
            Title = text
        End Sub

        Public Sub setWidth(ByVal width As Integer)
            Me.Width = width
        End Sub
    End Class

    Public Class XYChart
        Private ReadOnly size As Size
        Private ReadOnly bgColor, edgeColor As Integer
        Private plotArea As Rectangle
        Private plotBgColor, plotEdgeColor, gridColor As Integer
        Private title, legend As ChartText
        Private ReadOnly layers As New List(Of Layer)
        Private ReadOnly x As New Axis(), y As New Axis()
        Private ReadOnly labelFont As New Font("Arial", 8)

        ''' <summary>
        ''' The raisedEffect argument is ignored, so the frame is a plain one-pixel rectangle,
        ''' whereas ChartDirector gives the chart border a raised 3D look.
        ''' </summary>
        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal bgColor As Integer, ByVal edgeColor As Integer, ByVal raisedEffect As Integer)
            size = New Size(width, height)
            Me.bgColor = bgColor
            Me.edgeColor = edgeColor
        End Sub

        Public Sub setRoundedFrame()
        End Sub

        ''' <summary>
        ''' The altBgColor argument is ignored, whereas ChartDirector uses it to colour alternate
        ''' bands of the plot area; the forms pass -1, which there means no alternate colour.
        ''' </summary>
        Public Sub setPlotArea(ByVal left As Integer, ByVal top As Integer, ByVal width As Integer, ByVal height As Integer, ByVal bgColor As Integer, ByVal altBgColor As Integer, ByVal edgeColor As Integer, ByVal hGridColor As Integer)
            plotArea = New Rectangle(left, top, width, height)
            plotBgColor = bgColor
            plotEdgeColor = edgeColor
            gridColor = hGridColor
        End Sub

        Public Function addTitle(ByVal text As String, ByVal font As String, ByVal fontSize As Double) As ChartText
            title = New ChartText() With {.Text = text, .Font = Chart.ToFont(font, fontSize)}
            Return title
        End Function

        ''' <summary>
        ''' The vertical argument is ignored and entries always stack downward, whereas
        ''' ChartDirector lays them out side by side when it is False, as every chart form passes.
        ''' </summary>
        Public Function addLegend(ByVal left As Integer, ByVal top As Integer, ByVal vertical As Boolean, ByVal font As String, ByVal fontSize As Double) As ChartText
            legend = New ChartText() With {.Location = New Point(left, top), .Font = Chart.ToFont(font, fontSize)}
            Return legend
        End Function

        Public Function addLineLayer(ByVal lineWidth As Integer) As LineLayer
            Dim layer As New LineLayer(lineWidth)
            layers.Add(layer)
            Return layer
        End Function

        Public Function xAxis() As Axis
            Return x
        End Function

        Public Function yAxis() As Axis
            Return y
        End Function

        ''' <summary>Where each point of each data set falls in the plot area; NaN values have none.</summary>
        Private Function PointsOf(ByVal data As Double()) As PointF?()
            ' The y range runs from the smallest to the largest value of all data sets, with no
            ' labels on the y axis, whereas ChartDirector rounds the axis to tidy limits and
            ' labels its ticks.
            Dim values = layers.SelectMany(Function(l) l.DataSets).SelectMany(Function(d) d.Item1).Where(Function(v) Not Double.IsNaN(v))
            Dim low As Double = If(values.Any(), values.Min(), 0), high As Double = If(values.Any(), values.Max(), 1)
            If high = low Then high = low + 1
            Dim stepWidth As Double = plotArea.Width / Math.Max(1, data.Length)
            Return data.Select(Function(v, i) If(Double.IsNaN(v), CType(Nothing, PointF?), New PointF(CSng(plotArea.Left + (i + 0.5) * stepWidth), CSng(plotArea.Bottom - (v - low) / (high - low) * plotArea.Height)))).ToArray()
        End Function

        Public Function makeImage() As Image
            Dim image As New Bitmap(size.Width, size.Height)
            Using g As Graphics = Graphics.FromImage(image)
                g.Clear(Chart.ToColor(bgColor))
                g.DrawRectangle(New Pen(Chart.ToColor(edgeColor)), 0, 0, size.Width - 1, size.Height - 1)
                If title IsNot Nothing Then title.Draw(g, New Rectangle(0, 0, size.Width, title.Font.Height + 8))
                g.FillRectangle(New SolidBrush(Chart.ToColor(plotBgColor)), plotArea)
                ' The grid always has four lines splitting the plot area into fifths, whatever the
                ' data, whereas ChartDirector draws grid lines at the y axis ticks.
                For i As Integer = 1 To 4
                    Dim gridY As Integer = plotArea.Top + i * plotArea.Height \ 5
                    g.DrawLine(New Pen(Chart.ToColor(gridColor)), plotArea.Left, gridY, plotArea.Right, gridY)
                Next
                g.DrawRectangle(New Pen(Chart.ToColor(plotEdgeColor)), plotArea)
                g.DrawLine(New Pen(Color.Black, x.Width), plotArea.Left, plotArea.Bottom, plotArea.Right, plotArea.Bottom)
                g.DrawLine(New Pen(Color.Black, y.Width), plotArea.Left, plotArea.Top, plotArea.Left, plotArea.Bottom)

                Dim legendTop As Integer = If(legend Is Nothing, 0, legend.Location.Y)
                For Each layer As Layer In layers
                    For Each dataSet In layer.DataSets
                        Dim pen As New Pen(Chart.ToColor(dataSet.Item2), layer.LineWidth)
                        Dim points = PointsOf(dataSet.Item1)
                        For i As Integer = 0 To points.Length - 1
                            If points(i).HasValue Then g.FillEllipse(pen.Brush, points(i).Value.X - 3, points(i).Value.Y - 3, 6, 6)
                            If i > 0 AndAlso points(i).HasValue AndAlso points(i - 1).HasValue Then g.DrawLine(pen, points(i - 1).Value, points(i).Value)
                        Next
                        If legend IsNot Nothing Then
                            g.FillRectangle(pen.Brush, legend.Location.X, legendTop + 2, 10, 10)
                            g.DrawString(dataSet.Item3, legend.Font, Brushes.Black, legend.Location.X + 14, legendTop)
                            legendTop += legend.Font.Height
                        End If
                    Next
                Next

                Dim center As New StringFormat() With {.Alignment = StringAlignment.Center}
                Dim slot As Single = plotArea.Width / Math.Max(1, x.Labels.Length)
                For i As Integer = 0 To x.Labels.Length - 1
                    Dim tickX As Single = CSng(plotArea.Left + (i + 0.5 + x.TickOffset) * slot)
                    g.DrawLine(Pens.Black, tickX, plotArea.Bottom, tickX, plotArea.Bottom + 4)
                    If Not Double.IsNaN(x.Labels(i)) Then
                        g.DrawString(x.Labels(i).ToString(), labelFont, Brushes.Black, New RectangleF(plotArea.Left + i * slot, plotArea.Bottom + 4, slot, labelFont.Height), center)
                    End If
                Next
                g.DrawString(x.Title, labelFont, Brushes.Black, plotArea.Left + plotArea.Width \ 2, plotArea.Bottom + 8 + labelFont.Height, center)
                g.TranslateTransform(plotArea.Left - 8 - labelFont.Height, plotArea.Top + plotArea.Height \ 2)
                g.RotateTransform(-90)
                g.DrawString(y.Title, labelFont, Brushes.Black, 0, 0, center)
            End Using
            Return image
        End Function

        ''' <summary>One circle area for each point of each data set, its value as alt text, with the extra attributes given.</summary>
        Public Function getHTMLImageMap(ByVal url As String, ByVal queryFormat As String, ByVal extraAttr As String) As String
            Dim map As New System.Text.StringBuilder()
            For Each dataSet In layers.SelectMany(Function(l) l.DataSets)
                Dim points = PointsOf(dataSet.Item1)
                For i As Integer = 0 To points.Length - 1
                    If Not points(i).HasValue Then Continue For
                    map.AppendFormat("<area shape=""circle"" coords=""{0},{1},5"" alt=""{2}""", CInt(points(i).Value.X), CInt(points(i).Value.Y), dataSet.Item1(i))
                    If url <> "" Then map.AppendFormat(" href=""{0}{1}""", url, queryFormat)
                    map.AppendLine(" " & extraAttr & ">")
                Next
            Next
            Return map.ToString()
        End Function
    End Class

    ''' <summary>Shows a chart's image; ImageMap keeps the chart's HTML image map.</summary>
    Public Class WinChartViewer
        Inherits PictureBox

        Public Property ImageMap As String
    End Class

End Namespace
