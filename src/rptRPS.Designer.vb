<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptRPS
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblTopo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNumero = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSerie = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrestadorTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPRazao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPCnpj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPEndereco = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPMunicipio = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPUf = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPCep = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTomadorTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTRazao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTCnpj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTEndereco = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTMunicipio = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTUf = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTCep = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDiscriminacaoTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDiscriminacao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblServico = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValorTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLocal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRodape = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DsNFE1 = New SyteLio.dsNFE()
        CType(Me.DsNFE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTopo, Me.lblTitulo, Me.lblNumero, Me.lblSerie, Me.lblPrestadorTitulo, Me.lblPRazao, Me.lblPCnpj, Me.lblPEndereco, Me.lblPMunicipio, Me.lblPUf, Me.lblPCep, Me.lblTomadorTitulo, Me.lblTRazao, Me.lblTCnpj, Me.lblTEndereco, Me.lblTMunicipio, Me.lblTUf, Me.lblTCep, Me.lblDiscriminacaoTitulo, Me.lblDiscriminacao, Me.lblServico, Me.lblValorTitulo, Me.lblValor, Me.lblLocal, Me.lblRodape})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1400.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTopo
        '
        Me.lblTopo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.topo")})
        Me.lblTopo.Dpi = 254.0!
        Me.lblTopo.Font = New DevExpress.Drawing.DXFont("Tahoma", 9!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTopo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTopo.Multiline = True
        Me.lblTopo.Name = "lblTopo"
        Me.lblTopo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTopo.SizeF = New System.Drawing.SizeF(1900.0!, 120.0!)
        Me.lblTopo.StylePriority.UseFont = False
        Me.lblTopo.Text = ""
        '
        'lblTitulo
        '
        Me.lblTitulo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 14!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.SizeF = New System.Drawing.SizeF(1400.0!, 80.0!)
        Me.lblTitulo.StylePriority.UseBorders = False
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.Text = "RECIBO PROVISÓRIO DE SERVIÇOS - RPS"
        '
        'lblNumero
        '
        Me.lblNumero.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblNumero.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.nrps")})
        Me.lblNumero.Dpi = 254.0!
        Me.lblNumero.Font = New DevExpress.Drawing.DXFont("Tahoma", 14!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblNumero.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 130.0!)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNumero.SizeF = New System.Drawing.SizeF(250.0!, 80.0!)
        Me.lblNumero.StylePriority.UseBorders = False
        Me.lblNumero.StylePriority.UseFont = False
        Me.lblNumero.Text = ""
        '
        'lblSerie
        '
        Me.lblSerie.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblSerie.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.serie")})
        Me.lblSerie.Dpi = 254.0!
        Me.lblSerie.Font = New DevExpress.Drawing.DXFont("Tahoma", 14!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblSerie.LocationFloat = New DevExpress.Utils.PointFloat(1650.0!, 130.0!)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSerie.SizeF = New System.Drawing.SizeF(250.0!, 80.0!)
        Me.lblSerie.StylePriority.UseBorders = False
        Me.lblSerie.StylePriority.UseFont = False
        Me.lblSerie.Text = ""
        '
        'lblPrestadorTitulo
        '
        Me.lblPrestadorTitulo.Dpi = 254.0!
        Me.lblPrestadorTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblPrestadorTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.0!)
        Me.lblPrestadorTitulo.Name = "lblPrestadorTitulo"
        Me.lblPrestadorTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPrestadorTitulo.SizeF = New System.Drawing.SizeF(1900.0!, 55.0!)
        Me.lblPrestadorTitulo.StylePriority.UseFont = False
        Me.lblPrestadorTitulo.Text = "PRESTADOR DE SERVIÇOS"
        '
        'lblPRazao
        '
        Me.lblPRazao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.prazao")})
        Me.lblPRazao.Dpi = 254.0!
        Me.lblPRazao.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblPRazao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 290.0!)
        Me.lblPRazao.Name = "lblPRazao"
        Me.lblPRazao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPRazao.SizeF = New System.Drawing.SizeF(1400.0!, 55.0!)
        Me.lblPRazao.StylePriority.UseFont = False
        Me.lblPRazao.Text = ""
        '
        'lblPCnpj
        '
        Me.lblPCnpj.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.pcnpj")})
        Me.lblPCnpj.Dpi = 254.0!
        Me.lblPCnpj.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblPCnpj.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 290.0!)
        Me.lblPCnpj.Name = "lblPCnpj"
        Me.lblPCnpj.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPCnpj.SizeF = New System.Drawing.SizeF(500.0!, 55.0!)
        Me.lblPCnpj.StylePriority.UseFont = False
        Me.lblPCnpj.Text = ""
        '
        'lblPEndereco
        '
        Me.lblPEndereco.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.pendereco")})
        Me.lblPEndereco.Dpi = 254.0!
        Me.lblPEndereco.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblPEndereco.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 350.0!)
        Me.lblPEndereco.Name = "lblPEndereco"
        Me.lblPEndereco.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPEndereco.SizeF = New System.Drawing.SizeF(1900.0!, 55.0!)
        Me.lblPEndereco.StylePriority.UseFont = False
        Me.lblPEndereco.Text = ""
        '
        'lblPMunicipio
        '
        Me.lblPMunicipio.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.pmunicipio")})
        Me.lblPMunicipio.Dpi = 254.0!
        Me.lblPMunicipio.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblPMunicipio.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 410.0!)
        Me.lblPMunicipio.Name = "lblPMunicipio"
        Me.lblPMunicipio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPMunicipio.SizeF = New System.Drawing.SizeF(1100.0!, 55.0!)
        Me.lblPMunicipio.StylePriority.UseFont = False
        Me.lblPMunicipio.Text = ""
        '
        'lblPUf
        '
        Me.lblPUf.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.puf")})
        Me.lblPUf.Dpi = 254.0!
        Me.lblPUf.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblPUf.LocationFloat = New DevExpress.Utils.PointFloat(1100.0!, 410.0!)
        Me.lblPUf.Name = "lblPUf"
        Me.lblPUf.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPUf.SizeF = New System.Drawing.SizeF(300.0!, 55.0!)
        Me.lblPUf.StylePriority.UseFont = False
        Me.lblPUf.Text = ""
        '
        'lblPCep
        '
        Me.lblPCep.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.pcep")})
        Me.lblPCep.Dpi = 254.0!
        Me.lblPCep.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblPCep.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 410.0!)
        Me.lblPCep.Name = "lblPCep"
        Me.lblPCep.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPCep.SizeF = New System.Drawing.SizeF(500.0!, 55.0!)
        Me.lblPCep.StylePriority.UseFont = False
        Me.lblPCep.Text = ""
        '
        'lblTomadorTitulo
        '
        Me.lblTomadorTitulo.Dpi = 254.0!
        Me.lblTomadorTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTomadorTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 490.0!)
        Me.lblTomadorTitulo.Name = "lblTomadorTitulo"
        Me.lblTomadorTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTomadorTitulo.SizeF = New System.Drawing.SizeF(1900.0!, 55.0!)
        Me.lblTomadorTitulo.StylePriority.UseFont = False
        Me.lblTomadorTitulo.Text = "TOMADOR DE SERVIÇOS"
        '
        'lblTRazao
        '
        Me.lblTRazao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.trazao")})
        Me.lblTRazao.Dpi = 254.0!
        Me.lblTRazao.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTRazao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 550.0!)
        Me.lblTRazao.Name = "lblTRazao"
        Me.lblTRazao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTRazao.SizeF = New System.Drawing.SizeF(1400.0!, 55.0!)
        Me.lblTRazao.StylePriority.UseFont = False
        Me.lblTRazao.Text = ""
        '
        'lblTCnpj
        '
        Me.lblTCnpj.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.tcnpj")})
        Me.lblTCnpj.Dpi = 254.0!
        Me.lblTCnpj.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTCnpj.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 550.0!)
        Me.lblTCnpj.Name = "lblTCnpj"
        Me.lblTCnpj.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTCnpj.SizeF = New System.Drawing.SizeF(500.0!, 55.0!)
        Me.lblTCnpj.StylePriority.UseFont = False
        Me.lblTCnpj.Text = ""
        '
        'lblTEndereco
        '
        Me.lblTEndereco.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.tendereco")})
        Me.lblTEndereco.Dpi = 254.0!
        Me.lblTEndereco.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTEndereco.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 610.0!)
        Me.lblTEndereco.Name = "lblTEndereco"
        Me.lblTEndereco.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTEndereco.SizeF = New System.Drawing.SizeF(1900.0!, 55.0!)
        Me.lblTEndereco.StylePriority.UseFont = False
        Me.lblTEndereco.Text = ""
        '
        'lblTMunicipio
        '
        Me.lblTMunicipio.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.tmunicipio")})
        Me.lblTMunicipio.Dpi = 254.0!
        Me.lblTMunicipio.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTMunicipio.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 670.0!)
        Me.lblTMunicipio.Name = "lblTMunicipio"
        Me.lblTMunicipio.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTMunicipio.SizeF = New System.Drawing.SizeF(1100.0!, 55.0!)
        Me.lblTMunicipio.StylePriority.UseFont = False
        Me.lblTMunicipio.Text = ""
        '
        'lblTUf
        '
        Me.lblTUf.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.tuf")})
        Me.lblTUf.Dpi = 254.0!
        Me.lblTUf.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTUf.LocationFloat = New DevExpress.Utils.PointFloat(1100.0!, 670.0!)
        Me.lblTUf.Name = "lblTUf"
        Me.lblTUf.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTUf.SizeF = New System.Drawing.SizeF(300.0!, 55.0!)
        Me.lblTUf.StylePriority.UseFont = False
        Me.lblTUf.Text = ""
        '
        'lblTCep
        '
        Me.lblTCep.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.tcep")})
        Me.lblTCep.Dpi = 254.0!
        Me.lblTCep.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblTCep.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 670.0!)
        Me.lblTCep.Name = "lblTCep"
        Me.lblTCep.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTCep.SizeF = New System.Drawing.SizeF(500.0!, 55.0!)
        Me.lblTCep.StylePriority.UseFont = False
        Me.lblTCep.Text = ""
        '
        'lblDiscriminacaoTitulo
        '
        Me.lblDiscriminacaoTitulo.Dpi = 254.0!
        Me.lblDiscriminacaoTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblDiscriminacaoTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 750.0!)
        Me.lblDiscriminacaoTitulo.Name = "lblDiscriminacaoTitulo"
        Me.lblDiscriminacaoTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDiscriminacaoTitulo.SizeF = New System.Drawing.SizeF(1900.0!, 55.0!)
        Me.lblDiscriminacaoTitulo.StylePriority.UseFont = False
        Me.lblDiscriminacaoTitulo.Text = "DISCRIMINAÇÃO DOS SERVIÇOS"
        '
        'lblDiscriminacao
        '
        Me.lblDiscriminacao.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblDiscriminacao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.discriminacao")})
        Me.lblDiscriminacao.Dpi = 254.0!
        Me.lblDiscriminacao.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblDiscriminacao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 810.0!)
        Me.lblDiscriminacao.Multiline = True
        Me.lblDiscriminacao.Name = "lblDiscriminacao"
        Me.lblDiscriminacao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDiscriminacao.SizeF = New System.Drawing.SizeF(1900.0!, 160.0!)
        Me.lblDiscriminacao.StylePriority.UseBorders = False
        Me.lblDiscriminacao.StylePriority.UseFont = False
        Me.lblDiscriminacao.Text = ""
        '
        'lblServico
        '
        Me.lblServico.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.servico")})
        Me.lblServico.Dpi = 254.0!
        Me.lblServico.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblServico.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 990.0!)
        Me.lblServico.Name = "lblServico"
        Me.lblServico.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblServico.SizeF = New System.Drawing.SizeF(1900.0!, 55.0!)
        Me.lblServico.StylePriority.UseFont = False
        Me.lblServico.Text = ""
        '
        'lblValorTitulo
        '
        Me.lblValorTitulo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblValorTitulo.Dpi = 254.0!
        Me.lblValorTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 12!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblValorTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1060.0!)
        Me.lblValorTitulo.Name = "lblValorTitulo"
        Me.lblValorTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblValorTitulo.SizeF = New System.Drawing.SizeF(1400.0!, 70.0!)
        Me.lblValorTitulo.StylePriority.UseBorders = False
        Me.lblValorTitulo.StylePriority.UseFont = False
        Me.lblValorTitulo.Text = "VALOR TOTAL DO SERVIÇO"
        '
        'lblValor
        '
        Me.lblValor.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblValor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.valor")})
        Me.lblValor.Dpi = 254.0!
        Me.lblValor.Font = New DevExpress.Drawing.DXFont("Tahoma", 12!, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblValor.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 1060.0!)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblValor.SizeF = New System.Drawing.SizeF(500.0!, 70.0!)
        Me.lblValor.StylePriority.UseBorders = False
        Me.lblValor.StylePriority.UseFont = False
        Me.lblValor.Text = ""
        '
        'lblLocal
        '
        Me.lblLocal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.local")})
        Me.lblLocal.Dpi = 254.0!
        Me.lblLocal.Font = New DevExpress.Drawing.DXFont("Tahoma", 10!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblLocal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1160.0!)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLocal.SizeF = New System.Drawing.SizeF(1900.0!, 55.0!)
        Me.lblLocal.StylePriority.UseFont = False
        Me.lblLocal.Text = ""
        '
        'lblRodape
        '
        Me.lblRodape.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impressao.rodape")})
        Me.lblRodape.Dpi = 254.0!
        Me.lblRodape.Font = New DevExpress.Drawing.DXFont("Tahoma", 9!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.lblRodape.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1240.0!)
        Me.lblRodape.Multiline = True
        Me.lblRodape.Name = "lblRodape"
        Me.lblRodape.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblRodape.SizeF = New System.Drawing.SizeF(1900.0!, 120.0!)
        Me.lblRodape.StylePriority.UseFont = False
        Me.lblRodape.Text = ""
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 100.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'DsNFE1
        '
        Me.DsNFE1.DataSetName = "dsNFE"
        Me.DsNFE1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptRPS
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "impressao"
        Me.DataSource = Me.DsNFE1
        Me.Dpi = 254.0!
        Me.Margins = New DevExpress.Drawing.DXMargins(100.0!, 100.0!, 100.0!, 100.0!)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "15.2"
        CType(Me.DsNFE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DsNFE1 As SyteLio.dsNFE
    Friend WithEvents lblTopo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumero As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSerie As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrestadorTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPRazao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPCnpj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPEndereco As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPMunicipio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPUf As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPCep As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTomadorTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTRazao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTCnpj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTEndereco As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTMunicipio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTUf As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTCep As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDiscriminacaoTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDiscriminacao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblServico As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValorTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLocal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRodape As DevExpress.XtraReports.UI.XRLabel
End Class
