' Stand-in for the DevExpress XtraEditors controls used by SyteLio (see README).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Partial Public Class XtraForm
        Inherits Form
        Private _emDialogo As Boolean
        Private _descartar As Boolean
        Private _mostrando As Boolean
        ''' <summary>
        ''' A form that disposes itself while shown as a dialog (the program's forms do so in Load when their data
        ''' cannot load, and in a button click to close) ends the dialog as cancelled, as in .NET, and is disposed
        ''' once the dialog has returned. Mono's dialog loop does not end for a disposed form: disposed in Load, it
        ''' throws and leaves a quit message for the thread's main loop; disposed later, it leaves the forms it
        ''' disabled disabled.
        ''' </summary>
        Public Shadows Function ShowDialog() As DialogResult
            _emDialogo = True
            Try
                Return MyBase.ShowDialog()
            Finally
                _emDialogo = False
                DescartarAdiado()
            End Try
        End Function
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _mostrando Then
                _descartar = True
                Return
            End If
            If disposing AndAlso _emDialogo Then
                _descartar = True
                DialogResult = If(DialogResult = DialogResult.None, DialogResult.Cancel, DialogResult)
                Hide()
                Return
            End If
            MyBase.Dispose(disposing)
        End Sub
        ''' <summary>Disposes the form now if it asked to be disposed while it was being shown.</summary>
        Private Sub DescartarAdiado()
            If Not _descartar Then Return
            _descartar = False
            Dispose()
        End Sub
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            ' Disposed in Load, the form is shown by the dialog loop after Load returns: hidden again at once.
            If _descartar AndAlso Visible Then Hide()
        End Sub
        ''' <summary>
        ''' A form shown (not as a dialog) that disposes itself in Load, as the main window does when the program's
        ''' start stops, is disposed once it is shown: in .NET the program then ends quietly; Mono would go on
        ''' showing the disposed form and throw.
        ''' </summary>
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            If Not value OrElse _emDialogo Then
                MyBase.SetVisibleCore(value)
                Return
            End If
            _mostrando = True
            Try
                MyBase.SetVisibleCore(value)
            Finally
                _mostrando = False
                DescartarAdiado()
            End Try
        End Sub
        ''' <summary>The designer's stored background image and layout, shown as the form's own.</summary>
        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property
        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property IconOptions As FormIconOptions
        Public Sub New()
            IconOptions = New FormIconOptions(Me)
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
            If Appearance.Options.UseFont Then Font = Appearance.Font
            MyBase.OnHandleCreated(e)
        End Sub
        ''' <summary>
        ''' The controls bound to a field of the current row show it again when code changes it, as in .NET (a Load that
        ''' adds the new row and then fills its defaults shows them): Mono's CurrencyManager does so only while a control
        ''' edits the row. The other controls keep what the user typed.
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            SeguirLinhas(Me)
            MyBase.OnLoad(e)
            SeguirLinhas(Me)
        End Sub
        Private ReadOnly _seguidos As New HashSet(Of CurrencyManager)
        Private _lendoLinha As Integer
        Private Sub SeguirLinhas(c As Control)
            For Each b As Binding In c.DataBindings
                Dim m = TryCast(b.BindingManagerBase, CurrencyManager)
                If m IsNot Nothing AndAlso _seguidos.Add(m) Then AddHandler m.ListChanged, Sub(s, a) LerLinha(m, a)
            Next
            For Each filho As Control In c.Controls
                SeguirLinhas(filho)
            Next
        End Sub
        Private Sub LerLinha(m As CurrencyManager, a As System.ComponentModel.ListChangedEventArgs)
            ' A field a control's change event sets in turn is shown too, a few levels deep.
            If _lendoLinha > 3 OrElse a.ListChangedType <> System.ComponentModel.ListChangedType.ItemChanged OrElse a.NewIndex <> m.Position Then Return
            _lendoLinha += 1
            Try
                For Each b As Binding In m.Bindings
                    If a.PropertyDescriptor Is Nothing OrElse String.Equals(a.PropertyDescriptor.Name, b.BindingMemberInfo.BindingField, StringComparison.OrdinalIgnoreCase) Then b.ReadValue()
                Next
            Finally
                _lendoLinha -= 1
            End Try
        End Sub
    End Class

    ''' <summary>The form's icon settings; they act on the form itself.</summary>
    Partial Public Class FormIconOptions
        Private ReadOnly _form As Form
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Friend Sub New(form As Form)
            _form = form
        End Sub
        Public Property Icon As Icon
            Get
                Return _form.Icon
            End Get
            Set(value As Icon)
                If value IsNot Nothing Then _form.Icon = value
            End Set
        End Property
        Public Property ShowIcon As Boolean
            Get
                Return _form.ShowIcon
            End Get
            Set(value As Boolean)
                _form.ShowIcon = value
            End Set
        End Property
    End Class

    Partial Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' <summary>Base of the editors: a container around one WinForms control that holds the value.</summary>
    Partial Public Class BaseEdit
        Inherits ContainerControl
        Implements System.ComponentModel.ISupportInitialize
        Private _editValue As Object
        Private _props As RepositoryItem
        Private _initCount As Integer
        Protected _inner As Control
        Public Event EditValueChanged As EventHandler
        Public Event ButtonClick As ButtonPressedEventHandler
        Private _buttonBar As Panel
        Private _buttonKey As String = ""

        Public Sub New()
            _props = CreateProperties()
            _props.SetOwner(Me)
            SetStyle(ControlStyles.Selectable, True)
            MyBase.AutoScaleMode = Windows.Forms.AutoScaleMode.None
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItem
        End Function

        Protected ReadOnly Property PropertiesBase As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        ''' <summary>True when the editor opens a list of its own from a drop-down button.</summary>
        Protected Overridable ReadOnly Property HasPopup As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overridable ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Shows the visible buttons of Properties.Buttons at the right edge; rebuilt only when they change.</summary>
        Protected Sub BuildButtons()
            Dim bp = TryCast(_props, RepositoryItemButtonEdit)
            Dim shown As New List(Of EditorButton)
            If bp IsNot Nothing AndAlso ShowsButtons Then
                For Each b In bp.Buttons
                    If b.Visible AndAlso (Not b.IsDropDownKind OrElse HasPopup) Then shown.Add(b)
                Next
            End If
            Dim key = String.Join("|", shown.Select(Function(b) b.Kind.ToString() & ":" & b.Caption & ":" & b.Enabled.ToString() & ":" & b.Width.ToString()))
            If key = _buttonKey AndAlso (shown.Count = 0) = (_buttonBar Is Nothing) Then Return
            _buttonKey = key
            If _buttonBar IsNot Nothing Then
                Controls.Remove(_buttonBar) : _buttonBar.Dispose() : _buttonBar = Nothing
            End If
            If shown.Count = 0 Then Return
            _buttonBar = New Panel With {.Dock = DockStyle.Right, .TabStop = False}
            Dim total = 0
            For i = shown.Count - 1 To 0 Step -1
                Dim b = shown(i)
                Dim btn As New EditorButtonControl With {.Tag = b, .TabStop = False, .Dock = DockStyle.Right, .Enabled = b.Enabled,
                    .Text = ButtonSymbol(b), .Width = If(b.Width > 0, b.Width, Math.Max(20, TextRenderer.MeasureText(ButtonSymbol(b), Font).Width + 8))}
                AddHandler btn.Click, Sub(s, e) OnEditorButtonClick(DirectCast(DirectCast(s, Control).Tag, EditorButton))
                _buttonBar.Controls.Add(btn)
                total += btn.Width
            Next
            _buttonBar.Width = total
            Controls.Add(_buttonBar)
        End Sub

        Private Shared Function ButtonSymbol(b As EditorButton) As String
            If b.Caption <> "" Then Return b.Caption
            Select Case b.Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down : Return "v"
                Case ButtonPredefines.Up : Return "^"
                Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear : Return "x"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Search : Return "?"
                Case ButtonPredefines.Left : Return "<"
                Case ButtonPredefines.Right : Return ">"
                Case Else : Return "..."
            End Select
        End Function

        ''' <summary>A drop-down button opens the list; any other raises ButtonPressed and ButtonClick (on the editor and on its Properties).</summary>
        Protected Overridable Sub OnEditorButtonClick(b As EditorButton)
            If b.IsDropDownKind AndAlso HasPopup Then
                ShowPopup()
                Return
            End If
            Dim e As New ButtonPressedEventArgs(b)
            RaiseEvent ButtonClick(Me, e)
            Dim bp = TryCast(_props, RepositoryItemButtonEdit)
            If bp IsNot Nothing Then bp.RaiseButtonClick(Me, e)
        End Sub


        Public Property EnterMoveNextControl As Boolean

        Protected Friend ReadOnly Property IsLoading As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        ''' <summary>No change events are raised while the designer initializes the editor or its Properties.</summary>
        Protected ReadOnly Property EventsLocked As Boolean
            Get
                Return _initCount > 0 OrElse _props.IsLoading
            End Get
        End Property

        Friend Sub EndPropertiesInit()
            OnPropertiesChanged()
            OnEndInit()
        End Sub

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Not _gravando Then SetEditValue(value, True)
            End Set
        End Property

        ''' <summary>Stores a new value, shows it in the inner control when asked, and raises EditValueChanged when it differs.</summary>
        Protected Sub SetEditValue(value As Object, show As Boolean)
            Dim changed = Not SameValue(_editValue, value)
            _editValue = value
            If show Then UpdateDisplay()
            If changed Then OnEditValueChanged()
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            If EventsLocked Then Return
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
            GravarVinculos("EditValue")
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            GravarVinculos("Text")
        End Sub

        Protected _gravando As Boolean

        ''' <summary>
        ''' A value the editor is given (typed, or set by code) goes to its bound field of the current row at once. .NET's
        ''' EndCurrentEdit pulls each binding whose control changed, so the program's BindingSource.EndEdit before a save
        ''' fired from a link, bar or ribbon button (no focus change, no Validating) saves what was typed; Mono's pulls
        ''' nothing. A value the binding itself shows is the field's own and is not written back, so loading or moving
        ''' marks no row changed; the field read back while writing is not shown again (the typed text stays as typed).
        ''' </summary>
        Private Sub GravarVinculos(propriedade As String)
            If _gravando Then Return
            _gravando = True
            Try
                For Each b As Binding In DataBindings
                    If b.DataSourceUpdateMode <> DataSourceUpdateMode.OnValidation OrElse Not b.IsBinding OrElse
                       Not String.Equals(b.PropertyName, propriedade, StringComparison.OrdinalIgnoreCase) Then Continue For
                    Try
                        Dim m = b.BindingManagerBase
                        If m.Position < 0 OrElse m.Position >= m.Count Then Continue For
                        Dim campo = m.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                        If campo Is Nothing OrElse campo.IsReadOnly Then Continue For
                        Dim valor = campo.GetValue(m.Current)
                        If Not If(propriedade = "Text", Text = Convert.ToString(valor), SameValue(EditValue, valor)) Then b.WriteValue()
                    Catch ex As Exception
                        ' What the field cannot take yet is written, or refused, on leaving the editor, as before.
                    End Try
                Next
            Finally
                _gravando = False
            End Try
        End Sub


        Protected Friend Shared Function SameValue(a As Object, b As Object) As Boolean
            Dim an As Boolean = a Is Nothing OrElse IsDBNull(a)
            Dim bn As Boolean = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return an AndAlso bn AndAlso ((a Is Nothing) = (b Is Nothing))
            If a.GetType() IsNot b.GetType() Then Return False
            Return a.Equals(b)
        End Function

        Protected Overridable Sub UpdateDisplay()
        End Sub

        ''' <summary>Applies Properties (read-only state, appearance, lists) to the inner control.</summary>
        Protected Friend Overridable Sub OnPropertiesChanged()
            If _inner Is Nothing Then Return
            Dim a = _props.Appearance
            If a.Options.UseFont Then _inner.Font = a.Font
            _inner.ForeColor = If(a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty, a.ForeColor, Color.Empty)
            _inner.BackColor = If(a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty AndAlso a.BackColor.A = 255, a.BackColor, Color.Empty)
            BuildButtons()
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return _props.ReadOnly
            End Get
            Set(value As Boolean)
                _props.ReadOnly = value
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            OnPropertiesChanged()
            UpdateDisplay()
        End Sub

        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim fi = _props.DisplayFormat
            Return If(fi.FormatString <> "", fi.GetDisplayText(value), Convert.ToString(value))
        End Function


        Protected Sub AttachInner(inner As Control)
            _inner = inner
            inner.Dock = DockStyle.Fill
            Controls.Add(inner)
            AddHandler inner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler inner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler inner.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler inner.Click, Sub(s, e) OnClick(e)
            AddHandler inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler inner.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler inner.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler inner.MouseClick, Sub(s, e) OnMouseClick(e)
            AddHandler inner.MouseDoubleClick, Sub(s, e) OnMouseDoubleClick(e)
            AddHandler inner.MouseEnter, Sub(s, e) OnMouseEnter(e)
            AddHandler inner.MouseLeave, Sub(s, e) OnMouseLeave(e)
            AddHandler inner.MouseMove, Sub(s, e) OnMouseMove(e)
            AddHandler inner.PreviewKeyDown, Sub(s, e) OnPreviewKeyDown(e)
            AddHandler inner.GotFocus, Sub(s, e) ForwardFocusEvent(True, e)
            AddHandler inner.LostFocus, Sub(s, e) ForwardFocusEvent(False, e)
            AddHandler inner.KeyDown, AddressOf InnerKeyDown
        End Sub

        Private Sub InnerKeyDown(sender As Object, e As KeyEventArgs)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not e.Handled AndAlso Not AcceptsEnter Then
                e.Handled = True : e.SuppressKeyPress = True
                Dim f = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overridable ReadOnly Property AcceptsEnter As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property InnerControl As Control
            Get
                Return _inner
            End Get
        End Property

        Private _forwarding As Boolean

        ''' <summary>GotFocus and LostFocus are those of the inner control; the container's own passing focus is not reported.</summary>
        Private Sub ForwardFocusEvent(got As Boolean, e As EventArgs)
            _forwarding = True
            Try
                If got Then OnGotFocus(e) Else OnLostFocus(e)
            Finally
                _forwarding = False
            End Try
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            If _forwarding OrElse _inner Is Nothing Then
                MyBase.OnGotFocus(e)
            ElseIf Not _inner.Focused AndAlso _inner.CanFocus Then
                _inner.Focus()
            End If
        End Sub

        ''' <summary>Focuses the inner control directly (no passing through the container).</summary>
        Public Shadows Function Focus() As Boolean
            If _inner IsNot Nothing AndAlso _inner.CanFocus Then Return _inner.Focus()
            Return MyBase.Focus()
        End Function

        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
            If _inner IsNot Nothing AndAlso _inner.CanSelect Then
                _inner.Select()
            Else
                MyBase.Select(directed, forward)
            End If
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If _forwarding OrElse _inner Is Nothing Then MyBase.OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
        End Sub




        Public Overridable Sub ShowPopup()
        End Sub
        Public Overridable Sub ClosePopup()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _initCount += 1
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then OnEndInit()
        End Sub
        Protected Overridable Sub OnEndInit()
            UpdateDisplay()
        End Sub
    End Class

    ''' <summary>A small painted push button for an editor's button bar.</summary>
    Friend Class EditorButtonControl
        Inherits Control
        Private _pressed As Boolean
        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ControlPaint.DrawButton(e.Graphics, ClientRectangle, If(_pressed, ButtonState.Pushed, If(Enabled, ButtonState.Normal, ButtonState.Inactive)))
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _pressed = True : Invalidate()
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _pressed = False : Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Editor settings; grid columns and standalone editors share them.</summary>
    Partial Public Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Private _owner As BaseEdit
        Public Event EditValueChanged As EventHandler
        Public Property Name As String = ""
        Private _readOnly As Boolean
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnChanged()
            End Set
        End Property
        Public Property AutoHeight As Boolean = True
        Public Property Tag As Object
        Public Property AllowFocused As Boolean = True
        Public Property NullText As String = ""
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel


        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) OnChanged()
        End Sub
        Friend Sub SetOwner(owner As BaseEdit)
            _owner = owner
        End Sub

        Private _init As Integer

        ''' <summary>True between BeginInit and EndInit (the designer's InitializeComponent).</summary>
        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _init > 0
            End Get
        End Property

        ''' <summary>Tells the owning editor that a setting it shows has changed (once at EndInit while loading).</summary>
        Protected Sub OnChanged()
            If _init = 0 AndAlso _owner IsNot Nothing Then _owner.OnPropertiesChanged()
        End Sub


        ''' <summary>Raised by an in-place editor (grid cell) when its value changes.</summary>
        Public Sub RaiseEditValueChanged(sender As Object)
            RaiseEvent EditValueChanged(sender, EventArgs.Empty)
        End Sub

        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If DisplayFormat.FormatString <> "" Then Return DisplayFormat.GetDisplayText(value)
            Return Convert.ToString(value)
        End Function


        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            If _init = 0 AndAlso _owner IsNot Nothing Then _owner.EndPropertiesInit()
        End Sub
    End Class

    Partial Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace
