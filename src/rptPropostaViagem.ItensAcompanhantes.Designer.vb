Partial Class rptPropostaViagem
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow22.StylePriority.UseBackColor = False
        Me.XrTableRow22.StylePriority.UseFont = False
        Me.XrTableRow22.StylePriority.UsePadding = False
        Me.XrTableRow22.StylePriority.UseTextAlignment = False
        Me.XrTableRow22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow22.Weight = 1.0R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableCell84.CanGrow = False
        Me.XrTableCell84.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "extraproposta.literal")})
        Me.XrTableCell84.Dpi = 254.0!
        Me.XrTableCell84.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.StylePriority.UseBackColor = False
        Me.XrTableCell84.StylePriority.UseFont = False
        Me.XrTableCell84.Text = "Nº"
        Me.XrTableCell84.Weight = 0.19957761351636746R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.CanGrow = False
        Me.XrTableCell89.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "extraproposta.descricao")})
        Me.XrTableCell89.Dpi = 254.0!
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.Text = "FORMA"
        Me.XrTableCell89.Weight = 0.8004223864836325R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.HeightF = 90.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrTable9
        '
        Me.XrTable9.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable9.Dpi = 254.0!
        Me.XrTable9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.0!)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable9.SizeF = New System.Drawing.SizeF(1894.0!, 45.0!)
        Me.XrTable9.StylePriority.UseBackColor = False
        Me.XrTable9.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell73})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 1.0R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.CanGrow = False
        Me.XrTableCell73.Dpi = 254.0!
        Me.XrTableCell73.Font = CType(New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.StylePriority.UseFont = False
        Me.XrTableCell73.StylePriority.UseTextAlignment = False
        Me.XrTableCell73.Text = "CAMPOS EXTRAS DA PROPOSTA"
        Me.XrTableCell73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell73.Weight = 1.0R
        '
        'DetailReport7
        '
        Me.DetailReport7.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail8})
        Me.DetailReport7.DataMember = "obsproposta"
        Me.DetailReport7.DataSource = Me.DsSeguro1
        Me.DetailReport7.Dpi = 254.0!
        Me.DetailReport7.Level = 7
        Me.DetailReport7.Name = "DetailReport7"
        Me.DetailReport7.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail8
        '
        Me.Detail8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable18})
        Me.Detail8.Dpi = 254.0!
        Me.Detail8.HeightF = 125.0!
        Me.Detail8.Name = "Detail8"
        '
        'XrTable18
        '
        Me.XrTable18.Dpi = 254.0!
        Me.XrTable18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.0!)
        Me.XrTable18.Name = "XrTable18"
        Me.XrTable18.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable18.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26, Me.XrTableRow36})
        Me.XrTable18.SizeF = New System.Drawing.SizeF(1894.0!, 80.0!)
        Me.XrTable18.StylePriority.UsePadding = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell85})
        Me.XrTableRow26.Dpi = 254.0!
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.StylePriority.UseBackColor = False
        Me.XrTableRow26.StylePriority.UseBorders = False
        Me.XrTableRow26.Weight = 0.5625R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell85.Dpi = 254.0!
        Me.XrTableCell85.Font = CType(New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableCell85.Multiline = True
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.StylePriority.UseBorders = False
        Me.XrTableCell85.StylePriority.UseFont = False
        Me.XrTableCell85.StylePriority.UseTextAlignment = False
        Me.XrTableCell85.Text = "OBSERVAÇÕES DA PROPOSTA"
        Me.XrTableCell85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell85.Weight = 1.0R
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell87})
        Me.XrTableRow36.Dpi = 254.0!
        Me.XrTableRow36.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.StylePriority.UseBorders = False
        Me.XrTableRow36.StylePriority.UseFont = False
        Me.XrTableRow36.StylePriority.UseTextAlignment = False
        Me.XrTableRow36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow36.Weight = 0.4375R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "obsproposta.descricao")})
        Me.XrTableCell87.Dpi = 254.0!
        Me.XrTableCell87.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableCell87.Multiline = True
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.StylePriority.UseFont = False
        Me.XrTableCell87.Text = "XrTableCell87"
        Me.XrTableCell87.Weight = 1.0R
        '
        'DetailReport8
        '
        Me.DetailReport8.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail9, Me.DetailReport9, Me.DetailReport10, Me.DetailReport11, Me.DetailReport14, Me.DetailReport15})
        Me.DetailReport8.DataMember = "itens"
        Me.DetailReport8.DataSource = Me.DsSeguro1
        Me.DetailReport8.Dpi = 254.0!
        Me.DetailReport8.Level = 8
        Me.DetailReport8.Name = "DetailReport8"
        Me.DetailReport8.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail9
        '
        Me.Detail9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable21})
        Me.Detail9.Dpi = 254.0!
        Me.Detail9.HeightF = 285.0!
        Me.Detail9.Name = "Detail9"
        '
        'XrTable21
        '
        Me.XrTable21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable21.Dpi = 254.0!
        Me.XrTable21.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTable21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.0!)
        Me.XrTable21.Name = "XrTable21"
        Me.XrTable21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow45, Me.XrTableRow38, Me.XrTableRow40, Me.XrTableRow1, Me.XrTableRow20, Me.XrTableRow41})
        Me.XrTable21.SizeF = New System.Drawing.SizeF(1894.0!, 240.0!)
        Me.XrTable21.StylePriority.UseBorders = False
        Me.XrTable21.StylePriority.UseFont = False
        Me.XrTable21.StylePriority.UsePadding = False
        Me.XrTable21.StylePriority.UseTextAlignment = False
        Me.XrTable21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow45
        '
        Me.XrTableRow45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell187, Me.cellCPF1})
        Me.XrTableRow45.Dpi = 254.0!
        Me.XrTableRow45.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.StylePriority.UseBackColor = False
        Me.XrTableRow45.StylePriority.UseFont = False
        Me.XrTableRow45.Weight = 0.21875R
        '
        'XrTableCell187
        '
        Me.XrTableCell187.Dpi = 254.0!
        Me.XrTableCell187.Name = "XrTableCell187"
        Me.XrTableCell187.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell187.StylePriority.UsePadding = False
        Me.XrTableCell187.StylePriority.UseTextAlignment = False
        Me.XrTableCell187.Text = "PASSAGEIRO PRINCIPAL"
        Me.XrTableCell187.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell187.Weight = 0.7444561774023232R
        '
        'cellCPF1
        '
        Me.cellCPF1.Dpi = 254.0!
        Me.cellCPF1.Name = "cellCPF1"
        Me.cellCPF1.Text = "CPF"
        Me.cellCPF1.Weight = 0.25554382259767683R
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell98, Me.XrTableCell149})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Weight = 0.28125R
        '
        'XrTableCell98
        '
        Me.XrTableCell98.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.titular")})
        Me.XrTableCell98.Dpi = 254.0!
        Me.XrTableCell98.Font = CType(New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableCell98.Multiline = True
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell98.StylePriority.UseFont = False
        Me.XrTableCell98.StylePriority.UsePadding = False
        Me.XrTableCell98.StylePriority.UseTextAlignment = False
        Me.XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell98.Weight = 0.7444561774023232R
        '
        'XrTableCell149
        '
        Me.XrTableCell149.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.cpf")})
        Me.XrTableCell149.Dpi = 254.0!
        Me.XrTableCell149.Name = "XrTableCell149"
        Me.XrTableCell149.Weight = 0.25554382259767683R
        '
        'XrTableRow40
        '
        Me.XrTableRow40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell150, Me.XrTableCell151, Me.XrTableCell152, Me.XrTableCell155})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.StylePriority.UseBackColor = False
        Me.XrTableRow40.StylePriority.UseFont = False
        Me.XrTableRow40.Weight = 0.21875R
        '
        'XrTableCell150
        '
        Me.XrTableCell150.Dpi = 254.0!
        Me.XrTableCell150.Name = "XrTableCell150"
        Me.XrTableCell150.Text = "ESTADO CIVIL"
        Me.XrTableCell150.Weight = 0.15100316789862725R
        '
        'XrTableCell151
        '
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Text = "SEXO"
        Me.XrTableCell151.Weight = 0.1282998944033791R
        '
        'XrTableCell152
        '
        Me.XrTableCell152.Dpi = 254.0!
        Me.XrTableCell152.Name = "XrTableCell152"
        Me.XrTableCell152.Text = "NASCIMENTO"
        Me.XrTableCell152.Weight = 0.14572340130428327R
        '
        'XrTableCell155
        '
        Me.XrTableCell155.Dpi = 254.0!
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.Text = "NOME DA MÃE"
        Me.XrTableCell155.Weight = 0.5749735363937104R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell64})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 0.28125R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.ecivil")})
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Weight = 0.15153115100316789R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.sexo")})
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Weight = 0.12777191129883844R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.nascimento")})
        Me.XrTableCell61.Dpi = 254.0!
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.14572340130428327R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.mae")})
        Me.XrTableCell64.Dpi = 254.0!
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Weight = 0.5749735363937104R
        '
        'XrTableRow20
        '
        Me.XrTableRow20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell62, Me.XrTableCell126, Me.XrTableCell128, Me.XrTableCell130})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.StylePriority.UseBackColor = False
        Me.XrTableRow20.StylePriority.UseFont = False
        Me.XrTableRow20.Weight = 0.21875R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Dpi = 254.0!
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Text = "RG"
        Me.XrTableCell62.Weight = 0.15153115100316789R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.Dpi = 254.0!
        Me.XrTableCell126.Name = "XrTableCell126"
        Me.XrTableCell126.Text = "EMISSÃO RG"
        Me.XrTableCell126.Weight = 0.12777191129883844R
        '
        'XrTableCell128
        '
        Me.XrTableCell128.Dpi = 254.0!
        Me.XrTableCell128.Name = "XrTableCell128"
        Me.XrTableCell128.Text = "ORGÃO EMISSOR"
        Me.XrTableCell128.Weight = 0.14572340130428327R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.Dpi = 254.0!
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.Text = "PRODUTO CONTRATADO"
        Me.XrTableCell130.Weight = 0.5749735363937104R
        '
        'XrTableRow41
        '
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell139, Me.XrTableCell140, Me.XrTableCell141, Me.XrTableCell153})
        Me.XrTableRow41.Dpi = 254.0!
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Weight = 0.28125R
        '
        'XrTableCell139
        '
        Me.XrTableCell139.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.rg")})
        Me.XrTableCell139.Dpi = 254.0!
        Me.XrTableCell139.Name = "XrTableCell139"
        Me.XrTableCell139.Weight = 0.15153115100316789R
        '
        'XrTableCell140
        '
        Me.XrTableCell140.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.rgemissao")})
        Me.XrTableCell140.Dpi = 254.0!
        Me.XrTableCell140.Name = "XrTableCell140"
        Me.XrTableCell140.Weight = 0.12777191129883844R
        '
        'XrTableCell141
        '
        Me.XrTableCell141.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.rgorgao")})
        Me.XrTableCell141.Dpi = 254.0!
        Me.XrTableCell141.Name = "XrTableCell141"
        Me.XrTableCell141.Weight = 0.14572340130428327R
        '
        'XrTableCell153
        '
        Me.XrTableCell153.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.string1")})
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.Weight = 0.5749735363937104R
        '
        'DetailReport9
        '
        Me.DetailReport9.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail10, Me.GroupHeader3, Me.GroupFooter1})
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
        Me.XrTableRow34.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell132, Me.XrTableCell67, Me.XrTableCell133})
        Me.XrTableRow34.Dpi = 254.0!
        Me.XrTableRow34.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow34.StylePriority.UseBackColor = False
        Me.XrTableRow34.StylePriority.UseBorders = False
        Me.XrTableRow34.StylePriority.UseFont = False
        Me.XrTableRow34.StylePriority.UsePadding = False
        Me.XrTableRow34.StylePriority.UseTextAlignment = False
        Me.XrTableRow34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow34.Weight = 1.0R
        '
        'XrTableCell132
        '
        Me.XrTableCell132.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell132.CanGrow = False
        Me.XrTableCell132.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.descricao")})
        Me.XrTableCell132.Dpi = 254.0!
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.StylePriority.UseBorders = False
        Me.XrTableCell132.Weight = 0.5976768743400211R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell67.CanGrow = False
        Me.XrTableCell67.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.valorsegurado")})
        Me.XrTableCell67.Dpi = 254.0!
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.StylePriority.UseBorders = False
        Me.XrTableCell67.StylePriority.UseTextAlignment = False
        Me.XrTableCell67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell67.Weight = 0.20696937697993664R
        '
        'XrTableCell133
        '
        Me.XrTableCell133.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell133.CanGrow = False
        Me.XrTableCell133.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.contribuicao")})
        Me.XrTableCell133.Dpi = 254.0!
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.StylePriority.UseBorders = False
        Me.XrTableCell133.StylePriority.UseTextAlignment = False
        Me.XrTableCell133.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell133.Weight = 0.19535374868004224R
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
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell93, Me.XrTableCell66, Me.XrTableCell131})
        Me.XrTableRow33.Dpi = 254.0!
        Me.XrTableRow33.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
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
        Me.XrTableCell93.Weight = 0.5976768743400211R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.CanGrow = False
        Me.XrTableCell66.Dpi = 254.0!
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.StylePriority.UseTextAlignment = False
        Me.XrTableCell66.Text = "VALOR SEGURADO"
        Me.XrTableCell66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell66.Weight = 0.20696937697993664R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.CanGrow = False
        Me.XrTableCell131.Dpi = 254.0!
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.StylePriority.UseTextAlignment = False
        Me.XrTableCell131.Text = "VALOR DA CONTRIBUIÇÃO"
        Me.XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell131.Weight = 0.19535374868004224R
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
        Me.XrTableRow25.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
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
        Me.XrTableCell91.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableCell91.Multiline = True
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.StylePriority.UseFont = False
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
        Me.XrTable15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableRow35.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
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
        Me.XrTableCell134.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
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
        Me.DetailReport11.DataMember = "itens.itens_acompanhante"
        Me.DetailReport11.DataSource = Me.DsSeguro1
        Me.DetailReport11.Dpi = 254.0!
        Me.DetailReport11.Level = 2
        Me.DetailReport11.Name = "DetailReport11"
        Me.DetailReport11.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail12
        '
        Me.Detail12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable16})
        Me.Detail12.Dpi = 254.0!
        Me.Detail12.HeightF = 35.0!
        Me.Detail12.Name = "Detail12"
        '
        'XrTable16
        '
        Me.XrTable16.Dpi = 254.0!
        Me.XrTable16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable16.Name = "XrTable16"
        Me.XrTable16.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable16.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24})
        Me.XrTable16.SizeF = New System.Drawing.SizeF(1892.09!, 35.0!)
        Me.XrTable16.StylePriority.UsePadding = False
        Me.XrTable16.StylePriority.UseTextAlignment = False
        Me.XrTable16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell148, Me.XrTableCell144, Me.XrTableCell86, Me.XrTableCell69, Me.XrTableCell137, Me.XrTableCell147, Me.XrTableCell145})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.StylePriority.UseBorders = False
        Me.XrTableRow24.StylePriority.UseFont = False
        Me.XrTableRow24.StylePriority.UseTextAlignment = False
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow24.Weight = 1.0R
        '
        'XrTableCell148
        '
        Me.XrTableCell148.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acompanhante.relacao")})
        Me.XrTableCell148.Dpi = 254.0!
        Me.XrTableCell148.Name = "XrTableCell148"
        Me.XrTableCell148.StylePriority.UseTextAlignment = False
        Me.XrTableCell148.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell148.Weight = 0.09239704329461457R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acompanhante.nome")})
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Multiline = True
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.StylePriority.UseTextAlignment = False
        Me.XrTableCell144.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell144.Weight = 0.3326293558606124R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acompanhante.cpf")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.StylePriority.UseTextAlignment = False
        Me.XrTableCell86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell86.Weight = 0.1219640971488912R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acompanhante.rg")})
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.StylePriority.UseTextAlignment = False
        Me.XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell69.Weight = 0.10137275607180572R
        '
        'XrTableCell137
        '
        Me.XrTableCell137.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acompanhante.nascimento")})
        Me.XrTableCell137.Dpi = 254.0!
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.StylePriority.UseTextAlignment = False
        Me.XrTableCell137.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell137.Weight = 0.10982048574445614R
        '
        'XrTableCell147
        '
        Me.XrTableCell147.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acompanhante.sexo")})
        Me.XrTableCell147.Dpi = 254.0!
        Me.XrTableCell147.Name = "XrTableCell147"
        Me.XrTableCell147.StylePriority.UseTextAlignment = False
        Me.XrTableCell147.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell147.Weight = 0.12143611404435059R
        '
        'XrTableCell145
        '
        Me.XrTableCell145.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_acompanhante.ecivil")})
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.StylePriority.UseTextAlignment = False
        Me.XrTableCell145.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell145.Weight = 0.11937169817206474R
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
        Me.XrTable17.SizeF = New System.Drawing.SizeF(1893.0!, 75.0!)
        Me.XrTable17.StylePriority.UseBackColor = False
        Me.XrTable17.StylePriority.UseBorders = False
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell136})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow21.StylePriority.UseBorders = False
        Me.XrTableRow21.StylePriority.UseFont = False
        Me.XrTableRow21.StylePriority.UsePadding = False
        Me.XrTableRow21.StylePriority.UseTextAlignment = False
        Me.XrTableRow21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow21.Weight = 0.53333333333333333R
        '
        'XrTableCell136
        '
        Me.XrTableCell136.CanGrow = False
        Me.XrTableCell136.Dpi = 254.0!
        Me.XrTableCell136.Name = "XrTableCell136"
        Me.XrTableCell136.Text = "ACOMPANHANTES"
        Me.XrTableCell136.Weight = 1.0R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell138, Me.XrTableCell101, Me.cellCPF2, Me.XrTableCell1, Me.XrTableCell104, Me.XrTableCell95, Me.XrTableCell99})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Font = CType(New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.Drawing.DXFont)
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.StylePriority.UseFont = False
        Me.XrTableRow32.StylePriority.UseTextAlignment = False
        Me.XrTableRow32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow32.Weight = 0.46666666666666667R
        '
        'XrTableCell138
        '
        Me.XrTableCell138.CanGrow = False
        Me.XrTableCell138.Dpi = 254.0!
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.Text = "RELAÇÃO"
        Me.XrTableCell138.Weight = 0.11714364100085325R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.CanGrow = False
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell101.StylePriority.UsePadding = False
    End Sub

End Class
