' Stand-in for the DevExpress Drawing controls used by SyteLio (see README).
Namespace DevExpress.Drawing

    <Flags>
    Public Enum DXFontStyle
        Regular = 0
        Bold = 1
        Italic = 2
        Underline = 4
        Strikeout = 8
    End Enum

    Public Enum DXGraphicsUnit
        World = 0
        Display = 1
        Pixel = 2
        Point = 3
        Inch = 4
        Document = 5
        Millimeter = 6
    End Enum

    Partial Public Class DXFontAdditionalProperty
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
        Public Sub New(name As String, value As Object)
            Me.Name = name : Me.Value = value
        End Sub
    End Class

    ''' <summary>A font description; converts to and from System.Drawing.Font.</summary>
    Partial Public Class DXFont
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public ReadOnly Property Style As DXFontStyle
        Public ReadOnly Property Unit As DXGraphicsUnit
        Public Sub New(name As String, size As Single)
            Me.New(name, size, DXFontStyle.Regular, DXGraphicsUnit.Point)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle)
            Me.New(name, size, style, DXGraphicsUnit.Point)
        End Sub
        ''' <summary>
        ''' The additional properties are dropped, so the GdiCharSet passed by the Byte overload
        ''' below is lost. DevExpress's DXFont keeps them in its AdditionalProperties.
        ''' </summary>
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit, ParamArray additionalProperties As DXFontAdditionalProperty())
            Me.Name = name : Me.Size = size : Me.Style = style : Me.Unit = unit
        End Sub
        Public Sub New(name As String, size As Single, style As FontStyle)
            Me.New(name, size, CType(style, DXFontStyle), DXGraphicsUnit.Point)
        End Sub
        Public Sub New(name As String, size As Single, style As FontStyle, unit As GraphicsUnit)
            Me.New(name, size, CType(style, DXFontStyle), CType(unit, DXGraphicsUnit))
        End Sub
        Public Sub New(name As String, size As Single, style As FontStyle, unit As GraphicsUnit, gdiCharSet As Byte)
            Me.New(name, size, CType(style, DXFontStyle), CType(unit, DXGraphicsUnit), New DXFontAdditionalProperty("GdiCharSet", gdiCharSet))
        End Sub
        Public Sub New(font As Font)
            Me.New(font.Name, font.Size, CType(font.Style, DXFontStyle), CType(font.Unit, DXGraphicsUnit))
        End Sub
        Public ReadOnly Property Bold As Boolean
            Get
                Return (Style And DXFontStyle.Bold) <> 0
            End Get
        End Property
        Public ReadOnly Property Italic As Boolean
            Get
                Return (Style And DXFontStyle.Italic) <> 0
            End Get
        End Property
        Public ReadOnly Property Underline As Boolean
            Get
                Return (Style And DXFontStyle.Underline) <> 0
            End Get
        End Property
        Public Function ToFont() As Font
            Return New Font(Name, Size, CType(Style, FontStyle), CType(Unit, GraphicsUnit))
        End Function
        Public Shared Widening Operator CType(font As DXFont) As Font
            Return If(font Is Nothing, Nothing, font.ToFont())
        End Operator
        Public Shared Widening Operator CType(font As Font) As DXFont
            Return If(font Is Nothing, Nothing, New DXFont(font))
        End Operator
    End Class

    Partial Public Class DXMargins
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
        Public Sub New()
        End Sub
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Shared Widening Operator CType(m As DXMargins) As Global.System.Drawing.Printing.Margins
            Return If(m Is Nothing, Nothing, New Global.System.Drawing.Printing.Margins(CInt(m.Left), CInt(m.Right), CInt(m.Top), CInt(m.Bottom)))
        End Operator
        Public Shared Widening Operator CType(m As Global.System.Drawing.Printing.Margins) As DXMargins
            Return If(m Is Nothing, Nothing, New DXMargins(m.Left, m.Right, m.Top, m.Bottom))
        End Operator
    End Class

End Namespace

Namespace DevExpress.Drawing.Printing

    ''' <summary>
    ''' Only six paper kinds are declared here, whereas DevExpress's enum lists many more.
    ''' </summary>
    Public Enum DXPaperKind
        Custom = 0
        Letter = 1
        Legal = 5
        A3 = 8
        A4 = 9
        A5 = 11
    End Enum

End Namespace
