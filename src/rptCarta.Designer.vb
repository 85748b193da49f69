<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCarta
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the MS Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the MS Report Designer
    'It can be modified using the MS Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.tabCliente = New DevExpress.XtraReports.UI.XRTable()
        Me.linCliente = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celCliente = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celVazia = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celCarta = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celVazia2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linAssinatura = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblAssina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLinha = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Corretora = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.tabCorretora = New DevExpress.XtraReports.UI.XRTable()
        Me.linCorretora = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celCorretora = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblEmailProdutor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFoneProdutor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblSite = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProdutor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCidade = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEndereco = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCorretora = New DevExpress.XtraReports.UI.XRLabel()
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.DsImp1 = New SyteLio.dsImp()
        CType(Me.tabCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabCorretora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabCliente, Me.lblTitulo, Me.lblData})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 2260.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tabCliente
        '
        Me.tabCliente.Dpi = 254.0!
        Me.tabCliente.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 227.1185!)
        Me.tabCliente.Name = "tabCliente"
        Me.tabCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tabCliente.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.linCliente, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow1, Me.linAssinatura})
        Me.tabCliente.SizeF = New System.Drawing.SizeF(1691.64!, 408.7444!)
        Me.tabCliente.StylePriority.UsePadding = False
        '
        'linCliente
        '
        Me.linCliente.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCliente})
        Me.linCliente.Dpi = 254.0!
        Me.linCliente.Name = "linCliente"
        Me.linCliente.Weight = 0.061099796334012219R
        '
        'celCliente
        '
        Me.celCliente.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.celCliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Cliente")})
        Me.celCliente.Dpi = 254.0!
        Me.celCliente.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.celCliente.Multiline = True
        Me.celCliente.Name = "celCliente"
        Me.celCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.celCliente.StylePriority.UseBorders = False
        Me.celCliente.StylePriority.UseFont = False
        Me.celCliente.StylePriority.UsePadding = False
        Me.celCliente.StylePriority.UseTextAlignment = False
        Me.celCliente.Text = "celCliente"
        Me.celCliente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.celCliente.Weight = 1.0R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celVazia})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.040733197556008148R
        '
        'celVazia
        '
        Me.celVazia.Dpi = 254.0!
        Me.celVazia.Name = "celVazia"
        Me.celVazia.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celVazia.Weight = 1.0R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCarta})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 0.061099796334012219R
        '
        'celCarta
        '
        Me.celCarta.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.celCarta.Dpi = 254.0!
        Me.celCarta.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.celCarta.Multiline = True
        Me.celCarta.Name = "celCarta"
        Me.celCarta.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 25, 25, 254.0!)
        Me.celCarta.StylePriority.UseBorders = False
        Me.celCarta.StylePriority.UseFont = False
        Me.celCarta.StylePriority.UsePadding = False
        Me.celCarta.StylePriority.UseTextAlignment = False
        Me.celCarta.Text = "celCarta"
        Me.celCarta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.celCarta.Weight = 1.0R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celVazia2})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 0.040733197556008148R
        '
        'celVazia2
        '
        Me.celVazia2.Dpi = 254.0!
        Me.celVazia2.Name = "celVazia2"
        Me.celVazia2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celVazia2.Weight = 1.0R
        '
        'linAssinatura
        '
        Me.linAssinatura.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.linAssinatura.Dpi = 254.0!
        Me.linAssinatura.Name = "linAssinatura"
        Me.linAssinatura.Weight = 0.12407937603424135R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAssina, Me.lblLinha})
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell1.Weight = 1.0R
        '
        'lblAssina
        '
        Me.lblAssina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.NomeAssina")})
        Me.lblAssina.Dpi = 254.0!
        Me.lblAssina.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!)
        Me.lblAssina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 81.81506!)
        Me.lblAssina.Name = "lblAssina"
        Me.lblAssina.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblAssina.SizeF = New System.Drawing.SizeF(754.2799!, 52.80512!)
        Me.lblAssina.StylePriority.UseFont = False
        Me.lblAssina.StylePriority.UsePadding = False
        Me.lblAssina.StylePriority.UseTextAlignment = False
        Me.lblAssina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblLinha
        '
        Me.lblLinha.Dpi = 254.0!
        Me.lblLinha.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!)
        Me.lblLinha.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.58012!)
        Me.lblLinha.Name = "lblLinha"
        Me.lblLinha.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblLinha.SizeF = New System.Drawing.SizeF(954.4063!, 5.080002!)
        Me.lblLinha.StylePriority.UseFont = False
        Me.lblLinha.StylePriority.UsePadding = False
        Me.lblLinha.StylePriority.UseTextAlignment = False
        Me.lblLinha.Text = "___________________________________________________________"
        Me.lblLinha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.4!)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblTitulo.SizeF = New System.Drawing.SizeF(1691.64!, 76.2!)
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.StylePriority.UsePadding = False
        Me.lblTitulo.StylePriority.UseTextAlignment = False
        Me.lblTitulo.Text = "lblTitulo"
        Me.lblTitulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblData
        '
        Me.lblData.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.datacarta")})
        Me.lblData.Dpi = 254.0!
        Me.lblData.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblData.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.1602!)
        Me.lblData.Name = "lblData"
        Me.lblData.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblData.SizeF = New System.Drawing.SizeF(1691.64!, 63.5!)
        Me.lblData.StylePriority.UseFont = False
        Me.lblData.StylePriority.UsePadding = False
        Me.lblData.StylePriority.UseTextAlignment = False
        Me.lblData.Text = "lblData"
        Me.lblData.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 200.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 200.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Corretora
        '
        Me.Corretora.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabCorretora})
        Me.Corretora.Dpi = 254.0!
        Me.Corretora.HeightF = 310.0!
        Me.Corretora.Name = "Corretora"
        '
        'tabCorretora
        '
        Me.tabCorretora.Dpi = 254.0!
        Me.tabCorretora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tabCorretora.Name = "tabCorretora"
        Me.tabCorretora.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.linCorretora})
        Me.tabCorretora.SizeF = New System.Drawing.SizeF(1691.64!, 302.26!)
        '
        'linCorretora
        '
        Me.linCorretora.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCorretora})
        Me.linCorretora.Dpi = 254.0!
        Me.linCorretora.Name = "linCorretora"
        Me.linCorretora.Weight = 1.0R
        '
        'celCorretora
        '
        Me.celCorretora.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblEmailProdutor, Me.lblFoneProdutor, Me.XrLine1, Me.lblSite, Me.lblProdutor, Me.lblCidade, Me.lblEndereco, Me.lblCorretora, Me.pctLogo})
        Me.celCorretora.Dpi = 254.0!
        Me.celCorretora.Name = "celCorretora"
        Me.celCorretora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celCorretora.Weight = 1.0R
        '
        'lblEmailProdutor
        '
        Me.lblEmailProdutor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.EmailProdutor")})
        Me.lblEmailProdutor.Dpi = 254.0!
        Me.lblEmailProdutor.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!)
        Me.lblEmailProdutor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 190.5!)
        Me.lblEmailProdutor.Name = "lblEmailProdutor"
        Me.lblEmailProdutor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblEmailProdutor.SizeF = New System.Drawing.SizeF(967.74!, 38.10001!)
        Me.lblEmailProdutor.StylePriority.UseFont = False
        Me.lblEmailProdutor.StylePriority.UsePadding = False
        Me.lblEmailProdutor.StylePriority.UseTextAlignment = False
        Me.lblEmailProdutor.Text = "lblEmailProdutor"
        Me.lblEmailProdutor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFoneProdutor
        '
        Me.lblFoneProdutor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.FoneProdutor")})
        Me.lblFoneProdutor.Dpi = 254.0!
        Me.lblFoneProdutor.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!)
        Me.lblFoneProdutor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 160.02!)
        Me.lblFoneProdutor.Name = "lblFoneProdutor"
        Me.lblFoneProdutor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblFoneProdutor.SizeF = New System.Drawing.SizeF(967.74!, 38.09999!)
        Me.lblFoneProdutor.StylePriority.UseFont = False
        Me.lblFoneProdutor.StylePriority.UsePadding = False
        Me.lblFoneProdutor.StylePriority.UseTextAlignment = False
        Me.lblFoneProdutor.Text = "lblFoneProdutor"
        Me.lblFoneProdutor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 8.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 269.24!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1691.64!, 20.32001!)
        Me.XrLine1.StylePriority.UsePadding = False
        '
        'lblSite
        '
        Me.lblSite.Dpi = 254.0!
        Me.lblSite.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!)
        Me.lblSite.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 220.98!)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblSite.SizeF = New System.Drawing.SizeF(967.74!, 38.09999!)
        Me.lblSite.StylePriority.UseFont = False
        Me.lblSite.StylePriority.UsePadding = False
        Me.lblSite.StylePriority.UseTextAlignment = False
        Me.lblSite.Text = "lblSite"
        Me.lblSite.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblProdutor
        '
        Me.lblProdutor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Produtor")})
        Me.lblProdutor.Dpi = 254.0!
        Me.lblProdutor.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblProdutor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 127.0!)
        Me.lblProdutor.Name = "lblProdutor"
        Me.lblProdutor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblProdutor.SizeF = New System.Drawing.SizeF(967.74!, 38.10001!)
        Me.lblProdutor.StylePriority.UseFont = False
        Me.lblProdutor.StylePriority.UsePadding = False
        Me.lblProdutor.StylePriority.UseTextAlignment = False
        Me.lblProdutor.Text = "lblProdutor"
        Me.lblProdutor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCidade
        '
        Me.lblCidade.Dpi = 254.0!
        Me.lblCidade.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.0!)
        Me.lblCidade.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 83.82!)
        Me.lblCidade.Name = "lblCidade"
        Me.lblCidade.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblCidade.SizeF = New System.Drawing.SizeF(967.74!, 38.1!)
        Me.lblCidade.StylePriority.UseFont = False
        Me.lblCidade.StylePriority.UsePadding = False
        Me.lblCidade.StylePriority.UseTextAlignment = False
        Me.lblCidade.Text = "lblCidade"
        Me.lblCidade.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblEndereco
        '
        Me.lblEndereco.Dpi = 254.0!
        Me.lblEndereco.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.0!)
        Me.lblEndereco.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 43.18!)
        Me.lblEndereco.Name = "lblEndereco"
        Me.lblEndereco.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblEndereco.SizeF = New System.Drawing.SizeF(967.74!, 38.1!)
        Me.lblEndereco.StylePriority.UseFont = False
        Me.lblEndereco.StylePriority.UsePadding = False
        Me.lblEndereco.StylePriority.UseTextAlignment = False
        Me.lblEndereco.Text = "lblEndereco"
        Me.lblEndereco.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCorretora
        '
        Me.lblCorretora.Dpi = 254.0!
        Me.lblCorretora.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblCorretora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblCorretora.Name = "lblCorretora"
        Me.lblCorretora.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.lblCorretora.SizeF = New System.Drawing.SizeF(967.74!, 43.18!)
        Me.lblCorretora.StylePriority.UseFont = False
        Me.lblCorretora.StylePriority.UsePadding = False
        Me.lblCorretora.StylePriority.UseTextAlignment = False
        Me.lblCorretora.Text = "lblCorretora"
        Me.lblCorretora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'pctLogo
        '
        Me.pctLogo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.pctLogo.BorderWidth = 0.0!
        Me.pctLogo.Dpi = 254.0!
        Me.pctLogo.LocationFloat = New DevExpress.Utils.PointFloat(1181.1!, 0.0!)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.pctLogo.SizeF = New System.Drawing.SizeF(508.0!, 254.0!)
        Me.pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.pctLogo.StylePriority.UseBorders = False
        Me.pctLogo.StylePriority.UseBorderWidth = False
        Me.pctLogo.StylePriority.UsePadding = False
        '
        'DsImp1
        '
        Me.DsImp1.DataSetName = "dsImp"
        Me.DsImp1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptCarta
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.Corretora})
        Me.DataMember = "Cartas"
        Me.DataSource = Me.DsImp1
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Margins = New DevExpress.Drawing.DXMargins(203.0!, 203.0!, 200.0!, 200.0!)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.SnappingMode = DevExpress.XtraReports.UI.SnappingMode.SnapToGrid
        Me.SnapToGrid = False
        Me.Version = "16.1"
        CType(Me.tabCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabCorretora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Corretora As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents tabCorretora As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents linCorretora As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCorretora As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblEmailProdutor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFoneProdutor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblSite As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProdutor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCidade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEndereco As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents tabCliente As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents linCliente As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCliente As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celVazia As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCarta As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celVazia2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linAssinatura As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAssina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLinha As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DsImp1 As SyteLio.dsImp
End Class
