' Stand-in for the DevExpress XtraEditors editors used by SyteLio (see README).
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>A text box: Text is what is shown, EditValue the value (the typed text, or what code or binding set).</summary>
    Partial Public Class TextEdit
        Inherits BaseEdit
        Protected ReadOnly _box As TextBox
        Protected _updating As Boolean

        Public Sub New()
            _box = New TextBox With {.BorderStyle = Windows.Forms.BorderStyle.FixedSingle}
            AttachInner(_box)
            AddHandler _box.TextChanged, AddressOf BoxTextChanged
            AddHandler _box.Leave, Sub(s, e) OnBoxLeave()
            AddHandler _box.KeyDown, Sub(s, e)
                                         If e.KeyCode = Keys.Enter Then CommitText()
                                     End Sub
            Size = New Size(100, 20)
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemTextEdit)
            End Get
        End Property

        Private _pending As Boolean

        Private Sub BoxTextChanged(sender As Object, e As EventArgs)
            If _updating Then Return
            If CommitOnLeave Then
                _pending = True
            Else
                Dim v As Object = Nothing
                If TryParseText(_box.Text, v) Then SetEditValue(v, False)
            End If
            OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>True when typed text becomes the value only on leaving, on Enter, or when the value is read.</summary>
        Protected Overridable ReadOnly Property CommitOnLeave As Boolean
            Get
                Return False
            End Get
        End Property

        Private Sub CommitText()
            If Not _pending Then Return
            _pending = False
            Dim v As Object = Nothing
            If TryParseText(_box.Text, v) Then SetEditValue(v, False)
        End Sub

        Public Overrides Property EditValue As Object
            Get
                CommitText()
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                _pending = False
                MyBase.EditValue = value
            End Set
        End Property

        ''' <summary>Turns typed text into a value; False keeps the last value.</summary>
        Protected Overridable Function TryParseText(text As String, ByRef value As Object) As Boolean
            value = text
            Return True
        End Function

        Protected Overridable Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is String Then Return DirectCast(value, String)
            Return GetDisplayText(value)
        End Function

        ''' <summary>On leaving, shows the value in its display form again.</summary>
        Protected Overridable Sub OnBoxLeave()
            CommitText()
            UpdateDisplay()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            Dim t = FormatValue(EditValue)
            If _box.Text = t Then Return
            _updating = True
            Try
                _box.Text = t
            Finally
                _updating = False
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub

        Public Overrides Property Text As String
            Get
                Return _box.Text
            End Get
            Set(value As String)
                If Not _gravando Then _box.Text = If(value, "")
            End Set
        End Property

        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = Properties
            _box.CharacterCasing = p.CharacterCasing
            _box.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            _box.PasswordChar = p.PasswordChar
            Dim bp = TryCast(p, RepositoryItemButtonEdit)
            _box.ReadOnly = p.ReadOnly OrElse (bp IsNot Nothing AndAlso bp.TextEditStyle <> TextEditStyles.Standard)
        End Sub

        Public Property SelectionStart As Integer
            Get
                Return _box.SelectionStart
            End Get
            Set(value As Integer)
                _box.SelectionStart = value
            End Set
        End Property
        Public Property SelectionLength As Integer
            Get
                Return _box.SelectionLength
            End Get
            Set(value As Integer)
                _box.SelectionLength = value
            End Set
        End Property
        Public Property SelectedText As String
            Get
                Return _box.SelectedText
            End Get
            Set(value As String)
                _box.SelectedText = value
            End Set
        End Property
    End Class

    Partial Public Class ButtonEdit
        Inherits TextEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemButtonEdit)
            End Get
        End Property
    End Class

    Partial Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            _box.Multiline = True
            _box.AcceptsReturn = True
            _box.ScrollBars = ScrollBars.Vertical
            Size = New Size(100, 96)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemMemoEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property AcceptsEnter As Boolean
            Get
                Return True
            End Get
        End Property
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            _box.ScrollBars = Properties.ScrollBars
            _box.WordWrap = Properties.WordWrap
        End Sub
    End Class

    ''' <summary>A text box that holds a Decimal: typing updates the value, leaving shows it formatted.</summary>
    Partial Public Class CalcEdit
        Inherits ButtonEdit
        ''' <summary>
        ''' This stub adds no calculator drop-down and leaves any popup to the base classes, so a
        ''' value arrives only as typed text or through EditValue and Value; DevExpress's CalcEdit
        ''' opens a drop-down calculator from its button.
        ''' </summary>
        Public Sub New()
            _box.TextAlign = HorizontalAlignment.Right
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemCalcEdit)
            End Get
        End Property
        Public Property Value As Decimal
            Get
                Return ToDecimal(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
        Friend Shared Function ToDecimal(v As Object) As Decimal
            If v Is Nothing OrElse IsDBNull(v) Then Return 0D
            If TypeOf v Is String Then
                Dim d As Decimal
                Return If(Decimal.TryParse(DirectCast(v, String), NumberStyles.Number Or NumberStyles.AllowCurrencySymbol, CultureInfo.CurrentCulture, d), d, 0D)
            End If
            Try
                Return Convert.ToDecimal(v)
            Catch ex As Exception
                Return 0D
            End Try
        End Function
        Protected Overrides Function TryParseText(text As String, ByRef value As Object) As Boolean
            Return ParseNumber(text, value, Properties.AllowNullInput = DefaultBoolean.True)
        End Function
        ''' <summary>Reads a number as typed; empty text gives 0, or Nothing when null input is allowed.</summary>
        Friend Shared Function ParseNumber(text As String, ByRef value As Object, allowNull As Boolean) As Boolean
            Dim t = text.Trim().Replace(CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol, "").Trim()
            If t = "" Then
                value = If(allowNull, Nothing, CObj(0D))
                Return True
            End If
            Dim d As Decimal
            If Decimal.TryParse(t, NumberStyles.Number, CultureInfo.CurrentCulture, d) Then
                value = d
                Return True
            End If
            Return False
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is String Then value = ToDecimal(value)
            Return Properties.GetDisplayText(value)
        End Function
    End Class

    ''' <summary>A Decimal editor: Up and Down keys step by Increment within MinValue..MaxValue (no limits when both are 0).</summary>
    Partial Public Class SpinEdit
        Inherits ButtonEdit
        Public Sub New()
            _box.TextAlign = HorizontalAlignment.Right
            AddHandler _box.KeyDown, AddressOf SpinKeyDown
            AddHandler _box.MouseWheel, Sub(s, e) If Not Properties.ReadOnly AndAlso _box.Focused Then Value = Limit(Value + Math.Sign(e.Delta) * Properties.Increment)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemSpinEdit)
            End Get
        End Property
        ''' <summary>
        ''' Returns False, so this stub's SpinEdit shows no spin buttons and steps only with the Up
        ''' and Down keys and the mouse wheel; DevExpress's SpinEdit shows up and down spin buttons
        ''' by default.
        ''' </summary>
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property
        Public Property Value As Decimal
            Get
                Return CalcEdit.ToDecimal(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
        Private Function Limit(v As Decimal) As Decimal
            Dim p = Properties
            If p.MinValue = 0D AndAlso p.MaxValue = 0D Then Return v
            Return Math.Min(Math.Max(v, p.MinValue), p.MaxValue)
        End Function
        Private Sub SpinKeyDown(sender As Object, e As KeyEventArgs)
            If Properties.ReadOnly Then Return
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                Value = Limit(Value + If(e.KeyCode = Keys.Up, 1, -1) * Properties.Increment)
                e.Handled = True
            End If
        End Sub
        Protected Overrides Function TryParseText(text As String, ByRef value As Object) As Boolean
            Return CalcEdit.ParseNumber(text, value, Properties.AllowNullInput = DefaultBoolean.True)
        End Function
        Protected Overrides Sub OnBoxLeave()
            If EditValue IsNot Nothing AndAlso Not IsDBNull(EditValue) Then
                Dim v = CalcEdit.ToDecimal(EditValue)
                If Limit(v) <> v Then EditValue = Limit(v)
            End If
            MyBase.OnBoxLeave()
        End Sub
        Protected Overrides Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is String Then value = CalcEdit.ToDecimal(value)
            Return Properties.GetDisplayText(value)
        End Function
    End Class

    ''' <summary>A date editor: a text box (typed dates, empty for none) with a drop-down calendar.</summary>
    Partial Public Class DateEdit
        Inherits ButtonEdit
        Private _popup As ToolStripDropDown
        Public Sub New()
            AddHandler _box.KeyDown, Sub(s, e)
                                         If e.KeyCode = Keys.Down AndAlso e.Alt Then ShowPopup()
                                     End Sub
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemDateEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property HasPopup As Boolean
            Get
                Return True
            End Get
        End Property
        Protected Overrides ReadOnly Property CommitOnLeave As Boolean
            Get
                Return True
            End Get
        End Property
        ''' <summary>The date, or Date.MinValue when there is none.</summary>
        Public Property DateTime As Date
            Get
                Dim v = EditValue
                If TypeOf v Is Date Then Return DirectCast(v, Date)
                If TypeOf v Is String Then
                    Dim d As Date
                    If Date.TryParse(DirectCast(v, String), d) Then Return d
                End If
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overrides Function TryParseText(text As String, ByRef value As Object) As Boolean
            If text.Trim() = "" Then
                value = Nothing
                Return Properties.AllowNullInput <> DefaultBoolean.False
            End If
            Dim d As Date
            Dim fmt = If(Properties.EditFormat.FormatString <> "", Properties.EditFormat.FormatString, "d")
            If Date.TryParseExact(text.Trim(), fmt, CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse
               Date.TryParse(text.Trim(), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                If TypeOf EditValue Is Date AndAlso DirectCast(EditValue, Date).Date = d.Date Then d = DirectCast(EditValue, Date)
                value = d
                Return True
            End If
            Return False
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Date Then Return Properties.GetDisplayText(value)
            Return Convert.ToString(value)
        End Function
        Public Overrides Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Enabled Then Return
            ClosePopup()
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
            Dim cur = DateTime
            If cur <> Date.MinValue Then cal.SetDate(cur)
            AddHandler cal.DateSelected, Sub(s, e)
                                             Dim keepTime = If(TypeOf EditValue Is Date, DirectCast(EditValue, Date).TimeOfDay, TimeSpan.Zero)
                                             EditValue = e.Start.Date + keepTime
                                             ClosePopup()
                                         End Sub
            Dim host As New ToolStripControlHost(cal) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = cal.Size}
            _popup = New ToolStripDropDown With {.Padding = Padding.Empty}
            _popup.Items.Add(host)
            _popup.Show(Me, New Point(0, Height))
        End Sub
        Public Overrides Sub ClosePopup()
            If _popup IsNot Nothing Then
                Dim p = _popup
                _popup = Nothing
                p.Close() : p.Dispose()
            End If
        End Sub
        Protected Overrides Sub OnEditorButtonClick(b As EditorButton)
            MyBase.OnEditorButtonClick(b)
            If (b.Kind = ButtonPredefines.Clear OrElse b.Kind = ButtonPredefines.Delete) AndAlso Not Properties.ReadOnly Then EditValue = Nothing
        End Sub
    End Class

    ''' <summary>A time editor: EditValue and Time hold a Date whose time part is edited as text.</summary>
    Partial Public Class TimeEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTimeEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemTimeEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property CommitOnLeave As Boolean
            Get
                Return True
            End Get
        End Property
        Public Property Time As Date
            Get
                Return If(TypeOf EditValue Is Date, DirectCast(EditValue, Date), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Private ReadOnly Property TimeFormat As String
            Get
                Dim p = Properties
                If p.DisplayFormat.FormatString <> "" Then Return p.DisplayFormat.FormatString
                If p.Mask.EditMask <> "" Then Return p.Mask.EditMask
                Return "T"
            End Get
        End Property
        Protected Overrides Function TryParseText(text As String, ByRef value As Object) As Boolean
            If text.Trim() = "" Then
                value = Nothing
                Return True
            End If
            Dim d As Date
            If Date.TryParseExact(text.Trim(), TimeFormat, CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault, d) OrElse
               Date.TryParse(text.Trim(), CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault, d) Then
                Dim baseDate = If(TypeOf EditValue Is Date, DirectCast(EditValue, Date).Date, Date.MinValue)
                value = baseDate + d.TimeOfDay
                Return True
            End If
            Return False
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is Date Then Return DirectCast(value, Date).ToString(TimeFormat)
            Return MyBase.FormatValue(value)
        End Function
    End Class

    ''' <summary>Base of LookUpEdit and SearchLookUpEdit: a drop-down list of the rows of Properties.DataSource.</summary>
    Partial Public Class LookUpEditBase
        Inherits BaseEdit
        Protected ReadOnly _combo As ComboBox
        Private _updating As Boolean
        Public Sub New()
            _combo = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .IntegralHeight = False}
            AttachInner(_combo)
            AddHandler _combo.SelectedIndexChanged, AddressOf ComboSelected
            AddHandler _combo.KeyDown, AddressOf ComboKeyDown
            Size = New Size(100, 20)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(PropertiesBase, RepositoryItemLookUpEditBase)
            End Get
        End Property

        ''' <summary>Refills the list from DataSource once the current changes are done (a table filled row by row refills once).</summary>
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            _combo.Enabled = Not Properties.ReadOnly
            If Not IsHandleCreated Then Return
            If _refillPosted Then Return
            _refillPosted = True
            BeginInvoke(New MethodInvoker(AddressOf RefillList))
        End Sub

        Private _refillPosted As Boolean

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            RefillList()
        End Sub

        ''' <summary>Fills the list from DataSource and selects the row of EditValue.</summary>
        Private Sub RefillList()
            _refillPosted = False
            Dim p = Properties
            _updating = True
            Try
                _combo.BeginUpdate()
                _combo.Items.Clear()
                Dim n = p.RowCount()
                For i = 0 To n - 1
                    ' Each entry is only the DisplayMember text of a row, or the ValueMember text
                    ' when DisplayMember is empty, so the drop-down shows a single column;
                    ' DevExpress's LookUpEdit popup shows the columns set in Properties.Columns.
                    _combo.Items.Add(Convert.ToString(p.GetRowValue(i, If(p.DisplayMember <> "", p.DisplayMember, p.ValueMember))))
                Next
                _combo.MaxDropDownItems = Math.Max(1, Math.Min(100, p.DropDownRows))
                _combo.EndUpdate()
            Finally
                _updating = False
            End Try
            UpdateDisplay()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            Dim i = Properties.FindRowByKey(EditValue)
            If i >= _combo.Items.Count Then i = -1
            If _combo.SelectedIndex = i Then Return
            _updating = True
            Try
                _combo.SelectedIndex = i
            Finally
                _updating = False
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub

        Private Sub ComboSelected(sender As Object, e As EventArgs)
            If _updating Then Return
            Dim i = _combo.SelectedIndex
            SetEditValue(If(i < 0, Nothing, Properties.GetKeyValue(i)), False)
            OnTextChanged(EventArgs.Empty)
        End Sub

        Private Sub ComboKeyDown(sender As Object, e As KeyEventArgs)
            If (e.KeyCode = Keys.Delete OrElse (e.KeyCode = Keys.Back AndAlso Not _combo.DroppedDown)) AndAlso Not Properties.ReadOnly AndAlso
               Properties.AllowNullInput <> DefaultBoolean.False Then
                EditValue = Nothing
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnEditorButtonClick(b As EditorButton)
            MyBase.OnEditorButtonClick(b)
            If (b.Kind = ButtonPredefines.Clear OrElse b.Kind = ButtonPredefines.Delete) AndAlso Not Properties.ReadOnly Then EditValue = Nothing
        End Sub

        ''' <summary>Index of the row of EditValue in DataSource; setting it selects that row's value.</summary>
        Public Property ItemIndex As Integer
            Get
                Return Properties.FindRowByKey(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value < 0 OrElse value >= Properties.RowCount(), Nothing, Properties.GetKeyValue(value))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return ""
                Return Properties.GetDisplayText(v)
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    EditValue = Nothing
                Else
                    Dim i = Properties.FindRowByDisplayText(value)
                    If i >= 0 Then EditValue = Properties.GetKeyValue(i)
                End If
            End Set
        End Property

    End Class

    Partial Public Class LookUpEdit
        Inherits LookUpEditBase
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    Partial Public Class SearchLookUpEdit
        Inherits LookUpEditBase
        ''' <summary>
        ''' In this stub, SearchLookUpEdit gets the same plain drop-down list as LookUpEdit from
        ''' LookUpEditBase, with no search box; DevExpress's SearchLookUpEdit opens a grid with a
        ''' find panel for filtering rows.
        ''' </summary>
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class

    ''' <summary>A combo box of Properties.Items; EditValue is the chosen item or the typed text.</summary>
    Partial Public Class ComboBoxEdit
        Inherits BaseEdit
        Protected ReadOnly _combo As ComboBox
        Private _updating As Boolean
        Private _lastIndex As Integer = -1
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            _combo = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False}
            AttachInner(_combo)
            AddHandler _combo.SelectedIndexChanged, AddressOf ComboSelected
            AddHandler _combo.TextChanged, AddressOf ComboTextChanged
            Size = New Size(100, 20)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(PropertiesBase, RepositoryItemComboBox)
            End Get
        End Property
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = Properties
            _updating = True
            Try
                _combo.BeginUpdate()
                _combo.Items.Clear()
                For Each it In p.Items
                    _combo.Items.Add(If(it, ""))
                Next
                _combo.EndUpdate()
                _combo.DropDownStyle = If(p.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                _combo.MaxDropDownItems = Math.Max(1, Math.Min(100, p.DropDownRows))
                If _combo.DropDownStyle = ComboBoxStyle.DropDown Then _combo.MaxLength = If(p.MaxLength > 0, p.MaxLength, 0)
                _combo.Enabled = Not p.ReadOnly
            Finally
                _updating = False
            End Try
            UpdateDisplay()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            Dim v = EditValue
            Dim i = IndexOfValue(v)
            _updating = True
            Try
                If i >= 0 Then
                    _combo.SelectedIndex = i
                Else
                    _combo.SelectedIndex = -1
                    If _combo.DropDownStyle = ComboBoxStyle.DropDown Then _combo.Text = If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))
                End If
            Finally
                _updating = False
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub
        Private Function IndexOfValue(v As Object) As Integer
            If v Is Nothing OrElse IsDBNull(v) Then Return -1
            Dim items = Properties.Items
            For i = 0 To items.Count - 1
                If Object.Equals(items(i), v) Then Return i
            Next
            For i = 0 To items.Count - 1
                If String.Equals(Convert.ToString(items(i)), Convert.ToString(v)) Then Return i
            Next
            Return -1
        End Function
        Private Sub ComboSelected(sender As Object, e As EventArgs)
            If _updating Then Return
            Dim i = _combo.SelectedIndex
            If i >= 0 AndAlso i < Properties.Items.Count Then SetEditValue(Properties.Items(i), False)
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            If EventsLocked Then Return
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> _lastIndex Then
                _lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub
        Protected Overrides Sub OnEndInit()
            MyBase.OnEndInit()
            _lastIndex = SelectedIndex
        End Sub
        Private Sub ComboTextChanged(sender As Object, e As EventArgs)
            If _updating Then Return
            If _combo.SelectedIndex < 0 AndAlso _combo.DropDownStyle = ComboBoxStyle.DropDown Then
                Dim t = _combo.Text
                If Properties.CharacterCasing = CharacterCasing.Upper Then t = t.ToUpper()
                If Properties.CharacterCasing = CharacterCasing.Lower Then t = t.ToLower()
                SetEditValue(t, False)
            End If
            OnTextChanged(EventArgs.Empty)
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value < 0 OrElse value >= Properties.Items.Count, Nothing, Properties.Items(value))
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return _combo.Text
            End Get
            Set(value As String)
                Dim i = IndexOfValue(value)
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    EditValue = value
                End If
            End Set
        End Property
        Public Overrides Sub ShowPopup()
            If _combo.IsHandleCreated Then _combo.DroppedDown = True
        End Sub
        Public Overrides Sub ClosePopup()
            If _combo.IsHandleCreated Then _combo.DroppedDown = False
        End Sub
    End Class

    ''' <summary>A drop-down of check boxes; EditValue joins the checked items' values with the separator.</summary>
    Partial Public Class CheckedComboBoxEdit
        Inherits BaseEdit
        Private ReadOnly _box As TextBox
        Private _popup As ToolStripDropDown
        Private _syncing As Boolean
        Public Sub New()
            _box = New TextBox With {.ReadOnly = True, .BorderStyle = Windows.Forms.BorderStyle.FixedSingle}
            AttachInner(_box)
            AddHandler _box.Click, Sub(s, e) ShowPopup()
            AddHandler _box.KeyDown, Sub(s, e)
                                         If e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.F4 Then ShowPopup()
                                     End Sub
            Size = New Size(100, 20)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property HasPopup As Boolean
            Get
                Return True
            End Get
        End Property
        ''' <summary>The check states changed: EditValue follows them.</summary>
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            If _syncing Then Return
            _syncing = True
            Try
                Dim sep = Properties.SeparatorChar & " "
                Dim vals = Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) Convert.ToString(i.Value)).ToArray()
                SetEditValue(If(vals.Length = 0, Nothing, CObj(String.Join(sep, vals))), True)
            Finally
                _syncing = False
            End Try
        End Sub
        Protected Overrides Sub UpdateDisplay()
            Dim sep = Properties.SeparatorChar & " "
            _box.Text = String.Join(sep, Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.ToString()).ToArray())
            If _syncing Then Return
            _syncing = True
            Try
                Dim wanted = If(EditValue Is Nothing OrElse IsDBNull(EditValue), New String() {},
                    Convert.ToString(EditValue).Split(Properties.SeparatorChar).Select(Function(x) x.Trim()).ToArray())
                For Each it In Properties.Items
                    it.CheckState = If(wanted.Contains(Convert.ToString(it.Value)), CheckState.Checked, CheckState.Unchecked)
                Next
            Finally
                _syncing = False
            End Try
            _box.Text = String.Join(sep, Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.ToString()).ToArray())
        End Sub
        Public Overrides Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Enabled Then Return
            ClosePopup()
            Dim list As New CheckedListBox With {.CheckOnClick = True, .Width = Math.Max(Width, 120),
                .Height = Math.Min(Properties.Items.Count, Math.Max(1, Properties.DropDownRows)) * 18 + 6}
            For Each it In Properties.Items
                list.Items.Add(it.ToString(), it.CheckState)
            Next
            AddHandler list.ItemCheck, Sub(s, e)
                                           Properties.Items(e.Index).CheckState = e.NewValue
                                       End Sub
            Dim host As New ToolStripControlHost(list) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = list.Size}
            _popup = New ToolStripDropDown With {.Padding = Padding.Empty}
            _popup.Items.Add(host)
            _popup.Show(Me, New Point(0, Height))
        End Sub
        Public Overrides Sub ClosePopup()
            If _popup IsNot Nothing Then
                Dim p = _popup
                _popup = Nothing
                p.Close() : p.Dispose()
            End If
        End Sub
        Public Overrides Property Text As String
            Get
                Return _box.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>A check box: Checked, and EditValue as a Boolean.</summary>
    Partial Public Class CheckEdit
        Inherits BaseEdit
        Private ReadOnly _check As CheckBox
        Private _updating As Boolean
        Public Event CheckedChanged As EventHandler
        Public Sub New()
            _check = New CheckBox With {.AutoSize = False, .Text = "Check"}
            AttachInner(_check)
            AddHandler _check.CheckedChanged, AddressOf BoxChanged
            AddHandler _check.Click, Sub(s, e)
                                         If Properties.ReadOnly Then
                                             _updating = True
                                             _check.Checked = Checked
                                             _updating = False
                                         End If
                                     End Sub
            SetEditValue(False, False)
            Size = New Size(75, 19)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemCheckEdit)
            End Get
        End Property
        Private Sub BoxChanged(sender As Object, e As EventArgs)
            If _updating OrElse Properties.ReadOnly Then Return
            Checked = _check.Checked
        End Sub
        Public Property Checked As Boolean
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return False
                If TypeOf v Is Boolean Then Return DirectCast(v, Boolean)
                Try
                    Return Convert.ToBoolean(v)
                Catch ex As Exception
                    Return False
                End Try
            End Get
            Set(value As Boolean)
                EditValue = value
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                Return If(Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                ' Every state other than Checked, Indeterminate included, becomes False here, and
                ' the getter never returns Indeterminate; DevExpress's CheckEdit keeps an
                ' indeterminate state when Properties.AllowGrayed is set.
                Checked = value = CheckState.Checked
            End Set
        End Property
        Protected Overrides Sub OnEditValueChanged()
            UpdateDisplay()
            If EventsLocked Then Return
            MyBase.OnEditValueChanged()
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub UpdateDisplay()
            _updating = True
            Try
                _check.Checked = Checked
            Finally
                _updating = False
            End Try
        End Sub
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            _check.Text = Properties.Caption
            _check.AutoCheck = Not Properties.ReadOnly
            MyBase.Text = Properties.Caption
        End Sub
        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
    End Class

    ''' <summary>Radio buttons for Properties.Items; EditValue is the chosen item's Value.</summary>
    Partial Public Class RadioGroup
        Inherits BaseEdit
        Private ReadOnly _panel As Panel
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _updating As Boolean
        Private _lastIndex As Integer = -1
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            _panel = New Panel With {.BorderStyle = Windows.Forms.BorderStyle.FixedSingle}
            AttachInner(_panel)
            AddHandler _panel.Resize, Sub(s, e) LayoutButtons()
            Size = New Size(100, 96)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(PropertiesBase, RepositoryItemRadioGroup)
            End Get
        End Property
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim items = Properties.Items
            _updating = True
            Try
                If _buttons.Count <> items.Count Then
                    For Each b In _buttons
                        _panel.Controls.Remove(b) : b.Dispose()
                    Next
                    _buttons.Clear()
                    For i = 0 To items.Count - 1
                        Dim rb As New RadioButton With {.AutoSize = False, .Tag = i, .TabStop = True}
                        AddHandler rb.CheckedChanged, AddressOf ButtonChanged
                        AddHandler rb.KeyDown, Sub(s, e) OnKeyDown(e)
                        AddHandler rb.KeyPress, Sub(s, e) OnKeyPress(e)
                        AddHandler rb.Click, Sub(s, e) OnClick(e)
                        _buttons.Add(rb)
                        _panel.Controls.Add(rb)
                    Next
                End If
                For i = 0 To items.Count - 1
                    _buttons(i).Text = items(i).Description
                    _buttons(i).Enabled = items(i).Enabled AndAlso Not Properties.ReadOnly
                    _buttons(i).Visible = items(i).Visible
                    If _panel.Font IsNot Nothing Then _buttons(i).Font = _panel.Font
                Next
            Finally
                _updating = False
            End Try
            LayoutButtons()
            UpdateDisplay()
        End Sub
        ''' <summary>Items side by side when the group is wide, one under another when it is tall (or in Properties.Columns columns).</summary>
        Private Sub LayoutButtons()
            Dim n = _buttons.Count
            If n = 0 Then Return
            Dim cols = Properties.Columns
            If cols <= 0 Then cols = If(_panel.ClientSize.Width >= _panel.ClientSize.Height * 2 OrElse _panel.ClientSize.Height < 2 * 20, n, 1)
            cols = Math.Min(cols, n)
            Dim rows = CInt(Math.Ceiling(n / cols))
            Dim w = Math.Max(1, (_panel.ClientSize.Width - 4) \ cols)
            Dim h = Math.Max(16, (_panel.ClientSize.Height - 2) \ rows)
            For i = 0 To n - 1
                _buttons(i).SetBounds(2 + (i Mod cols) * w, 1 + (i \ cols) * h, w, Math.Min(h, Math.Max(16, _panel.ClientSize.Height - 2)))
            Next
        End Sub
        Private Sub ButtonChanged(sender As Object, e As EventArgs)
            Dim rb = DirectCast(sender, RadioButton)
            If _updating OrElse Not rb.Checked Then Return
            SelectedIndex = CInt(rb.Tag)
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            If EventsLocked Then Return
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> _lastIndex Then
                _lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub
        Protected Overrides Sub OnEndInit()
            MyBase.OnEndInit()
            _lastIndex = SelectedIndex
        End Sub
        Protected Overrides Sub UpdateDisplay()
            Dim idx = SelectedIndex
            _updating = True
            Try
                For i = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = idx)
                Next
            Finally
                _updating = False
            End Try
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.Items(value).Value
                End If
            End Set
        End Property
    End Class

    ''' <summary>A picture box: EditValue and Image hold the picture (an Image, or bytes of one).</summary>
    Partial Public Class PictureEdit
        Inherits BaseEdit
        Private ReadOnly _pic As PictureBox
        Public Sub New()
            _pic = New PictureBox With {.SizeMode = PictureBoxSizeMode.Normal}
            AttachInner(_pic)
            Size = New Size(100, 96)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemPictureEdit)
            End Get
        End Property
        Public Property Image As Image
            Get
                Return _pic.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub UpdateDisplay()
            Dim v = EditValue
            If TypeOf v Is Image Then
                _pic.Image = DirectCast(v, Image)
            ElseIf TypeOf v Is Byte() AndAlso DirectCast(v, Byte()).Length > 0 Then
                Try
                    _pic.Image = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                Catch ex As Exception
                    _pic.Image = Nothing
                End Try
            Else
                _pic.Image = Nothing
            End If
        End Sub
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Select Case Properties.SizeMode
                ' StretchHorizontal and StretchVertical both stretch the picture on both axes
                ' here, as Stretch does; in DevExpress they stretch it along one axis only.
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : _pic.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : _pic.SizeMode = PictureBoxSizeMode.Zoom
                Case Else : _pic.SizeMode = PictureBoxSizeMode.CenterImage
            End Select
            _pic.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
        End Sub
    End Class

    ''' <summary>A progress bar: Position (EditValue) within Properties.Minimum..Maximum, PerformStep adds Properties.Step.</summary>
    Partial Public Class ProgressBarControl
        Inherits BaseEdit
        Private ReadOnly _bar As ProgressBar
        Public Sub New()
            _bar = New ProgressBar With {.Style = ProgressBarStyle.Continuous}
            AttachInner(_bar)
            SetEditValue(0, False)
            Size = New Size(100, 18)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemProgressBar
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(PropertiesBase, RepositoryItemProgressBar)
            End Get
        End Property
        Public Property Position As Integer
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return Properties.Minimum
                Return Convert.ToInt32(v)
            End Get
            Set(value As Integer)
                EditValue = Math.Min(Math.Max(value, Properties.Minimum), Properties.Maximum)
            End Set
        End Property
        Public Sub PerformStep()
            Position = Position + Properties.Step
        End Sub
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            Dim p = Properties
            _bar.Minimum = Math.Min(p.Minimum, p.Maximum)
            _bar.Maximum = Math.Max(p.Minimum, p.Maximum)
            UpdateDisplay()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            _bar.Value = Math.Min(Math.Max(Position, _bar.Minimum), _bar.Maximum)
        End Sub
        Public Overrides Property Text As String
            Get
                Dim p = Properties
                If p.PercentView AndAlso p.Maximum > p.Minimum Then Return CInt((Position - p.Minimum) * 100 / (p.Maximum - p.Minimum)).ToString() & "%"
                Return Position.ToString()
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    ''' <summary>A track bar: Value (EditValue) within Properties.Minimum..Maximum.</summary>
    Partial Public Class ZoomTrackBarControl
        Inherits BaseEdit
        Private ReadOnly _track As TrackBar
        Private _updating As Boolean
        Public Sub New()
            _track = New TrackBar With {.TickStyle = TickStyle.None, .AutoSize = False}
            AttachInner(_track)
            AddHandler _track.ValueChanged, Sub(s, e)
                                                If Not _updating Then Value = _track.Value
                                            End Sub
            SetEditValue(0, False)
            Size = New Size(100, 23)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemZoomTrackBar
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemZoomTrackBar
            Get
                Return DirectCast(PropertiesBase, RepositoryItemZoomTrackBar)
            End Get
        End Property
        Public Property Value As Integer
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return Properties.Minimum
                Return Convert.ToInt32(v)
            End Get
            Set(value As Integer)
                EditValue = Math.Min(Math.Max(value, Properties.Minimum), Properties.Maximum)
            End Set
        End Property
        Protected Friend Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            _updating = True
            _track.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
            _track.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            _updating = False
            UpdateDisplay()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            _updating = True
            _track.Value = Math.Min(Math.Max(Value, _track.Minimum), _track.Maximum)
            _updating = False
        End Sub
    End Class

End Namespace
