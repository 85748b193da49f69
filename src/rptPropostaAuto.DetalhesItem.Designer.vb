Partial Public Class rptPropostaAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'XrTableCell181
        '
        Me.XrTableCell181.Text = "XrTableCell181"
        Me.XrTableCell181.Weight = 0.19060190073917635R
        '
        'XrTableCell182
        '
        Me.XrTableCell182.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.licenciamento")})
        Me.XrTableCell182.Dpi = 254.0!
        Me.XrTableCell182.Name = "XrTableCell182"
        Me.XrTableCell182.Text = "XrTableCell182"
        Me.XrTableCell182.Weight = 0.13833157338965152R
        '
        'XrTableCell183
        '
        Me.XrTableCell183.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.blindado")})
        Me.XrTableCell183.Dpi = 254.0!
        Me.XrTableCell183.Name = "XrTableCell183"
        Me.XrTableCell183.Text = "XrTableCell183"
        Me.XrTableCell183.Weight = 0.0839493136219641R
        '
        'XrTableCell169
        '
        Me.XrTableCell169.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.codigofipe")})
        Me.XrTableCell169.Dpi = 254.0!
        Me.XrTableCell169.Multiline = True
        Me.XrTableCell169.Name = "XrTableCell169"
        Me.XrTableCell169.Text = "XrTableCell169"
        Me.XrTableCell169.Weight = 0.1726504751847941R
        '
        'DetailReport9
        '
        Me.DetailReport9.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail10, Me.GroupHeader3})
        Me.DetailReport9.DataMember = "itens.itens_coberturas"
        Me.DetailReport9.DataSource = Me.DsSeguro1
        Me.DetailReport9.Dpi = 254.0!
        Me.DetailReport9.Level = 0
        Me.DetailReport9.Name = "DetailReport9"
        Me.DetailReport9.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail10
        '
        Me.Detail10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13})
        Me.Detail10.Dpi = 254.0!
        Me.Detail10.HeightF = 35.0!
        Me.Detail10.Name = "Detail10"
        '
        'XrTable13
        '
        Me.XrTable13.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable13.Dpi = 254.0!
        Me.XrTable13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow34})
        Me.XrTable13.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable13.StylePriority.UseBackColor = False
        Me.XrTable13.StylePriority.UseBorders = False
        '
        'XrTableRow34
        '
        Me.XrTableRow34.BackColor = System.Drawing.Color.White
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell132, Me.XrTableCell133})
        Me.XrTableRow34.Dpi = 254.0!
        Me.XrTableRow34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow34.StylePriority.UseBackColor = False
        Me.XrTableRow34.StylePriority.UseFont = False
        Me.XrTableRow34.StylePriority.UsePadding = False
        Me.XrTableRow34.StylePriority.UseTextAlignment = False
        Me.XrTableRow34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow34.Weight = 1.0R
        '
        'XrTableCell132
        '
        Me.XrTableCell132.CanGrow = False
        Me.XrTableCell132.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.descricao")})
        Me.XrTableCell132.Dpi = 254.0!
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.Text = "Nº"
        Me.XrTableCell132.Weight = 0.7428722280887011R
        '
        'XrTableCell133
        '
        Me.XrTableCell133.CanGrow = False
        Me.XrTableCell133.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.valorsegurado")})
        Me.XrTableCell133.Dpi = 254.0!
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.StylePriority.UseTextAlignment = False
        Me.XrTableCell133.Text = "FORMA"
        Me.XrTableCell133.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell133.Weight = 0.2571277719112988R
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.GroupHeader3.Dpi = 254.0!
        Me.GroupHeader3.HeightF = 35.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrTable12
        '
        Me.XrTable12.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable12.Dpi = 254.0!
        Me.XrTable12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow33})
        Me.XrTable12.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable12.StylePriority.UseBackColor = False
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell93, Me.XrTableCell131})
        Me.XrTableRow33.Dpi = 254.0!
        Me.XrTableRow33.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow33.StylePriority.UseFont = False
        Me.XrTableRow33.StylePriority.UsePadding = False
        Me.XrTableRow33.StylePriority.UseTextAlignment = False
        Me.XrTableRow33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow33.Weight = 1.0R
        '
        'XrTableCell93
        '
        Me.XrTableCell93.CanGrow = False
        Me.XrTableCell93.Dpi = 254.0!
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.Text = "COBERTURAS CONTRATADAS"
        Me.XrTableCell93.Weight = 0.7434002111932418R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.CanGrow = False
        Me.XrTableCell131.Dpi = 254.0!
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.StylePriority.UseTextAlignment = False
        Me.XrTableCell131.Text = "VALOR SEGURADO"
        Me.XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell131.Weight = 0.2565997888067582R
        '
        'DetailReport10
        '
        Me.DetailReport10.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail11, Me.GroupHeader4})
        Me.DetailReport10.DataMember = "itens.itens_clausulas"
        Me.DetailReport10.DataSource = Me.DsSeguro1
        Me.DetailReport10.Dpi = 254.0!
        Me.DetailReport10.Level = 1
        Me.DetailReport10.Name = "DetailReport10"
        Me.DetailReport10.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail11
        '
        Me.Detail11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11})
        Me.Detail11.Dpi = 254.0!
        Me.Detail11.HeightF = 35.0!
        Me.Detail11.Name = "Detail11"
        '
        'XrTable11
        '
        Me.XrTable11.Dpi = 254.0!
        Me.XrTable11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTable11.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable11.StylePriority.UsePadding = False
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell91})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.StylePriority.UseBorders = False
        Me.XrTableRow25.StylePriority.UseFont = False
        Me.XrTableRow25.StylePriority.UseTextAlignment = False
        Me.XrTableRow25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow25.Weight = 1.0R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_clausulas.descricao")})
        Me.XrTableCell91.Dpi = 254.0!
        Me.XrTableCell91.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell91.Multiline = True
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.StylePriority.UseFont = False
        Me.XrTableCell91.Text = "XrTableCell87"
        Me.XrTableCell91.Weight = 1.0R
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable15})
        Me.GroupHeader4.Dpi = 254.0!
        Me.GroupHeader4.HeightF = 35.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'XrTable15
        '
        Me.XrTable15.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable15.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable15.Dpi = 254.0!
        Me.XrTable15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable15.Name = "XrTable15"
        Me.XrTable15.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow35})
        Me.XrTable15.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable15.StylePriority.UseBackColor = False
        Me.XrTable15.StylePriority.UseBorders = False
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell134})
        Me.XrTableRow35.Dpi = 254.0!
        Me.XrTableRow35.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.StylePriority.UseFont = False
        Me.XrTableRow35.StylePriority.UseTextAlignment = False
        Me.XrTableRow35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow35.Weight = 1.0R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell134.CanGrow = False
        Me.XrTableCell134.Dpi = 254.0!
        Me.XrTableCell134.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell134.StylePriority.UseBorders = False
        Me.XrTableCell134.StylePriority.UseFont = False
        Me.XrTableCell134.StylePriority.UsePadding = False
        Me.XrTableCell134.StylePriority.UseTextAlignment = False
        Me.XrTableCell134.Text = "CLÁUSULAS CONTRATADAS"
        Me.XrTableCell134.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell134.Weight = 1.0R
        '
        'DetailReport11
        '
        Me.DetailReport11.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail12, Me.GroupHeader5})
        Me.DetailReport11.DataMember = "itens.itens_condutores"
        Me.DetailReport11.Dpi = 254.0!
        Me.DetailReport11.Level = 2
        Me.DetailReport11.Name = "DetailReport11"
        Me.DetailReport11.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail12
        '
        Me.Detail12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable16})
        Me.Detail12.Dpi = 254.0!
        Me.Detail12.HeightF = 70.0!
        Me.Detail12.Name = "Detail12"
        '
        'XrTable16
        '
        Me.XrTable16.Dpi = 254.0!
        Me.XrTable16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable16.Name = "XrTable16"
        Me.XrTable16.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable16.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24, Me.XrTableRow56})
        Me.XrTable16.SizeF = New System.Drawing.SizeF(1894.0!, 70.0!)
        Me.XrTable16.StylePriority.UsePadding = False
        Me.XrTable16.StylePriority.UseTextAlignment = False
        Me.XrTable16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell148, Me.XrTableCell144, Me.XrTableCell137, Me.XrTableCell147, Me.XrTableCell145, Me.XrTableCell146, Me.XrTableCell90})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.StylePriority.UseBorders = False
        Me.XrTableRow24.StylePriority.UseFont = False
        Me.XrTableRow24.StylePriority.UseTextAlignment = False
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow24.Weight = 0.49295774647887325R
        '
        'XrTableCell148
        '
        Me.XrTableCell148.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.relacao")})
        Me.XrTableCell148.Dpi = 254.0!
        Me.XrTableCell148.Name = "XrTableCell148"
        Me.XrTableCell148.StylePriority.UseTextAlignment = False
        Me.XrTableCell148.Text = "XrTableCell148"
        Me.XrTableCell148.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell148.Weight = 0.11721224920802534R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.nome")})
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Multiline = True
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.StylePriority.UseTextAlignment = False
        Me.XrTableCell144.Text = "XrTableCell144"
        Me.XrTableCell144.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell144.Weight = 0.307286166842661R
        '
        'XrTableCell137
        '
        Me.XrTableCell137.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.cpf")})
        Me.XrTableCell137.Dpi = 254.0!
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.StylePriority.UseTextAlignment = False
        Me.XrTableCell137.Text = "XrTableCell137"
        Me.XrTableCell137.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell137.Weight = 0.13357972544878563R
        '
        'XrTableCell147
        '
        Me.XrTableCell147.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.rg")})
        Me.XrTableCell147.Dpi = 254.0!
        Me.XrTableCell147.Name = "XrTableCell147"
        Me.XrTableCell147.StylePriority.UseTextAlignment = False
        Me.XrTableCell147.Text = "XrTableCell147"
        Me.XrTableCell147.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell147.Weight = 0.1235480464625132R
        '
        'XrTableCell145
        '
        Me.XrTableCell145.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.nascimento")})
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.StylePriority.UseTextAlignment = False
        Me.XrTableCell145.Text = "XrTableCell145"
        Me.XrTableCell145.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell145.Weight = 0.1119324181626188R
        '
        'XrTableCell146
        '
        Me.XrTableCell146.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.sexo")})
        Me.XrTableCell146.Dpi = 254.0!
        Me.XrTableCell146.Name = "XrTableCell146"
        Me.XrTableCell146.StylePriority.UseTextAlignment = False
        Me.XrTableCell146.Text = "XrTableCell146"
        Me.XrTableCell146.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell146.Weight = 0.10137275607180571R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.ecivil")})
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell90.Multiline = True
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.StylePriority.UseFont = False
        Me.XrTableCell90.StylePriority.UseTextAlignment = False
        Me.XrTableCell90.Text = "XrTableCell87"
        Me.XrTableCell90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell90.Weight = 0.10506863780359028R
        '
        'XrTableRow56
        '
        Me.XrTableRow56.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow56.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCell60})
        Me.XrTableRow56.Dpi = 254.0!
        Me.XrTableRow56.Name = "XrTableRow56"
        Me.XrTableRow56.StylePriority.UseBorders = False
        Me.XrTableRow56.Weight = 0.49295774647887325R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.cnh1")})
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell20.Weight = 0.558078141499472R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_condutores.profissao")})
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.StylePriority.UseTextAlignment = False
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell60.Weight = 0.44192185850052795R
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable17})
        Me.GroupHeader5.Dpi = 254.0!
        Me.GroupHeader5.HeightF = 75.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'XrTable17
        '
        Me.XrTable17.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable17.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable17.Dpi = 254.0!
        Me.XrTable17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable17.Name = "XrTable17"
        Me.XrTable17.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow32})
        Me.XrTable17.SizeF = New System.Drawing.SizeF(1894.0!, 75.0!)
        Me.XrTable17.StylePriority.UseBackColor = False
        Me.XrTable17.StylePriority.UseBorders = False
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell136})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow21.StylePriority.UseBorders = False
        Me.XrTableRow21.StylePriority.UseFont = False
        Me.XrTableRow21.StylePriority.UsePadding = False
        Me.XrTableRow21.StylePriority.UseTextAlignment = False
        Me.XrTableRow21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow21.Weight = 0.5333333333333333R
        '
        'XrTableCell136
        '
        Me.XrTableCell136.CanGrow = False
        Me.XrTableCell136.Dpi = 254.0!
        Me.XrTableCell136.Name = "XrTableCell136"
        Me.XrTableCell136.Text = "CONDUTORES"
        Me.XrTableCell136.Weight = 1.0R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell138, Me.XrTableCell101, Me.cellCPFCondutor, Me.XrTableCell95, Me.XrTableCell99, Me.XrTableCell135, Me.XrTableCell92})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.StylePriority.UseFont = False
        Me.XrTableRow32.StylePriority.UseTextAlignment = False
        Me.XrTableRow32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow32.Weight = 0.4666666666666667R
        '
        'XrTableCell138
        '
        Me.XrTableCell138.CanGrow = False
        Me.XrTableCell138.Dpi = 254.0!
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.Text = "RELAÇÃO"
        Me.XrTableCell138.Weight = 0.11721224920802534R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.CanGrow = False
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Text = "NOME"
        Me.XrTableCell101.Weight = 0.307286166842661R
        '
        'cellCPFCondutor
        '
        Me.cellCPFCondutor.CanGrow = False
        Me.cellCPFCondutor.Dpi = 254.0!
        Me.cellCPFCondutor.Name = "cellCPFCondutor"
        Me.cellCPFCondutor.Text = "CPF"
        Me.cellCPFCondutor.Weight = 0.13357972544878563R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.CanGrow = False
        Me.XrTableCell95.Dpi = 254.0!
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Text = "RG"
        Me.XrTableCell95.Weight = 0.1235480464625132R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.CanGrow = False
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Text = "NASCIMENTO"
        Me.XrTableCell99.Weight = 0.1119324181626188R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.CanGrow = False
        Me.XrTableCell135.Dpi = 254.0!
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.Text = "SEXO"
        Me.XrTableCell135.Weight = 0.10137275607180571R
        '
        'XrTableCell92
        '
        Me.XrTableCell92.CanGrow = False
        Me.XrTableCell92.Dpi = 254.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Text = "ESTADO CIVIL"
        Me.XrTableCell92.Weight = 0.10506863780359028R
        '
        'DetailReport12
        '
        Me.DetailReport12.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail13, Me.GroupHeader6})
        Me.DetailReport12.DataMember = "itens.itens_perfil"
        Me.DetailReport12.Dpi = 254.0!
        Me.DetailReport12.Level = 3
        Me.DetailReport12.Name = "DetailReport12"
        Me.DetailReport12.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail13
        '
        Me.Detail13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable20})
        Me.Detail13.Dpi = 254.0!
        Me.Detail13.HeightF = 35.0!
        Me.Detail13.Name = "Detail13"
        '
        'XrTable20
        '
        Me.XrTable20.Dpi = 254.0!
        Me.XrTable20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable20.Name = "XrTable20"
        Me.XrTable20.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable20.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow39})
        Me.XrTable20.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable20.StylePriority.UsePadding = False
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell86, Me.XrTableCell143})
        Me.XrTableRow39.Dpi = 254.0!
        Me.XrTableRow39.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.StylePriority.UseBorders = False
        Me.XrTableRow39.StylePriority.UseFont = False
        Me.XrTableRow39.StylePriority.UseTextAlignment = False
        Me.XrTableRow39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow39.Weight = 1.0R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_perfil.pergunta")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Text = "XrTableCell86"
        Me.XrTableCell86.Weight = 0.4244984160506864R
        '
        'XrTableCell143
        '
        Me.XrTableCell143.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_perfil.resposta")})
        Me.XrTableCell143.Dpi = 254.0!
        Me.XrTableCell143.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell143.Multiline = True
        Me.XrTableCell143.Name = "XrTableCell143"
        Me.XrTableCell143.StylePriority.UseFont = False
        Me.XrTableCell143.Text = "XrTableCell143"
        Me.XrTableCell143.Weight = 0.5755015839493136R
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable19})
        Me.GroupHeader6.Dpi = 254.0!
        Me.GroupHeader6.HeightF = 71.0!
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'XrTable19
        '
        Me.XrTable19.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable19.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable19.Dpi = 254.0!
        Me.XrTable19.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable19.Name = "XrTable19"
        Me.XrTable19.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow37, Me.XrTableRow23})
        Me.XrTable19.SizeF = New System.Drawing.SizeF(1894.0!, 71.0!)
        Me.XrTable19.StylePriority.UseBackColor = False
        Me.XrTable19.StylePriority.UseBorders = False
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell94})
        Me.XrTableRow37.Dpi = 254.0!
        Me.XrTableRow37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.StylePriority.UseFont = False
        Me.XrTableRow37.StylePriority.UseTextAlignment = False
        Me.XrTableRow37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow37.Weight = 0.49295774647887325R
        '
        'XrTableCell94
        '
        Me.XrTableCell94.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell94.CanGrow = False
        Me.XrTableCell94.Dpi = 254.0!
        Me.XrTableCell94.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell94.StylePriority.UseBorders = False
        Me.XrTableCell94.StylePriority.UseFont = False
        Me.XrTableCell94.StylePriority.UsePadding = False
        Me.XrTableCell94.StylePriority.UseTextAlignment = False
        Me.XrTableCell94.Text = "PERFIL DO SEGURADO"
        Me.XrTableCell94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell94.Weight = 1.0R
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell97, Me.XrTableCell88})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.StylePriority.UseTextAlignment = False
        Me.XrTableRow23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow23.Weight = 0.5070422535211268R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.CanGrow = False
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell97.StylePriority.UseFont = False
        Me.XrTableCell97.StylePriority.UsePadding = False
        Me.XrTableCell97.Text = "PERGUNTA"
        Me.XrTableCell97.Weight = 0.4244984160506864R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.CanGrow = False
        Me.XrTableCell88.Dpi = 254.0!
        Me.XrTableCell88.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell88.StylePriority.UseFont = False
        Me.XrTableCell88.StylePriority.UsePadding = False
        Me.XrTableCell88.Text = "RESPOSTA"
        Me.XrTableCell88.Weight = 0.5755015839493136R
        '
        'DetailReport13
        '
        Me.DetailReport13.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail14, Me.GroupHeader7})
        Me.DetailReport13.DataMember = "itens.itens_acessorios"
        Me.DetailReport13.DataSource = Me.DsSeguro1
        Me.DetailReport13.Dpi = 254.0!
        Me.DetailReport13.Level = 4
        Me.DetailReport13.Name = "DetailReport13"
        Me.DetailReport13.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail14
        '
        Me.Detail14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable22})
        Me.Detail14.Dpi = 254.0!
        Me.Detail14.HeightF = 35.0!
        Me.Detail14.Name = "Detail14"
        '
        'XrTable22
        '
        Me.XrTable22.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable22.BackColor = System.Drawing.Color.Transparent
        Me.XrTable22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable22.Dpi = 254.0!
        Me.XrTable22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable22.Name = "XrTable22"
        Me.XrTable22.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow30})
        Me.XrTable22.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable22.StylePriority.UseBackColor = False
        Me.XrTable22.StylePriority.UseBorders = False
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell108})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.StylePriority.UseTextAlignment = False
        Me.XrTableRow30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow30.Weight = 1.0R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.CanGrow = False
        Me.XrTableCell106.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acessorios.grupo")})
        Me.XrTableCell106.Dpi = 254.0!
        Me.XrTableCell106.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell106.StylePriority.UseFont = False
        Me.XrTableCell106.StylePriority.UsePadding = False
        Me.XrTableCell106.Text = "GRUPO"
        Me.XrTableCell106.Weight = 0.21172122492080253R
        '
        'XrTableCell107
        '
        Me.XrTableCell107.CanGrow = False
        Me.XrTableCell107.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acessorios.acessorio")})
        Me.XrTableCell107.Dpi = 254.0!
        Me.XrTableCell107.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell107.StylePriority.UseFont = False
        Me.XrTableCell107.StylePriority.UsePadding = False
        Me.XrTableCell107.Text = "ACESSÓRIO"
        Me.XrTableCell107.Weight = 0.5813093980992609R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.CanGrow = False
        Me.XrTableCell108.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acessorios.valorsegurado")})
        Me.XrTableCell108.Dpi = 254.0!
        Me.XrTableCell108.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell108.StylePriority.UseFont = False
        Me.XrTableCell108.StylePriority.UsePadding = False
        Me.XrTableCell108.StylePriority.UseTextAlignment = False
        Me.XrTableCell108.Text = "VALOR SEGURADO"
        Me.XrTableCell108.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell108.Weight = 0.20696937697993664R
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14})
        Me.GroupHeader7.Dpi = 254.0!
        Me.GroupHeader7.HeightF = 70.0!
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'XrTable14
        '
        Me.XrTable14.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable14.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable14.Dpi = 254.0!
        Me.XrTable14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27, Me.XrTableRow28})
        Me.XrTable14.SizeF = New System.Drawing.SizeF(1894.0!, 70.0!)
        Me.XrTable14.StylePriority.UseBackColor = False
        Me.XrTable14.StylePriority.UseBorders = False
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell96})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.StylePriority.UseFont = False
        Me.XrTableRow27.StylePriority.UseTextAlignment = False
        Me.XrTableRow27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow27.Weight = 0.5R
        '
        'XrTableCell96
        '
        Me.XrTableCell96.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell96.CanGrow = False
        Me.XrTableCell96.Dpi = 254.0!
        Me.XrTableCell96.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell96.StylePriority.UseBorders = False
        Me.XrTableCell96.StylePriority.UseFont = False
        Me.XrTableCell96.StylePriority.UsePadding = False
        Me.XrTableCell96.StylePriority.UseTextAlignment = False
        Me.XrTableCell96.Text = "ACESSÓRIOS"
        Me.XrTableCell96.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell96.Weight = 1.0R
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell105, Me.XrTableCell100, Me.XrTableCell102})
        Me.XrTableRow28.Dpi = 254.0!
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.StylePriority.UseTextAlignment = False
    End Sub

End Class
