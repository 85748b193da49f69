' Stand-in for the DevExpress XtraCharts controls used by SyteLio (see README).
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    ''' <summary>
    ''' Draws its visible series simply: pie series as pies (one slice a point), the others as grouped bars or lines
    ''' over the arguments, with the titles above, the legend at the right and the point labels as their patterns say.
    ''' </summary>
    Partial Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private _dataSource As Object
        Private ReadOnly _watched As New HashSet(Of IBindingList)
        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(79, 129, 189), Color.FromArgb(192, 80, 77), Color.FromArgb(155, 187, 89),
            Color.FromArgb(128, 100, 162), Color.FromArgb(75, 172, 198), Color.FromArgb(247, 150, 70), Color.FromArgb(44, 77, 117),
            Color.FromArgb(119, 44, 42), Color.FromArgb(95, 117, 48), Color.FromArgb(77, 59, 98), Color.FromArgb(39, 106, 124), Color.FromArgb(182, 87, 8)}

        Public Sub New()
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Titles As New ChartTitleCollection
        Public ReadOnly Property Legend As New Legend
        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public ReadOnly Property OptionsPrint As New ChartOptionsPrint
        Public ReadOnly Property BorderOptions As New BorderOptions
        Public Property AppearanceNameSerializable As String = ""
        Public Property Diagram As Diagram
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Invalidate()
            End Set
        End Property
        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
            End Set
        End Property

        Private Sub Watch(src As Object)
            Dim bl = TryCast(src, IBindingList)
            If bl Is Nothing AndAlso TypeOf src Is IListSource Then bl = TryCast(CType(src, IListSource).GetList(), IBindingList)
            If bl IsNot Nothing AndAlso _watched.Add(bl) Then AddHandler bl.ListChanged, Sub() Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        ''' <summary>Fills a label or legend pattern: {A} argument, {V} value, {VP} share of the total, {S} series name.</summary>
        Friend Shared Function FormatPattern(pattern As String, s As Series, p As SeriesPoint, total As Double) As String
            If String.IsNullOrEmpty(pattern) Then Return p.Value.ToString("G")
            Return Regex.Replace(pattern, "\{(A|VP|V|S)(?::([^}]*))?\}",
                Function(m)
                    Dim fmt = m.Groups(2).Value
                    Select Case m.Groups(1).Value
                        Case "A" : Return p.Argument
                        Case "S" : Return s.Name
                        Case "VP"
                            Dim share = If(total = 0, 0, p.Value / total)
                            Return If(fmt = "", share.ToString("P"), share.ToString(fmt))
                        Case Else : Return If(fmt = "", p.Value.ToString("G"), p.Value.ToString(fmt))
                    End Select
                End Function)
        End Function

        ''' <summary>Draws the chart into the rectangle.</summary>
        Public Sub Draw(g As Graphics, bounds As Rectangle)
            Using b As New SolidBrush(If(BackColor.A = 0, Color.White, BackColor))
                g.FillRectangle(b, bounds)
            End Using
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim top = bounds.Top + 4
            For Each t In Titles
                If t.Visibility = DefaultBoolean.False OrElse t.Text = "" Then Continue For
                Dim sz = g.MeasureString(t.Text, t.Font, bounds.Width)
                Using sf As New StringFormat With {.Alignment = StringAlignment.Center}
                    g.DrawString(t.Text, t.Font, Brushes.Black, New RectangleF(bounds.Left, top, bounds.Width, sz.Height), sf)
                End Using
                top += CInt(sz.Height) + 4
            Next
            Dim shown = Series.Where(Function(x) x.Visible).ToList()
            For Each s In shown
                Watch(If(s.DataSource, _dataSource))
            Next
            Dim data = shown.Select(Function(x) Tuple.Create(x, x.GetPoints())).ToList()
            Dim pies = data.Where(Function(x) x.Item1.IsPie).ToList()
            Dim xy = data.Where(Function(x) Not x.Item1.IsPie).ToList()
            ' legend entries: the points of the first pie, or one per series
            Dim entries As New List(Of Tuple(Of Color, String))
            If pies.Count > 0 Then
                Dim pts = pies(0).Item2
                For i = 0 To pts.Count - 1
                    entries.Add(Tuple.Create(Palette(i Mod Palette.Length), pts(i).Argument))
                Next
            Else
                For i = 0 To xy.Count - 1
                    Dim s = xy(i).Item1
                    entries.Add(Tuple.Create(SeriesColor(s, i), If(s.LegendTextPattern <> "" AndAlso Not s.LegendTextPattern.Contains("{"), s.LegendTextPattern, s.Name)))
                Next
            End If
            Dim plot As New Rectangle(bounds.Left + 4, top, bounds.Width - 8, bounds.Bottom - top - 4)
            If Legend.Visibility <> DefaultBoolean.False AndAlso entries.Count > 0 Then
                Dim lw = CInt(Math.Min(bounds.Width / 3, entries.Max(Function(x) g.MeasureString(x.Item2, Font).Width) + 24))
                Dim ly = plot.Top
                For Each en In entries
                    If ly + Font.Height > plot.Bottom Then Exit For
                    Using br As New SolidBrush(en.Item1)
                        g.FillRectangle(br, plot.Right - lw, ly + 2, 10, 10)
                    End Using
                    g.DrawString(en.Item2, Font, Brushes.Black, New RectangleF(plot.Right - lw + 14, ly, lw - 14, Font.Height + 2))
                    ly += Font.Height + 4
                Next
                plot.Width -= lw + 6
            End If
            If plot.Width < 20 OrElse plot.Height < 20 Then Return
            If pies.Count > 0 Then
                Dim w = plot.Width \ pies.Count
                For i = 0 To pies.Count - 1
                    DrawPie(g, New Rectangle(plot.Left + i * w, plot.Top, w, plot.Height), pies(i).Item1, pies(i).Item2)
                Next
            ElseIf xy.Count > 0 Then
                DrawXY(g, plot, xy)
            End If
        End Sub

        Private Shared Function SeriesColor(s As Series, index As Integer) As Color
            Return Palette(index Mod Palette.Length)
        End Function

        Private Sub DrawPie(g As Graphics, area As Rectangle, s As Series, pts As List(Of SeriesPoint))
            Dim total = pts.Where(Function(p) p.Value > 0).Sum(Function(p) p.Value)
            Dim d = Math.Min(area.Width, area.Height) - 20
            If d < 10 OrElse total <= 0 Then Return
            Dim r As New Rectangle(area.Left + (area.Width - d) \ 2, area.Top + (area.Height - d) \ 2, d, d)
            Dim angle As Single = -90
            Dim showLabels = s.LabelsVisibility <> DefaultBoolean.False
            For i = 0 To pts.Count - 1
                If pts(i).Value <= 0 Then Continue For
                Dim sweep = CSng(pts(i).Value / total * 360)
                Using br As New SolidBrush(Palette(i Mod Palette.Length))
                    g.FillPie(br, r, angle, sweep)
                End Using
                g.DrawPie(Pens.White, r, angle, sweep)
                If showLabels Then
                    Dim mid = (angle + sweep / 2) * Math.PI / 180
                    Dim txt = FormatPattern(s.Label.TextPattern, s, pts(i), total)
                    Dim sz = g.MeasureString(txt, Font)
                    Dim cx = r.Left + d / 2 + Math.Cos(mid) * d * 0.33, cy = r.Top + d / 2 + Math.Sin(mid) * d * 0.33
                    g.DrawString(txt, Font, Brushes.Black, CSng(cx - sz.Width / 2), CSng(cy - sz.Height / 2))
                End If
                angle += sweep
            Next
        End Sub

        Private Sub DrawXY(g As Graphics, plot As Rectangle, data As List(Of Tuple(Of Series, List(Of SeriesPoint))))
            Dim args As New List(Of String)
            For Each sd In data
                For Each p In sd.Item2
                    If Not args.Contains(p.Argument) Then args.Add(p.Argument)
                Next
            Next
            Dim all = data.SelectMany(Function(x) x.Item2).Select(Function(p) p.Value).ToList()
            Dim maxV = If(all.Count > 0, Math.Max(0, all.Max()), 1), minV = If(all.Count > 0, Math.Min(0, all.Min()), 0)
            If maxV = minV Then maxV = minV + 1
            Dim stepV = NiceStep((maxV - minV) / 5)
            maxV = Math.Ceiling(maxV / stepV) * stepV : minV = Math.Floor(minV / stepV) * stepV
            Dim labelW = CInt(Math.Max(g.MeasureString(maxV.ToString("N0"), Font).Width, g.MeasureString(minV.ToString("N0"), Font).Width)) + 6
            Dim area As New Rectangle(plot.Left + labelW, plot.Top + 4, plot.Width - labelW - 4, plot.Height - Font.Height - 12)
            If area.Width < 10 OrElse area.Height < 10 Then Return
            Dim yOf = Function(v As Double) CSng(area.Bottom - (v - minV) / (maxV - minV) * area.Height)
            Dim v0 = minV
            Do While v0 <= maxV + stepV / 2
                Dim y = yOf(v0)
                g.DrawLine(Pens.Gainsboro, area.Left, y, area.Right, y)
                Dim t = v0.ToString("N0")
                g.DrawString(t, Font, Brushes.Black, area.Left - g.MeasureString(t, Font).Width - 2, y - Font.Height / 2)
                v0 += stepV
            Loop
            g.DrawLine(Pens.Gray, area.Left, area.Top, area.Left, area.Bottom)
            g.DrawLine(Pens.Gray, area.Left, yOf(0), area.Right, yOf(0))
            If args.Count = 0 Then Return
            Dim gw = area.Width / args.Count
            Dim skip = Math.Max(1, CInt(Math.Ceiling(args.Count * 60 / area.Width)))
            Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                For i = 0 To args.Count - 1 Step skip
                    g.DrawString(args(i), Font, Brushes.Black, New RectangleF(CSng(area.Left + i * gw), area.Bottom + 4, CSng(gw * skip), Font.Height + 2), sf)
                Next
            End Using
            Dim bars = data.Where(Function(x) Not TypeOf x.Item1.View Is LineSeriesView).ToList()
            Dim bw = gw * 0.8 / Math.Max(1, bars.Count)
            For si = 0 To data.Count - 1
                Dim s = data(si).Item1, pts = data(si).Item2
                Dim col = SeriesColor(s, si)
                Dim total = pts.Sum(Function(p) p.Value)
                Dim prev As PointF? = Nothing
                For Each p In pts
                    Dim ai = args.IndexOf(p.Argument)
                    Dim yv = yOf(p.Value), y0 = yOf(0)
                    Dim anchor As PointF
                    If TypeOf s.View Is LineSeriesView Then
                        anchor = New PointF(CSng(area.Left + (ai + 0.5) * gw), yv)
                        Using pen As New Pen(col, 2)
                            If prev.HasValue Then g.DrawLine(pen, prev.Value, anchor)
                        End Using
                        Using br As New SolidBrush(col)
                            g.FillEllipse(br, anchor.X - 3, anchor.Y - 3, 6, 6)
                        End Using
                        prev = anchor
                    Else
                        Dim bi = bars.FindIndex(Function(b) b.Item1 Is s)
                        Dim x = CSng(area.Left + ai * gw + gw * 0.1 + bi * bw)
                        Using br As New SolidBrush(col)
                            g.FillRectangle(br, x, Math.Min(yv, y0), CSng(Math.Max(1, bw - 1)), Math.Max(1, Math.Abs(y0 - yv)))
                        End Using
                        anchor = New PointF(CSng(x + bw / 2), Math.Min(yv, y0))
                    End If
                    If s.LabelsVisibility = DefaultBoolean.True Then
                        Dim txt = FormatPattern(s.Label.TextPattern, s, p, total)
                        Dim sz = g.MeasureString(txt, Font)
                        g.DrawString(txt, Font, Brushes.Black, anchor.X - sz.Width / 2, anchor.Y - sz.Height - 1)
                    End If
                Next
            Next
        End Sub

        Private Shared Function NiceStep(raw As Double) As Double
            If raw <= 0 Then Return 1
            Dim mag = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each m In {1, 2, 2.5, 5, 10}
                If raw <= m * mag Then Return m * mag
            Next
            Return 10 * mag
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

End Namespace
