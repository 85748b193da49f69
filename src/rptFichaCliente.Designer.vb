<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptFichaCliente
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNome = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCPF = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFisica1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFisica5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFisica6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFisica2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFisica3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFisica4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCNH = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValidadeCNH = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCategoriaCNH = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblContato = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable14 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.XrTable15 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable16 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport3 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.XrTable17 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable18 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell125 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell126 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell127 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell128 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail4 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport4 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.XrTable19 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell129 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell130 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell131 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable20 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell132 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell133 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail5 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport5 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.XrTable21 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell134 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell135 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell136 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell137 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell138 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell139 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell140 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable22 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell141 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell142 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell143 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell144 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell145 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell146 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader6 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail6 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport6 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.XrTable23 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell147 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell148 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell149 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell150 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell151 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell152 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable24 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell153 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell154 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell155 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell156 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell157 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader7 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail7 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport7 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.XrTable25 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell158 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell159 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell160 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell161 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell162 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell163 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell164 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell165 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell166 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell167 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable26 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell168 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell169 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell170 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell171 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell172 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell173 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell174 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell175 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell176 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader8 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail8 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport8 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DsRenovacoes1 = New SyteLio.dsRenovacoes()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRenovacoes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pctLogo
        '
        Me.pctLogo.Dpi = 254.0!
        Me.pctLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.SizeF = New System.Drawing.SizeF(450.0!, 180.0!)
        Me.pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitulo.LocationFloat = New DevExpress.Utils.PointFloat(480.0!, 40.0!)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.SizeF = New System.Drawing.SizeF(1000.0!, 70.0!)
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.Text = "FICHA CADASTRAL DO CLIENTE"
        Me.lblTitulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!)
        Me.XrPageInfo1.Format = "Página {0} de {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1500.0!, 40.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(461.0!, 50.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.lblTitulo, Me.XrPageInfo1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 200.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Cliente"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNome
        '
        Me.lblNome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.nome")})
        Me.lblNome.Dpi = 254.0!
        Me.lblNome.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.lblNome.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 0.0!)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNome.SizeF = New System.Drawing.SizeF(1761.0!, 55.0!)
        Me.lblNome.StylePriority.UseFont = False
        Me.lblNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 70.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Pessoa"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.pessoa")})
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 70.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCPF
        '
        Me.lblCPF.Dpi = 254.0!
        Me.lblCPF.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCPF.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 70.0!)
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCPF.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.lblCPF.StylePriority.UseFont = False
        Me.lblCPF.Text = "CPF/CNPJ"
        Me.lblCPF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.cpf")})
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 70.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1310.0!, 70.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Status"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.status")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1480.0!, 70.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(481.0!, 55.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 140.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "Nascimento"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFisica1
        '
        Me.lblFisica1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.nascimento")})
        Me.lblFisica1.Dpi = 254.0!
        Me.lblFisica1.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.lblFisica1.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 140.0!)
        Me.lblFisica1.Name = "lblFisica1"
        Me.lblFisica1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFisica1.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.lblFisica1.StylePriority.UseFont = False
        Me.lblFisica1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 140.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "Sexo"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFisica5
        '
        Me.lblFisica5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.sexo")})
        Me.lblFisica5.Dpi = 254.0!
        Me.lblFisica5.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.lblFisica5.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 140.0!)
        Me.lblFisica5.Name = "lblFisica5"
        Me.lblFisica5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFisica5.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.lblFisica5.StylePriority.UseFont = False
        Me.lblFisica5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(1310.0!, 140.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "Estado Civil"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFisica6
        '
        Me.lblFisica6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.ecivil")})
        Me.lblFisica6.Dpi = 254.0!
        Me.lblFisica6.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.lblFisica6.LocationFloat = New DevExpress.Utils.PointFloat(1480.0!, 140.0!)
        Me.lblFisica6.Name = "lblFisica6"
        Me.lblFisica6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFisica6.SizeF = New System.Drawing.SizeF(481.0!, 55.0!)
        Me.lblFisica6.StylePriority.UseFont = False
        Me.lblFisica6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 205.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1961.0!, 10.0!)
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 220.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Documento"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFisica2
        '
        Me.lblFisica2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.documento")})
        Me.lblFisica2.Dpi = 254.0!
        Me.lblFisica2.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.lblFisica2.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 220.0!)
        Me.lblFisica2.Name = "lblFisica2"
        Me.lblFisica2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFisica2.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.lblFisica2.StylePriority.UseFont = False
        Me.lblFisica2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 220.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "Órgão"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFisica3
        '
        Me.lblFisica3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.orgao")})
        Me.lblFisica3.Dpi = 254.0!
        Me.lblFisica3.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.lblFisica3.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 220.0!)
        Me.lblFisica3.Name = "lblFisica3"
        Me.lblFisica3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFisica3.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.lblFisica3.StylePriority.UseFont = False
        Me.lblFisica3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1310.0!, 220.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "Emissão"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFisica4
        '
        Me.lblFisica4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.emissao")})
        Me.lblFisica4.Dpi = 254.0!
        Me.lblFisica4.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.lblFisica4.LocationFloat = New DevExpress.Utils.PointFloat(1480.0!, 220.0!)
        Me.lblFisica4.Name = "lblFisica4"
        Me.lblFisica4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFisica4.SizeF = New System.Drawing.SizeF(481.0!, 55.0!)
        Me.lblFisica4.StylePriority.UseFont = False
        Me.lblFisica4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCNH
        '
        Me.lblCNH.Dpi = 254.0!
        Me.lblCNH.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCNH.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 290.0!)
        Me.lblCNH.Name = "lblCNH"
        Me.lblCNH.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCNH.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.lblCNH.StylePriority.UseFont = False
        Me.lblCNH.Text = "CNH"
        Me.lblCNH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.numerocnh")})
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 290.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblValidadeCNH
        '
        Me.lblValidadeCNH.Dpi = 254.0!
        Me.lblValidadeCNH.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblValidadeCNH.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 290.0!)
        Me.lblValidadeCNH.Name = "lblValidadeCNH"
        Me.lblValidadeCNH.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblValidadeCNH.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.lblValidadeCNH.StylePriority.UseFont = False
        Me.lblValidadeCNH.Text = "Validade CNH"
        Me.lblValidadeCNH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.validadecnh")})
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 290.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCategoriaCNH
        '
        Me.lblCategoriaCNH.Dpi = 254.0!
        Me.lblCategoriaCNH.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCategoriaCNH.LocationFloat = New DevExpress.Utils.PointFloat(1310.0!, 290.0!)
        Me.lblCategoriaCNH.Name = "lblCategoriaCNH"
        Me.lblCategoriaCNH.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCategoriaCNH.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.lblCategoriaCNH.StylePriority.UseFont = False
        Me.lblCategoriaCNH.Text = "Categoria CNH"
        Me.lblCategoriaCNH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel23
        '
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.categoriacnh")})
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(1480.0!, 290.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(481.0!, 55.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 360.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "Primeira CNH"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel44
        '
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.primeiracnh")})
        Me.XrLabel44.Dpi = 254.0!
        Me.XrLabel44.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 360.0!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel45
        '
        Me.XrLabel45.Dpi = 254.0!
        Me.XrLabel45.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 360.0!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.Text = "Profissão"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel46
        '
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.profissao")})
        Me.XrLabel46.Dpi = 254.0!
        Me.XrLabel46.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 360.0!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(1121.0!, 55.0!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine13
        '
        Me.XrLine13.Dpi = 254.0!
        Me.XrLine13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 425.0!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(1961.0!, 10.0!)
        '
        'lblContato
        '
        Me.lblContato.Dpi = 254.0!
        Me.lblContato.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblContato.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 440.0!)
        Me.lblContato.Name = "lblContato"
        Me.lblContato.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblContato.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.lblContato.StylePriority.UseFont = False
        Me.lblContato.Text = "Contato"
        Me.lblContato.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.responsavel")})
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 440.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 440.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Produtor"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.produtor")})
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(840.0!, 440.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(450.0!, 55.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1310.0!, 440.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(170.0!, 55.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Cadastro"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.datacadastro")})
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1480.0!, 440.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(481.0!, 55.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 510.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(200.0!, 55.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Observações"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.obs")})
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 510.0!)
        Me.XrLabel17.Multiline = True
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(1761.0!, 110.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.lblNome, Me.XrLabel2, Me.XrLabel3, Me.lblCPF, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel14, Me.lblFisica1, Me.XrLabel22, Me.lblFisica5, Me.XrLabel24, Me.lblFisica6, Me.XrLine2, Me.XrLabel16, Me.lblFisica2, Me.XrLabel18, Me.lblFisica3, Me.XrLabel20, Me.lblFisica4, Me.lblCNH, Me.XrLabel15, Me.lblValidadeCNH, Me.XrLabel19, Me.lblCategoriaCNH, Me.XrLabel23, Me.XrLabel21, Me.XrLabel44, Me.XrLabel45, Me.XrLabel46, Me.XrLine13, Me.lblContato, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel8, Me.XrLabel17})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 640.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable11
        '
        Me.XrTable11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable11.Dpi = 254.0!
        Me.XrTable11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11, Me.XrTableRow12})
        Me.XrTable11.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable11.StylePriority.UseBorders = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell101})
        Me.XrTableRow11.Dpi = 254.0!
        Me.XrTableRow11.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.StylePriority.UseFont = False
        Me.XrTableRow11.StylePriority.UseTextAlignment = False
        Me.XrTableRow11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow11.Weight = 0.55R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Multiline = True
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell101.StylePriority.UsePadding = False
        Me.XrTableCell101.Text = "Endereços"
        Me.XrTableCell101.Weight = 1.0R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell102, Me.XrTableCell103})
        Me.XrTableRow12.Dpi = 254.0!
        Me.XrTableRow12.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.StylePriority.UseBackColor = False
        Me.XrTableRow12.StylePriority.UseFont = False
        Me.XrTableRow12.StylePriority.UseTextAlignment = False
        Me.XrTableRow12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow12.Weight = 0.45R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Dpi = 254.0!
        Me.XrTableCell102.Multiline = True
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell102.StylePriority.UsePadding = False
        Me.XrTableCell102.Text = "Tipo"
        Me.XrTableCell102.Weight = 0.2R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.Dpi = 254.0!
        Me.XrTableCell103.Multiline = True
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell103.StylePriority.UsePadding = False
        Me.XrTableCell103.Text = "Endereço"
        Me.XrTableCell103.Weight = 0.8R
        '
        'XrTable12
        '
        Me.XrTable12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable12.Dpi = 254.0!
        Me.XrTable12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable12.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell104, Me.XrTableCell105})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.StylePriority.UseFont = False
        Me.XrTableRow13.StylePriority.UseTextAlignment = False
        Me.XrTableRow13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "endereco.tipo")})
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Multiline = True
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell104.StylePriority.UsePadding = False
        Me.XrTableCell104.Text = ""
        Me.XrTableCell104.Weight = 0.2R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "endereco.linha1")})
        Me.XrTableCell105.Dpi = 254.0!
        Me.XrTableCell105.Multiline = True
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell105.StylePriority.UsePadding = False
        Me.XrTableCell105.Text = ""
        Me.XrTableCell105.Weight = 0.8R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 120.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.Detail1.Dpi = 254.0!
        Me.Detail1.HeightF = 50.0!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader1, Me.Detail1})
        Me.DetailReport1.DataMember = "endereco"
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Level = 0
        Me.DetailReport1.Name = "DetailReport1"
        Me.DetailReport1.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'XrTable13
        '
        Me.XrTable13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable13.Dpi = 254.0!
        Me.XrTable13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow14, Me.XrTableRow15})
        Me.XrTable13.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable13.StylePriority.UseBorders = False
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell106})
        Me.XrTableRow14.Dpi = 254.0!
        Me.XrTableRow14.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.StylePriority.UseFont = False
        Me.XrTableRow14.StylePriority.UseTextAlignment = False
        Me.XrTableRow14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow14.Weight = 0.55R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.Dpi = 254.0!
        Me.XrTableCell106.Multiline = True
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell106.StylePriority.UsePadding = False
        Me.XrTableCell106.Text = "Telefones"
        Me.XrTableCell106.Weight = 1.0R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell107, Me.XrTableCell108, Me.XrTableCell109})
        Me.XrTableRow15.Dpi = 254.0!
        Me.XrTableRow15.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.StylePriority.UseBackColor = False
        Me.XrTableRow15.StylePriority.UseFont = False
        Me.XrTableRow15.StylePriority.UseTextAlignment = False
        Me.XrTableRow15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow15.Weight = 0.45R
        '
        'XrTableCell107
        '
        Me.XrTableCell107.Dpi = 254.0!
        Me.XrTableCell107.Multiline = True
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell107.StylePriority.UsePadding = False
        Me.XrTableCell107.Text = "Tipo"
        Me.XrTableCell107.Weight = 0.2R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Dpi = 254.0!
        Me.XrTableCell108.Multiline = True
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell108.StylePriority.UsePadding = False
        Me.XrTableCell108.Text = "Número"
        Me.XrTableCell108.Weight = 0.3R
        '
        'XrTableCell109
        '
        Me.XrTableCell109.Dpi = 254.0!
        Me.XrTableCell109.Multiline = True
        Me.XrTableCell109.Name = "XrTableCell109"
        Me.XrTableCell109.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell109.StylePriority.UsePadding = False
        Me.XrTableCell109.Text = "Observação"
        Me.XrTableCell109.Weight = 0.5R
        '
        'XrTable14
        '
        Me.XrTable14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable14.Dpi = 254.0!
        Me.XrTable14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16})
        Me.XrTable14.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable14.StylePriority.UseBorders = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell110, Me.XrTableCell111, Me.XrTableCell112})
        Me.XrTableRow16.Dpi = 254.0!
        Me.XrTableRow16.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.StylePriority.UseFont = False
        Me.XrTableRow16.StylePriority.UseTextAlignment = False
        Me.XrTableRow16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow16.Weight = 1.0R
        '
        'XrTableCell110
        '
        Me.XrTableCell110.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "fone.tipo")})
        Me.XrTableCell110.Dpi = 254.0!
        Me.XrTableCell110.Multiline = True
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell110.StylePriority.UsePadding = False
        Me.XrTableCell110.Text = ""
        Me.XrTableCell110.Weight = 0.2R
        '
        'XrTableCell111
        '
        Me.XrTableCell111.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "fone.numero")})
        Me.XrTableCell111.Dpi = 254.0!
        Me.XrTableCell111.Multiline = True
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell111.StylePriority.UsePadding = False
        Me.XrTableCell111.Text = ""
        Me.XrTableCell111.Weight = 0.3R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "fone.obs")})
        Me.XrTableCell112.Dpi = 254.0!
        Me.XrTableCell112.Multiline = True
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell112.StylePriority.UsePadding = False
        Me.XrTableCell112.Text = ""
        Me.XrTableCell112.Weight = 0.5R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.HeightF = 120.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatEveryPage = True
        Me.GroupHeader2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14})
        Me.Detail2.Dpi = 254.0!
        Me.Detail2.HeightF = 50.0!
        Me.Detail2.Name = "Detail2"
        Me.Detail2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader2, Me.Detail2})
        Me.DetailReport2.DataMember = "fone"
        Me.DetailReport2.Dpi = 254.0!
        Me.DetailReport2.Level = 1
        Me.DetailReport2.Name = "DetailReport2"
        Me.DetailReport2.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'XrTable15
        '
        Me.XrTable15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable15.Dpi = 254.0!
        Me.XrTable15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable15.Name = "XrTable15"
        Me.XrTable15.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17, Me.XrTableRow18})
        Me.XrTable15.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable15.StylePriority.UseBorders = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell113})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.StylePriority.UseFont = False
        Me.XrTableRow17.StylePriority.UseTextAlignment = False
        Me.XrTableRow17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow17.Weight = 0.55R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.Dpi = 254.0!
        Me.XrTableCell113.Multiline = True
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell113.StylePriority.UsePadding = False
        Me.XrTableCell113.Text = "E-mails e Internet"
        Me.XrTableCell113.Weight = 1.0R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell114, Me.XrTableCell115, Me.XrTableCell116})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.StylePriority.UseBackColor = False
        Me.XrTableRow18.StylePriority.UseFont = False
        Me.XrTableRow18.StylePriority.UseTextAlignment = False
        Me.XrTableRow18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow18.Weight = 0.45R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.Dpi = 254.0!
        Me.XrTableCell114.Multiline = True
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell114.StylePriority.UsePadding = False
        Me.XrTableCell114.Text = "Tipo"
        Me.XrTableCell114.Weight = 0.2R
        '
        'XrTableCell115
        '
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Multiline = True
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell115.StylePriority.UsePadding = False
        Me.XrTableCell115.Text = "Endereço"
        Me.XrTableCell115.Weight = 0.45R
        '
        'XrTableCell116
        '
        Me.XrTableCell116.Dpi = 254.0!
        Me.XrTableCell116.Multiline = True
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell116.StylePriority.UsePadding = False
        Me.XrTableCell116.Text = "Observação"
        Me.XrTableCell116.Weight = 0.35R
        '
        'XrTable16
        '
        Me.XrTable16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable16.Dpi = 254.0!
        Me.XrTable16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable16.Name = "XrTable16"
        Me.XrTable16.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable16.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable16.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell117, Me.XrTableCell118, Me.XrTableCell119})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.StylePriority.UseFont = False
        Me.XrTableRow19.StylePriority.UseTextAlignment = False
        Me.XrTableRow19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow19.Weight = 1.0R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "email.tipo")})
        Me.XrTableCell117.Dpi = 254.0!
        Me.XrTableCell117.Multiline = True
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell117.StylePriority.UsePadding = False
        Me.XrTableCell117.Text = ""
        Me.XrTableCell117.Weight = 0.2R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "email.email")})
        Me.XrTableCell118.Dpi = 254.0!
        Me.XrTableCell118.Multiline = True
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell118.StylePriority.UsePadding = False
        Me.XrTableCell118.Text = ""
        Me.XrTableCell118.Weight = 0.45R
        '
        'XrTableCell119
        '
        Me.XrTableCell119.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "email.obs")})
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Multiline = True
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell119.StylePriority.UsePadding = False
        Me.XrTableCell119.Text = ""
        Me.XrTableCell119.Weight = 0.35R
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable15})
        Me.GroupHeader3.Dpi = 254.0!
        Me.GroupHeader3.HeightF = 120.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.RepeatEveryPage = True
        Me.GroupHeader3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable16})
        Me.Detail3.Dpi = 254.0!
        Me.Detail3.HeightF = 50.0!
        Me.Detail3.Name = "Detail3"
        Me.Detail3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport3
        '
        Me.DetailReport3.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader3, Me.Detail3})
        Me.DetailReport3.DataMember = "email"
        Me.DetailReport3.Dpi = 254.0!
        Me.DetailReport3.Level = 2
        Me.DetailReport3.Name = "DetailReport3"
        Me.DetailReport3.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'XrTable17
        '
        Me.XrTable17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable17.Dpi = 254.0!
        Me.XrTable17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable17.Name = "XrTable17"
        Me.XrTable17.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20, Me.XrTableRow21})
        Me.XrTable17.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable17.StylePriority.UseBorders = False
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell120})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.StylePriority.UseFont = False
        Me.XrTableRow20.StylePriority.UseTextAlignment = False
        Me.XrTableRow20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow20.Weight = 0.55R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.Dpi = 254.0!
        Me.XrTableCell120.Multiline = True
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell120.StylePriority.UsePadding = False
        Me.XrTableCell120.Text = "Relacionamentos"
        Me.XrTableCell120.Weight = 1.0R
        '
        'XrTableRow21
        '
        Me.XrTableRow21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell121, Me.XrTableCell122, Me.XrTableCell123, Me.XrTableCell124})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.StylePriority.UseBackColor = False
        Me.XrTableRow21.StylePriority.UseFont = False
        Me.XrTableRow21.StylePriority.UseTextAlignment = False
        Me.XrTableRow21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow21.Weight = 0.45R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.Dpi = 254.0!
        Me.XrTableCell121.Multiline = True
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell121.StylePriority.UsePadding = False
        Me.XrTableCell121.Text = "Grau"
        Me.XrTableCell121.Weight = 0.15R
        '
        'XrTableCell122
        '
        Me.XrTableCell122.Dpi = 254.0!
        Me.XrTableCell122.Multiline = True
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell122.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell122.StylePriority.UsePadding = False
        Me.XrTableCell122.Text = "Nome e Documento"
        Me.XrTableCell122.Weight = 0.35R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.Dpi = 254.0!
        Me.XrTableCell123.Multiline = True
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell123.StylePriority.UsePadding = False
        Me.XrTableCell123.Text = "Nascimento e Sexo"
        Me.XrTableCell123.Weight = 0.15R
        '
        'XrTableCell124
        '
        Me.XrTableCell124.Dpi = 254.0!
        Me.XrTableCell124.Multiline = True
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell124.StylePriority.UsePadding = False
        Me.XrTableCell124.Text = "Endereço, Telefones e E-mail"
        Me.XrTableCell124.Weight = 0.35R
        '
        'XrTable18
        '
        Me.XrTable18.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable18.Dpi = 254.0!
        Me.XrTable18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable18.Name = "XrTable18"
        Me.XrTable18.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22})
        Me.XrTable18.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable18.StylePriority.UseBorders = False
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell125, Me.XrTableCell126, Me.XrTableCell127, Me.XrTableCell128})
        Me.XrTableRow22.Dpi = 254.0!
        Me.XrTableRow22.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.StylePriority.UseFont = False
        Me.XrTableRow22.StylePriority.UseTextAlignment = False
        Me.XrTableRow22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow22.Weight = 1.0R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relacao.grau")})
        Me.XrTableCell125.Dpi = 254.0!
        Me.XrTableCell125.Multiline = True
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell125.StylePriority.UsePadding = False
        Me.XrTableCell125.Text = ""
        Me.XrTableCell125.Weight = 0.15R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relacao.nome")})
        Me.XrTableCell126.Dpi = 254.0!
        Me.XrTableCell126.Multiline = True
        Me.XrTableCell126.Name = "XrTableCell126"
        Me.XrTableCell126.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell126.StylePriority.UsePadding = False
        Me.XrTableCell126.Text = ""
        Me.XrTableCell126.Weight = 0.35R
        '
        'XrTableCell127
        '
        Me.XrTableCell127.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relacao.nascimento")})
        Me.XrTableCell127.Dpi = 254.0!
        Me.XrTableCell127.Multiline = True
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell127.StylePriority.UsePadding = False
        Me.XrTableCell127.Text = ""
        Me.XrTableCell127.Weight = 0.15R
        '
        'XrTableCell128
        '
        Me.XrTableCell128.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "relacao.linha1")})
        Me.XrTableCell128.Dpi = 254.0!
        Me.XrTableCell128.Multiline = True
        Me.XrTableCell128.Name = "XrTableCell128"
        Me.XrTableCell128.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell128.StylePriority.UsePadding = False
        Me.XrTableCell128.Text = ""
        Me.XrTableCell128.Weight = 0.35R
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable17})
        Me.GroupHeader4.Dpi = 254.0!
        Me.GroupHeader4.HeightF = 120.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        Me.GroupHeader4.RepeatEveryPage = True
        Me.GroupHeader4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail4
        '
        Me.Detail4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable18})
        Me.Detail4.Dpi = 254.0!
        Me.Detail4.HeightF = 50.0!
        Me.Detail4.Name = "Detail4"
        Me.Detail4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport4
        '
        Me.DetailReport4.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader4, Me.Detail4})
        Me.DetailReport4.DataMember = "relacao"
        Me.DetailReport4.Dpi = 254.0!
        Me.DetailReport4.Level = 3
        Me.DetailReport4.Name = "DetailReport4"
        Me.DetailReport4.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'XrTable19
        '
        Me.XrTable19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable19.Dpi = 254.0!
        Me.XrTable19.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable19.Name = "XrTable19"
        Me.XrTable19.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23, Me.XrTableRow24})
        Me.XrTable19.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable19.StylePriority.UseBorders = False
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell129})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.StylePriority.UseFont = False
        Me.XrTableRow23.StylePriority.UseTextAlignment = False
        Me.XrTableRow23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow23.Weight = 0.55R
        '
        'XrTableCell129
        '
        Me.XrTableCell129.Dpi = 254.0!
        Me.XrTableCell129.Multiline = True
        Me.XrTableCell129.Name = "XrTableCell129"
        Me.XrTableCell129.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell129.StylePriority.UsePadding = False
        Me.XrTableCell129.Text = "Campos Extras"
        Me.XrTableCell129.Weight = 1.0R
        '
        'XrTableRow24
        '
        Me.XrTableRow24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell130, Me.XrTableCell131})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.StylePriority.UseBackColor = False
        Me.XrTableRow24.StylePriority.UseFont = False
        Me.XrTableRow24.StylePriority.UseTextAlignment = False
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow24.Weight = 0.45R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.Dpi = 254.0!
        Me.XrTableCell130.Multiline = True
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell130.StylePriority.UsePadding = False
        Me.XrTableCell130.Text = "Campo"
        Me.XrTableCell130.Weight = 0.35R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.Dpi = 254.0!
        Me.XrTableCell131.Multiline = True
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell131.StylePriority.UsePadding = False
        Me.XrTableCell131.Text = "Conteúdo"
        Me.XrTableCell131.Weight = 0.65R
        '
        'XrTable20
        '
        Me.XrTable20.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable20.Dpi = 254.0!
        Me.XrTable20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable20.Name = "XrTable20"
        Me.XrTable20.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTable20.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable20.StylePriority.UseBorders = False
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell132, Me.XrTableCell133})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.StylePriority.UseFont = False
        Me.XrTableRow25.StylePriority.UseTextAlignment = False
        Me.XrTableRow25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow25.Weight = 1.0R
        '
        'XrTableCell132
        '
        Me.XrTableCell132.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "extra.literal")})
        Me.XrTableCell132.Dpi = 254.0!
        Me.XrTableCell132.Multiline = True
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell132.StylePriority.UsePadding = False
        Me.XrTableCell132.Text = ""
        Me.XrTableCell132.Weight = 0.35R
        '
        'XrTableCell133
        '
        Me.XrTableCell133.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "extra.descricao")})
        Me.XrTableCell133.Dpi = 254.0!
        Me.XrTableCell133.Multiline = True
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell133.StylePriority.UsePadding = False
        Me.XrTableCell133.Text = ""
        Me.XrTableCell133.Weight = 0.65R
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable19})
        Me.GroupHeader5.Dpi = 254.0!
        Me.GroupHeader5.HeightF = 120.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        Me.GroupHeader5.RepeatEveryPage = True
        Me.GroupHeader5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail5
        '
        Me.Detail5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable20})
        Me.Detail5.Dpi = 254.0!
        Me.Detail5.HeightF = 50.0!
        Me.Detail5.Name = "Detail5"
        Me.Detail5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport5
        '
        Me.DetailReport5.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader5, Me.Detail5})
        Me.DetailReport5.DataMember = "extra"
        Me.DetailReport5.Dpi = 254.0!
        Me.DetailReport5.Level = 4
        Me.DetailReport5.Name = "DetailReport5"
        Me.DetailReport5.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'XrTable21
        '
        Me.XrTable21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable21.Dpi = 254.0!
        Me.XrTable21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable21.Name = "XrTable21"
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26, Me.XrTableRow27})
        Me.XrTable21.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable21.StylePriority.UseBorders = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell134})
        Me.XrTableRow26.Dpi = 254.0!
        Me.XrTableRow26.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.StylePriority.UseFont = False
        Me.XrTableRow26.StylePriority.UseTextAlignment = False
        Me.XrTableRow26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow26.Weight = 0.55R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.Dpi = 254.0!
        Me.XrTableCell134.Multiline = True
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell134.StylePriority.UsePadding = False
        Me.XrTableCell134.Text = "Contas Bancárias"
        Me.XrTableCell134.Weight = 1.0R
        '
        'XrTableRow27
        '
        Me.XrTableRow27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell135, Me.XrTableCell136, Me.XrTableCell137, Me.XrTableCell138, Me.XrTableCell139, Me.XrTableCell140})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.StylePriority.UseBackColor = False
        Me.XrTableRow27.StylePriority.UseFont = False
        Me.XrTableRow27.StylePriority.UseTextAlignment = False
        Me.XrTableRow27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow27.Weight = 0.45R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.Dpi = 254.0!
        Me.XrTableCell135.Multiline = True
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell135.StylePriority.UsePadding = False
        Me.XrTableCell135.Text = "Banco"
        Me.XrTableCell135.Weight = 0.22R
        '
        'XrTableCell136
        '
        Me.XrTableCell136.Dpi = 254.0!
        Me.XrTableCell136.Multiline = True
        Me.XrTableCell136.Name = "XrTableCell136"
        Me.XrTableCell136.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell136.StylePriority.UsePadding = False
        Me.XrTableCell136.Text = "Agência"
        Me.XrTableCell136.Weight = 0.1R
        '
        'XrTableCell137
        '
        Me.XrTableCell137.Dpi = 254.0!
        Me.XrTableCell137.Multiline = True
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell137.StylePriority.UsePadding = False
        Me.XrTableCell137.Text = "Conta"
        Me.XrTableCell137.Weight = 0.13R
        '
        'XrTableCell138
        '
        Me.XrTableCell138.Dpi = 254.0!
        Me.XrTableCell138.Multiline = True
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell138.StylePriority.UsePadding = False
        Me.XrTableCell138.Text = "Pessoa"
        Me.XrTableCell138.Weight = 0.1R
        '
        'XrTableCell139
        '
        Me.XrTableCell139.Dpi = 254.0!
        Me.XrTableCell139.Multiline = True
        Me.XrTableCell139.Name = "XrTableCell139"
        Me.XrTableCell139.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell139.StylePriority.UsePadding = False
        Me.XrTableCell139.Text = "CPF/CNPJ"
        Me.XrTableCell139.Weight = 0.17R
        '
        'XrTableCell140
        '
        Me.XrTableCell140.Dpi = 254.0!
        Me.XrTableCell140.Multiline = True
        Me.XrTableCell140.Name = "XrTableCell140"
        Me.XrTableCell140.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell140.StylePriority.UsePadding = False
        Me.XrTableCell140.Text = "Observação"
        Me.XrTableCell140.Weight = 0.28R
        '
        'XrTable22
        '
        Me.XrTable22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable22.Dpi = 254.0!
        Me.XrTable22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable22.Name = "XrTable22"
        Me.XrTable22.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28})
        Me.XrTable22.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable22.StylePriority.UseBorders = False
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell141, Me.XrTableCell142, Me.XrTableCell143, Me.XrTableCell144, Me.XrTableCell145, Me.XrTableCell146})
        Me.XrTableRow28.Dpi = 254.0!
        Me.XrTableRow28.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.StylePriority.UseFont = False
        Me.XrTableRow28.StylePriority.UseTextAlignment = False
        Me.XrTableRow28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow28.Weight = 1.0R
        '
        'XrTableCell141
        '
        Me.XrTableCell141.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "contas.banco")})
        Me.XrTableCell141.Dpi = 254.0!
        Me.XrTableCell141.Multiline = True
        Me.XrTableCell141.Name = "XrTableCell141"
        Me.XrTableCell141.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell141.StylePriority.UsePadding = False
        Me.XrTableCell141.Text = ""
        Me.XrTableCell141.Weight = 0.22R
        '
        'XrTableCell142
        '
        Me.XrTableCell142.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "contas.agencia")})
        Me.XrTableCell142.Dpi = 254.0!
        Me.XrTableCell142.Multiline = True
        Me.XrTableCell142.Name = "XrTableCell142"
        Me.XrTableCell142.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell142.StylePriority.UsePadding = False
        Me.XrTableCell142.Text = ""
        Me.XrTableCell142.Weight = 0.1R
        '
        'XrTableCell143
        '
        Me.XrTableCell143.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "contas.conta")})
        Me.XrTableCell143.Dpi = 254.0!
        Me.XrTableCell143.Multiline = True
        Me.XrTableCell143.Name = "XrTableCell143"
        Me.XrTableCell143.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell143.StylePriority.UsePadding = False
        Me.XrTableCell143.Text = ""
        Me.XrTableCell143.Weight = 0.13R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "contas.pessoa")})
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Multiline = True
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell144.StylePriority.UsePadding = False
        Me.XrTableCell144.Text = ""
        Me.XrTableCell144.Weight = 0.1R
        '
        'XrTableCell145
        '
        Me.XrTableCell145.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "contas.cpf")})
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Multiline = True
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell145.StylePriority.UsePadding = False
        Me.XrTableCell145.Text = ""
        Me.XrTableCell145.Weight = 0.17R
        '
        'XrTableCell146
        '
        Me.XrTableCell146.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "contas.obs")})
        Me.XrTableCell146.Dpi = 254.0!
        Me.XrTableCell146.Multiline = True
        Me.XrTableCell146.Name = "XrTableCell146"
        Me.XrTableCell146.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell146.StylePriority.UsePadding = False
        Me.XrTableCell146.Text = ""
        Me.XrTableCell146.Weight = 0.28R
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable21})
        Me.GroupHeader6.Dpi = 254.0!
        Me.GroupHeader6.HeightF = 120.0!
        Me.GroupHeader6.Name = "GroupHeader6"
        Me.GroupHeader6.RepeatEveryPage = True
        Me.GroupHeader6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail6
        '
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable22})
        Me.Detail6.Dpi = 254.0!
        Me.Detail6.HeightF = 50.0!
        Me.Detail6.Name = "Detail6"
        Me.Detail6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport6
        '
        Me.DetailReport6.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader6, Me.Detail6})
        Me.DetailReport6.DataMember = "contas"
        Me.DetailReport6.Dpi = 254.0!
        Me.DetailReport6.Level = 5
        Me.DetailReport6.Name = "DetailReport6"
        Me.DetailReport6.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'XrTable23
        '
        Me.XrTable23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable23.Dpi = 254.0!
        Me.XrTable23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable23.Name = "XrTable23"
        Me.XrTable23.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow29, Me.XrTableRow30})
        Me.XrTable23.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable23.StylePriority.UseBorders = False
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell147})
        Me.XrTableRow29.Dpi = 254.0!
        Me.XrTableRow29.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.StylePriority.UseFont = False
        Me.XrTableRow29.StylePriority.UseTextAlignment = False
        Me.XrTableRow29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow29.Weight = 0.55R
        '
        'XrTableCell147
        '
        Me.XrTableCell147.Dpi = 254.0!
        Me.XrTableCell147.Multiline = True
        Me.XrTableCell147.Name = "XrTableCell147"
        Me.XrTableCell147.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell147.StylePriority.UsePadding = False
        Me.XrTableCell147.Text = "Cartões"
        Me.XrTableCell147.Weight = 1.0R
        '
        'XrTableRow30
        '
        Me.XrTableRow30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell148, Me.XrTableCell149, Me.XrTableCell150, Me.XrTableCell151, Me.XrTableCell152})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.StylePriority.UseBackColor = False
        Me.XrTableRow30.StylePriority.UseFont = False
        Me.XrTableRow30.StylePriority.UseTextAlignment = False
        Me.XrTableRow30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow30.Weight = 0.45R
        '
        'XrTableCell148
        '
        Me.XrTableCell148.Dpi = 254.0!
        Me.XrTableCell148.Multiline = True
        Me.XrTableCell148.Name = "XrTableCell148"
        Me.XrTableCell148.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell148.StylePriority.UsePadding = False
        Me.XrTableCell148.Text = "Bandeira"
        Me.XrTableCell148.Weight = 0.18R
        '
        'XrTableCell149
        '
        Me.XrTableCell149.Dpi = 254.0!
        Me.XrTableCell149.Multiline = True
        Me.XrTableCell149.Name = "XrTableCell149"
        Me.XrTableCell149.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell149.StylePriority.UsePadding = False
        Me.XrTableCell149.Text = "Número"
        Me.XrTableCell149.Weight = 0.22R
        '
        'XrTableCell150
        '
        Me.XrTableCell150.Dpi = 254.0!
        Me.XrTableCell150.Multiline = True
        Me.XrTableCell150.Name = "XrTableCell150"
        Me.XrTableCell150.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell150.StylePriority.UsePadding = False
        Me.XrTableCell150.Text = "Validade"
        Me.XrTableCell150.Weight = 0.1R
        '
        'XrTableCell151
        '
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Multiline = True
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell151.StylePriority.UsePadding = False
        Me.XrTableCell151.Text = "Nome Impresso"
        Me.XrTableCell151.Weight = 0.25R
        '
        'XrTableCell152
        '
        Me.XrTableCell152.Dpi = 254.0!
        Me.XrTableCell152.Multiline = True
        Me.XrTableCell152.Name = "XrTableCell152"
        Me.XrTableCell152.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell152.StylePriority.UsePadding = False
        Me.XrTableCell152.Text = "Observação"
        Me.XrTableCell152.Weight = 0.25R
        '
        'XrTable24
        '
        Me.XrTable24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable24.Dpi = 254.0!
        Me.XrTable24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable24.Name = "XrTable24"
        Me.XrTable24.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow31})
        Me.XrTable24.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable24.StylePriority.UseBorders = False
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell153, Me.XrTableCell154, Me.XrTableCell155, Me.XrTableCell156, Me.XrTableCell157})
        Me.XrTableRow31.Dpi = 254.0!
        Me.XrTableRow31.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.StylePriority.UseFont = False
        Me.XrTableRow31.StylePriority.UseTextAlignment = False
        Me.XrTableRow31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow31.Weight = 1.0R
        '
        'XrTableCell153
        '
        Me.XrTableCell153.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoes.bandeira")})
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Multiline = True
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell153.StylePriority.UsePadding = False
        Me.XrTableCell153.Text = ""
        Me.XrTableCell153.Weight = 0.18R
        '
        'XrTableCell154
        '
        Me.XrTableCell154.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoes.ncartao")})
        Me.XrTableCell154.Dpi = 254.0!
        Me.XrTableCell154.Multiline = True
        Me.XrTableCell154.Name = "XrTableCell154"
        Me.XrTableCell154.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell154.StylePriority.UsePadding = False
        Me.XrTableCell154.Text = ""
        Me.XrTableCell154.Weight = 0.22R
        '
        'XrTableCell155
        '
        Me.XrTableCell155.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoes.validade")})
        Me.XrTableCell155.Dpi = 254.0!
        Me.XrTableCell155.Multiline = True
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell155.StylePriority.UsePadding = False
        Me.XrTableCell155.Text = ""
        Me.XrTableCell155.Weight = 0.1R
        '
        'XrTableCell156
        '
        Me.XrTableCell156.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoes.nomeimpresso")})
        Me.XrTableCell156.Dpi = 254.0!
        Me.XrTableCell156.Multiline = True
        Me.XrTableCell156.Name = "XrTableCell156"
        Me.XrTableCell156.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell156.StylePriority.UsePadding = False
        Me.XrTableCell156.Text = ""
        Me.XrTableCell156.Weight = 0.25R
        '
        'XrTableCell157
        '
        Me.XrTableCell157.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoes.obs")})
        Me.XrTableCell157.Dpi = 254.0!
        Me.XrTableCell157.Multiline = True
        Me.XrTableCell157.Name = "XrTableCell157"
        Me.XrTableCell157.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell157.StylePriority.UsePadding = False
        Me.XrTableCell157.Text = ""
        Me.XrTableCell157.Weight = 0.25R
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable23})
        Me.GroupHeader7.Dpi = 254.0!
        Me.GroupHeader7.HeightF = 120.0!
        Me.GroupHeader7.Name = "GroupHeader7"
        Me.GroupHeader7.RepeatEveryPage = True
        Me.GroupHeader7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail7
        '
        Me.Detail7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable24})
        Me.Detail7.Dpi = 254.0!
        Me.Detail7.HeightF = 50.0!
        Me.Detail7.Name = "Detail7"
        Me.Detail7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport7
        '
        Me.DetailReport7.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader7, Me.Detail7})
        Me.DetailReport7.DataMember = "cartoes"
        Me.DetailReport7.Dpi = 254.0!
        Me.DetailReport7.Level = 6
        Me.DetailReport7.Name = "DetailReport7"
        Me.DetailReport7.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'XrTable25
        '
        Me.XrTable25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable25.Dpi = 254.0!
        Me.XrTable25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrTable25.Name = "XrTable25"
        Me.XrTable25.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow32, Me.XrTableRow33})
        Me.XrTable25.SizeF = New System.Drawing.SizeF(1961.0!, 100.0!)
        Me.XrTable25.StylePriority.UseBorders = False
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell158})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.StylePriority.UseFont = False
        Me.XrTableRow32.StylePriority.UseTextAlignment = False
        Me.XrTableRow32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow32.Weight = 0.55R
        '
        'XrTableCell158
        '
        Me.XrTableCell158.Dpi = 254.0!
        Me.XrTableCell158.Multiline = True
        Me.XrTableCell158.Name = "XrTableCell158"
        Me.XrTableCell158.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell158.StylePriority.UsePadding = False
        Me.XrTableCell158.Text = "Seguros"
        Me.XrTableCell158.Weight = 1.0R
        '
        'XrTableRow33
        '
        Me.XrTableRow33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell159, Me.XrTableCell160, Me.XrTableCell161, Me.XrTableCell162, Me.XrTableCell163, Me.XrTableCell164, Me.XrTableCell165, Me.XrTableCell166, Me.XrTableCell167})
        Me.XrTableRow33.Dpi = 254.0!
        Me.XrTableRow33.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.StylePriority.UseBackColor = False
        Me.XrTableRow33.StylePriority.UseFont = False
        Me.XrTableRow33.StylePriority.UseTextAlignment = False
        Me.XrTableRow33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow33.Weight = 0.45R
        '
        'XrTableCell159
        '
        Me.XrTableCell159.Dpi = 254.0!
        Me.XrTableCell159.Multiline = True
        Me.XrTableCell159.Name = "XrTableCell159"
        Me.XrTableCell159.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell159.StylePriority.UsePadding = False
        Me.XrTableCell159.Text = "Seguro"
        Me.XrTableCell159.Weight = 0.2R
        '
        'XrTableCell160
        '
        Me.XrTableCell160.Dpi = 254.0!
        Me.XrTableCell160.Multiline = True
        Me.XrTableCell160.Name = "XrTableCell160"
        Me.XrTableCell160.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell160.StylePriority.UsePadding = False
        Me.XrTableCell160.Text = "Ramo"
        Me.XrTableCell160.Weight = 0.12R
        '
        'XrTableCell161
        '
        Me.XrTableCell161.Dpi = 254.0!
        Me.XrTableCell161.Multiline = True
        Me.XrTableCell161.Name = "XrTableCell161"
        Me.XrTableCell161.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell161.StylePriority.UsePadding = False
        Me.XrTableCell161.Text = "Seguradora"
        Me.XrTableCell161.Weight = 0.14R
        '
        'XrTableCell162
        '
        Me.XrTableCell162.Dpi = 254.0!
        Me.XrTableCell162.Multiline = True
        Me.XrTableCell162.Name = "XrTableCell162"
        Me.XrTableCell162.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell162.StylePriority.UsePadding = False
        Me.XrTableCell162.Text = "Proposta"
        Me.XrTableCell162.Weight = 0.09R
        '
        'XrTableCell163
        '
        Me.XrTableCell163.Dpi = 254.0!
        Me.XrTableCell163.Multiline = True
        Me.XrTableCell163.Name = "XrTableCell163"
        Me.XrTableCell163.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell163.StylePriority.UsePadding = False
        Me.XrTableCell163.Text = "Apólice"
        Me.XrTableCell163.Weight = 0.09R
        '
        'XrTableCell164
        '
        Me.XrTableCell164.Dpi = 254.0!
        Me.XrTableCell164.Multiline = True
        Me.XrTableCell164.Name = "XrTableCell164"
        Me.XrTableCell164.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell164.StylePriority.UsePadding = False
        Me.XrTableCell164.Text = "Início"
        Me.XrTableCell164.Weight = 0.08R
        '
        'XrTableCell165
        '
        Me.XrTableCell165.Dpi = 254.0!
        Me.XrTableCell165.Multiline = True
        Me.XrTableCell165.Name = "XrTableCell165"
        Me.XrTableCell165.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell165.StylePriority.UsePadding = False
        Me.XrTableCell165.Text = "Final"
        Me.XrTableCell165.Weight = 0.08R
        '
        'XrTableCell166
        '
        Me.XrTableCell166.Dpi = 254.0!
        Me.XrTableCell166.Multiline = True
        Me.XrTableCell166.Name = "XrTableCell166"
        Me.XrTableCell166.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell166.StylePriority.UsePadding = False
        Me.XrTableCell166.Text = "Tipo"
        Me.XrTableCell166.Weight = 0.1R
        '
        'XrTableCell167
        '
        Me.XrTableCell167.Dpi = 254.0!
        Me.XrTableCell167.Multiline = True
        Me.XrTableCell167.Name = "XrTableCell167"
        Me.XrTableCell167.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell167.StylePriority.UsePadding = False
        Me.XrTableCell167.Text = "Status"
        Me.XrTableCell167.Weight = 0.1R
        '
        'XrTable26
        '
        Me.XrTable26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable26.Dpi = 254.0!
        Me.XrTable26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable26.Name = "XrTable26"
        Me.XrTable26.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow34})
        Me.XrTable26.SizeF = New System.Drawing.SizeF(1961.0!, 50.0!)
        Me.XrTable26.StylePriority.UseBorders = False
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell168, Me.XrTableCell169, Me.XrTableCell170, Me.XrTableCell171, Me.XrTableCell172, Me.XrTableCell173, Me.XrTableCell174, Me.XrTableCell175, Me.XrTableCell176})
        Me.XrTableRow34.Dpi = 254.0!
        Me.XrTableRow34.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.StylePriority.UseFont = False
        Me.XrTableRow34.StylePriority.UseTextAlignment = False
        Me.XrTableRow34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow34.Weight = 1.0R
        '
        'XrTableCell168
        '
        Me.XrTableCell168.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.descricaoseguro")})
        Me.XrTableCell168.Dpi = 254.0!
        Me.XrTableCell168.Multiline = True
        Me.XrTableCell168.Name = "XrTableCell168"
        Me.XrTableCell168.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell168.StylePriority.UsePadding = False
        Me.XrTableCell168.Text = ""
        Me.XrTableCell168.Weight = 0.2R
        '
        'XrTableCell169
        '
        Me.XrTableCell169.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.ramo_descricao")})
        Me.XrTableCell169.Dpi = 254.0!
        Me.XrTableCell169.Multiline = True
        Me.XrTableCell169.Name = "XrTableCell169"
        Me.XrTableCell169.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell169.StylePriority.UsePadding = False
        Me.XrTableCell169.Text = ""
        Me.XrTableCell169.Weight = 0.12R
        '
        'XrTableCell170
        '
        Me.XrTableCell170.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.seguadora_descricao")})
        Me.XrTableCell170.Dpi = 254.0!
        Me.XrTableCell170.Multiline = True
        Me.XrTableCell170.Name = "XrTableCell170"
        Me.XrTableCell170.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell170.StylePriority.UsePadding = False
        Me.XrTableCell170.Text = ""
        Me.XrTableCell170.Weight = 0.14R
        '
        'XrTableCell171
        '
        Me.XrTableCell171.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.nproposta")})
        Me.XrTableCell171.Dpi = 254.0!
        Me.XrTableCell171.Multiline = True
        Me.XrTableCell171.Name = "XrTableCell171"
        Me.XrTableCell171.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell171.StylePriority.UsePadding = False
        Me.XrTableCell171.Text = ""
        Me.XrTableCell171.Weight = 0.09R
        '
        'XrTableCell172
        '
        Me.XrTableCell172.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.napolice")})
        Me.XrTableCell172.Dpi = 254.0!
        Me.XrTableCell172.Multiline = True
        Me.XrTableCell172.Name = "XrTableCell172"
        Me.XrTableCell172.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell172.StylePriority.UsePadding = False
        Me.XrTableCell172.Text = ""
        Me.XrTableCell172.Weight = 0.09R
        '
        'XrTableCell173
        '
        Me.XrTableCell173.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.dtiniciovig")})
        Me.XrTableCell173.Dpi = 254.0!
        Me.XrTableCell173.Multiline = True
        Me.XrTableCell173.Name = "XrTableCell173"
        Me.XrTableCell173.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell173.StylePriority.UsePadding = False
        Me.XrTableCell173.Text = ""
        Me.XrTableCell173.Weight = 0.08R
        '
        'XrTableCell174
        '
        Me.XrTableCell174.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.dtfinalvig")})
        Me.XrTableCell174.Dpi = 254.0!
        Me.XrTableCell174.Multiline = True
        Me.XrTableCell174.Name = "XrTableCell174"
        Me.XrTableCell174.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell174.StylePriority.UsePadding = False
        Me.XrTableCell174.Text = ""
        Me.XrTableCell174.Weight = 0.08R
        '
        'XrTableCell175
        '
        Me.XrTableCell175.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.tipoproposta_descricao")})
        Me.XrTableCell175.Dpi = 254.0!
        Me.XrTableCell175.Multiline = True
        Me.XrTableCell175.Name = "XrTableCell175"
        Me.XrTableCell175.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell175.StylePriority.UsePadding = False
        Me.XrTableCell175.Text = ""
        Me.XrTableCell175.Weight = 0.1R
        '
        'XrTableCell176
        '
        Me.XrTableCell176.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumo_seguros.status_descricao")})
        Me.XrTableCell176.Dpi = 254.0!
        Me.XrTableCell176.Multiline = True
        Me.XrTableCell176.Name = "XrTableCell176"
        Me.XrTableCell176.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell176.StylePriority.UsePadding = False
        Me.XrTableCell176.Text = ""
        Me.XrTableCell176.Weight = 0.1R
        '
        'GroupHeader8
        '
        Me.GroupHeader8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable25})
        Me.GroupHeader8.Dpi = 254.0!
        Me.GroupHeader8.HeightF = 120.0!
        Me.GroupHeader8.Name = "GroupHeader8"
        Me.GroupHeader8.RepeatEveryPage = True
        Me.GroupHeader8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupHeader8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail8
        '
        Me.Detail8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable26})
        Me.Detail8.Dpi = 254.0!
        Me.Detail8.HeightF = 50.0!
        Me.Detail8.Name = "Detail8"
        Me.Detail8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport8
        '
        Me.DetailReport8.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader8, Me.Detail8})
        Me.DetailReport8.DataMember = "resumo_seguros"
        Me.DetailReport8.Dpi = 254.0!
        Me.DetailReport8.Level = 7
        Me.DetailReport8.Name = "DetailReport8"
        Me.DetailReport8.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 99.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        Me.TopMarginBand1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMarginBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 99.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        Me.BottomMarginBand1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMarginBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DsRenovacoes1
        '
        Me.DsRenovacoes1.DataSetName = "dsRenovacoes"
        Me.DsRenovacoes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptFichaCliente
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.DetailReport1, Me.DetailReport2, Me.DetailReport3, Me.DetailReport4, Me.DetailReport5, Me.DetailReport6, Me.DetailReport7, Me.DetailReport8, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "clientes"
        Me.DataSource = Me.DsRenovacoes1
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.Margins = New DevExpress.Drawing.DXMargins(99, 99, 99, 99)
        Me.PageHeight = 2794
        Me.PageWidth = 2159
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 10.58333!
        Me.Version = "16.1"
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRenovacoes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCPF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFisica1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFisica5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFisica6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFisica2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFisica3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFisica4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCNH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValidadeCNH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategoriaCNH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblContato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable11 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell103 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable12 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell104 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell105 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents XrTable13 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell106 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell107 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell108 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell109 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable14 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell110 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell111 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell112 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents XrTable15 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell113 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell114 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell115 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell116 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable16 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell117 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell118 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport3 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents XrTable17 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell120 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell121 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell122 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell123 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell124 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable18 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell125 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell126 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell127 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell128 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader4 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail4 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport4 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents XrTable19 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell129 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow24 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell130 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell131 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable20 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow25 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell132 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell133 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader5 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail5 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport5 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents XrTable21 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow26 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell134 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow27 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell135 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell136 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell137 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell138 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell139 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell140 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable22 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow28 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell141 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell142 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell143 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell144 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell145 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell146 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader6 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail6 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport6 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents XrTable23 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow29 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell147 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow30 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell148 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell149 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell150 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell151 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell152 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable24 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow31 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell153 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell154 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell155 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell156 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell157 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader7 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail7 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport7 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents XrTable25 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell158 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow33 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell159 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell160 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell161 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell162 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell163 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell164 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell165 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell166 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell167 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable26 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow34 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell168 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell169 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell170 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell171 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell172 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell173 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell174 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell175 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell176 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader8 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail8 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport8 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DsRenovacoes1 As SyteLio.dsRenovacoes
End Class
