' Stand-in for the DevExpress Reports controls used by SyteLio (see README).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        CSharp = 0
        VisualBasic = 1
        JScript = 2
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Enum ReportUnit
        HundredthsOfAnInch = 0
        TenthsOfAMillimeter = 1
        Pixels = 2
    End Enum

    Public Enum SummaryRunning
        None = 0
        Group = 1
        Page = 2
        Report = 3
    End Enum

    ''' <summary>
    ''' This stub defines only seven summary functions, unlike the DevExpress enum, which also has
    ''' functions such as Median, StdDev, Var and Custom.
    ''' </summary>
    Public Enum SummaryFunc
        Sum = 0
        Avg = 1
        Count = 2
        Min = 3
        Max = 4
        RecordNumber = 5
        DCount = 6
    End Enum

    Public Enum PrintOnPages
        AllPages = 0
        NotWithReportHeader = 1
        NotWithReportFooter = 2
        NotWithReportHeaderAndReportFooter = 3
    End Enum

    <Flags>
    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = 3
    End Enum

    <Flags>
    Public Enum HorizontalAnchorStyles
        None = 0
        Left = 1
        Right = 2
        Both = 3
    End Enum

    Public Enum MultiColumnMode
        None = 0
        UseColumnCount = 1
        UseColumnWidth = 2
    End Enum

    Public Enum SnappingMode
        None = 0
        SnapLines = 1
        SnapToGrid = 2
        SnapToGridAndSnapLines = 3
    End Enum

    Public Enum LineDirection
        Horizontal = 0
        Vertical = 1
        Slant = 2
        BackSlant = 3
    End Enum

    Public Enum XRColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum PageBreak
        None = 0
        BeforeBand = 1
        AfterBand = 2
        BeforeBandExceptFirstEntry = 3
        AfterBandExceptLastEntry = 4
    End Enum

    Partial Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ' A binding of a control property (Text) to a data member such as "table.column" or "table.relation.column".
    Partial Public Class XRBinding
        Public Property PropertyName As String = "Text"
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property FormatString As String = ""
        Public Sub New()
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName : Me.DataSource = dataSource : Me.DataMember = If(dataMember, "") : Me.FormatString = If(formatString, "")
        End Sub
    End Class

    Partial Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)
        Public Sub AddRange(items As XRBinding())
            For Each b In items
                Add(b)
            Next
        End Sub
        Public Overloads Function Add(propertyName As String, dataSource As Object, dataMember As String) As XRBinding
            Return Add(propertyName, dataSource, dataMember, "")
        End Function
        Public Overloads Function Add(propertyName As String, dataSource As Object, dataMember As String, formatString As String) As XRBinding
            Dim b As New XRBinding(propertyName, dataSource, dataMember, formatString)
            Add(b)
            Return b
        End Function
        Default Public Overloads ReadOnly Property Item(propertyName As String) As XRBinding
            Get
                Return Me.FirstOrDefault(Function(b) String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Partial Public Class XRSummary
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean
        Public Sub New()
        End Sub
        Public Sub New(running As SummaryRunning, func As SummaryFunc, formatString As String)
            Me.Running = running : Me.Func = func : Me.FormatString = formatString
        End Sub
    End Class

    Partial Public Class GroupField
        Public Property FieldName As String = ""
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName : Me.SortOrder = sortOrder
        End Sub
    End Class

    Partial Public Class GroupFieldCollection
        Inherits Collection(Of GroupField)
        Public Sub AddRange(items As GroupField())
            For Each g In items
                Add(g)
            Next
        End Sub
    End Class

    ' Child collections set the Parent of what they hold; a disposed control leaves its collection.
    Partial Public Class XRCollection(Of T As XRControl)
        Inherits Collection(Of T)
        Private ReadOnly _owner As XRControl
        Public Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Sub AddRange(items As T())
            For Each c In items
                If c IsNot Nothing Then Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            item.SetParent(_owner, Me)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).SetParent(Nothing, Nothing)
            MyBase.RemoveItem(index)
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Partial Public Class XRControlCollection
        Inherits XRCollection(Of XRControl)
        Public Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    Partial Public Class XRTableRowCollection
        Inherits XRCollection(Of XRTableRow)
        Public Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    Partial Public Class XRTableCellCollection
        Inherits XRCollection(Of XRTableCell)
        Public Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    Partial Public Class BandCollection
        Inherits XRCollection(Of Band)
        Public Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
        Public Function GetBandByType(bandType As Type) As Band
            Return Me.FirstOrDefault(Function(b) bandType.IsInstanceOfType(b))
        End Function
    End Class

    ' Base of every report element. Sizes and positions are in the report's units (Dpi per inch);
    ' looks left unset are taken from the parent (cell, row, table, band, report).
    Partial Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Private _font As DevExpress.Drawing.DXFont
        Private _foreColor As Color = Color.Empty
        Private _backColor As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        Private _borderWidth As Single?
        Private _borders As BorderSide?
        Private _padding As PaddingInfo?
        Private _textAlignment As TextAlignment?
        Private _controls As XRControlCollection
        Private _owner As IList

        Public Event BeforePrint As System.Drawing.Printing.PrintEventHandler
        Public Event AfterPrint As EventHandler

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Dpi As Single = 100
        Public Property Tag As Object
        Public Property LocationF As PointF
        Public Overridable Property SizeF As SizeF
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property AutoWidth As Boolean
        Public Property AnchorVertical As VerticalAnchorStyles = VerticalAnchorStyles.None
        Public Property AnchorHorizontal As HorizontalAnchorStyles = HorizontalAnchorStyles.None
        Public Property TextFormatString As String = ""
        Public Property NullValueText As String = ""
        Public Property NavigateUrl As String = ""
        Public Property Bookmark As String = ""
        Public Property StyleName As String = ""
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property Parent As XRControl

        Public Sub New()
        End Sub

        Friend Sub SetParent(parent As XRControl, owner As IList)
            _Parent = parent : _owner = owner
        End Sub

        Public ReadOnly Property Controls As XRControlCollection
            Get
                If _controls Is Nothing Then _controls = New XRControlCollection(Me)
                Return _controls
            End Get
        End Property

        Friend ReadOnly Property HasControls As Boolean
            Get
                Return _controls IsNot Nothing AndAlso _controls.Count > 0
            End Get
        End Property

        Public ReadOnly Property Report As XtraReport
            Get
                Dim c = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.Parent
                End While
                Return DirectCast(c, XtraReport)
            End Get
        End Property

        Public ReadOnly Property Band As Band
            Get
                Dim c = Parent
                While c IsNot Nothing AndAlso Not TypeOf c Is Band
                    c = c.Parent
                End While
                Return DirectCast(c, Band)
            End Get
        End Property

        Public Property LocationFloat As DevExpress.Utils.PointFloat
            Get
                Return New DevExpress.Utils.PointFloat(LocationF.X, LocationF.Y)
            End Get
            Set(value As DevExpress.Utils.PointFloat)
                LocationF = If(value Is Nothing, PointF.Empty, New PointF(value.X, value.Y))
            End Set
        End Property
        Public Property Location As Point
            Get
                Return Point.Round(LocationF)
            End Get
            Set(value As Point)
                LocationF = value
            End Set
        End Property
        Public Property Size As Size
            Get
                Return Size.Round(SizeF)
            End Get
            Set(value As Size)
                SizeF = value
            End Set
        End Property
        Public Property LeftF As Single
            Get
                Return LocationF.X
            End Get
            Set(value As Single)
                LocationF = New PointF(value, LocationF.Y)
            End Set
        End Property
        Public Property TopF As Single
            Get
                Return LocationF.Y
            End Get
            Set(value As Single)
                LocationF = New PointF(LocationF.X, value)
            End Set
        End Property
        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property
        Public Overridable Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property
        Public Property Left As Integer
            Get
                Return CInt(LeftF)
            End Get
            Set(value As Integer)
                LeftF = value
            End Set
        End Property
        Public Property Top As Integer
            Get
                Return CInt(TopF)
            End Get
            Set(value As Integer)
                TopF = value
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return CInt(WidthF)
            End Get
            Set(value As Integer)
                WidthF = value
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return CInt(HeightF)
            End Get
            Set(value As Integer)
                HeightF = value
            End Set
        End Property
        Public ReadOnly Property RightF As Single
            Get
                Return LeftF + WidthF
            End Get
        End Property
        Public ReadOnly Property BottomF As Single
            Get
                Return TopF + HeightF
            End Get
        End Property
        Public Property BoundsF As RectangleF
            Get
                Return New RectangleF(LocationF, SizeF)
            End Get
            Set(value As RectangleF)
                LocationF = value.Location : SizeF = value.Size
            End Set
        End Property

        Public Property Font As DevExpress.Drawing.DXFont
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                Return New DevExpress.Drawing.DXFont("Times New Roman", 9.75!)
            End Get
            Set(value As DevExpress.Drawing.DXFont)
                _font = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                If Not _foreColor.IsEmpty Then Return _foreColor
                Return If(Parent IsNot Nothing, Parent.ForeColor, Color.Black)
            End Get
            Set(value As Color)
                _foreColor = value
            End Set
        End Property
        Public Property BackColor As Color
            Get
                If Not _backColor.IsEmpty Then Return _backColor
                Return If(Parent IsNot Nothing, Parent.BackColor, Color.Transparent)
            End Get
            Set(value As Color)
                _backColor = value
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                If Not _borderColor.IsEmpty Then Return _borderColor
                Return If(Parent IsNot Nothing, Parent.BorderColor, Color.Black)
            End Get
            Set(value As Color)
                _borderColor = value
            End Set
        End Property
        Public Property BorderWidth As Single
            Get
                If _borderWidth.HasValue Then Return _borderWidth.Value
                Return If(Parent IsNot Nothing, Parent.BorderWidth, 1.0!)
            End Get
            Set(value As Single)
                _borderWidth = value
            End Set
        End Property
        Public Property Borders As BorderSide
            Get
                If _borders.HasValue Then Return _borders.Value
                Return If(Parent IsNot Nothing, Parent.Borders, BorderSide.None)
            End Get
            Set(value As BorderSide)
                _borders = value
            End Set
        End Property
        Public Property Padding As PaddingInfo
            Get
                If _padding.HasValue Then Return _padding.Value
                Return If(Parent IsNot Nothing, Parent.Padding, New PaddingInfo(0, 0, 0, 0, Dpi))
            End Get
            Set(value As PaddingInfo)
                _padding = value
            End Set
        End Property
        Public Property TextAlignment As TextAlignment
            Get
                If _textAlignment.HasValue Then Return _textAlignment.Value
                Return If(Parent IsNot Nothing, Parent.TextAlignment, TextAlignment.TopLeft)
            End Get
            Set(value As TextAlignment)
                _textAlignment = value
            End Set
        End Property
        ''' <summary>
        ''' Typed as the GDI+ DashStyle in this stub, unlike DevExpress, where this property uses
        ''' the library's own BorderDashStyle enum.
        ''' </summary>
        Public Property BorderDashStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid

        Friend Function RaiseBeforePrint() As Boolean
            Dim e As New System.Drawing.Printing.PrintEventArgs
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function

        Friend Sub RaiseAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _owner IsNot Nothing AndAlso _owner.Contains(Me) Then _owner.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Partial Public Class XRLabel
        Inherits XRControl
        Public Property Summary As XRSummary
        ''' <summary>
        ''' These three are plain Integers in this stub, unlike DevExpress, where they are typed
        ''' with the library's own enums.
        ''' </summary>
        Public Property AutoSizeMode As Integer
        Public Property Angle As Single
        Public Property ProcessDuplicatesMode As Integer
        Public Property ProcessNullValues As Integer
    End Class

    Partial Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double = 1.0R
        Public Property RowSpan As Integer = 1
        Public ReadOnly Property Row As XRTableRow
            Get
                Return TryCast(Parent, XRTableRow)
            End Get
        End Property
    End Class

    Partial Public Class XRTableRow
        Inherits XRControl
        Private _cells As XRTableCellCollection
        Public Property Weight As Double = 1.0R
        Public ReadOnly Property Cells As XRTableCellCollection
            Get
                If _cells Is Nothing Then _cells = New XRTableCellCollection(Me)
                Return _cells
            End Get
        End Property
        Public ReadOnly Property Table As XRTable
            Get
                Return TryCast(Parent, XRTable)
            End Get
        End Property
    End Class

    Partial Public Class XRTable
        Inherits XRControl
        Private _rows As XRTableRowCollection
        Public ReadOnly Property Rows As XRTableRowCollection
            Get
                If _rows Is Nothing Then _rows = New XRTableRowCollection(Me)
                Return _rows
            End Get
        End Property
        Public Sub AdjustSize()
        End Sub
    End Class

    Partial Public Class XRPanel
        Inherits XRControl
    End Class

    Partial Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property ImageUrl As String = ""
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
        Public Property ImageAlignment As Integer
    End Class

    Partial Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Single = 1
        Public Property LineDirection As LineDirection = LineDirection.Horizontal
        Public Property LineStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
    End Class

    Partial Public Class XRPageInfo
        Inherits XRLabel
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String = ""
        Public Property StartPageNumber As Integer = 1
        Public Property RunningBand As Band
    End Class

    Partial Public Class XRShape
        Inherits XRControl
        Public Property FillColor As Color = Color.Transparent
        ''' <summary>
        ''' Typed as Object in this stub, unlike DevExpress, where the shape is a ShapeBase object.
        ''' </summary>
        Public Property Shape As Object
        Public Property LineWidth As Integer = 1
        Public Property Angle As Integer
        Public Property Stretch As Boolean
    End Class

    Partial Public Class XRRichText
        Inherits XRLabel
        Public Property Rtf As String = ""
        Public Property Html As String = ""
    End Class

    Partial Public Class XRCheckBox
        Inherits XRLabel
        Public Property Checked As Boolean
        Public Property CheckState As CheckState
    End Class

    Partial Public Class XRBarCode
        Inherits XRLabel
        Public Property ShowText As Boolean = True
        Public Property AutoModule As Boolean
        ''' <summary>
        ''' Typed as Object in this stub, unlike DevExpress, where the symbology is a SymbologyBase
        ''' object.
        ''' </summary>
        Public Property Symbology As Object
    End Class

    Partial Public Class XRPageBreak
        Inherits XRControl
    End Class

    Partial Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
    End Class

    Partial Public Class MultiColumn
        Public Property ColumnCount As Integer = 1
        Public Property ColumnWidth As Single
        Public Property ColumnSpacing As Single
        Public Property Layout As ColumnLayout = ColumnLayout.DownThenAcross
        Public Property Mode As MultiColumnMode = MultiColumnMode.None
    End Class

    Partial Public Class ReportPrintOptions
        Public Property PrintOnEmptyDataSource As Boolean = True
        Public Property DetailCountOnEmptyDataSource As Integer = 1
        Public Property DetailCount As Integer
        Public Property BlankDetailCount As Integer
    End Class

    Partial Public Class Band
        Inherits XRControl
        Public Property PageBreak As PageBreak = PageBreak.None
        Public Property Level As Integer
        Public Overrides Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property
    End Class

    Partial Public Class DetailBand
        Inherits Band
        Public ReadOnly Property MultiColumn As New MultiColumn
        Public ReadOnly Property SortFields As New GroupFieldCollection
        Public Property KeepTogetherWithDetailReports As Boolean
    End Class

    Partial Public Class TopMarginBand
        Inherits Band
    End Class

    Partial Public Class BottomMarginBand
        Inherits Band
    End Class

    Partial Public Class PageBand
        Inherits Band
        Public Property PrintOn As PrintOnPages = PrintOnPages.AllPages
    End Class

    Partial Public Class PageHeaderBand
        Inherits PageBand
    End Class

    Partial Public Class PageFooterBand
        Inherits PageBand
    End Class

    Partial Public Class ReportHeaderBand
        Inherits Band
    End Class

    Partial Public Class ReportFooterBand
        Inherits Band
        Public Property PrintAtBottom As Boolean
    End Class

    Partial Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New GroupFieldCollection
        Public Property RepeatEveryPage As Boolean
        Public Property GroupUnion As Integer
    End Class

    Partial Public Class GroupFooterBand
        Inherits Band
        Public Property RepeatEveryPage As Boolean
        Public Property GroupUnion As Integer
    End Class

    ' A band that holds bands and prints them for each row of its DataSource / DataMember.
    Partial Public Class XtraReportBase
        Inherits Band
        Private _bands As BandCollection
        Private _dataSource As Object
        ' A report given another data source has its detail reports that read the old one (the designer's
        ' dataset component) read the new one, as the program relies on when it sets only the report's.
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                Dim old = _dataSource
                _dataSource = value
                If old Is Nothing OrElse old Is value Then Return
                For Each sb In Bands.OfType(Of DetailReportBand)()
                    If sb.DataSource Is old Then sb.DataSource = value
                Next
            End Set
        End Property
        Public Property DataMember As String = ""
        Public Property DataAdapter As Object
        Public Property FilterString As String = ""
        Public ReadOnly Property ReportPrintOptions As New ReportPrintOptions
        Public ReadOnly Property Bands As BandCollection
            Get
                If _bands Is Nothing Then _bands = New BandCollection(Me)
                Return _bands
            End Get
        End Property
    End Class

    Partial Public Class DetailReportBand
        Inherits XtraReportBase
    End Class

    ' The report: page settings, the bands, and the document built from them row by row.
    Partial Public Class XtraReport
        Inherits XtraReportBase
        Private _ps As PrintingSystem
        Private _unit As ReportUnit = ReportUnit.HundredthsOfAnInch
        Public Property Margins As New DevExpress.Drawing.DXMargins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As DevExpress.Drawing.Printing.DXPaperKind = DevExpress.Drawing.Printing.DXPaperKind.Letter
        Public Property PaperName As String = ""
        Public Property Landscape As Boolean
        Public Property Version As String = ""
        Public Property ScriptLanguage As DevExpress.XtraReports.ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property SnappingMode As SnappingMode
        Public Property SnapToGrid As Boolean = True
        Public Property DrawGrid As Boolean = True
        Public Property DisplayName As String = ""
        Public Property RequestParameters As Boolean = True
        Public Property ShowPrintMarginsWarning As Boolean = True
        Public Property ShowPrintStatusDialog As Boolean = True
        Public Property ShowPreviewMarginLines As Boolean = True

        Public Property ReportUnit As ReportUnit
            Get
                Return _unit
            End Get
            Set(value As ReportUnit)
                _unit = value
                ' Only Dpi follows the new unit in this stub; control sizes, page size and margins
                ' keep their numbers, unlike DevExpress, which converts existing measurements when
                ' the report's unit changes.
                Dpi = If(value = ReportUnit.TenthsOfAMillimeter, 254.0!, If(value = ReportUnit.Pixels, 96.0!, 100.0!))
            End Set
        End Property

        Public Property PageSize As Size
            Get
                Return New Size(PageWidth, PageHeight)
            End Get
            Set(value As Size)
                PageWidth = value.Width : PageHeight = value.Height
            End Set
        End Property

        Public ReadOnly Property PrintingSystem As PrintingSystem
            Get
                If _ps Is Nothing Then _ps = New PrintingSystem
                Return _ps
            End Get
        End Property

        Public ReadOnly Property Pages As List(Of Page)
            Get
                Return PrintingSystem.Pages
            End Get
        End Property

        Public Sub CreateDocument()
            PrintingSystem.PreviewTitle = If(DisplayName <> "", DisplayName, If(Name <> "", Name, [GetType]().Name))
            Dim b As New ReportBuilder(Me)
            b.Build()
        End Sub

        ''' <summary>
        ''' The flag is ignored in this stub, so the pages are always built before the call returns,
        ''' unlike DevExpress, which can build the pages in the background when the flag is True.
        ''' </summary>
        Public Sub CreateDocument(buildPagesInBackground As Boolean)
            CreateDocument()
        End Sub

        Public Sub ShowPreview()
            CreateDocument()
            PrintingSystem.ShowPreviewWindow(False, Nothing)
        End Sub

        Public Sub ShowPreviewDialog()
            CreateDocument()
            PrintingSystem.ShowPreviewWindow(True, Nothing)
        End Sub

        Public Sub Print()
            Print("")
        End Sub

        Public Sub Print(printerName As String)
            CreateDocument()
            PrintingSystem.Print(printerName)
        End Sub

        Public Function PrintDialog() As DialogResult
            CreateDocument()
            Return PrintingSystem.PrintDlg()
        End Function
    End Class

End Namespace
