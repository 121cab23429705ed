' Stand-in for System.Windows.Forms.DataVisualization.Charting: Mono's assembly throws
' NotImplementedException at ChartAreas.Add. Compiled into 学业水平考试模拟 under the same names,
' with only the members the program uses; it draws a plain pie with labels, or plain columns.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column = 10
        Pie = 17
    End Enum

    Public Class LabelStyle
        Public Property IsStaggered As Boolean
    End Class

    Public Class Axis
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public ReadOnly Property LabelStyle As New LabelStyle
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property YValue As Double
        Public Property Label As String
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)

        ''' <summary>
        ''' Only the first Y value is kept, unlike the library, which stores every value given as
        ''' the point's Y values.
        ''' </summary>
        Public Overloads Function Add(ParamArray yValue() As Double) As DataPoint
            Dim point As New DataPoint With {.YValue = yValue(0)}
            MyBase.Add(point)
            Return point
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits ObjectModel.Collection(Of Series)

        Public Overloads Function Add(name As String) As Series
            Dim s As New Series With {.Name = name}
            MyBase.Add(s)
            Return s
        End Function

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New ObjectModel.Collection(Of ChartArea)
        Public ReadOnly Property Legends As New ObjectModel.Collection(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection

        Public Sub New()
            DoubleBuffered = True
            BackColor = Drawing.Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private Shared ReadOnly Colours As Drawing.Color() = {Drawing.Color.SteelBlue, Drawing.Color.Orange, Drawing.Color.SeaGreen, Drawing.Color.IndianRed, Drawing.Color.MediumPurple, Drawing.Color.Goldenrod}

        ''' <summary>
        ''' Painting reads the points, labels, series names and the first area's AxisY.Maximum only;
        ''' Interval, IntervalOffset, IsStaggered, legends and each series' ChartArea and Legend are
        ''' stored but ignored, unlike the library, which applies them.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim area As New Drawing.Rectangle(10, 10, Math.Max(1, Width - 20), Math.Max(1, Height - 20))
            If Series.Count = 0 Then Return
            ' The first series' type picks pie or columns for the whole chart, and a pie draws
            ' that series alone, unlike the library, which draws each series by its own type.
            If Series(0).ChartType = SeriesChartType.Pie Then
                Dim total = Series(0).Points.Sum(Function(p) p.YValue)
                If total <= 0 Then Return
                Dim side = Math.Min(area.Width, area.Height)
                Dim pie As New Drawing.Rectangle(area.Left, area.Top, side, side)
                Dim start As Single = -90
                For i = 0 To Series(0).Points.Count - 1
                    Dim p = Series(0).Points(i)
                    Dim sweep = CSng(360 * p.YValue / total)
                    Using b As New Drawing.SolidBrush(Colours(i Mod Colours.Length))
                        g.FillPie(b, pie, start, sweep)
                        g.FillRectangle(b, pie.Right + 10, area.Top + i * 20, 12, 12)
                    End Using
                    g.DrawString(p.Label & " " & p.YValue, Font, Drawing.Brushes.Black, pie.Right + 26, area.Top + i * 20 - 2)
                    start += sweep
                Next
            Else
                Dim columns = Series.Sum(Function(s) s.Points.Count)
                If columns = 0 Then Return
                Dim top = If(ChartAreas.Count > 0 AndAlso Not Double.IsNaN(ChartAreas(0).AxisY.Maximum), ChartAreas(0).AxisY.Maximum, Series.SelectMany(Function(s) s.Points).Max(Function(p) p.YValue))
                If top <= 0 Then top = 1
                Dim w = area.Width \ columns
                Dim x = area.Left
                For i = 0 To Series.Count - 1
                    Using b As New Drawing.SolidBrush(Colours(i Mod Colours.Length))
                        For Each p In Series(i).Points
                            Dim h = CInt(Math.Min(1, p.YValue / top) * (area.Height - 20))
                            g.FillRectangle(b, x + 2, area.Bottom - 20 - h, Math.Max(1, w - 4), h)
                            x += w
                        Next
                    End Using
                    g.DrawString(Series(i).Name, Font, Drawing.Brushes.Black, x - w, area.Bottom - 16)
                Next
            End If
        End Sub
    End Class

End Namespace
