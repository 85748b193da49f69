Partial Class rptPropostaFianca
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.XrTable10.StylePriority.UseBorders = False
        Me.XrTableRow22.BackColor = System.Drawing.Color.White
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell84, Me.XrTableCell89})
        Me.XrTableRow22.Dpi = 254.0!
        Me.XrTableRow22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.XrTableCell84.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.XrTable9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableCell73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.XrTableCell85.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.XrTableRow36.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.XrTableCell87.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell87.Multiline = True
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.StylePriority.UseFont = False
        Me.XrTableCell87.Text = "XrTableCell87"
        Me.XrTableCell87.Weight = 1.0R
        '
        'DetailReport8
        '
        Me.DetailReport8.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail9, Me.DetailReport9, Me.DetailReport10, Me.DetailReport11, Me.DetailReport12, Me.DetailReport13, Me.DetailReport14, Me.DetailReport15})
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
        Me.Detail9.HeightF = 205.0!
        Me.Detail9.Name = "Detail9"
        '
        'XrTable21
        '
        Me.XrTable21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable21.Dpi = 254.0!
        Me.XrTable21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.0!)
        Me.XrTable21.Name = "XrTable21"
        Me.XrTable21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow45, Me.XrTableRow38, Me.XrTableRow40, Me.XrTableRow1})
        Me.XrTable21.SizeF = New System.Drawing.SizeF(1894.0!, 160.0!)
        Me.XrTable21.StylePriority.UseBorders = False
        Me.XrTable21.StylePriority.UseFont = False
        Me.XrTable21.StylePriority.UsePadding = False
        Me.XrTable21.StylePriority.UseTextAlignment = False
        Me.XrTable21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow45
        '
        Me.XrTableRow45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell187})
        Me.XrTableRow45.Dpi = 254.0!
        Me.XrTableRow45.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.StylePriority.UseBackColor = False
        Me.XrTableRow45.StylePriority.UseFont = False
        Me.XrTableRow45.Weight = 0.21875R
        '
        'XrTableCell187
        '
        Me.XrTableCell187.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.nitem")})
        Me.XrTableCell187.Dpi = 254.0!
        Me.XrTableCell187.Name = "XrTableCell187"
        Me.XrTableCell187.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell187.StylePriority.UsePadding = False
        Me.XrTableCell187.StylePriority.UseTextAlignment = False
        Me.XrTableCell187.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell187.Weight = 1.0R
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell98})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Weight = 0.28125R
        '
        'XrTableCell98
        '
        Me.XrTableCell98.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.descr")})
        Me.XrTableCell98.Dpi = 254.0!
        Me.XrTableCell98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell98.Multiline = True
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell98.StylePriority.UseFont = False
        Me.XrTableCell98.StylePriority.UsePadding = False
        Me.XrTableCell98.StylePriority.UseTextAlignment = False
        Me.XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell98.Weight = 1.0R
        '
        'XrTableRow40
        '
        Me.XrTableRow40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell150, Me.XrTableCell151, Me.XrTableCell152})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.StylePriority.UseBackColor = False
        Me.XrTableRow40.StylePriority.UseFont = False
        Me.XrTableRow40.Weight = 0.21875R
        '
        'XrTableCell150
        '
        Me.XrTableCell150.Dpi = 254.0!
        Me.XrTableCell150.Name = "XrTableCell150"
        Me.XrTableCell150.Text = "TIPO DE IMÓVEL"
        Me.XrTableCell150.Weight = 0.3331573389651531R
        '
        'XrTableCell151
        '
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Text = "INÍCIO CONTRATO"
        Me.XrTableCell151.Weight = 0.33315733896515315R
        '
        'XrTableCell152
        '
        Me.XrTableCell152.Dpi = 254.0!
        Me.XrTableCell152.Name = "XrTableCell152"
        Me.XrTableCell152.Text = "FINALCONTRATO"
        Me.XrTableCell152.Weight = 0.3336853220696938R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 0.28125R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.string1")})
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Weight = 0.3331573389651531R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dtinicio")})
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Weight = 0.33315733896515315R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.dtfinal")})
        Me.XrTableCell61.Dpi = 254.0!
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.3336853220696938R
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
        Me.XrTableRow34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.DetailReport11.DataMember = "itens.itens_locador"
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
        Me.XrTable16.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable16.StylePriority.UsePadding = False
        Me.XrTable16.StylePriority.UseTextAlignment = False
        Me.XrTable16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell144, Me.XrTableCell145})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.StylePriority.UseBorders = False
        Me.XrTableRow24.StylePriority.UseFont = False
        Me.XrTableRow24.StylePriority.UseTextAlignment = False
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow24.Weight = 1.0R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_locador.nome")})
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Multiline = True
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.StylePriority.UseTextAlignment = False
        Me.XrTableCell144.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell144.Weight = 0.8046462513199577R
        '
        'XrTableCell145
        '
        Me.XrTableCell145.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_locador.cpfcnpj")})
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.StylePriority.UseTextAlignment = False
        Me.XrTableCell145.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell145.Weight = 0.1953537486800423R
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
        Me.XrTableCell136.Text = "LOCADOR"
        Me.XrTableCell136.Weight = 1.0R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell101, Me.cellCPF1})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.StylePriority.UseFont = False
        Me.XrTableRow32.StylePriority.UseTextAlignment = False
        Me.XrTableRow32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow32.Weight = 0.4666666666666667R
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
        Me.XrTableCell101.Weight = 0.8046462513199577R
        '
        'cellCPF1
        '
        Me.cellCPF1.CanGrow = False
        Me.cellCPF1.Dpi = 254.0!
        Me.cellCPF1.Name = "cellCPF1"
        Me.cellCPF1.Text = "CPF/CNPJ"
        Me.cellCPF1.Weight = 0.19535374868004224R
        '
        'DetailReport12
        '
        Me.DetailReport12.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail13, Me.GroupHeader6})
        Me.DetailReport12.DataMember = "itens.itens_locatario"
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
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_locatario.nome")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.StylePriority.UseTextAlignment = False
        Me.XrTableCell86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell86.Weight = 0.8046462513199577R
        '
        'XrTableCell143
        '
        Me.XrTableCell143.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_locatario.cpfcnpj")})
        Me.XrTableCell143.Dpi = 254.0!
        Me.XrTableCell143.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell143.Multiline = True
        Me.XrTableCell143.Name = "XrTableCell143"
        Me.XrTableCell143.StylePriority.UseFont = False
        Me.XrTableCell143.StylePriority.UseTextAlignment = False
        Me.XrTableCell143.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell143.Weight = 0.1953537486800423R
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
        Me.XrTableCell94.Text = "LOCATÁRIO"
        Me.XrTableCell94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell94.Weight = 1.0R
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell97, Me.cellCPF2})
    End Sub

End Class
