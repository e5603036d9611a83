' Stand-in for the chart control of System.Windows.Forms.DataVisualization (Mono's build throws
' NotImplementedException once a ChartArea is added): DataBind gives every series one point per item of
' DataSource, and the chart draws the points as columns scaled to the largest, with the series' names as legend.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas() As New List(Of ChartArea)
        Public ReadOnly Property Legends() As New List(Of Legend)
        Public ReadOnly Property Series() As New List(Of Series)
        Public Property DataSource() As Object

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' The stub reads YValueMembers as a single property name of each item, while the library
        ''' also accepts several comma-separated names and binds XValueMember, which this Series
        ''' lacks.
        ''' </summary>
        Public Sub DataBind()
            For Each s As Series In Series
                s.Points.Clear()
                For Each item As Object In If(TryCast(DataSource, Global.System.Collections.IEnumerable), New Object() {})
                    Dim y As Object = Global.System.ComponentModel.TypeDescriptor.GetProperties(item)(s.YValueMembers).GetValue(item)
                    s.Points.Add(New DataPoint With {.YValues = {If(Convert.IsDBNull(y), 0.0, Convert.ToDouble(y))}})
                Next
            Next
            Invalidate()
        End Sub

        ''' <summary>
        ''' Unlike the library, the stub ignores each series' ChartArea and Legend names and has no
        ''' chart types: every series is drawn as columns in one plot, and the legend is drawn even
        ''' when Legends is empty.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim top As Integer = Font.Height + 12
            Dim plot As New Rectangle(10, top, Width - 20, Height - top - 10)
            Dim count As Integer = 0
            Dim largest As Double = 0
            For Each s As Series In Series
                count = Math.Max(count, s.Points.Count)
                For Each p As DataPoint In s.Points
                    largest = Math.Max(largest, p.YValues(0))
                Next
            Next
            e.Graphics.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            Dim legendX As Integer = plot.Left
            For k As Integer = 0 To Series.Count - 1
                Dim brush As Brush = If(k Mod 2 = 0, Brushes.SteelBlue, Brushes.IndianRed)
                e.Graphics.FillRectangle(brush, legendX, 4, 12, Font.Height)
                e.Graphics.DrawString(Series(k).Name, Font, Brushes.Black, legendX + 16, 4)
                legendX += 26 + TextRenderer.MeasureText(Series(k).Name, Font).Width
                If largest <= 0 Then Continue For
                Dim slot As Single = CSng(plot.Width / count)
                Dim column As Single = slot * 0.8F / Series.Count
                For i As Integer = 0 To Series(k).Points.Count - 1
                    Dim y As Double = Series(k).Points(i).YValues(0)
                    Dim h As Single = CSng((plot.Height - Font.Height) * Math.Max(0, y) / largest)
                    Dim x As Single = plot.Left + i * slot + slot * 0.1F + k * column
                    e.Graphics.FillRectangle(brush, x, plot.Bottom - h, column, h)
                    e.Graphics.DrawString(y.ToString(), Font, Brushes.Black, x, plot.Bottom - h - Font.Height)
                Next
            Next
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name() As String
    End Class

    Public Class Legend
        Public Property Name() As String
    End Class

    Public Class Series
        Public Property Name() As String
        Public Property ChartArea() As String
        Public Property Legend() As String
        Public Property YValueMembers() As String
        Public ReadOnly Property Points() As New List(Of DataPoint)
    End Class

    Public Class DataPoint
        Public Property YValues() As Double()
    End Class
End Namespace
