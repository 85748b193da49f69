''' <summary>
''' Prints address labels two per row, filling across then down, one label per record of the
''' impEnvelope table in DsComunicacao1. Each label is a fixed-size panel holding a five-row table
''' bound to the nome, endereco, bairro, cidade and cep fields. Units are tenths of a millimetre at
''' 254 dpi. The 2159-wide page minus two 37 margins leaves 2085, which fits two 1016 columns plus
''' 51 spacing (2083).
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class rptEtiq01
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds every band and cell. With an empty data source, twelve blank detail labels are
    ''' produced.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is checked because it may still be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.dtlEtiqueta = New DevExpress.XtraReports.UI.DetailBand()
        Me.pnlEtiqueta = New DevExpress.XtraReports.UI.XRPanel()
        Me.tabEtiqueta = New DevExpress.XtraReports.UI.XRTable()
        Me.linNome = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celNome = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linEndereco = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celEndereco = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linBairro = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celBairro = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linCidade = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celCidade = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linCEP = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celCEP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.DsCarta1 = New SyteLio.dsComunicacao()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DsComunicacao1 = New SyteLio.dsComunicacao()
        CType(Me.tabEtiqueta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarta1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'dtlEtiqueta
        '
        Me.dtlEtiqueta.BorderWidth = 0.0!
        Me.dtlEtiqueta.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pnlEtiqueta})
        Me.dtlEtiqueta.Dpi = 254.0!
        Me.dtlEtiqueta.HeightF = 254.0!
        Me.dtlEtiqueta.MultiColumn.ColumnCount = 2
        Me.dtlEtiqueta.MultiColumn.ColumnSpacing = 51.0!
        Me.dtlEtiqueta.MultiColumn.ColumnWidth = 1016.0!
        Me.dtlEtiqueta.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.dtlEtiqueta.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnCount
        Me.dtlEtiqueta.Name = "dtlEtiqueta"
        Me.dtlEtiqueta.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.dtlEtiqueta.StylePriority.UseBorderWidth = False
        Me.dtlEtiqueta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pnlEtiqueta
        '
        Me.pnlEtiqueta.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.pnlEtiqueta.CanGrow = False
        Me.pnlEtiqueta.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabEtiqueta})
        Me.pnlEtiqueta.Dpi = 254.0!
        Me.pnlEtiqueta.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pnlEtiqueta.Name = "pnlEtiqueta"
        Me.pnlEtiqueta.SizeF = New System.Drawing.SizeF(1016.0!, 254.0!)
        Me.pnlEtiqueta.StylePriority.UseBorders = False
        '
        'tabEtiqueta
        '
        Me.tabEtiqueta.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.tabEtiqueta.BorderWidth = 0.0!
        Me.tabEtiqueta.Dpi = 254.0!
        Me.tabEtiqueta.LocationFloat = New DevExpress.Utils.PointFloat(45.0!, 25.0!)
        Me.tabEtiqueta.Name = "tabEtiqueta"
        Me.tabEtiqueta.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.linNome, Me.linEndereco, Me.linBairro, Me.linCidade, Me.linCEP})
        Me.tabEtiqueta.SizeF = New System.Drawing.SizeF(275.0!, 150.0!)
        Me.tabEtiqueta.StylePriority.UseBorders = False
        Me.tabEtiqueta.StylePriority.UseBorderWidth = False
        '
        'linNome
        '
        Me.linNome.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celNome})
        Me.linNome.Dpi = 254.0!
        Me.linNome.Name = "linNome"
        Me.linNome.Weight = 0.2R
        '
        'celNome
        '
        Me.celNome.BorderWidth = 0.0!
        Me.celNome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.nome")})
        Me.celNome.Dpi = 254.0!
        Me.celNome.Font = New DevExpress.Drawing.DXFont("Arial", 6.75!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.celNome.Multiline = True
        Me.celNome.Name = "celNome"
        Me.celNome.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celNome.StylePriority.UseBorderWidth = False
        Me.celNome.StylePriority.UseFont = False
        Me.celNome.StylePriority.UsePadding = False
        Me.celNome.StylePriority.UseTextAlignment = False
        Me.celNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.celNome.Weight = 1.0R
        '
        'linEndereco
        '
        Me.linEndereco.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celEndereco})
        Me.linEndereco.Dpi = 254.0!
        Me.linEndereco.Name = "linEndereco"
        Me.linEndereco.Weight = 0.2R
        '
        'celEndereco
        '
        Me.celEndereco.BorderWidth = 0.0!
        Me.celEndereco.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.endereco")})
        Me.celEndereco.Dpi = 254.0!
        Me.celEndereco.Font = New DevExpress.Drawing.DXFont("Arial", 6.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.celEndereco.Multiline = True
        Me.celEndereco.Name = "celEndereco"
        Me.celEndereco.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celEndereco.StylePriority.UseBorderWidth = False
        Me.celEndereco.StylePriority.UseFont = False
        Me.celEndereco.StylePriority.UsePadding = False
        Me.celEndereco.StylePriority.UseTextAlignment = False
        Me.celEndereco.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.celEndereco.Weight = 1.0R
        '
        'linBairro
        '
        Me.linBairro.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celBairro})
        Me.linBairro.Dpi = 254.0!
        Me.linBairro.Name = "linBairro"
        Me.linBairro.Weight = 0.2R
        '
        'celBairro
        '
        Me.celBairro.BorderWidth = 0.0!
        Me.celBairro.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.bairro")})
        Me.celBairro.Dpi = 254.0!
        Me.celBairro.Font = New DevExpress.Drawing.DXFont("Arial", 6.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.celBairro.Multiline = True
        Me.celBairro.Name = "celBairro"
        Me.celBairro.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celBairro.StylePriority.UseBorderWidth = False
        Me.celBairro.StylePriority.UseFont = False
        Me.celBairro.StylePriority.UsePadding = False
        Me.celBairro.StylePriority.UseTextAlignment = False
        Me.celBairro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.celBairro.Weight = 1.0R
        '
        'linCidade
        '
        Me.linCidade.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCidade})
        Me.linCidade.Dpi = 254.0!
        Me.linCidade.Name = "linCidade"
        Me.linCidade.Weight = 0.2R
        '
        'celCidade
        '
        Me.celCidade.BorderWidth = 0.0!
        Me.celCidade.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.cidade")})
        Me.celCidade.Dpi = 254.0!
        Me.celCidade.Font = New DevExpress.Drawing.DXFont("Arial", 6.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.celCidade.Multiline = True
        Me.celCidade.Name = "celCidade"
        Me.celCidade.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celCidade.StylePriority.UseBorderWidth = False
        Me.celCidade.StylePriority.UseFont = False
        Me.celCidade.StylePriority.UsePadding = False
        Me.celCidade.StylePriority.UseTextAlignment = False
        Me.celCidade.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.celCidade.Weight = 1.0R
        '
        'linCEP
        '
        Me.linCEP.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCEP})
        Me.linCEP.Dpi = 254.0!
        Me.linCEP.Name = "linCEP"
        Me.linCEP.Weight = 0.2R
        '
        'celCEP
        '
        Me.celCEP.BorderWidth = 0.0!
        Me.celCEP.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.cep")})
        Me.celCEP.Dpi = 254.0!
        Me.celCEP.Font = New DevExpress.Drawing.DXFont("Arial", 8.25!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.celCEP.Multiline = True
        Me.celCEP.Name = "celCEP"
        Me.celCEP.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celCEP.StylePriority.UseBorderWidth = False
        Me.celCEP.StylePriority.UseFont = False
        Me.celCEP.StylePriority.UsePadding = False
        Me.celCEP.StylePriority.UseTextAlignment = False
        Me.celCEP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.celCEP.Weight = 1.0R
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 76.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 76.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DsCarta1
        '
        Me.DsCarta1.DataSetName = "dsCarta"
        Me.DsCarta1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 127.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 127.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'DsComunicacao1
        '
        Me.DsComunicacao1.DataSetName = "dsComunicacao"
        Me.DsComunicacao1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptEtiq01
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.dtlEtiqueta, Me.PageFooter, Me.PageHeader, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "impEnvelope"
        Me.DataSource = Me.DsComunicacao1
        Me.Dpi = 254.0!
        Me.Margins = New DevExpress.Drawing.DXMargins(37.0!, 37.0!, 127.0!, 127.0!)
        Me.PageHeight = 2794
        Me.PageWidth = 2159
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 12
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 25.0!
        Me.Version = "16.1"
        CType(Me.tabEtiqueta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarta1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents dtlEtiqueta As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents pnlEtiqueta As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents DsCarta1 As dsComunicacao
    Friend WithEvents tabEtiqueta As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents linNome As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celNome As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linEndereco As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celEndereco As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linBairro As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celBairro As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linCidade As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCidade As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linCEP As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCEP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' The report's DataSource, against which every cell binding resolves its impEnvelope field.
    ''' </summary>
    Friend WithEvents DsComunicacao1 As dsComunicacao
End Class
