' Stand-in for System.Windows.Forms.DataVisualization (the chart control): Mono's own library has
' the types but throws NotImplementedException from Chart.BeginInit, EndInit and AddXY, and draws
' nothing. These are the members the program uses; the chart draws its series in one plot area
' with the points side by side (labelled with AxisLabel, else XValue) and the legend on the right.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point = 0
        Line = 3
        Column = 10
    End Enum

    Public Enum ChartValueType
        Auto = 0
        [Double] = 1
        Int32 = 3
        [String] = 7
        DateTime = 8
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    ''' <summary>Elements reached by position or by name; one added without a name gets Prefix and the next free number.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Private ReadOnly Owner As Chart
        Private ReadOnly Prefix As String

        Friend Sub New(ByVal Owner As Chart, ByVal Prefix As String)
            Me.Owner = Owner
            Me.Prefix = Prefix
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                Return Me.First(Function(e) e.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            If item.Name = "" Then
                Dim n As Integer = 1
                While Me.Any(Function(e) e.Name = Prefix & n)
                    n += 1
                End While
                item.Name = Prefix & n
            End If
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
        Friend Sub New(ByVal Owner As Chart)
            MyBase.New(Owner, "ChartArea")
        End Sub
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
        Friend Sub New(ByVal Owner As Chart)
            MyBase.New(Owner, "Legend")
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)
        Friend Sub New(ByVal Owner As Chart)
            MyBase.New(Owner, "Series")
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ''' <summary>A text X value becomes the point's AxisLabel (XValue stays 0); any other is XValue.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue() As Object) As Integer
            Dim p As New DataPoint With {.YValues = yValue.Select(Function(y) Convert.ToDouble(y)).ToArray()}
            If TypeOf xValue Is String Then
                p.AxisLabel = CStr(xValue)
            Else
                p.XValue = Convert.ToDouble(xValue)
            End If
            Add(p)
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        ''' <summary>
        ''' ChartArea and Legend are stored but never read: every series is drawn in the one plot
        ''' area and listed in the one legend, whereas Chart places each series in the area and
        ''' legend it names.
        ''' </summary>
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property BorderWidth As Integer = 1
        Public Property Color As Color = Color.Empty
        ''' <summary>
        ''' XValueType is never read here, while Chart uses it to interpret X values.
        ''' </summary>
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public ReadOnly Property Points As New DataPointCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Legends As LegendCollection
        Public ReadOnly Property Series As SeriesCollection

        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10), Color.FromArgb(5, 100, 146)}

        Public Sub New()
            ChartAreas = New ChartAreaCollection(Me)
            Legends = New LegendCollection(Me)
            Series = New SeriesCollection(Me)
            BackColor = Color.White
            DoubleBuffered = True
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Private Function ColorOf(ByVal s As Series) As Color
            If s.Color <> Color.Empty Then Return s.Color
            Return Palette(Series.IndexOf(s) Mod Palette.Length)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim legendWidth As Integer = If(Legends.Count > 0 AndAlso Series.Count > 0, 130, 0)
            If legendWidth > 0 Then
                Dim y As Integer = 10
                For Each s As Series In Series
                    Using b As New SolidBrush(ColorOf(s))
                        g.FillRectangle(b, Width - legendWidth + 5, y + 3, 12, 8)
                    End Using
                    g.DrawString(s.Name, Font, Brushes.Black, Width - legendWidth + 20, y)
                    y += 18
                Next
            End If
            If ChartAreas.Count = 0 Then Return
            Dim plot As New Rectangle(60, 10, Math.Max(Width - legendWidth - 75, 1), Math.Max(Height - 50, 1))
            Dim n As Integer = Series.Select(Function(s) s.Points.Count).DefaultIfEmpty(0).Max()
            ' The Y scale always starts at 0 and takes only the first Y values, so a negative
            ' value is drawn below the axis, where Chart would extend the axis down to it.
            Dim top As Double = Series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).DefaultIfEmpty(0).Max()
            Dim stepY As Double = NiceStep(Math.Max(top, 1) / 4)
            top = stepY * Math.Max(Math.Ceiling(top / stepY), 1)
            For i As Integer = 0 To CInt(top / stepY)
                Dim y As Single = CSng(plot.Bottom - i * stepY / top * plot.Height)
                g.DrawLine(Pens.LightGray, plot.Left, y, plot.Right, y)
                Dim text As String = (i * stepY).ToString()
                g.DrawString(text, Font, Brushes.Black, plot.Left - g.MeasureString(text, Font).Width - 4, y - Font.Height / 2.0F)
            Next
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            If n = 0 Then Return
            Dim slot As Single = CSng(plot.Width / n)
            Dim labels As DataPointCollection = Series.First(Function(s) s.Points.Count = n).Points
            For i As Integer = 0 To n - 1
                Dim label As String = If(labels(i).AxisLabel <> "", labels(i).AxisLabel, labels(i).XValue.ToString())
                Dim size As SizeF = g.MeasureString(label, Font)
                g.DrawString(label, Font, Brushes.Black, plot.Left + slot * (i + 0.5F) - size.Width / 2, plot.Bottom + 4 + If(size.Width > slot, (i Mod 2) * Font.Height, 0))
            Next
            For Each s As Series In Series
                Dim points As PointF() = s.Points.Select(Function(p, i) New PointF(plot.Left + slot * (i + 0.5F), CSng(plot.Bottom - p.YValues(0) / top * plot.Height))).ToArray()
                Using pen As New Pen(ColorOf(s), s.BorderWidth), brush As New SolidBrush(ColorOf(s))
                    If s.ChartType = SeriesChartType.Line Then
                        If points.Length > 1 Then g.DrawLines(pen, points)
                    ElseIf s.ChartType = SeriesChartType.Point Then
                        For Each p As PointF In points
                            g.FillEllipse(brush, p.X - 3, p.Y - 3, 6, 6)
                        Next
                    Else
                        ' Each column series is drawn across the same two thirds of the slot, so
                        ' later series cover earlier ones, where Chart sets the columns of several
                        ' series side by side.
                        For Each p As PointF In points
                            g.FillRectangle(brush, p.X - slot / 3, p.Y, slot * 2 / 3, plot.Bottom - p.Y)
                        Next
                    End If
                End Using
            Next
        End Sub

        ''' <summary>1, 2 or 5 times a power of ten, at least value.</summary>
        Private Shared Function NiceStep(ByVal value As Double) As Double
            Dim power As Double = Math.Pow(10, Math.Floor(Math.Log10(value)))
            For Each m As Double In {1, 2, 5, 10}
                If m * power >= value Then Return m * power
            Next
            Return 10 * power
        End Function
    End Class

End Namespace
