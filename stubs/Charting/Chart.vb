' Stand-in for the chart control of System.Windows.Forms.DataVisualization.Charting: Mono's copy
' of that assembly leaves Chart unimplemented, and no package registry serves a working one. A
' renderer is not rebuilt: this plain chart holds its series' points and draws them as columns, a
' doughnut, a funnel or a radar, with the legend when it is enabled. Only the members this
' program's forms use.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Globalization

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column
        Doughnut
        Funnel
        Radar
    End Enum

    Public Class DataPoint
        ''' <summary>
        ''' XValue keeps the X value as text and only one Y value is held, whereas the real
        ''' DataPoint has a Double XValue and a YValues array.
        ''' </summary>
        Public ReadOnly Property XValue As String
        Public ReadOnly Property YValue As Double

        Friend Sub New(ByVal xValue As String, ByVal yValue As Double)
            Me.XValue = xValue
            Me.YValue = yValue
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Changed As Action = Sub()
                                   End Sub

        ''' <summary>Adds a point; a Y value that is empty, DBNull or not a number is an empty point (0).</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue As Object()) As Integer
            Dim y As Double = 0
            ' Only yValue(0) is read and YValuesPerPoint is not consulted, so further Y values are
            ' dropped, whereas the real AddXY stores them in the point's YValues.
            If yValue.Length > 0 AndAlso yValue(0) IsNot Nothing AndAlso Not IsDBNull(yValue(0)) Then
                If TypeOf yValue(0) Is String Then
                    Double.TryParse(CStr(yValue(0)), NumberStyles.Float, CultureInfo.CurrentCulture, y)
                Else
                    y = Convert.ToDouble(yValue(0), CultureInfo.InvariantCulture)
                End If
            End If
            Add(New DataPoint(Convert.ToString(xValue, CultureInfo.CurrentCulture), y))
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub
    End Class

    Public Class Series
        Private type As SeriesChartType

        Friend Changed As Action = Sub()
                                   End Sub
        Public Property Name As String = ""
        ''' <summary>
        ''' ChartArea and Font are not read: every series is drawn into one rectangle with the
        ''' control's Font, so several series overlap, whereas the real chart plots each series in
        ''' the chart area it names.
        ''' </summary>
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property Font As Font
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection

        Public Sub New()
            Points.Changed = Sub() Changed()
        End Sub

        Public Property ChartType As SeriesChartType
            Get
                Return type
            End Get
            Set(ByVal value As SeriesChartType)
                type = value
                Changed()
            End Set
        End Property
    End Class

    Public Class Area3DStyle
        ''' <summary>
        ''' Enable3D only holds its value and drawing stays flat, whereas the real chart renders the
        ''' area in 3D.
        ''' </summary>
        Public Property Enable3D As Boolean
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property Area3DStyle As New Area3DStyle
    End Class

    Public Class Legend
        Private shown As Boolean = True

        Friend Changed As Action = Sub()
                                   End Sub
        Public Property Name As String = ""

        Public Property Enabled As Boolean
            Get
                Return shown
            End Get
            Set(ByVal value As Boolean)
                shown = value
                Changed()
            End Set
        End Property
    End Class

    ''' <summary>A collection whose items are also found by their Name.</summary>
    Public Class NamedCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly nameFor As Func(Of T, String)
        Private ReadOnly added As Action(Of T)

        Friend Sub New(ByVal nameFor As Func(Of T, String), ByVal added As Action(Of T))
            Me.nameFor = nameFor
            Me.added = added
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each element As T In Me
                    If nameFor(element) = name Then Return element
                Next
                Throw New ArgumentException("Tidak ada '" & name & "' di grafik ini.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal element As T)
            MyBase.InsertItem(index, element)
            added(element)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly DefaultPalette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Tomato, Color.MediumPurple, Color.Goldenrod, Color.Teal}

        Public ReadOnly Property ChartAreas As NamedCollection(Of ChartArea)
        Public ReadOnly Property Legends As NamedCollection(Of Legend)
        Public ReadOnly Property Series As NamedCollection(Of Series)
        Public Property PaletteCustomColors As Color() = {}

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
            ChartAreas = New NamedCollection(Of ChartArea)(Function(a) a.Name, Sub(a) Invalidate())
            Legends = New NamedCollection(Of Legend)(Function(l) l.Name, Sub(l)
                                                                            l.Changed = AddressOf Invalidate
                                                                            Invalidate()
                                                                        End Sub)
            Series = New NamedCollection(Of Series)(Function(s) s.Name, Sub(s)
                                                                           s.Changed = AddressOf Invalidate
                                                                           Invalidate()
                                                                       End Sub)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Function ColorAt(ByVal index As Integer) As Color
            Dim palette As Color() = If(PaletteCustomColors.Length > 0, PaletteCustomColors, DefaultPalette)
            Return palette(index Mod palette.Length)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim area As New Rectangle(8, 8, Width - 16, Height - 16)
            Dim legendShown As Boolean = Series.Any(Function(s) Legends.Any(Function(l) l.Name = s.Legend AndAlso l.Enabled))
            If legendShown Then area.Width -= 110
            If area.Width < 20 OrElse area.Height < 20 Then Return
            For Each s As Series In Series
                Select Case s.ChartType
                    Case SeriesChartType.Doughnut
                        DrawDoughnut(g, s, area)
                    Case SeriesChartType.Funnel
                        DrawFunnel(g, s, area)
                    Case SeriesChartType.Radar
                        DrawRadar(g, s, area)
                    Case Else
                        DrawColumns(g, s, area)
                End Select
            Next
            If legendShown Then DrawLegend(g, New Point(area.Right + 8, area.Top))
        End Sub

        ''' <summary>
        ''' Columns scale from zero to the largest Y value, at least 1, unlike the real chart's
        ''' computed axis; with points 3 and 12, the 12 column fills the plot height and the 3
        ''' column a quarter of it.
        ''' </summary>
        Private Function Largest(ByVal s As Series) As Double
            Return Math.Max(1, s.Points.Select(Function(p) p.YValue).DefaultIfEmpty(0).Max())
        End Function

        Private Sub DrawColumns(ByVal g As Graphics, ByVal s As Series, ByVal area As Rectangle)
            Dim plot As New Rectangle(area.X, area.Y, area.Width, area.Height - Font.Height - 4)
            g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            If s.Points.Count = 0 Then Return
            Dim slot As Single = CSng(plot.Width / s.Points.Count)
            For i As Integer = 0 To s.Points.Count - 1
                Dim p As DataPoint = s.Points(i)
                Dim h As Single = CSng(plot.Height * p.YValue / Largest(s))
                ' Every column of every series gets the palette's first colour, whereas the real
                ' chart gives each series its own palette colour.
                Using brush As New SolidBrush(ColorAt(0))
                    g.FillRectangle(brush, plot.X + i * slot + slot * 0.2F, plot.Bottom - h, slot * 0.6F, h)
                End Using
                g.DrawString(p.XValue, Font, Brushes.Black, plot.X + i * slot, plot.Bottom + 2)
                g.DrawString(p.YValue.ToString("0.##"), Font, Brushes.Black, plot.X + i * slot + slot * 0.2F, Math.Max(plot.Top, plot.Bottom - h - Font.Height))
            Next
        End Sub

        Private Sub DrawDoughnut(ByVal g As Graphics, ByVal s As Series, ByVal area As Rectangle)
            Dim size As Integer = Math.Min(area.Width, area.Height)
            Dim circle As New Rectangle(area.X + (area.Width - size) \ 2, area.Y + (area.Height - size) \ 2, size, size)
            Dim total As Double = s.Points.Sum(Function(p) p.YValue)
            If total <= 0 Then
                g.DrawEllipse(Pens.Gray, circle)
                Return
            End If
            Dim start As Single = -90
            For i As Integer = 0 To s.Points.Count - 1
                Dim sweep As Single = CSng(360 * s.Points(i).YValue / total)
                Using brush As New SolidBrush(ColorAt(i))
                    g.FillPie(brush, circle, start, sweep)
                End Using
                start += sweep
            Next
            Dim hole As Rectangle = circle
            hole.Inflate(-size \ 4, -size \ 4)
            Using brush As New SolidBrush(BackColor)
                g.FillEllipse(brush, hole)
            End Using
        End Sub

        Private Sub DrawFunnel(ByVal g As Graphics, ByVal s As Series, ByVal area As Rectangle)
            If s.Points.Count = 0 Then Return
            ' Bands are sorted from the largest value down, whereas the real funnel keeps the
            ' points in series order.
            Dim ordered = s.Points.OrderByDescending(Function(p) p.YValue).ToList()
            Dim band As Single = CSng(area.Height / ordered.Count)
            For i As Integer = 0 To ordered.Count - 1
                Dim w As Single = CSng(area.Width * Math.Max(0.05, ordered(i).YValue / Largest(s)))
                Using brush As New SolidBrush(ColorAt(s.Points.IndexOf(ordered(i))))
                    g.FillRectangle(brush, area.X + (area.Width - w) / 2, area.Y + i * band, w, band - 2)
                End Using
                g.DrawString(ordered(i).XValue & " (" & ordered(i).YValue.ToString("0.##") & ")", Font, Brushes.Black, area.X, area.Y + i * band)
            Next
        End Sub

        Private Sub DrawRadar(ByVal g As Graphics, ByVal s As Series, ByVal area As Rectangle)
            If s.Points.Count = 0 Then Return
            Dim centre As New PointF(area.X + area.Width / 2.0F, area.Y + area.Height / 2.0F)
            Dim radius As Single = Math.Min(area.Width, area.Height) / 2.0F - Font.Height
            Dim corners As New List(Of PointF)
            For i As Integer = 0 To s.Points.Count - 1
                Dim angle As Double = 2 * Math.PI * i / s.Points.Count - Math.PI / 2
                Dim axis As New PointF(centre.X + CSng(radius * Math.Cos(angle)), centre.Y + CSng(radius * Math.Sin(angle)))
                g.DrawLine(Pens.LightGray, centre, axis)
                g.DrawString(s.Points(i).XValue, Font, Brushes.Black, axis)
                Dim r As Single = CSng(radius * s.Points(i).YValue / Largest(s))
                corners.Add(New PointF(centre.X + CSng(r * Math.Cos(angle)), centre.Y + CSng(r * Math.Sin(angle))))
            Next
            If corners.Count > 2 Then
                Using brush As New SolidBrush(Color.FromArgb(160, ColorAt(0)))
                    g.FillPolygon(brush, corners.ToArray())
                End Using
            End If
        End Sub

        Private Sub DrawLegend(ByVal g As Graphics, ByVal at As Point)
            Dim y As Integer = at.Y
            For Each s As Series In Series
                Dim byPoint As Boolean = s.ChartType <> SeriesChartType.Column AndAlso s.ChartType <> SeriesChartType.Radar
                Dim names As IEnumerable(Of String) = If(byPoint, s.Points.Select(Function(p) p.XValue), {s.Name})
                Dim i As Integer = 0
                For Each name As String In names
                    Using brush As New SolidBrush(ColorAt(i))
                        g.FillRectangle(brush, at.X, y + 2, 10, 10)
                    End Using
                    g.DrawString(name, Font, Brushes.Black, at.X + 14, y)
                    y += Font.Height + 2
                    i += 1
                Next
            Next
        End Sub
    End Class
End Namespace
