<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Class rptComissoesRecebidasValores
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        xrDetalheMovimento = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        pctLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        xrCabecMovimento = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        lblDataHora = New DevExpress.XtraReports.UI.XRLabel()
        lblCorretora = New DevExpress.XtraReports.UI.XRLabel()
        lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        DsRenovacoes1 = New dsFinanceiroSeguro()
        lblTexto = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        fraContaCorrente = New DevExpress.XtraReports.UI.XRPanel()
        XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(XrTable2, ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable1, ComponentModel.ISupportInitialize).BeginInit()
        CType(DsRenovacoes1, ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable4, ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrTable2})
        Detail.Dpi = 254.0F
        Detail.HeightF = 64.0F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        XrTable2.BackColor = Color.Empty
        XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrTable2.Dpi = 254.0F
        XrTable2.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75F, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 0.0F)
        XrTable2.Name = "XrTable2"
        XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow2})
        XrTable2.SizeF = New Drawing.SizeF(2764.0F, 64.0F)
        XrTable2.StylePriority.UseBackColor = False
        XrTable2.StylePriority.UseBorders = False
        XrTable2.StylePriority.UseFont = False
        XrTable2.StylePriority.UseTextAlignment = False
        XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow2
        '
        XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell7, xrDetalheMovimento, XrTableCell12, XrTableCell10, XrTableCell17, XrTableCell18, XrTableCell8, XrTableCell16, XrTableCell9, XrTableCell11, XrTableCell35})
        XrTableRow2.Dpi = 254.0F
        XrTableRow2.Name = "XrTableRow2"
        XrTableRow2.Weight = 1.0R
        '
        'XrTableCell7
        '
        XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.dtrecebe")})
        XrTableCell7.Dpi = 254.0F
        XrTableCell7.Name = "XrTableCell7"
        XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell7.StylePriority.UseTextAlignment = False
        XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell7.Weight = 0.07R
        '
        'xrDetalheMovimento
        '
        xrDetalheMovimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.dtmovimento")})
        xrDetalheMovimento.Dpi = 254.0F
        xrDetalheMovimento.Name = "xrDetalheMovimento"
        xrDetalheMovimento.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        xrDetalheMovimento.StylePriority.UsePadding = False
        xrDetalheMovimento.StylePriority.UseTextAlignment = False
        xrDetalheMovimento.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        xrDetalheMovimento.Weight = 0.07R
        '
        'XrTableCell8
        '
        XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.vl1")})
        XrTableCell8.Dpi = 254.0F
        XrTableCell8.Name = "XrTableCell8"
        XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell8.StylePriority.UseTextAlignment = False
        XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell8.Weight = 0.07R
        '
        'XrTableCell16
        '
        XrTableCell16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.vl2")})
        XrTableCell16.Dpi = 254.0F
        XrTableCell16.Name = "XrTableCell16"
        XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell16.StylePriority.UseTextAlignment = False
        XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell16.Weight = 0.05R
        '
        'XrTableCell9
        '
        XrTableCell9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.vl3")})
        XrTableCell9.Dpi = 254.0F
        XrTableCell9.Name = "XrTableCell9"
        XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell9.Weight = 0.07R
        '
        'XrTableCell10
        '
        XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.seguradora")})
        XrTableCell10.Dpi = 254.0F
        XrTableCell10.Name = "XrTableCell10"
        XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell10.Weight = 0.09R
        '
        'XrTableCell11
        '
        XrTableCell11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.vl4")})
        XrTableCell11.Dpi = 254.0F
        XrTableCell11.Name = "XrTableCell11"
        XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell11.Weight = 0.07R
        '
        'XrTableCell12
        '
        XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.parcela")})
        XrTableCell12.Dpi = 254.0F
        XrTableCell12.Name = "XrTableCell12"
        XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell12.StylePriority.UseTextAlignment = False
        XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell12.Weight = 0.03R
        '
        'XrTableCell17
        '
        XrTableCell17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.segurado")})
        XrTableCell17.Dpi = 254.0F
        XrTableCell17.Name = "XrTableCell17"
        XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell17.Weight = 0.15R
        '
        'XrTableCell18
        '
        XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.descricao")})
        XrTableCell18.Dpi = 254.0F
        XrTableCell18.Name = "XrTableCell18"
        XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell18.Weight = 0.17R
        '
        'XrTableCell35
        '
        XrTableCell35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoesrecebidasgeral.vl5")})
        XrTableCell35.Dpi = 254.0F
        XrTableCell35.Name = "XrTableCell35"
        XrTableCell35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell35.StylePriority.UseTextAlignment = False
        XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell35.Weight = 0.07R
        '
        'PageHeader
        '
        PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {pctLogo, XrPageInfo1, XrTable1, lblDataHora, lblCorretora, lblTitulo})
        PageHeader.Dpi = 254.0F
        PageHeader.HeightF = 220.0F
        PageHeader.Name = "PageHeader"
        PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0F)
        PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pctLogo
        '
        pctLogo.Dpi = 254.0F
        pctLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 0.0F)
        pctLogo.Name = "pctLogo"
        pctLogo.SizeF = New Drawing.SizeF(230.0F, 115.0F)
        pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrPageInfo1
        '
        XrPageInfo1.Dpi = 254.0F
        XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75F, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(2656.0F, 53.0F)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrPageInfo1.SizeF = New Drawing.SizeF(106.0F, 42.0F)
        XrPageInfo1.StylePriority.UseFont = False
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable1
        '
        XrTable1.BackColor = Color.LightGray
        XrTable1.Dpi = 254.0F
        XrTable1.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75F, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 127.0F)
        XrTable1.Name = "XrTable1"
        XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1})
        XrTable1.SizeF = New Drawing.SizeF(2764.0F, 85.0F)
        XrTable1.StylePriority.UseBackColor = False
        XrTable1.StylePriority.UseFont = False
        XrTable1.StylePriority.UseTextAlignment = False
        XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow1
        '
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell4, xrCabecMovimento, XrTableCell15, XrTableCell5, XrTableCell6, XrTableCell3, XrTableCell14, XrTableCell2, XrTableCell1, XrTableCell13, XrTableCell36})
        XrTableRow1.Dpi = 254.0F
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1.0R
        '
        'XrTableCell4
        '
        XrTableCell4.Dpi = 254.0F
        XrTableCell4.Name = "XrTableCell4"
        XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell4.StylePriority.UseTextAlignment = False
        XrTableCell4.Text = "Data do Recebimento"
        XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell4.Weight = 0.07R
        '
        'xrCabecMovimento
        '
        xrCabecMovimento.Dpi = 254.0F
        xrCabecMovimento.Name = "xrCabecMovimento"
        xrCabecMovimento.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        xrCabecMovimento.StylePriority.UsePadding = False
        xrCabecMovimento.StylePriority.UseTextAlignment = False
        xrCabecMovimento.Text = "Data do Movimento"
        xrCabecMovimento.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        xrCabecMovimento.Weight = 0.07R
        '
        'XrTableCell14
        '
        XrTableCell14.Dpi = 254.0F
        XrTableCell14.Name = "XrTableCell14"
        XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell14.StylePriority.UseTextAlignment = False
        XrTableCell14.Text = "Base"
        XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell14.Weight = 0.07R
        '
        'XrTableCell2
        '
        XrTableCell2.Dpi = 254.0F
        XrTableCell2.Name = "XrTableCell2"
        XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell2.StylePriority.UseTextAlignment = False
        XrTableCell2.Text = "%"
        XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell2.Weight = 0.05R
        '
        'XrTableCell1
        '
        XrTableCell1.Dpi = 254.0F
        XrTableCell1.Name = "XrTableCell1"
        XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell1.Text = "Comissão"
        XrTableCell1.Weight = 0.07R
        '
        'XrTableCell5
        '
        XrTableCell5.Dpi = 254.0F
        XrTableCell5.Name = "XrTableCell5"
        XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell5.Text = "Seguradora"
        XrTableCell5.Weight = 0.09R
        '
        'XrTableCell13
        '
        XrTableCell13.Dpi = 254.0F
        XrTableCell13.Name = "XrTableCell13"
        XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell13.Text = "Descontos"
        XrTableCell13.Weight = 0.07R
        '
        'XrTableCell15
        '
        XrTableCell15.Dpi = 254.0F
        XrTableCell15.Name = "XrTableCell15"
        XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell15.Text = "Parc"
        XrTableCell15.Weight = 0.03R
        '
        'XrTableCell6
        '
        XrTableCell6.Dpi = 254.0F
        XrTableCell6.Name = "XrTableCell6"
        XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell6.Text = "Cliente"
        XrTableCell6.Weight = 0.15R
        '
        'XrTableCell3
        '
        XrTableCell3.Dpi = 254.0F
        XrTableCell3.Name = "XrTableCell3"
        XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell3.Text = "Descrição do Seguro"
        XrTableCell3.Weight = 0.17R
        '
        'XrTableCell36
        '
        XrTableCell36.Dpi = 254.0F
        XrTableCell36.Name = "XrTableCell36"
        XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrTableCell36.StylePriority.UseTextAlignment = False
        XrTableCell36.Text = "Líquido"
        XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell36.Weight = 0.07R
        '
        'lblDataHora
        '
        lblDataHora.Dpi = 254.0F
        lblDataHora.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75F, DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        lblDataHora.LocationFloat = New DevExpress.Utils.PointFloat(1365.0F, 53.0F)
        lblDataHora.Name = "lblDataHora"
        lblDataHora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        lblDataHora.SizeF = New Drawing.SizeF(1291.0F, 42.0F)
        lblDataHora.StylePriority.UseFont = False
        lblDataHora.StylePriority.UseTextAlignment = False
        lblDataHora.Text = "05.11.2008 – 16:33 – Página:"
        lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCorretora
        '
        lblCorretora.Dpi = 254.0F
        lblCorretora.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0F, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        lblCorretora.LocationFloat = New DevExpress.Utils.PointFloat(251.0F, 53.0F)
        lblCorretora.Name = "lblCorretora"
        lblCorretora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        lblCorretora.SizeF = New Drawing.SizeF(1093.0F, 42.0F)
        lblCorretora.StylePriority.UseFont = False
        lblCorretora.StylePriority.UseTextAlignment = False
        lblCorretora.Text = "nome da corretora"
        lblCorretora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTitulo
        '
        lblTitulo.Dpi = 254.0F
        lblTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0F, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        lblTitulo.LocationFloat = New DevExpress.Utils.PointFloat(251.0F, 0.0F)
        lblTitulo.Name = "lblTitulo"
        lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        lblTitulo.SizeF = New Drawing.SizeF(2510.646F, 53.0F)
        lblTitulo.StylePriority.UseFont = False
        lblTitulo.Text = "Relatório de Comissões a Recebidas - Geral"
        '
        'PageFooter
        '
        PageFooter.Dpi = 254.0F
        PageFooter.HeightF = 98.0F
        PageFooter.Name = "PageFooter"
        PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0F)
        PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DsRenovacoes1
        '
        DsRenovacoes1.DataSetName = "dsRenovacoes"
        DsRenovacoes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblTexto
        '
        lblTexto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.texto")})
        lblTexto.Dpi = 254.0F
        lblTexto.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 64.0F)
        lblTexto.Name = "lblTexto"
        lblTexto.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        lblTexto.SizeF = New Drawing.SizeF(2762.0F, 148.0F)
        lblTexto.Text = "lblTexto"
        '
        'XrLabel2
        '
        XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.data")})
        XrLabel2.Dpi = 254.0F
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 275.0F)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrLabel2.SizeF = New Drawing.SizeF(1090.0F, 64.0F)
        XrLabel2.Text = "XrLabel2"
        '
        'XrLabel3
        '
        XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.produtor")})
        XrLabel3.Dpi = 254.0F
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25F, DevExpress.Drawing.DXFontStyle.Bold Or DevExpress.Drawing.DXFontStyle.Italic, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 466.0F)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrLabel3.SizeF = New Drawing.SizeF(1101.0F, 42.0F)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.Text = "XrLabel3"
        '
        'XrLabel4
        '
        XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.cpf")})
        XrLabel4.Dpi = 254.0F
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 519.0F)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0F)
        XrLabel4.SizeF = New Drawing.SizeF(720.0F, 42.0F)
        XrLabel4.Text = "XrLabel4"
        '
        'XrLine2
        '
        XrLine2.Dpi = 254.0F
        XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0F, 444.0F)
        XrLine2.Name = "XrLine2"
        XrLine2.SizeF = New Drawing.SizeF(1101.0F, 11.0F)
        '
        'GroupFooter1
        '
        GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {fraContaCorrente, XrLine2, XrLabel4, XrLabel3, XrLabel2, lblTexto})
        GroupFooter1.Dpi = 254.0F
        GroupFooter1.HeightF = 577.0F
        GroupFooter1.Name = "GroupFooter1"
        '
        'TopMarginBand1
        '
        TopMarginBand1.Dpi = 254.0F
        TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        BottomMarginBand1.Dpi = 254.0F
        BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'fraContaCorrente
        '
        fraContaCorrente.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrTable4, XrTable3})
        fraContaCorrente.Dpi = 254.0F
        fraContaCorrente.LocationFloat = New DevExpress.Utils.PointFloat(1207.042F, 254.0449F)
        fraContaCorrente.Name = "fraContaCorrente"
        fraContaCorrente.SizeF = New Drawing.SizeF(1505.479F, 276.8149F)
        '
        'XrTable4
        '
        XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTable4.Dpi = 254.0F
        XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(757.8488F, 20.95512F)
        XrTable4.Name = "XrTable4"
        XrTable4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0F)
        XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow9, XrTableRow10, XrTableRow11})
        XrTable4.SizeF = New Drawing.SizeF(722.6299F, 116.5F)
        XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow9
        '
        XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell20})
        XrTableRow9.Dpi = 254.0F
        XrTableRow9.Name = "XrTableRow9"
        XrTableRow9.Weight = 1.0R
        '
        'XrTableCell20
        '
        XrTableCell20.BackColor = Color.WhiteSmoke
        XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTableCell20.Dpi = 254.0F
        XrTableCell20.Multiline = True
        XrTableCell20.Name = "XrTableCell20"
        XrTableCell20.StylePriority.UseBackColor = False
        XrTableCell20.StylePriority.UseBorders = False
        XrTableCell20.Text = "Chave PIX do Produtor"
        XrTableCell20.Weight = 2.0R
        '
        'XrTableRow10
        '
        XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell31, XrTableCell32})
        XrTableRow10.Dpi = 254.0F
        XrTableRow10.Name = "XrTableRow10"
        XrTableRow10.Weight = 1.0R
        '
        'XrTableCell31
        '
        XrTableCell31.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrTableCell31.Dpi = 254.0F
        XrTableCell31.Multiline = True
        XrTableCell31.Name = "XrTableCell31"
        XrTableCell31.StylePriority.UseBorders = False
        XrTableCell31.Text = "Tipo de Chave"
        XrTableCell31.Weight = 0.6163799257715795R
        '
        'XrTableCell32
        '
        XrTableCell32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.tTipoPix")})
        XrTableCell32.Dpi = 254.0F
        XrTableCell32.Multiline = True
        XrTableCell32.Name = "XrTableCell32"
        XrTableCell32.Weight = 1.3836200742284204R
        '
        'XrTableRow11
        '
        XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell33, XrTableCell34})
        XrTableRow11.Dpi = 254.0F
        XrTableRow11.Name = "XrTableRow11"
        XrTableRow11.Weight = 1.0R
        '
        'XrTableCell33
        '
        XrTableCell33.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrTableCell33.Dpi = 254.0F
        XrTableCell33.Multiline = True
        XrTableCell33.Name = "XrTableCell33"
        XrTableCell33.StylePriority.UseBorders = False
        XrTableCell33.Text = "Chave PIX"
        XrTableCell33.Weight = 0.6163799257715795R
        '
        'XrTableCell34
        '
        XrTableCell34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.tChavePix")})
        XrTableCell34.Dpi = 254.0F
        XrTableCell34.Multiline = True
        XrTableCell34.Name = "XrTableCell34"
        XrTableCell34.Weight = 1.3836200742284204R
        '
        'XrTable3
        '
        XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTable3.Dpi = 254.0F
        XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(25.0F, 20.95512F)
        XrTable3.Name = "XrTable3"
        XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0F)
        XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow3, XrTableRow4, XrTableRow5, XrTableRow6, XrTableRow7, XrTableRow8})
        XrTable3.SizeF = New Drawing.SizeF(722.6299F, 233.0F)
        XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell19})
        XrTableRow3.Dpi = 254.0F
        XrTableRow3.Name = "XrTableRow3"
        XrTableRow3.Weight = 1.0R
        '
        'XrTableCell19
        '
        XrTableCell19.BackColor = Color.WhiteSmoke
        XrTableCell19.Dpi = 254.0F
        XrTableCell19.Multiline = True
        XrTableCell19.Name = "XrTableCell19"
        XrTableCell19.StylePriority.UseBackColor = False
        XrTableCell19.Text = "Conta Corrente do Produtor"
        XrTableCell19.Weight = 2.0R
        '
        'XrTableRow4
        '
        XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell21, XrTableCell22})
        XrTableRow4.Dpi = 254.0F
        XrTableRow4.Name = "XrTableRow4"
        XrTableRow4.Weight = 1.0R
        '
        'XrTableCell21
        '
        XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrTableCell21.Dpi = 254.0F
        XrTableCell21.Multiline = True
        XrTableCell21.Name = "XrTableCell21"
        XrTableCell21.StylePriority.UseBorders = False
        XrTableCell21.Text = "Banco"
        XrTableCell21.Weight = 0.4687525799089602R
        '
        'XrTableCell22
        '
        XrTableCell22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.tBanco")})
        XrTableCell22.Dpi = 254.0F
        XrTableCell22.Multiline = True
        XrTableCell22.Name = "XrTableCell22"
        XrTableCell22.Weight = 1.5312474200910398R
        '
        'XrTableRow5
        '
        XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell23, XrTableCell24})
        XrTableRow5.Dpi = 254.0F
        XrTableRow5.Name = "XrTableRow5"
        XrTableRow5.Weight = 1.0R
        '
        'XrTableCell23
        '
        XrTableCell23.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrTableCell23.Dpi = 254.0F
        XrTableCell23.Multiline = True
        XrTableCell23.Name = "XrTableCell23"
        XrTableCell23.StylePriority.UseBorders = False
        XrTableCell23.Text = "Agência"
        XrTableCell23.Weight = 0.4687525799089602R
        '
        'XrTableCell24
        '
        XrTableCell24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.tAgencia")})
        XrTableCell24.Dpi = 254.0F
        XrTableCell24.Multiline = True
        XrTableCell24.Name = "XrTableCell24"
        XrTableCell24.Weight = 1.5312474200910398R
        '
        'XrTableRow6
        '
        XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell25, XrTableCell26})
        XrTableRow6.Dpi = 254.0F
        XrTableRow6.Name = "XrTableRow6"
        XrTableRow6.Weight = 1.0R
        '
        'XrTableCell25
        '
        XrTableCell25.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrTableCell25.Dpi = 254.0F
        XrTableCell25.Multiline = True
        XrTableCell25.Name = "XrTableCell25"
        XrTableCell25.StylePriority.UseBorders = False
        XrTableCell25.Text = "Conta"
        XrTableCell25.Weight = 0.4687525799089602R
        '
        'XrTableCell26
        '
        XrTableCell26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.tConta")})
        XrTableCell26.Dpi = 254.0F
        XrTableCell26.Multiline = True
        XrTableCell26.Name = "XrTableCell26"
        XrTableCell26.Weight = 1.5312474200910398R
        '
        'XrTableRow7
        '
        XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell27, XrTableCell28})
        XrTableRow7.Dpi = 254.0F
        XrTableRow7.Name = "XrTableRow7"
        XrTableRow7.Weight = 1.0R
        '
        'XrTableCell27
        '
        XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrTableCell27.Dpi = 254.0F
        XrTableCell27.Multiline = True
        XrTableCell27.Name = "XrTableCell27"
        XrTableCell27.StylePriority.UseBorders = False
        XrTableCell27.Text = "Favorecido"
        XrTableCell27.Weight = 0.4687525799089602R
        '
        'XrTableCell28
        '
        XrTableCell28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.tFavorecido")})
        XrTableCell28.Dpi = 254.0F
        XrTableCell28.Multiline = True
        XrTableCell28.Name = "XrTableCell28"
        XrTableCell28.Weight = 1.5312474200910398R
        '
        'XrTableRow8
        '
        XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell29, XrTableCell30})
        XrTableRow8.Dpi = 254.0F
        XrTableRow8.Name = "XrTableRow8"
        XrTableRow8.Weight = 1.0R
        '
        'XrTableCell29
        '
        XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrTableCell29.Dpi = 254.0F
        XrTableCell29.Multiline = True
        XrTableCell29.Name = "XrTableCell29"
        XrTableCell29.StylePriority.UseBorders = False
        XrTableCell29.Text = "CPF/CNPJ"
        XrTableCell29.Weight = 0.4687525799089602R
        '
        'XrTableCell30
        '
        XrTableCell30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.tCPF")})
        XrTableCell30.Dpi = 254.0F
        XrTableCell30.Multiline = True
        XrTableCell30.Name = "XrTableCell30"
        XrTableCell30.Weight = 1.5312474200910398R
        '
        'rptComissoesRecebidasValores
        '
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, PageHeader, PageFooter, GroupFooter1, TopMarginBand1, BottomMarginBand1})
        DataMember = "comissoesrecebidasgeral"
        DataSource = DsRenovacoes1
        Dpi = 254.0F
        Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25F, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Landscape = True
        Margins = New DevExpress.Drawing.DXMargins(100.0F, 100.0F, 100.0F, 100.0F)
        PageHeight = 2100
        PageWidth = 2970
        PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        SnapGridSize = 25.0F
        Version = "23.1"
        CType(XrTable2, ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable1, ComponentModel.ISupportInitialize).EndInit()
        CType(DsRenovacoes1, ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable4, ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable3, ComponentModel.ISupportInitialize).EndInit()
        CType(Me, ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DsRenovacoes1 As dsFinanceiroSeguro
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTexto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents xrDetalheMovimento As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCabecMovimento As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents fraContaCorrente As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
End Class
