' STAND-IN, not the .NET Framework's chart. simcad's charts use
' System.Windows.Forms.DataVisualization.Charting, but Mono's copy of that assembly throws
' NotImplementedException on Chart.ChartAreas.Add, so this small library takes its place under the
' same namespace. It was written for simcad from what simcad's code calls; it is not Microsoft's or
' Mono's code. It holds only the members simcad uses, and paints a plain chart in OnPaint (so
' DrawToBitmap gives the same picture): per chart area the axes with their scales (given or worked
' out from the data), grid, tick marks, labels and titles, then each series scaled to its axes
' (lines for Line/Spline/FastLine, columns for Column, dots for Point), point labels, and a legend.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        FastLine
        Line
        Spline
        Column
    End Enum

    Public Enum ChartDashStyle
        Solid
        Dash
        Dot
    End Enum

    Public Enum AxisEnabled
        Auto
        [True]
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum TextOrientation
        Auto
        Rotated270
    End Enum

    Public Enum LabelMarkStyle
        None
    End Enum

    <Flags>
    Public Enum LabelAlignmentStyles
        Top = 1
        Bottom = 2
        Right = 4
        Left = 8
        TopLeft = 16
        TopRight = 32
        BottomLeft = 64
        BottomRight = 128
        Center = 256
    End Enum

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class LabelStyle
        Public Property ForeColor As Color = Color.Black
        Public Property Angle As Integer
        Public Property Format As String = ""
    End Class

    Public Class CustomLabel
        Friend FromPosition, ToPosition As Double
        Friend Text As String

        ''' <summary>
        ''' Here the row index and mark style are ignored, and the text is placed only at the middle
        ''' of the From–To range. The library's CustomLabel puts the label on that row and draws its
        ''' marks.
        ''' </summary>
        Public Sub New(fromPosition As Double, toPosition As Double, text As String, rowIndex As Integer, markStyle As LabelMarkStyle)
            Me.FromPosition = fromPosition
            Me.ToPosition = toPosition
            Me.Text = text
        End Sub
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property Enabled As AxisEnabled
        Public Property IsReversed As Boolean
        ''' <summary>
        ''' TextOrientation is stored but never read. Y-axis titles are always drawn turned by -90
        ''' degrees and X-axis titles flat.
        ''' </summary>
        Public Property TextOrientation As TextOrientation
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark With {.Enabled = False}
        Public ReadOnly Property CustomLabels As New Collection(Of CustomLabel)

        ' Vertical: a Y axis. MinV, MaxV, StepV: the scale in force for the picture being painted.
        Friend ReadOnly Vertical As Boolean
        Friend MinV, MaxV, StepV As Double

        Friend Sub New(vertical As Boolean)
            Me.Vertical = vertical
        End Sub

        ' Works out the scale: given limits stay; missing ones come from the data (a Y axis starts
        ' at 0 for positive data) and are rounded out to the interval, which, unless given, is a
        ' round 1, 2 or 5 step giving about one label per 60 pixels.
        Friend Sub Scale(data As List(Of Double), pixels As Single)
            Dim lo = Minimum, hi = Maximum
            If Double.IsNaN(lo) Then
                lo = If(data.Count > 0, data.Min(), 0)
                If Vertical AndAlso lo > 0 Then lo = 0
            End If
            If Double.IsNaN(hi) Then hi = If(data.Count > 0, data.Max(), lo + 1)
            If hi <= lo Then hi = lo + 1
            StepV = Interval
            If StepV <= 0 Then
                Dim raw = (hi - lo) / Math.Max(2, pixels / 60)
                Dim m = Math.Pow(10, Math.Floor(Math.Log10(raw)))
                Dim f = raw / m
                StepV = m * If(f <= 1, 1, If(f <= 2, 2, If(f <= 5, 5, 10)))
            End If
            If Double.IsNaN(Minimum) Then lo = Math.Floor(lo / StepV + 0.000001) * StepV
            If Double.IsNaN(Maximum) Then hi = Math.Ceiling(hi / StepV - 0.000001) * StepV
            MinV = lo
            MaxV = hi
        End Sub

        ' The multiples of stp inside the scale.
        Friend Function Ticks(stp As Double) As List(Of Double)
            Dim l As New List(Of Double)
            Dim first = Math.Ceiling(MinV / stp - 0.000001)
            Dim i = 0
            Do While l.Count < 500
                Dim v = Math.Round((first + i) * stp, 10)
                If v > MaxV + stp * 0.000001 Then Exit Do
                l.Add(v)
                i += 1
            Loop
            Return l
        End Function

        ' Label positions and texts: the custom labels if any, else the ticks in LabelStyle.Format.
        Friend Function Labels() As List(Of KeyValuePair(Of Double, String))
            If CustomLabels.Count > 0 Then
                Return CustomLabels.Select(Function(c) New KeyValuePair(Of Double, String)((c.FromPosition + c.ToPosition) / 2, c.Text)) _
                    .Where(Function(k) k.Key >= MinV AndAlso k.Key <= MaxV).ToList()
            End If
            Return Ticks(StepV).Select(Function(v) New KeyValuePair(Of Double, String)(v, v.ToString(LabelStyle.Format))).ToList()
        End Function

        ' Pixel position of value v inside the plot rectangle p.
        Friend Function Pos(v As Double, p As RectangleF) As Single
            Dim t = (v - MinV) / (MaxV - MinV)
            If IsReversed Then t = 1 - t
            Return CSng(If(Vertical, p.Bottom - t * p.Height, p.Left + t * p.Width))
        End Function
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property AxisX As New Axis(False)
        Public ReadOnly Property AxisY As New Axis(True)
        Public ReadOnly Property AxisX2 As New Axis(False)
        Public ReadOnly Property AxisY2 As New Axis(True)
    End Class

    Public Class DataPoint
        ''' <summary>
        ''' X and Y are Friend fields that only the paint code reads. The library's DataPoint
        ''' exposes them as XValue and YValues instead.
        ''' </summary>
        Friend X, Y As Double
        Public Property Label As String = ""
        ''' <summary>
        ''' LabelToolTip is stored but never shown, whereas the library shows it as a tooltip over
        ''' the point's label.
        ''' </summary>
        Public Property LabelToolTip As String = ""
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Owner As Series

        ''' <summary>
        ''' This returns nothing and takes a single Y value. The library's AddXY returns the new
        ''' point's index and accepts several Y values.
        ''' </summary>
        Public Sub AddXY(xValue As Double, yValue As Double)
            Add(New DataPoint With {.X = xValue, .Y = yValue})
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub

        Private Sub Changed()
            If Owner IsNot Nothing AndAlso Owner.Chart IsNot Nothing Then Owner.Chart.Invalidate()
        End Sub
    End Class

    Public Class DataPointCustomProperties
        Public Property BorderDashStyle As ChartDashStyle
        Public Property LabelBorderDashStyle As ChartDashStyle
    End Class

    Public Class SmartLabelStyle
        Public Property MovingDirection As LabelAlignmentStyles
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle
        ''' <summary>
        ''' LabelBorderDashStyle, EmptyPointStyle and SmartLabelStyle are stored but never read when
        ''' painting. The library uses them for label borders, empty points and label placement.
        ''' </summary>
        Public Property LabelBorderDashStyle As ChartDashStyle
        Public Property IsVisibleInLegend As Boolean = True
        Public Property IsValueShownAsLabel As Boolean
        Public Property YAxisType As AxisType
        Public ReadOnly Property EmptyPointStyle As New DataPointCustomProperties
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
        Public ReadOnly Property Points As New DataPointCollection
        Friend Chart As Chart
        Private ReadOnly custom As New Dictionary(Of String, String)

        Public Sub New()
            Points.Owner = Me
        End Sub

        ' Custom properties by name, e.g. series("PixelPointWidth") = "5".
        Default Public Property Item(name As String) As String
            Get
                Dim v As String = Nothing
                Return If(custom.TryGetValue(name, v), v, "")
            End Get
            Set(value As String)
                custom(name) = value
            End Set
        End Property
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Private ReadOnly owner As Chart

        Friend Sub New(chart As Chart)
            owner = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                For Each s In Me
                    If s.Name = name Then Return s
                Next
                Throw New ArgumentException("No series named '" & name & "'.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Chart = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As SeriesCollection

        ''' <summary>
        ''' Series with no colour set take these four colours in turn by their index in Series, not
        ''' the library's default palette.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Crimson}

        Public Sub New()
            Series = New SeriesCollection(Me)
            BackColor = Color.White
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Function ColorOf(s As Series) As Color
            Return If(s.Color.IsEmpty, Palette(Series.IndexOf(s) Mod Palette.Length), s.Color)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, ClientRectangle)
            End Using
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r = ClientRectangle
            r.Inflate(-4, -4)

            ' Legend: a column on the right with a colour sample and the name of each series shown in it.
            Dim inLegend = Series.Where(Function(s) s.IsVisibleInLegend).ToList()
            ' Any Legend in Legends puts every series with IsVisibleInLegend into one column at
            ' the right, ignoring Legend.Name and Series.Legend. The library draws each series in
            ' the legend it names and lets that legend be docked elsewhere.
            If Legends.Count > 0 AndAlso inLegend.Count > 0 Then
                Dim w = CInt(inLegend.Max(Function(s) g.MeasureString(s.Name, Font).Width)) + 30
                r.Width -= w
                For i = 0 To inLegend.Count - 1
                    Dim y = r.Top + 10 + i * (Font.Height + 4)
                    Using p As New Pen(ColorOf(inLegend(i)), 3)
                        g.DrawLine(p, r.Right + 6, y + Font.Height \ 2, r.Right + 22, y + Font.Height \ 2)
                    End Using
                    g.DrawString(inLegend(i).Name, Font, Brushes.Black, r.Right + 26, y)
                Next
            End If

            ' Chart areas are stacked one under another.
            For i = 0 To ChartAreas.Count - 1
                Dim h = r.Height \ ChartAreas.Count
                PaintArea(g, ChartAreas(i), New Rectangle(r.X, r.Y + i * h, r.Width, h))
            Next
            MyBase.OnPaint(e)
        End Sub

        ' Draws s at the point (x, y) turned by angle degrees, aligned by h along the text and v across it.
        Private Sub Txt(g As Graphics, s As String, f As Font, c As Color, x As Single, y As Single, angle As Single, h As StringAlignment, v As StringAlignment)
            Dim st = g.Save()
            g.TranslateTransform(x, y)
            g.RotateTransform(angle)
            Using sf As New StringFormat With {.Alignment = h, .LineAlignment = v}, b As New SolidBrush(c)
                g.DrawString(s, f, b, 0, 0, sf)
            End Using
            g.Restore(st)
        End Sub

        Private Sub PaintArea(g As Graphics, ca As ChartArea, r As Rectangle)
            Dim list = Series.Where(Function(s) s.ChartArea = ca.Name OrElse (s.ChartArea = "" AndAlso ca Is ChartAreas(0))).ToList()
            Dim xs = list.SelectMany(Function(s) s.Points.Select(Function(d) d.X)).ToList()
            Dim y1 = list.Where(Function(s) s.YAxisType = AxisType.Primary).SelectMany(Function(s) s.Points.Select(Function(d) d.Y)).ToList()
            Dim y2 = list.Where(Function(s) s.YAxisType = AxisType.Secondary).SelectMany(Function(s) s.Points.Select(Function(d) d.Y)).ToList()
            Dim secondary = list.Any(Function(s) s.YAxisType = AxisType.Secondary)

            ' Bottom, left, top, right.
            Dim axes = {ca.AxisX, ca.AxisY, ca.AxisX2, ca.AxisY2}
            Dim shown = {True, True, ca.AxisX2.Enabled = AxisEnabled.True, ca.AxisY2.Enabled = AxisEnabled.True OrElse secondary}
            ca.AxisX.Scale(xs, r.Width)
            ca.AxisY.Scale(y1, r.Height)
            ca.AxisX2.Scale(xs, r.Width)
            ca.AxisY2.Scale(If(secondary, y2, y1), r.Height)

            ' Room each side needs for its labels and title.
            Dim margin(3) As Single
            Dim labels(3) As List(Of KeyValuePair(Of Double, String))
            For k = 0 To 3
                margin(k) = 10
                If Not shown(k) Then Continue For
                Dim ax = axes(k)
                labels(k) = ax.Labels()
                Dim ext As Single = 0
                For Each l In labels(k)
                    Dim sz = g.MeasureString(l.Value, Font)
                    ext = Math.Max(ext, If(ax.Vertical OrElse ax.LabelStyle.Angle <> 0, sz.Width, sz.Height))
                Next
                margin(k) = ext + 10
                If ax.Title <> "" Then margin(k) += If(ax.TitleFont, Font).Height + 4
            Next
            Dim p As New RectangleF(r.Left + margin(1), r.Top + margin(2), r.Width - margin(1) - margin(3), r.Height - margin(0) - margin(2))
            If p.Width < 10 OrElse p.Height < 10 Then Return

            ' Grid lines, then the frame, then tick marks, labels and titles.
            For k = 0 To 3
                Dim ax = axes(k)
                If Not shown(k) OrElse Not ax.MajorGrid.Enabled Then Continue For
                Using pen As New Pen(ax.MajorGrid.LineColor)
                    For Each v In ax.Ticks(ax.StepV)
                        Dim q = ax.Pos(v, p)
                        If ax.Vertical Then g.DrawLine(pen, p.Left, q, p.Right, q) Else g.DrawLine(pen, q, p.Top, q, p.Bottom)
                    Next
                End Using
            Next
            g.DrawRectangle(Pens.Black, p.X, p.Y, p.Width, p.Height)

            For k = 0 To 3
                If Not shown(k) Then Continue For
                Dim ax = axes(k)
                Dim outward = If(k < 2, -1, 1) * If(ax.Vertical, 1, -1)   ' pixel direction away from the plot
                Dim edge = {p.Bottom, p.Left, p.Top, p.Right}(k)
                Dim marks = {ax.MajorTickMark, ax.MinorTickMark}
                For m = 0 To 1
                    If Not marks(m).Enabled Then Continue For
                    Dim len = If(m = 0, 5, 3) * outward
                    Using pen As New Pen(marks(m).LineColor)
                        For Each v In ax.Ticks(If(m = 0, ax.StepV, ax.StepV / 5))
                            Dim q = ax.Pos(v, p)
                            If ax.Vertical Then g.DrawLine(pen, edge, q, edge + len, q) Else g.DrawLine(pen, q, edge, q, edge + len)
                        Next
                    End Using
                Next

                Dim at = edge + 7 * outward
                Dim angle = ax.LabelStyle.Angle
                For Each l In labels(k)
                    Dim q = ax.Pos(l.Key, p)
                    If ax.Vertical Then
                        Txt(g, l.Value, Font, ax.LabelStyle.ForeColor, at, q, 0, If(k = 1, StringAlignment.Far, StringAlignment.Near), StringAlignment.Center)
                    ElseIf angle <> 0 Then
                        Txt(g, l.Value, Font, ax.LabelStyle.ForeColor, q, at, angle, If((angle < 0) = (k = 0), StringAlignment.Far, StringAlignment.Near), StringAlignment.Center)
                    Else
                        Txt(g, l.Value, Font, ax.LabelStyle.ForeColor, q, at, 0, StringAlignment.Center, If(k = 0, StringAlignment.Near, StringAlignment.Far))
                    End If
                Next

                If ax.Title <> "" Then
                    Dim f = If(ax.TitleFont, Font)
                    Select Case k
                        Case 0 : Txt(g, ax.Title, f, Color.Black, p.Left + p.Width / 2, r.Bottom, 0, StringAlignment.Center, StringAlignment.Far)
                        Case 2 : Txt(g, ax.Title, f, Color.Black, p.Left + p.Width / 2, r.Top, 0, StringAlignment.Center, StringAlignment.Near)
                        Case 1 : Txt(g, ax.Title, f, Color.Black, r.Left, p.Top + p.Height / 2, -90, StringAlignment.Center, StringAlignment.Near)
                        Case 3 : Txt(g, ax.Title, f, Color.Black, r.Right, p.Top + p.Height / 2, -90, StringAlignment.Center, StringAlignment.Far)
                    End Select
                End If
            Next

            ' The series, clipped to the plot; then their point labels.
            Dim st = g.Save()
            g.SetClip(p)
            For Each s In list
                Dim ya = If(s.YAxisType = AxisType.Secondary, ca.AxisY2, ca.AxisY)
                Dim pts = s.Points.Select(Function(d) New PointF(ca.AxisX.Pos(d.X, p), ya.Pos(d.Y, p))).ToArray()
                Dim c = ColorOf(s)
                Select Case s.ChartType
                    Case SeriesChartType.Line, SeriesChartType.FastLine, SeriesChartType.Spline
                        If pts.Length < 2 Then Continue For
                        Using pen As New Pen(c, s.BorderWidth)
                            pen.DashStyle = If(s.BorderDashStyle = ChartDashStyle.Dash, DashStyle.Dash, If(s.BorderDashStyle = ChartDashStyle.Dot, DashStyle.Dot, DashStyle.Solid))
                            If s.ChartType = SeriesChartType.Spline Then g.DrawCurve(pen, pts) Else g.DrawLines(pen, pts)
                        End Using
                    Case SeriesChartType.Column
                        Dim w = If(IsNumeric(s("PixelPointWidth")), CSng(s("PixelPointWidth")), 0.8F * p.Width / Math.Max(1, pts.Length))
                        Dim baseY = ya.Pos(Math.Max(ya.MinV, Math.Min(0, ya.MaxV)), p)
                        Using b As New SolidBrush(c)
                            For Each q In pts
                                g.FillRectangle(b, q.X - w / 2, Math.Min(q.Y, baseY), w, Math.Abs(baseY - q.Y))
                            Next
                        End Using
                    Case Else
                        Using b As New SolidBrush(c)
                            For Each q In pts
                                g.FillEllipse(b, q.X - 3, q.Y - 3, 7, 7)
                            Next
                        End Using
                End Select
            Next
            g.Restore(st)
            For Each s In list
                Dim ya = If(s.YAxisType = AxisType.Secondary, ca.AxisY2, ca.AxisY)
                For Each d In s.Points
                    Dim q As New PointF(ca.AxisX.Pos(d.X, p), ya.Pos(d.Y, p))
                    Dim text = If(d.Label <> "", d.Label, If(s.IsValueShownAsLabel, d.Y.ToString(), ""))
                    If text <> "" AndAlso RectangleF.Inflate(p, 1, 1).Contains(q) Then Txt(g, text, Font, Color.Black, q.X, q.Y - 3, 0, StringAlignment.Center, StringAlignment.Far)
                Next
            Next
        End Sub
    End Class

End Namespace
