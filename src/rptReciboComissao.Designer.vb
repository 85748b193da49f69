<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptReciboComissao
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNumero = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMesAno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTexto = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRazaoCorretora = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblDocProdutor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRazaoProdutor = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblValor, Me.lblNumero, Me.lblMesAno, Me.lblTexto})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 772.5833!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblValor
        '
        Me.lblValor.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblValor.Dpi = 254.0!
        Me.lblValor.Font = New DevExpress.Drawing.DXFont("Tahoma", 14.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblValor.LocationFloat = New DevExpress.Utils.PointFloat(1350.0!, 25.00001!)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblValor.SizeF = New System.Drawing.SizeF(550.0!, 80.0!)
        Me.lblValor.StylePriority.UseBorders = False
        Me.lblValor.StylePriority.UseFont = False
        Me.lblValor.StylePriority.UseTextAlignment = False
        Me.lblValor.Text = "XrLabel1"
        Me.lblValor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNumero
        '
        Me.lblNumero.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblNumero.Dpi = 254.0!
        Me.lblNumero.Font = New DevExpress.Drawing.DXFont("Tahoma", 14.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblNumero.LocationFloat = New DevExpress.Utils.PointFloat(0!, 25.00001!)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNumero.SizeF = New System.Drawing.SizeF(550.0!, 80.0!)
        Me.lblNumero.StylePriority.UseBorders = False
        Me.lblNumero.StylePriority.UseFont = False
        Me.lblNumero.StylePriority.UseTextAlignment = False
        Me.lblNumero.Text = "XrLabel1"
        Me.lblNumero.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMesAno
        '
        Me.lblMesAno.Dpi = 254.0!
        Me.lblMesAno.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblMesAno.LocationFloat = New DevExpress.Utils.PointFloat(0!, 539.8542!)
        Me.lblMesAno.Name = "lblMesAno"
        Me.lblMesAno.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMesAno.SizeF = New System.Drawing.SizeF(1900.0!, 61.70081!)
        Me.lblMesAno.StylePriority.UseFont = False
        Me.lblMesAno.Text = "XrLabel1"
        '
        'lblTexto
        '
        Me.lblTexto.Dpi = 254.0!
        Me.lblTexto.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTexto.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 166.1459!)
        Me.lblTexto.Name = "lblTexto"
        Me.lblTexto.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTexto.SizeF = New System.Drawing.SizeF(1900.0!, 246.9092!)
        Me.lblTexto.StylePriority.UseFont = False
        Me.lblTexto.Text = "XrLabel1"
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 116.84!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel1, Me.lblRazaoCorretora, Me.lblData})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 224.8958!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 122.7667!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1897.063!, 26.45833!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Tahoma", 14.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1153.583!, 69.00334!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Recibo de Pagamento ao Produtor"
        '
        'lblRazaoCorretora
        '
        Me.lblRazaoCorretora.Dpi = 254.0!
        Me.lblRazaoCorretora.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblRazaoCorretora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 69.00334!)
        Me.lblRazaoCorretora.Name = "lblRazaoCorretora"
        Me.lblRazaoCorretora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblRazaoCorretora.SizeF = New System.Drawing.SizeF(1153.583!, 53.76337!)
        Me.lblRazaoCorretora.StylePriority.UseFont = False
        Me.lblRazaoCorretora.Text = "XrLabel1"
        '
        'lblData
        '
        Me.lblData.Dpi = 254.0!
        Me.lblData.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblData.LocationFloat = New DevExpress.Utils.PointFloat(1185.625!, 0.0!)
        Me.lblData.Name = "lblData"
        Me.lblData.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblData.SizeF = New System.Drawing.SizeF(714.375!, 39.89917!)
        Me.lblData.StylePriority.UseFont = False
        Me.lblData.StylePriority.UseTextAlignment = False
        Me.lblData.Text = "XrLabel1"
        Me.lblData.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDocProdutor, Me.lblRazaoProdutor})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 254.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblDocProdutor
        '
        Me.lblDocProdutor.Dpi = 254.0!
        Me.lblDocProdutor.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblDocProdutor.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 104.1929!)
        Me.lblDocProdutor.Name = "lblDocProdutor"
        Me.lblDocProdutor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDocProdutor.SizeF = New System.Drawing.SizeF(1291.458!, 61.70088!)
        Me.lblDocProdutor.StylePriority.UseFont = False
        Me.lblDocProdutor.Text = "docprodutor"
        '
        'lblRazaoProdutor
        '
        Me.lblRazaoProdutor.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblRazaoProdutor.Dpi = 254.0!
        Me.lblRazaoProdutor.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblRazaoProdutor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 43.12705!)
        Me.lblRazaoProdutor.Name = "lblRazaoProdutor"
        Me.lblRazaoProdutor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblRazaoProdutor.SizeF = New System.Drawing.SizeF(1291.458!, 61.06585!)
        Me.lblRazaoProdutor.StylePriority.UseBorders = False
        Me.lblRazaoProdutor.StylePriority.UseFont = False
        Me.lblRazaoProdutor.Text = "produtor"
        '
        'rptReciboComissao
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Margins = New DevExpress.Drawing.DXMargins(100.0!, 100.0!, 117.0!, 100.0!)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblRazaoCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblMesAno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTexto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDocProdutor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRazaoProdutor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumero As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
End Class
