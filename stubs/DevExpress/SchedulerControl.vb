' Stand-in for the DevExpress XtraScheduler controls used by SyteLio (see README).
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.XtraScheduler

    ''' <summary>
    ''' Shows the appointments of the visible period as day cells (one column a day, a grid of weeks for the month).
    ''' Double-click opens an appointment or creates one on the clicked day; Delete removes the selected one.
    ''' </summary>
    Partial Public Class SchedulerControl
        Inherits Control
        Implements ISupportInitialize
        Private _storage As SchedulerStorage
        Private _start As Date = Today
        Private _view As SchedulerViewType = SchedulerViewType.Day
        Private _selected As Appointment
        Private _selectedDay As Date = Today
        Private ReadOnly _aptRects As New List(Of KeyValuePair(Of Rectangle, Appointment))
        Private ReadOnly _dayRects As New List(Of KeyValuePair(Of Rectangle, Date))
        Private _prevRect, _nextRect As Rectangle
        Private ReadOnly _menu As New ContextMenuStrip
        Public Event EditAppointmentFormShowing As AppointmentFormEventHandler

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.UserPaint, True)
            BackColor = SystemColors.Window
            _menu.Items.Add("Novo compromisso", Nothing, Sub() CreateAppointment(False, False))
            _menu.Items.Add("Abrir", Nothing, Sub() If _selected IsNot Nothing Then ShowEditAppointmentForm(_selected))
            _menu.Items.Add("Excluir", Nothing, Sub() DeleteSelectedAppointments())
            ContextMenuStrip = _menu
        End Sub

        Public ReadOnly Property Views As New SchedulerViewRepository
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization
        Public ReadOnly Property PrintStyles As New DevExpress.XtraScheduler.Printing.SchedulerPrintStyleCollection
        Public ReadOnly Property DayView As DayView
            Get
                Return Views.DayView
            End Get
        End Property

        Public Property DataStorage As SchedulerStorage
            Get
                Return _storage
            End Get
            Set(value As SchedulerStorage)
                If _storage IsNot Nothing Then RemoveHandler _storage.DataChanged, AddressOf OnDataChanged
                _storage = value
                If _storage IsNot Nothing Then AddHandler _storage.DataChanged, AddressOf OnDataChanged
                Invalidate()
            End Set
        End Property

        Private Sub OnDataChanged(sender As Object, e As EventArgs)
            If _selected IsNot Nothing AndAlso (_selected.Row Is Nothing OrElse _selected.Row.RowState = DataRowState.Deleted OrElse _selected.Row.RowState = DataRowState.Detached) Then _selected = Nothing
            Invalidate()
        End Sub

        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(value As Date)
                _start = value.Date
                Invalidate()
            End Set
        End Property

        Public Property ActiveViewType As SchedulerViewType
            Get
                Return _view
            End Get
            Set(value As SchedulerViewType)
                _view = value
                GoToDate(_selectedDay)
            End Set
        End Property

        Private Shared Function WeekStart(d As Date) As Date
            Dim f = CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
            Return d.Date.AddDays(-((7 + d.DayOfWeek - f) Mod 7))
        End Function

        ''' <summary>Moves the visible period to the one holding the date.</summary>
        Public Sub GoToDate(d As Date)
            _selectedDay = d.Date
            Select Case _view
                Case SchedulerViewType.Day : _start = d.Date
                Case SchedulerViewType.WorkWeek : _start = d.Date.AddDays(-((7 + d.DayOfWeek - DayOfWeek.Monday) Mod 7))
                Case SchedulerViewType.Month : _start = New Date(d.Year, d.Month, 1)
                Case Else : _start = WeekStart(d)
            End Select
            Invalidate()
        End Sub

        ''' <summary>The days the active view shows.</summary>
        Public Function VisibleDays() As List(Of Date)
            Dim first = _start, n As Integer
            Select Case _view
                Case SchedulerViewType.Day : n = 1
                Case SchedulerViewType.WorkWeek : n = 5
                Case SchedulerViewType.Month
                    first = WeekStart(_start) : n = 42
                Case Else : n = 7
            End Select
            Return Enumerable.Range(0, n).Select(Function(i) first.AddDays(i)).ToList()
        End Function

        Private Sub MovePeriod(dir As Integer)
            Select Case _view
                Case SchedulerViewType.Day : _start = _start.AddDays(dir)
                Case SchedulerViewType.Month : _start = _start.AddMonths(dir)
                Case Else : _start = _start.AddDays(7 * dir)
            End Select
            _selectedDay = _start
            Invalidate()
        End Sub

        ''' <summary>The stored appointments that touch the day, all-day ones first, then by start.</summary>
        Public Function GetAppointments(day As Date) As List(Of Appointment)
            If _storage Is Nothing Then Return New List(Of Appointment)
            Dim d0 = day.Date, d1 = day.Date.AddDays(1)
            Return _storage.Appointments.Items.Where(Function(a) a.Start < d1 AndAlso (a.End > d0 OrElse a.Start >= d0)).
                OrderByDescending(Function(a) a.AllDay).ThenBy(Function(a) a.Start).ToList()
        End Function

        Private Function PeriodText(days As List(Of Date)) As String
            If _view = SchedulerViewType.Month Then Return _start.ToString("MMMM yyyy")
            If days.Count = 1 Then Return days(0).ToString("D")
            Return days(0).ToString("d") & " - " & days(days.Count - 1).ToString("d")
        End Function

        Private Function LabelColor(a As Appointment) As Color
            Dim i As Integer
            If _storage IsNot Nothing AndAlso Integer.TryParse(Convert.ToString(a.LabelKey), i) AndAlso i > 0 AndAlso i < _storage.Appointments.Labels.Count Then
                Return _storage.Appointments.Labels(i).Color
            End If
            Return Color.FromArgb(230, 238, 250)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Render(e.Graphics, ClientRectangle, Font, Font)
        End Sub

        ''' <summary>Draws the visible period into the rectangle and records where each day and appointment is.</summary>
        Friend Sub Render(g As Graphics, bounds As Rectangle, headFont As Font, aptFont As Font)
            _aptRects.Clear()
            _dayRects.Clear()
            g.FillRectangle(SystemBrushes.Window, bounds)
            Dim days = VisibleDays()
            Dim headH = headFont.Height + 8
            Dim head As New Rectangle(bounds.X, bounds.Y, bounds.Width, headH)
            g.FillRectangle(SystemBrushes.Control, head)
            _prevRect = New Rectangle(head.X, head.Y, headH, headH)
            _nextRect = New Rectangle(head.Right - headH, head.Y, headH, headH)
            Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                g.DrawString("<", headFont, SystemBrushes.ControlText, _prevRect, sf)
                g.DrawString(">", headFont, SystemBrushes.ControlText, _nextRect, sf)
                g.DrawString(PeriodText(days), headFont, SystemBrushes.ControlText, head, sf)
            End Using
            Dim cols = If(_view = SchedulerViewType.Month, 7, days.Count)
            Dim rows = If(_view = SchedulerViewType.Month, 6, 1)
            Dim area As New Rectangle(bounds.X, bounds.Y + headH, bounds.Width, bounds.Height - headH)
            If area.Width < cols OrElse area.Height < rows Then Return
            Dim cw = area.Width / cols, ch = area.Height / rows
            Dim lineH = aptFont.Height + 4
            For i = 0 To days.Count - 1
                Dim d = days(i)
                Dim cell As New Rectangle(CInt(area.X + (i Mod cols) * cw), CInt(area.Y + (i \ cols) * ch), CInt(cw), CInt(ch))
                _dayRects.Add(New KeyValuePair(Of Rectangle, Date)(cell, d))
                If d = _selectedDay Then g.FillRectangle(Brushes.AliceBlue, cell)
                Dim caption = If(_view = SchedulerViewType.Month, d.Day.ToString(), d.ToString("ddd dd/MM"))
                Dim capRect As New Rectangle(cell.X, cell.Y, cell.Width, lineH)
                If d = Today Then g.FillRectangle(Brushes.LightGoldenrodYellow, capRect)
                Dim capBrush = If(_view = SchedulerViewType.Month AndAlso d.Month <> _start.Month, SystemBrushes.GrayText, SystemBrushes.ControlText)
                g.DrawString(caption, aptFont, capBrush, capRect.X + 2, capRect.Y + 2)
                g.DrawRectangle(SystemPens.ControlDark, cell)
                Dim y = cell.Y + lineH
                Dim apts = GetAppointments(d)
                For j = 0 To apts.Count - 1
                    If y + lineH > cell.Bottom Then
                        g.DrawString("...", aptFont, SystemBrushes.ControlText, cell.Right - 16, cell.Bottom - lineH)
                        Exit For
                    End If
                    Dim a = apts(j)
                    Dim r As New Rectangle(cell.X + 2, y, cell.Width - 4, lineH - 1)
                    Using b As New SolidBrush(LabelColor(a))
                        g.FillRectangle(b, r)
                    End Using
                    g.DrawRectangle(If(a Is _selected, Pens.Black, SystemPens.ControlDark), r)
                    Dim txt = AppointmentText(a)
                    Using sf As New StringFormat With {.FormatFlags = StringFormatFlags.NoWrap, .Trimming = StringTrimming.EllipsisCharacter}
                        g.DrawString(txt, aptFont, Brushes.Black, New RectangleF(r.X + 2, r.Y + 1, r.Width - 4, r.Height - 1), sf)
                    End Using
                    _aptRects.Add(New KeyValuePair(Of Rectangle, Appointment)(r, a))
                    y += lineH
                Next
            Next
        End Sub

        Private Function AppointmentText(a As Appointment) As String
            Dim txt = If(a.AllDay, a.Subject, a.Start.ToString("HH:mm") & " " & a.Subject)
            If _view = SchedulerViewType.Day AndAlso a.Location <> "" Then txt &= " (" & a.Location & ")"
            Return txt
        End Function

        Private Function AppointmentAt(p As Point) As Appointment
            For Each kv In _aptRects
                If kv.Key.Contains(p) Then Return kv.Value
            Next
            Return Nothing
        End Function

        Private Function DayAt(p As Point) As Date?
            For Each kv In _dayRects
                If kv.Key.Contains(p) Then Return kv.Value
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            If _prevRect.Contains(e.Location) Then MovePeriod(-1) : Return
            If _nextRect.Contains(e.Location) Then MovePeriod(1) : Return
            Dim d = DayAt(e.Location)
            If d.HasValue Then _selectedDay = d.Value
            _selected = AppointmentAt(e.Location)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim a = AppointmentAt(e.Location)
            If a IsNot Nothing Then
                ShowEditAppointmentForm(a)
            ElseIf DayAt(e.Location).HasValue Then
                CreateAppointment(False, False)
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Delete Then DeleteSelectedAppointments()
            If e.KeyCode = Keys.Enter AndAlso _selected IsNot Nothing Then ShowEditAppointmentForm(_selected)
        End Sub

        ''' <summary>Raises EditAppointmentFormShowing for the appointment (a stored one, or a new one not yet stored).</summary>
        Public Sub ShowEditAppointmentForm(apt As Appointment)
            Dim isNew = apt.Row Is Nothing
            If isNew AndAlso OptionsCustomization.AllowAppointmentCreate = UsedAppointmentType.None Then Return
            If Not isNew AndAlso OptionsCustomization.AllowAppointmentEdit = UsedAppointmentType.None Then Return
            Dim e As New AppointmentFormEventArgs(apt)
            RaiseEvent EditAppointmentFormShowing(Me, e)
            Invalidate()
        End Sub

        ''' <summary>Opens the edit form for a new appointment on the selected day (09:00, 30 minutes).</summary>
        Public Sub CreateAppointment(allDay As Boolean, recurring As Boolean)
            If _storage Is Nothing Then Return
            Dim apt = _storage.CreateAppointment(AppointmentType.Normal)
            apt.AllDay = allDay
            apt.Start = _selectedDay.AddHours(If(allDay, 0, 9))
            apt.End = If(allDay, _selectedDay.AddDays(1), apt.Start.AddMinutes(30))
            ShowEditAppointmentForm(apt)
        End Sub

        Public Sub DeleteSelectedAppointments()
            If _selected Is Nothing OrElse _storage Is Nothing Then Return
            If OptionsCustomization.AllowAppointmentDelete = UsedAppointmentType.None Then Return
            Dim a = _selected
            _selected = Nothing
            _storage.Appointments.Remove(a)
            Invalidate()
        End Sub

        ''' <summary>
        ''' Previews the visible period as a landscape page in the view's print style (its fonts and margins): the
        ''' period's title, then a cell a day (a grid of weeks for the month) with its appointments as text.
        ''' </summary>
        Public Sub ShowPrintPreview()
            Dim style As DevExpress.XtraScheduler.Printing.SchedulerPrintStyle
            Select Case _view
                Case SchedulerViewType.Day : style = PrintStyles.OfType(Of DevExpress.XtraScheduler.Printing.DailyPrintStyle)().FirstOrDefault()
                Case SchedulerViewType.Month : style = PrintStyles.OfType(Of DevExpress.XtraScheduler.Printing.MonthlyPrintStyle)().FirstOrDefault()
                Case Else : style = PrintStyles.OfType(Of DevExpress.XtraScheduler.Printing.WeeklyPrintStyle)().FirstOrDefault()
            End Select
            If style Is Nothing Then style = New DevExpress.XtraScheduler.Printing.SchedulerPrintStyle()
            Dim m = style.PageSettings.Margins
            Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem()) With {
                .Landscape = True, .Margins = New System.Drawing.Printing.Margins(m.Left, m.Right, m.Top, m.Bottom)}
            ' A landscape letter page is 1100 x 850 hundredths of an inch; the areas are drawn in pixels (96 an inch).
            AddHandler link.CreateReportHeaderArea, Sub(s, e) PrintPeriod(e.Graph, (1100 - m.Left - m.Right) * 96 \ 100, (850 - m.Top - m.Bottom) * 96 \ 100, style.HeadingsFont, style.AppointmentFont)
            link.CreateDocument()
            link.ShowPreview()
        End Sub

        ''' <summary>Draws the visible period as Render lays it out, in bricks of text.</summary>
        Private Sub PrintPeriod(g As DevExpress.XtraPrinting.BrickGraphics, width As Integer, height As Integer, headFont As Font, aptFont As Font)
            Dim days = VisibleDays()
            Dim headH = headFont.Height + 8
            g.DrawString(PeriodText(days), Color.Black, New RectangleF(0, 0, width, headH), DevExpress.XtraPrinting.BorderSide.None).FontOverride = headFont
            Dim cols = If(_view = SchedulerViewType.Month, 7, days.Count)
            Dim rows = If(_view = SchedulerViewType.Month, 6, 1)
            Dim cw = width / cols, ch = (height - headH) / rows
            Dim capH = headFont.Height + 4
            For i = 0 To days.Count - 1
                Dim d = days(i)
                Dim cell As New RectangleF(CSng((i Mod cols) * cw), CSng(headH + (i \ cols) * ch), CSng(cw), CSng(ch))
                g.DrawRect(cell, DevExpress.XtraPrinting.BorderSide.All, Color.Transparent, Color.Gray)
                Dim caption = If(_view = SchedulerViewType.Month, d.Day.ToString(), d.ToString("ddd dd/MM"))
                g.DrawString(caption, Color.Black, New RectangleF(cell.X + 2, cell.Y + 2, cell.Width - 4, capH), DevExpress.XtraPrinting.BorderSide.None).FontOverride = headFont
                Dim texts = GetAppointments(d).Select(Function(a) AppointmentText(a))
                g.DrawString(String.Join(vbCrLf, texts), Color.Black, New RectangleF(cell.X + 2, cell.Y + capH + 2, cell.Width - 4, cell.Height - capH - 4), DevExpress.XtraPrinting.BorderSide.None).FontOverride = aptFont
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            GoToDate(_start)
        End Sub
    End Class

    ''' <summary>A month calendar that moves its scheduler to the chosen date.</summary>
    Partial Public Class DateNavigator
        Inherits DevExpress.XtraEditors.Controls.CalendarControlBase
        Implements ISupportInitialize
        Public Sub New()
            MaxSelectionCount = 42
        End Sub
        Public Property SchedulerControl As SchedulerControl
        Public Property AllowAnimatedContentChange As Boolean
        Public Property CellPadding As Padding
        Public Shadows Property FirstDayOfWeek As DayOfWeek
            Get
                Return CType((CInt(MyBase.FirstDayOfWeek) + 1) Mod 7, DayOfWeek)
            End Get
            Set(value As DayOfWeek)
                MyBase.FirstDayOfWeek = CType((CInt(value) + 6) Mod 7, Day)
            End Set
        End Property
        Public Property DateTime As Date
            Get
                Return SelectionStart.Date
            End Get
            Set(value As Date)
                SetDate(value)
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return DateTime
            End Get
            Set(value As Object)
                If value IsNot Nothing AndAlso Not IsDBNull(value) Then DateTime = CDate(value)
            End Set
        End Property
        ''' <summary>The day after the last selected day.</summary>
        Public Shadows ReadOnly Property SelectionEnd As Date
            Get
                Return MyBase.SelectionEnd.Date.AddDays(1)
            End Get
        End Property
        Protected Overrides Sub OnDateSelected(e As DateRangeEventArgs)
            MyBase.OnDateSelected(e)
            If SchedulerControl IsNot Nothing Then SchedulerControl.GoToDate(e.Start)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Partial Public Class CalendarControlBase
        Public ReadOnly Property CalendarTimeProperties As New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.UI

    ''' <summary>Edits a copy of an appointment for an edit form; ApplyChanges stores it (insert or change).</summary>
    Partial Public Class AppointmentFormController
        Public Sub New(control As SchedulerControl, apt As Appointment)
            Me.Control = control
            SourceAppointment = apt
            EditedAppointmentCopy = apt.Copy()
        End Sub
        Public ReadOnly Property Control As SchedulerControl
        Public ReadOnly Property SourceAppointment As Appointment
        Public ReadOnly Property EditedAppointmentCopy As Appointment
        Public ReadOnly Property IsNewAppointment As Boolean
            Get
                Return SourceAppointment.Row Is Nothing
            End Get
        End Property
        Public ReadOnly Property Labels As AppointmentLabelCollection
            Get
                Return Control.DataStorage.Appointments.Labels
            End Get
        End Property
        Public Function ApplyChanges() As Boolean
            Dim st = Control.DataStorage.Appointments
            If IsNewAppointment Then
                SourceAppointment.CopyFrom(EditedAppointmentCopy)
                st.Add(SourceAppointment)
                Return True
            End If
            Return st.Change(SourceAppointment, EditedAppointmentCopy)
        End Function
        Public ReadOnly Property CanDeleteAppointment As Boolean
            Get
                Return Not IsNewAppointment AndAlso Control.OptionsCustomization.AllowAppointmentDelete <> UsedAppointmentType.None
            End Get
        End Property
        Public Sub DeleteAppointment()
            If CanDeleteAppointment Then Control.DataStorage.Appointments.Remove(SourceAppointment)
        End Sub
    End Class

End Namespace
