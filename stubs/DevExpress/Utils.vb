' Stand-in for the DevExpress Utils controls used by SyteLio (see README).
Namespace DevExpress.Utils

    ''' <summary>
    ''' Imitates DevExpress utility types as enums and plain properties that mostly just store what
    ''' is set. AppearanceObject pairs each colour and the font with a Use flag that setting it
    ''' turns on, and raises Changed on every set.
    ''' </summary>
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Partial Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
        Public Property VAlignment As VertAlignment = VertAlignment.Default
        Public Property WordWrap As WordWrap = WordWrap.Default
        Public Property Trimming As Trimming = Trimming.Default
    End Class

    Partial Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property HighPriority As Boolean
    End Class

    Partial Public Class AppearanceObject
        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _backColor As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        ''' <summary>Raised when a colour or the font is set (setting one also turns on its Use option).</summary>
        Public Event Changed As EventHandler
        Public Property Image As Image
        Public Property GradientMode As Global.System.Drawing.Drawing2D.LinearGradientMode
        Public ReadOnly Property TextOptions As New TextOptions
        Public ReadOnly Property Options As New AppearanceOptions
        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value : Options.UseFont = value IsNot Nothing : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : Options.UseForeColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value : Options.UseBackColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value : Options.UseBorderColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Sub New()
        End Sub
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            ' Assign copies the font, the colours and only the UseFont, UseForeColor and
            ' UseBackColor flags, leaving UseBorderColor, TextOptions and Image as they were,
            ' whereas DevExpress copies the whole appearance.
            _font = source._font : _foreColor = source._foreColor : _backColor = source._backColor : _borderColor = source._borderColor
            Options.UseFont = source.Options.UseFont : Options.UseForeColor = source.Options.UseForeColor : Options.UseBackColor = source.Options.UseBackColor
            OnChanged()
        End Sub
    End Class

    Partial Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Partial Public Class AppearanceDefault
        Inherits AppearanceObject
    End Class

    Partial Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            Return value.ToString()
        End Function
    End Class

    Partial Public Class PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New()
        End Sub
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
    End Class

    Partial Public Class ImageCollection
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly _list As New ImageList
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return _list.Images
            End Get
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class SuperToolTip
    End Class

    Partial Public Class ToolTipController
        Inherits System.ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Enum ToolTipAnchor
        [Default] = 0
        Cursor = 1
        [Object] = 2
        BottomLeft = 3
        BottomRight = 4
    End Enum

    Public Enum Locations
        [Default] = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
    End Enum

    Public Enum GroupElementLocation
        [Default] = 0
        BeforeText = 1
        AfterText = 2
    End Enum

    Public Enum SvgImageColorizationMode
        [Default] = 0
        None = 1
        Full = 2
        CommonPalette = 3
    End Enum

    Partial Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New()
            Me.New(Keys.None)
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Shared ReadOnly Property Empty As New KeyShortcut(Keys.None)
        Public Overrides Function ToString() As String
            Return If(Key = Keys.None, "", Key.ToString())
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    Partial Public Class SvgImage
        Public Property Width As Double
        Public Property Height As Double
        Public Sub New()
        End Sub
        ''' <summary>
        ''' FromFile and FromStream ignore their argument and return an empty image of zero size,
        ''' whereas DevExpress reads the SVG from it.
        ''' </summary>
        Public Shared Function FromFile(path As String) As SvgImage
            Return New SvgImage
        End Function
        Public Shared Function FromStream(stream As IO.Stream) As SvgImage
            Return New SvgImage
        End Function
    End Class

End Namespace

Namespace DevExpress.Skins

    Partial Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager
        ''' <summary>
        ''' EnableFormSkins and RegisterAssembly do nothing here, unlike DevExpress, where they turn
        ''' on skinned forms and register an assembly's skins.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub
        Public Sub RegisterAssembly(assembly As Reflection.Assembly)
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Partial Public Class BonusSkins
    End Class

End Namespace
