Partial Public Class rptPropostaPessoas
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Me.XrTableRow24.Weight = 1.0R
        '
        'XrTableCell148
        '
        Me.XrTableCell148.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.relacao")})
        Me.XrTableCell148.Dpi = 254.0!
        Me.XrTableCell148.Name = "XrTableCell148"
        Me.XrTableCell148.StylePriority.UseTextAlignment = False
        Me.XrTableCell148.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell148.Weight = 0.11721224920802534R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.dependente")})
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Multiline = True
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.StylePriority.UseTextAlignment = False
        Me.XrTableCell144.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell144.Weight = 0.307286166842661R
        '
        'XrTableCell137
        '
        Me.XrTableCell137.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.nascimento")})
        Me.XrTableCell137.Dpi = 254.0!
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.StylePriority.UseTextAlignment = False
        Me.XrTableCell137.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell137.Weight = 0.13357972544878563R
        '
        'XrTableCell147
        '
        Me.XrTableCell147.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.sexo")})
        Me.XrTableCell147.Dpi = 254.0!
        Me.XrTableCell147.Name = "XrTableCell147"
        Me.XrTableCell147.StylePriority.UseTextAlignment = False
        Me.XrTableCell147.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell147.Weight = 0.1235480464625132R
        '
        'XrTableCell145
        '
        Me.XrTableCell145.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.ecivil")})
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.StylePriority.UseTextAlignment = False
        Me.XrTableCell145.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell145.Weight = 0.1119324181626188R
        '
        'XrTableCell146
        '
        Me.XrTableCell146.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.dtinclusao")})
        Me.XrTableCell146.Dpi = 254.0!
        Me.XrTableCell146.Name = "XrTableCell146"
        Me.XrTableCell146.StylePriority.UseTextAlignment = False
        Me.XrTableCell146.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell146.Weight = 0.10137275607180571R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.dtiniciovig")})
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell90.Multiline = True
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.StylePriority.UseFont = False
        Me.XrTableCell90.StylePriority.UseTextAlignment = False
        Me.XrTableCell90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell90.Weight = 0.10506863780359028R
        '
        'XrTableRow57
        '
        Me.XrTableRow57.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow57.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell153, Me.XrTableCell157})
        Me.XrTableRow57.Dpi = 254.0!
        Me.XrTableRow57.Name = "XrTableRow57"
        Me.XrTableRow57.StylePriority.UseBorders = False
        Me.XrTableRow57.Weight = 1.0R
        '
        'XrTableCell153
        '
        Me.XrTableCell153.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.cartao")})
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.StylePriority.UseFont = False
        Me.XrTableCell153.StylePriority.UseTextAlignment = False
        Me.XrTableCell153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell153.Weight = 0.558078141499472R
        '
        'XrTableCell157
        '
        Me.XrTableCell157.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dependentes_itens.valormensal")})
        Me.XrTableCell157.Dpi = 254.0!
        Me.XrTableCell157.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell157.Name = "XrTableCell157"
        Me.XrTableCell157.StylePriority.UseFont = False
        Me.XrTableCell157.StylePriority.UseTextAlignment = False
        Me.XrTableCell157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell157.Weight = 0.44192185850052795R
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
        Me.XrTable17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableCell136.Text = "DEPENDENTES"
        Me.XrTableCell136.Weight = 1.0R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell138, Me.XrTableCell101, Me.XrTableCell104, Me.XrTableCell95, Me.XrTableCell99, Me.XrTableCell135, Me.XrTableCell92})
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
        Me.XrTableCell101.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell101.StylePriority.UsePadding = False
        Me.XrTableCell101.StylePriority.UseTextAlignment = False
        Me.XrTableCell101.Text = "NOME"
        Me.XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell101.Weight = 0.307286166842661R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.CanGrow = False
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Text = "NASCIMENTO"
        Me.XrTableCell104.Weight = 0.13357972544878563R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.CanGrow = False
        Me.XrTableCell95.Dpi = 254.0!
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Text = "SEXO"
        Me.XrTableCell95.Weight = 0.1235480464625132R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.CanGrow = False
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Text = "E. CIVIL"
        Me.XrTableCell99.Weight = 0.1119324181626188R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.CanGrow = False
        Me.XrTableCell135.Dpi = 254.0!
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.Text = "DT. INCLUSÃO"
        Me.XrTableCell135.Weight = 0.10137275607180571R
        '
        'XrTableCell92
        '
        Me.XrTableCell92.CanGrow = False
        Me.XrTableCell92.Dpi = 254.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Text = "DT. INÍCIO"
        Me.XrTableCell92.Weight = 0.10506863780359028R
        '
        'DetailReport12
        '
        Me.DetailReport12.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail13, Me.GroupHeader6})
        Me.DetailReport12.DataMember = "itens.alteracoes_itens"
        Me.DetailReport12.DataSource = Me.DsSeguro1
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
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.alteracoes_itens.datamovimento")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.StylePriority.UseTextAlignment = False
        Me.XrTableCell86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell86.Weight = 0.11721224920802534R
        '
        'XrTableCell143
        '
        Me.XrTableCell143.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.alteracoes_itens.descricaomovimento")})
        Me.XrTableCell143.Dpi = 254.0!
        Me.XrTableCell143.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell143.Multiline = True
        Me.XrTableCell143.Name = "XrTableCell143"
        Me.XrTableCell143.StylePriority.UseFont = False
        Me.XrTableCell143.Weight = 0.8827877507919747R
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
        Me.XrTable19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableCell94.Text = "ALTERAÇÕES"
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
        Me.XrTableCell97.StylePriority.UseTextAlignment = False
        Me.XrTableCell97.Text = "DATA"
        Me.XrTableCell97.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell97.Weight = 0.11721224920802534R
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
        Me.XrTableCell88.Text = "DESCRIÇÃO"
        Me.XrTableCell88.Weight = 0.8827877507919747R
        '
        'DetailReport13
        '
        Me.DetailReport13.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail14, Me.GroupHeader7})
        Me.DetailReport13.DataMember = "itens.beneficiarios_itens"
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
        Me.XrTableRow30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell69, Me.XrTableCell108})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.StylePriority.UseBorders = False
        Me.XrTableRow30.StylePriority.UseTextAlignment = False
        Me.XrTableRow30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow30.Weight = 1.0R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell106.CanGrow = False
        Me.XrTableCell106.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.beneficiarios_itens.relacao")})
        Me.XrTableCell106.Dpi = 254.0!
        Me.XrTableCell106.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell106.StylePriority.UseBorders = False
        Me.XrTableCell106.StylePriority.UseFont = False
        Me.XrTableCell106.StylePriority.UsePadding = False
        Me.XrTableCell106.StylePriority.UseTextAlignment = False
        Me.XrTableCell106.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell106.Weight = 0.11721224920802534R
        '
        'XrTableCell107
        '
        Me.XrTableCell107.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell107.CanGrow = False
        Me.XrTableCell107.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.beneficiarios_itens.beneficiario")})
        Me.XrTableCell107.Dpi = 254.0!
        Me.XrTableCell107.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell107.StylePriority.UseBorders = False
        Me.XrTableCell107.StylePriority.UseFont = False
        Me.XrTableCell107.StylePriority.UsePadding = False
        Me.XrTableCell107.StylePriority.UseTextAlignment = False
        Me.XrTableCell107.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell107.Weight = 0.6536430834213305R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell69.CanGrow = False
        Me.XrTableCell69.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.beneficiarios_itens.nascimento")})
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.StylePriority.UseBorders = False
        Me.XrTableCell69.StylePriority.UseFont = False
        Me.XrTableCell69.StylePriority.UseTextAlignment = False
        Me.XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell69.Weight = 0.11246040126715945R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell108.CanGrow = False
        Me.XrTableCell108.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.beneficiarios_itens.percentual")})
        Me.XrTableCell108.Dpi = 254.0!
        Me.XrTableCell108.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell108.StylePriority.UseBorders = False
        Me.XrTableCell108.StylePriority.UseFont = False
        Me.XrTableCell108.StylePriority.UsePadding = False
        Me.XrTableCell108.StylePriority.UseTextAlignment = False
        Me.XrTableCell108.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell108.Weight = 0.11668426610348469R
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
        Me.XrTable14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableCell96.Text = "BENEFICIÁRIOS"
        Me.XrTableCell96.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell96.Weight = 1.0R
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell105, Me.XrTableCell100, Me.XrTableCell68, Me.XrTableCell102})
        Me.XrTableRow28.Dpi = 254.0!
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.StylePriority.UseTextAlignment = False
        Me.XrTableRow28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow28.Weight = 0.5R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.CanGrow = False
        Me.XrTableCell105.Dpi = 254.0!
        Me.XrTableCell105.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell105.StylePriority.UseFont = False
        Me.XrTableCell105.StylePriority.UsePadding = False
        Me.XrTableCell105.StylePriority.UseTextAlignment = False
        Me.XrTableCell105.Text = "RELAÇÃO"
        Me.XrTableCell105.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell105.Weight = 0.11721224920802534R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.CanGrow = False
        Me.XrTableCell100.Dpi = 254.0!
        Me.XrTableCell100.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell100.StylePriority.UseFont = False
        Me.XrTableCell100.StylePriority.UsePadding = False
        Me.XrTableCell100.StylePriority.UseTextAlignment = False
        Me.XrTableCell100.Text = "NOME"
        Me.XrTableCell100.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell100.Weight = 0.6536430834213305R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.CanGrow = False
        Me.XrTableCell68.Dpi = 254.0!
        Me.XrTableCell68.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.StylePriority.UseFont = False
        Me.XrTableCell68.StylePriority.UseTextAlignment = False
        Me.XrTableCell68.Text = "NASCIMENTO"
        Me.XrTableCell68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell68.Weight = 0.1119324181626188R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.CanGrow = False
        Me.XrTableCell102.Dpi = 254.0!
        Me.XrTableCell102.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell102.StylePriority.UseFont = False
        Me.XrTableCell102.StylePriority.UsePadding = False
        Me.XrTableCell102.StylePriority.UseTextAlignment = False
        Me.XrTableCell102.Text = "PERCENTUAL"
        Me.XrTableCell102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell102.Weight = 0.11721224920802534R
        '
        'DetailReport14
        '
        Me.DetailReport14.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail15, Me.GroupHeader8})
        Me.DetailReport14.DataMember = "itens.itens_extraitem"
        Me.DetailReport14.DataSource = Me.DsSeguro1
        Me.DetailReport14.Dpi = 254.0!
        Me.DetailReport14.Level = 5
        Me.DetailReport14.Name = "DetailReport14"
        Me.DetailReport14.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail15
        '
        Me.Detail15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable24})
        Me.Detail15.Dpi = 254.0!
        Me.Detail15.HeightF = 35.0!
        Me.Detail15.Name = "Detail15"
        '
        'XrTable24
        '
        Me.XrTable24.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable24.Dpi = 254.0!
        Me.XrTable24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable24.Name = "XrTable24"
        Me.XrTable24.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow31})
        Me.XrTable24.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable24.StylePriority.UseBackColor = False
        Me.XrTable24.StylePriority.UseBorders = False
        '
        'XrTableRow31
        '
        Me.XrTableRow31.BackColor = System.Drawing.Color.White
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell109, Me.XrTableCell110})
        Me.XrTableRow31.Dpi = 254.0!
        Me.XrTableRow31.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow31.StylePriority.UseBackColor = False
        Me.XrTableRow31.StylePriority.UseFont = False
        Me.XrTableRow31.StylePriority.UsePadding = False
        Me.XrTableRow31.StylePriority.UseTextAlignment = False
        Me.XrTableRow31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow31.Weight = 1.0R
        '
        'XrTableCell109
        '
        Me.XrTableCell109.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableCell109.CanGrow = False
        Me.XrTableCell109.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_extraitem.literal")})
        Me.XrTableCell109.Dpi = 254.0!
        Me.XrTableCell109.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell109.Name = "XrTableCell109"
        Me.XrTableCell109.StylePriority.UseBackColor = False
        Me.XrTableCell109.StylePriority.UseFont = False
        Me.XrTableCell109.Weight = 0.21172122492080253R
        '
        'XrTableCell110
        '
        Me.XrTableCell110.CanGrow = False
        Me.XrTableCell110.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_extraitem.descricao")})
        Me.XrTableCell110.Dpi = 254.0!
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Weight = 0.7882787750791974R
        '
        'GroupHeader8
        '
        Me.GroupHeader8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable23})
        Me.GroupHeader8.Dpi = 254.0!
        Me.GroupHeader8.HeightF = 35.0!
        Me.GroupHeader8.Name = "GroupHeader8"
        '
        'XrTable23
        '
        Me.XrTable23.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable23.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable23.Dpi = 254.0!
        Me.XrTable23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable23.Name = "XrTable23"
        Me.XrTable23.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow29})
        Me.XrTable23.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable23.StylePriority.UseBackColor = False
        Me.XrTable23.StylePriority.UseBorders = False
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell103})
        Me.XrTableRow29.Dpi = 254.0!
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Weight = 1.0R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.CanGrow = False
        Me.XrTableCell103.Dpi = 254.0!
        Me.XrTableCell103.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell103.StylePriority.UseFont = False
        Me.XrTableCell103.StylePriority.UsePadding = False
        Me.XrTableCell103.StylePriority.UseTextAlignment = False
        Me.XrTableCell103.Text = "CAMPOS EXTRAS DO ITEM"
        Me.XrTableCell103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell103.Weight = 1.0R
        '
        'DetailReport15
        '
        Me.DetailReport15.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail16, Me.GroupHeader9})
        Me.DetailReport15.DataMember = "itens.itens_obsitem"
        Me.DetailReport15.DataSource = Me.DsSeguro1
        Me.DetailReport15.Dpi = 254.0!
        Me.DetailReport15.Level = 6
        Me.DetailReport15.Name = "DetailReport15"
        Me.DetailReport15.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail16
        '
        Me.Detail16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable26})
        Me.Detail16.Dpi = 254.0!
        Me.Detail16.HeightF = 35.0!
        Me.Detail16.Name = "Detail16"
        '
        'XrTable26
        '
        Me.XrTable26.Dpi = 254.0!
        Me.XrTable26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable26.Name = "XrTable26"
        Me.XrTable26.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable26.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow46})
        Me.XrTable26.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable26.StylePriority.UsePadding = False
        '
        'XrTableRow46
        '
        Me.XrTableRow46.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow46.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell112})
        Me.XrTableRow46.Dpi = 254.0!
        Me.XrTableRow46.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow46.Name = "XrTableRow46"
        Me.XrTableRow46.StylePriority.UseBorders = False
        Me.XrTableRow46.StylePriority.UseFont = False
        Me.XrTableRow46.StylePriority.UseTextAlignment = False
        Me.XrTableRow46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow46.Weight = 1.0R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_obsitem.descricao")})
        Me.XrTableCell112.Dpi = 254.0!
        Me.XrTableCell112.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell112.Multiline = True
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.StylePriority.UseFont = False
        Me.XrTableCell112.Weight = 1.0R
        '
        'GroupHeader9
        '
        Me.GroupHeader9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable25})
        Me.GroupHeader9.Dpi = 254.0!
        Me.GroupHeader9.HeightF = 35.0!
        Me.GroupHeader9.Name = "GroupHeader9"
        '
        'XrTable25
        '
        Me.XrTable25.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable25.Dpi = 254.0!
    End Sub

End Class
