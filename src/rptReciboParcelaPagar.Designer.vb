<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptReciboParcelaPagar
    Inherits DevExpress.XtraReports.UI.XtraReport

    'O XtraReport substitui o método Dispose para limpar os componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblLocal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObs = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCheque = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblForma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMesAno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTexto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAssina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDocAssina = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblLocal, Me.lblObs, Me.lblCheque, Me.lblForma, Me.lblValor, Me.lblMesAno, Me.lblTexto, Me.lblAssina, Me.lblDocAssina})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1807.104!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblLocal
        '
        Me.lblLocal.Dpi = 254.0!
        Me.lblLocal.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLocal.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 1369.771!)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLocal.SizeF = New System.Drawing.SizeF(1900.0!, 61.70081!)
        Me.lblLocal.StylePriority.UseFont = False
        Me.lblLocal.Text = "lblLocal"
        '
        'lblObs
        '
        Me.lblObs.Dpi = 254.0!
        Me.lblObs.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblObs.LocationFloat = New DevExpress.Utils.PointFloat(0.0003229777!, 856.0001!)
        Me.lblObs.Name = "lblObs"
        Me.lblObs.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblObs.SizeF = New System.Drawing.SizeF(1900.0!, 342.1592!)
        Me.lblObs.StylePriority.UseFont = False
        Me.lblObs.Text = "lblObs"
        '
        'lblCheque
        '
        Me.lblCheque.Dpi = 254.0!
        Me.lblCheque.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblCheque.LocationFloat = New DevExpress.Utils.PointFloat(0.0003229777!, 713.5266!)
        Me.lblCheque.Name = "lblCheque"
        Me.lblCheque.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCheque.SizeF = New System.Drawing.SizeF(1900.0!, 61.70074!)
        Me.lblCheque.StylePriority.UseFont = False
        Me.lblCheque.Text = "cheque"
        '
        'lblForma
        '
        Me.lblForma.Dpi = 254.0!
        Me.lblForma.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblForma.LocationFloat = New DevExpress.Utils.PointFloat(0.0003229777!, 651.8259!)
        Me.lblForma.Name = "lblForma"
        Me.lblForma.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblForma.SizeF = New System.Drawing.SizeF(1900.0!, 61.70081!)
        Me.lblForma.StylePriority.UseFont = False
        Me.lblForma.Text = "forma"
        '
        'lblValor
        '
        Me.lblValor.BackColor = System.Drawing.Color.Black
        Me.lblValor.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblValor.Dpi = 254.0!
        Me.lblValor.Font = New DevExpress.Drawing.DXFont("Tahoma", 14.25!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblValor.ForeColor = System.Drawing.Color.White
        Me.lblValor.LocationFloat = New DevExpress.Utils.PointFloat(1508.75!, 25.00001!)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblValor.SizeF = New System.Drawing.SizeF(391.25!, 80.0!)
        Me.lblValor.StylePriority.UseBackColor = False
        Me.lblValor.StylePriority.UseBorders = False
        Me.lblValor.StylePriority.UseFont = False
        Me.lblValor.StylePriority.UseForeColor = False
        Me.lblValor.StylePriority.UseTextAlignment = False
        Me.lblValor.Text = "(9.999,99)"
        Me.lblValor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMesAno
        '
        Me.lblMesAno.Dpi = 254.0!
        Me.lblMesAno.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Italic Or DevExpress.Drawing.DXFontStyle.Underline, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblMesAno.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 590.125!)
        Me.lblMesAno.Name = "lblMesAno"
        Me.lblMesAno.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMesAno.SizeF = New System.Drawing.SizeF(1900.0!, 61.70081!)
        Me.lblMesAno.StylePriority.UseFont = False
        Me.lblMesAno.Text = "Forma de Pagamento"
        '
        'lblTexto
        '
        Me.lblTexto.Dpi = 254.0!
        Me.lblTexto.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTexto.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 224.3542!)
        Me.lblTexto.Name = "lblTexto"
        Me.lblTexto.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTexto.SizeF = New System.Drawing.SizeF(1900.0!, 310.4092!)
        Me.lblTexto.StylePriority.UseFont = False
        Me.lblTexto.Text = "lblTexto"
        '
        'lblAssina
        '
        Me.lblAssina.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblAssina.Dpi = 254.0!
        Me.lblAssina.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblAssina.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 1614.752!)
        Me.lblAssina.Name = "lblAssina"
        Me.lblAssina.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblAssina.SizeF = New System.Drawing.SizeF(1291.458!, 61.06585!)
        Me.lblAssina.StylePriority.UseBorders = False
        Me.lblAssina.StylePriority.UseFont = False
        Me.lblAssina.Text = "assina"
        '
        'lblDocAssina
        '
        Me.lblDocAssina.Dpi = 254.0!
        Me.lblDocAssina.Font = New DevExpress.Drawing.DXFont("Tahoma", 11.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblDocAssina.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 1675.818!)
        Me.lblDocAssina.Name = "lblDocAssina"
        Me.lblDocAssina.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDocAssina.SizeF = New System.Drawing.SizeF(1291.458!, 61.70088!)
        Me.lblDocAssina.StylePriority.UseFont = False
        Me.lblDocAssina.Text = "docassina"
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblTitulo})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 171.9792!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 100.7533!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1897.063!, 26.45833!)
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 14.25!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.SizeF = New System.Drawing.SizeF(1900.0!, 69.00334!)
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.StylePriority.UseTextAlignment = False
        Me.lblTitulo.Text = "RECIBO"
        Me.lblTitulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 10.58333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptReciboParcelaPagar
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
        Me.SnapGridSize = 25.0!
        Me.Version = "16.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblMesAno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTexto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDocAssina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAssina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCheque As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblForma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObs As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLocal As DevExpress.XtraReports.UI.XRLabel
End Class
