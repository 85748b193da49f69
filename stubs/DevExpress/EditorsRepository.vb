' Stand-in for the DevExpress XtraEditors repository items and editor parts used by SyteLio (see README).
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Partial Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _casing As CharacterCasing = CharacterCasing.Normal
        Private _maxLength As Integer
        Private _passwordChar As Char = ChrW(0)
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property MaskSettings As New MaskSettings
        Public Property Padding As Padding
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value : OnChanged()
            End Set
        End Property
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value : OnChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value : OnChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard
        Public ReadOnly Property Buttons As EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles = BorderStyles.Default
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Shadows Event Click As EventHandler
        Public Sub New()
            Buttons = New EditorButtonCollection(Me)
        End Sub
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value : OnChanged()
            End Set
        End Property
        Friend Sub ButtonsChanged()
            OnChanged()
        End Sub
        ''' <summary>Raised by the editor when one of its buttons is pressed.</summary>
        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
    End Class

    Partial Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property PopupSizeable As Boolean = True
        Public Property PopupFormMinSize As Size
    End Class

    ''' <summary>The list settings of LookUpEdit: rows of DataSource, the key column ValueMember, the shown column DisplayMember.</summary>
    Partial Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""
        Private _list As IList
        Private _index As Dictionary(Of String, Integer)
        Private _listChanged As ListChangedEventHandler = Sub(s, e) ListChanged()
        Public Property DropDownRows As Integer = 7
        Public Property PopupWidth As Integer
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, _listChanged
                _dataSource = value : _list = Nothing : _index = Nothing
                If TypeOf List Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, _listChanged
                OnChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "") : OnChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "") : _index = Nothing : OnChanged()
            End Set
        End Property

        ''' <summary>The rows of DataSource as a list (a DataTable gives its default view).</summary>
        Friend ReadOnly Property List As IList
            Get
                If _list Is Nothing AndAlso _dataSource IsNot Nothing Then
                    Try
                        _list = ListBindingHelper.GetList(_dataSource, Nothing)
                    Catch
                        _list = Nothing
                    End Try
                    If _list Is Nothing AndAlso TypeOf _dataSource Is IEnumerable Then _list = New ArrayList(DirectCast(_dataSource, ICollection))
                End If
                Return _list
            End Get
        End Property

        Friend Function RowCount() As Integer
            Dim l = List
            Return If(l Is Nothing, 0, l.Count)
        End Function

        Friend Function GetRowValue(index As Integer, member As String) As Object
            Dim l = List
            If l Is Nothing OrElse index < 0 OrElse index >= l.Count Then Return Nothing
            Dim row = l(index)
            If String.IsNullOrEmpty(member) Then Return row
            If TypeOf row Is DataRowView Then
                Dim drv = DirectCast(row, DataRowView)
                If drv.Row.Table.Columns.Contains(member) Then Return drv(member)
                Return Nothing
            End If
            Dim pd = TypeDescriptor.GetProperties(row).Find(member, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(row))
        End Function

        Friend Function GetKeyValue(index As Integer) As Object
            Return GetRowValue(index, If(_valueMember <> "", _valueMember, _displayMember))
        End Function

        Private Sub ListChanged()
            _index = Nothing
            OnChanged()
        End Sub

        ''' <summary>Index of the row whose ValueMember equals the value (numbers compare by value); -1 when none.</summary>
        Friend Function FindRowByKey(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            If _index Is Nothing Then
                _index = New Dictionary(Of String, Integer)
                For i = RowCount() - 1 To 0 Step -1
                    Dim k = GetKeyValue(i)
                    If k IsNot Nothing AndAlso Not IsDBNull(k) Then _index(KeyText(k)) = i
                Next
            End If
            Dim r As Integer
            Return If(_index.TryGetValue(KeyText(value), r), r, -1)
        End Function

        Private Shared Function KeyText(v As Object) As String
            If IsNumeric(v) AndAlso Not TypeOf v Is String Then Return Convert.ToDecimal(v).ToString("G29", Globalization.CultureInfo.InvariantCulture)
            Return Convert.ToString(v)
        End Function

        Friend Function FindRowByDisplayText(text As String) As Integer
            Dim n = RowCount()
            For i = 0 To n - 1
                If String.Equals(Convert.ToString(GetRowValue(i, _displayMember)), text, StringComparison.CurrentCultureIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Friend Shared Function KeysEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) OrElse b Is Nothing OrElse IsDBNull(b) Then Return False
            If a.Equals(b) Then Return True
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return NullText
            Dim i = FindRowByKey(value)
            If i < 0 Then Return ""
            Return Convert.ToString(GetRowValue(i, _displayMember))
        End Function
    End Class

    Partial Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
    End Class

    Partial Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Property PopupView As Object
    End Class

    Partial Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property Sorted As Boolean
        Public Sub New()
            Items = New ComboBoxItemCollection(Me)
        End Sub
        Friend Sub ItemsChanged()
            OnChanged()
        End Sub
    End Class

    Partial Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As CheckedListBoxItemCollection
        Public Property SeparatorChar As Char = ","c
        Public Property DropDownRows As Integer = 7
        Public Sub New()
            Items = New CheckedListBoxItemCollection(Me)
        End Sub
        Friend Sub ItemsChanged()
            OnChanged()
        End Sub
    End Class

    Partial Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Partial Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MinValue
        Public Overrides Function GetDisplayText(value As Object) As String
            If TypeOf value Is Date Then Return DirectCast(value, Date).ToString(If(DisplayFormat.FormatString <> "", DisplayFormat.FormatString, "d"))
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Partial Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Overrides Function GetDisplayText(value As Object) As String
            Return NumberText(Me, value)
        End Function
        ''' <summary>Shows a number with DisplayFormat, else with a numeric mask ("n2"), else plainly.</summary>
        Friend Shared Function NumberText(p As RepositoryItemTextEdit, value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim fmt = p.DisplayFormat.FormatString
            If fmt = "" AndAlso p.Mask.EditMask <> "" AndAlso (p.Mask.MaskType = MaskType.Numeric OrElse p.Mask.MaskType = MaskType.None) AndAlso
                System.Text.RegularExpressions.Regex.IsMatch(p.Mask.EditMask, "^[nNcCpPfFdD]\d*$") Then fmt = p.Mask.EditMask
            If TypeOf value Is IFormattable AndAlso fmt <> "" Then
                Try
                    Return DirectCast(value, IFormattable).ToString(fmt, Nothing)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    Partial Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Private _min As Decimal
        Private _max As Decimal
        Public Property Increment As Decimal = 1D
        Public Property MinValue As Decimal
            Get
                Return _min
            End Get
            Set(value As Decimal)
                _min = value : OnChanged()
            End Set
        End Property
        Public Property MaxValue As Decimal
            Get
                Return _max
            End Get
            Set(value As Decimal)
                _max = value : OnChanged()
            End Set
        End Property
        Public Overrides Function GetDisplayText(value As Object) As String
            Return RepositoryItemCalcEdit.NumberText(Me, value)
        End Function
    End Class

    Partial Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
    End Class

    Partial Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "Check"
        Public Property GlyphAlignment As HorzAlignment = HorzAlignment.Default
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OnChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As RadioGroupItemCollection
        Public Property GlyphAlignment As HorzAlignment = HorzAlignment.Default
        Public Property Columns As Integer
        Public Sub New()
            Items = New RadioGroupItemCollection(Me)
        End Sub
        Friend Sub ItemsChanged()
            OnChanged()
        End Sub
    End Class

    Partial Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode = PictureSizeMode.Clip
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowMenu As Boolean = True
        Public Property ShowScrollBars As Boolean
        Public Property ShowZoomSubMenu As DefaultBoolean = DefaultBoolean.Default
        Public Property ZoomPercent As Double = 100
        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value : OnChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem
        Private _min As Integer
        Private _max As Integer = 100
        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value : OnChanged()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : OnChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar
        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True
    End Class

    Partial Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItemBaseProgressBar
        Public Property Middle As Integer
    End Class

    Partial Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Property Caption As String = ""
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Ellipsis = 6
        Combo = 7
        SpinUp = 8
        SpinDown = 9
        SpinRight = 10
        SpinLeft = 11
        OK = 12
        Plus = 13
        Minus = 14
        Undo = 15
        Redo = 16
        Delete = 17
        Search = 18
        Clear = 19
        Separator = 20
        DropDown = 21
        None = -1
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto = 0
        Always = 1
        Never = 2
    End Enum

    Partial Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property Location As ImageLocation
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A button of a ButtonEdit (and of the editors built on it).</summary>
    Partial Public Class EditorButton
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Friend Owner As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Width As Integer = -1
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property ToolTipAnchor As ToolTipAnchor
        Public ReadOnly Property ImageOptions As EditorButtonImageOptions
        Public ReadOnly Property Appearance As New SerializableAppearanceObject
        Public ReadOnly Property AppearanceHovered As New SerializableAppearanceObject
        Public ReadOnly Property AppearancePressed As New SerializableAppearanceObject
        Public ReadOnly Property AppearanceDisabled As New SerializableAppearanceObject
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
            ImageOptions = New EditorButtonImageOptions
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As DevExpress.XtraEditors.ImageLocation, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            ' This overload drops its image, imageLocation and enableImageTransparency arguments:
            ' it passes Nothing for the image options, so the button gets an empty
            ' EditorButtonImageOptions and shows no glyph. In DevExpress, the image given to this
            ' constructor becomes the button's image.
            Me.New(kind, caption, width, enabled, visible, isLeft, Nothing, shortcut, appearance, Nothing, Nothing, Nothing, toolTip, tag, superTip, Nothing)
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String, tag As Object, superTip As SuperToolTip,
                       toolTipAnchor As ToolTipAnchor)
            ' The isLeft, shortcut and superTip arguments are taken but never stored, so every
            ' button here has no left-side placement, shortcut or super tip. DevExpress keeps them
            ' on the button's IsLeft, Shortcut and SuperTip properties.
            Me.Kind = kind : _caption = If(caption, "") : Me.Width = width : _enabled = enabled : _visible = visible
            Me.ImageOptions = If(imageOptions, New EditorButtonImageOptions)
            Me.Appearance.Assign(appearance) : Me.AppearanceHovered.Assign(appearanceHovered)
            Me.AppearancePressed.Assign(appearancePressed) : Me.AppearanceDisabled.Assign(appearanceDisabled)
            Me.ToolTip = If(toolTip, "") : Me.Tag = tag : Me.ToolTipAnchor = toolTipAnchor
        End Sub
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Changed()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Changed()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Buttons.IndexOf(Me))
            End Get
        End Property
        ''' <summary>Buttons of the drop-down kinds open the editor's list instead of raising ButtonClick on their own.</summary>
        Friend ReadOnly Property IsDropDownKind As Boolean
            Get
                Return Kind = ButtonPredefines.Combo OrElse Kind = ButtonPredefines.DropDown
            End Get
        End Property
        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.ButtonsChanged()
        End Sub
    End Class

    Partial Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Private ReadOnly _owner As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Public Sub New(owner As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            _owner = owner
        End Sub
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.ButtonsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.ButtonsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.ButtonsChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            item.Owner = _owner
            MyBase.SetItem(index, item)
            _owner.ButtonsChanged()
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
    Partial Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    ''' <summary>A column of a LookUpEdit's drop-down list.</summary>
    Partial Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean,
                       alignment As HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder, allowMouseFilter As DefaultBoolean)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = If(formatString, "") : Me.Visible = visible
            Me.Alignment = alignment : Me.SortOrder = sortOrder
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean,
                       alignment As HorzAlignment)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment, DevExpress.Data.ColumnSortOrder.None, DefaultBoolean.Default)
        End Sub
    End Class

    Partial Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)
        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>An item of a RadioGroup: the value it stands for and its caption.</summary>
    Partial Public Class RadioGroupItem
        Private _description As String = ""
        Friend Owner As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Public Property Value As Object
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Public Property Tag As Object
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : _description = If(description, "")
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description)
            Me.Enabled = enabled
        End Sub
        ' Enabling or hiding an item at run time shows on its button, as Description does.
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If Owner IsNot Nothing Then Owner.ItemsChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.ItemsChanged()
            End Set
        End Property
        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = If(value, "")
                If Owner IsNot Nothing Then Owner.ItemsChanged()
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return _description
        End Function
    End Class

    Partial Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Private ReadOnly _owner As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Public Sub New(owner As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup)
            _owner = owner
        End Sub
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                i.Owner = _owner
                MyBase.InsertItem(Count, i)
            Next
            _owner.ItemsChanged()
        End Sub
        Friend Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            For i = 0 To Count - 1
                If DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase.KeysEqual(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.ItemsChanged()
        End Sub
    End Class

    Partial Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Private ReadOnly _owner As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Private _updating As Integer
        Public Sub New(owner As DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
            _owner = owner
        End Sub
        Public Sub AddRange(items As Object())
            _updating += 1
            For Each i In items
                Add(i)
            Next
            _updating -= 1
            _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If _updating = 0 Then _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If _updating = 0 Then _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _updating = 0 Then _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            If _updating = 0 Then _owner.ItemsChanged()
        End Sub
    End Class

    ''' <summary>An item of a CheckedComboBoxEdit: a value, its caption and its check state.</summary>
    Partial Public Class CheckedListBoxItem
        Private _state As CheckState
        Friend Owner As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            Me.Value = value : _state = If(isChecked, CheckState.Checked, CheckState.Unchecked)
        End Sub
        Public Sub New(value As Object, description As String, state As CheckState)
            Me.Value = value : Me.Description = description : _state = state
        End Sub
        Public Property CheckState As CheckState
            Get
                Return _state
            End Get
            Set(value As CheckState)
                _state = value
                If Owner IsNot Nothing Then Owner.ItemsChanged()
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return If(Description, Convert.ToString(Value))
        End Function
    End Class

    Partial Public Class CheckedListBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of CheckedListBoxItem)
        Private ReadOnly _owner As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
        Public Sub New(owner As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit)
            _owner = owner
        End Sub
        Public Overloads Sub Add(value As Object)
            If TypeOf value Is CheckedListBoxItem Then
                MyBase.Add(DirectCast(value, CheckedListBoxItem))
            Else
                MyBase.Add(New CheckedListBoxItem(value))
            End If
        End Sub
        Public Overloads Sub Add(value As Object, isChecked As Boolean)
            MyBase.Add(New CheckedListBoxItem(value, isChecked))
        End Sub
        Public Overloads Sub Add(value As Object, description As String)
            MyBase.Add(New CheckedListBoxItem(value, description))
        End Sub
        Public Sub AddRange(items As CheckedListBoxItem())
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.ItemsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.ItemsChanged()
        End Sub
    End Class

    Partial Public Class CalendarControlBase
        Inherits MonthCalendar
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
        TimeSpan = 8
    End Enum

    ''' <summary>Mask settings of a text editor (stored only).</summary>
    Partial Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType = MaskType.None
    End Class

    ''' <summary>Mask settings by name (stored only).</summary>
    Partial Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub
    End Class

End Namespace
