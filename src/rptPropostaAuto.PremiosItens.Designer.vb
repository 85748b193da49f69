Partial Class rptPropostaAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'celDet1
        '
        Me.celDet1.Dpi = 254.0!
        Me.celDet1.Name = "celDet1"
        Me.celDet1.Weight = 0.090813094516459368R
        '
        'celDet2
        '
        Me.celDet2.CanGrow = False
        Me.celDet2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.comissaotrab")})
        Me.celDet2.Dpi = 254.0!
        Me.celDet2.Name = "celDet2"
        Me.celDet2.Weight = 0.090813094516459368R
        '
        'celDet3
        '
        Me.celDet3.CanGrow = False
        Me.celDet3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.imposto")})
        Me.celDet3.Dpi = 254.0!
        Me.celDet3.Name = "celDet3"
        Me.celDet3.Weight = 0.0908130945164594R
        '
        'celDet4
        '
        Me.celDet4.CanGrow = False
        Me.celDet4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.parcelas")})
        Me.celDet4.Dpi = 254.0!
        Me.celDet4.Name = "celDet4"
        Me.celDet4.Weight = 0.090813094516459368R
        '
        'celDet5
        '
        Me.celDet5.CanGrow = False
        Me.celDet5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.comissaototal")})
        Me.celDet5.Dpi = 254.0!
        Me.celDet5.Name = "celDet5"
        Me.celDet5.Weight = 0.091341045364518796R
        '
        'GroupHeader10
        '
        Me.GroupHeader10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable29})
        Me.GroupHeader10.Dpi = 254.0!
        Me.GroupHeader10.HeightF = 120.0!
        Me.GroupHeader10.Name = "GroupHeader10"
        '
        'XrTable29
        '
        Me.XrTable29.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable29.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable29.Dpi = 254.0!
        Me.XrTable29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 44.99997!)
        Me.XrTable29.Name = "XrTable29"
        Me.XrTable29.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow53, Me.XrTableRow54})
        Me.XrTable29.SizeF = New System.Drawing.SizeF(1893.0!, 75.0!)
        Me.XrTable29.StylePriority.UseBackColor = False
        Me.XrTable29.StylePriority.UseBorders = False
        '
        'XrTableRow53
        '
        Me.XrTableRow53.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27})
        Me.XrTableRow53.Dpi = 254.0!
        Me.XrTableRow53.Name = "XrTableRow53"
        Me.XrTableRow53.Weight = 0.40909090909090912R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.CanGrow = False
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "PRÊMIOS DO SEGURO"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell27.Weight = 10.797060532637724R
        '
        'XrTableRow54
        '
        Me.XrTableRow54.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell1, Me.XrTableCell51, Me.cellIOF, Me.cellFGA1, Me.XrTableCell59, Me.celCab1, Me.celCab2, Me.celCab3, Me.celCab4, Me.celCab5})
        Me.XrTableRow54.Dpi = 254.0!
        Me.XrTableRow54.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow54.Name = "XrTableRow54"
        Me.XrTableRow54.StylePriority.UseFont = False
        Me.XrTableRow54.StylePriority.UseTextAlignment = False
        Me.XrTableRow54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow54.Weight = 0.27272727272727271R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.CanGrow = False
        Me.XrTableCell29.Dpi = 254.0!
        Me.XrTableCell29.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseFont = False
        Me.XrTableCell29.Text = "Prêmio"
        Me.XrTableCell29.Weight = 0.22704562042615603R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Text = "C.Apóilce"
        Me.XrTableCell1.Weight = 0.22704562076562068R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.CanGrow = False
        Me.XrTableCell51.Dpi = 254.0!
        Me.XrTableCell51.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.Text = "Ad.Fracion."
        Me.XrTableCell51.Weight = 0.22704562307525913R
        '
        'cellIOF
        '
        Me.cellIOF.CanGrow = False
        Me.cellIOF.Dpi = 254.0!
        Me.cellIOF.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellIOF.Name = "cellIOF"
        Me.cellIOF.StylePriority.UseFont = False
        Me.cellIOF.Text = "IOF"
        Me.cellIOF.Weight = 0.22704561743758822R
        '
        'cellFGA1
        '
        Me.cellFGA1.CanGrow = False
        Me.cellFGA1.Dpi = 254.0!
        Me.cellFGA1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellFGA1.Name = "cellFGA1"
        Me.cellFGA1.StylePriority.UseFont = False
        Me.cellFGA1.Text = "FGA/Fundo"
        Me.cellFGA1.Weight = 0.22704560549093347R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.CanGrow = False
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.StylePriority.UseFont = False
        Me.XrTableCell59.Text = "Prêmio Total"
        Me.XrTableCell59.Weight = 0.2270456054909335R
        '
        'celCab1
        '
        Me.celCab1.CanGrow = False
        Me.celCab1.Dpi = 254.0!
        Me.celCab1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab1.Name = "celCab1"
        Me.celCab1.StylePriority.UseFont = False
        Me.celCab1.Text = "Desc. Corretor"
        Me.celCab1.Weight = 0.22704560691277173R
        '
        'celCab2
        '
        Me.celCab2.CanGrow = False
        Me.celCab2.Dpi = 254.0!
        Me.celCab2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab2.Name = "celCab2"
        Me.celCab2.StylePriority.UseFont = False
        Me.celCab2.Text = "Comissão Trabalhada"
        Me.celCab2.Weight = 0.2270456067447364R
        '
        'celCab3
        '
        Me.celCab3.CanGrow = False
        Me.celCab3.Dpi = 254.0!
        Me.celCab3.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab3.Name = "celCab3"
        Me.celCab3.StylePriority.UseFont = False
        Me.celCab3.Text = "Imposto Retido"
        Me.celCab3.Weight = 0.2270456073453371R
        '
        'celCab4
        '
        Me.celCab4.CanGrow = False
        Me.celCab4.Dpi = 254.0!
        Me.celCab4.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab4.Name = "celCab4"
        Me.celCab4.StylePriority.UseFont = False
        Me.celCab4.Text = "Parcelas Comissão"
        Me.celCab4.Weight = 0.22704560574974503R
        '
        'celCab5
        '
        Me.celCab5.CanGrow = False
        Me.celCab5.Dpi = 254.0!
        Me.celCab5.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab5.Name = "celCab5"
        Me.celCab5.StylePriority.UseFont = False
        Me.celCab5.Text = "Comissão Líquida"
        Me.celCab5.Weight = 0.22836576359343067R
        '
        'DetailReport5
        '
        Me.DetailReport5.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail6, Me.GroupHeader11})
        Me.DetailReport5.DataMember = "comissoespessoas"
        Me.DetailReport5.DataSource = Me.DsSeguro1
        Me.DetailReport5.Dpi = 254.0!
        Me.DetailReport5.Level = 5
        Me.DetailReport5.Name = "DetailReport5"
        Me.DetailReport5.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail6
        '
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.Detail6.Dpi = 254.0!
        Me.Detail6.HeightF = 35.0!
        Me.Detail6.Name = "Detail6"
        '
        'XrTable8
        '
        Me.XrTable8.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Dpi = 254.0!
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable8.StylePriority.UseBackColor = False
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow20
        '
        Me.XrTableRow20.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell79, Me.XrTableCell80, Me.XrTableCell83})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.StylePriority.UseBackColor = False
        Me.XrTableRow20.StylePriority.UseFont = False
        Me.XrTableRow20.StylePriority.UseTextAlignment = False
        Me.XrTableRow20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow20.Weight = 0.53846153846153844R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.CanGrow = False
        Me.XrTableCell79.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoespessoas.parcela")})
        Me.XrTableCell79.Dpi = 254.0!
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Weight = 0.21277719112988383R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.CanGrow = False
        Me.XrTableCell80.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoespessoas.vencimento")})
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Weight = 0.3859556494192185R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.CanGrow = False
        Me.XrTableCell83.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoespessoas.valor")})
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Weight = 0.40126715945089758R
        '
        'GroupHeader11
        '
        Me.GroupHeader11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable32})
        Me.GroupHeader11.Dpi = 254.0!
        Me.GroupHeader11.HeightF = 120.0!
        Me.GroupHeader11.Name = "GroupHeader11"
        '
        'XrTable32
        '
        Me.XrTable32.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable32.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable32.Dpi = 254.0!
        Me.XrTable32.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.0!)
        Me.XrTable32.Name = "XrTable32"
        Me.XrTable32.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow50, Me.XrTableRow19})
        Me.XrTable32.SizeF = New System.Drawing.SizeF(1894.0!, 75.0!)
        Me.XrTable32.StylePriority.UseBackColor = False
        Me.XrTable32.StylePriority.UseBorders = False
        '
        'XrTableRow50
        '
        Me.XrTableRow50.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell69})
        Me.XrTableRow50.Dpi = 254.0!
        Me.XrTableRow50.Name = "XrTableRow50"
        Me.XrTableRow50.Weight = 0.59999999999999998R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.CanGrow = False
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.StylePriority.UseFont = False
        Me.XrTableCell69.StylePriority.UseTextAlignment = False
        Me.XrTableCell69.Text = "COMISSÃO"
        Me.XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell69.Weight = 1.0R
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell70, Me.XrTableCell74, Me.XrTableCell75})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.StylePriority.UseFont = False
        Me.XrTableRow19.StylePriority.UseTextAlignment = False
        Me.XrTableRow19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow19.Weight = 0.40000000000000002R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.CanGrow = False
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Text = "Nº PARCELA"
        Me.XrTableCell70.Weight = 0.21277719112988383R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.CanGrow = False
        Me.XrTableCell74.Dpi = 254.0!
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Text = "VENCIMENTO"
        Me.XrTableCell74.Weight = 0.38595564941921856R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.CanGrow = False
        Me.XrTableCell75.Dpi = 254.0!
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Text = "VALOR"
        Me.XrTableCell75.Weight = 0.4012671594508975R
        '
        'DetailReport6
        '
        Me.DetailReport6.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail7, Me.GroupHeader2})
        Me.DetailReport6.DataMember = "extraproposta"
        Me.DetailReport6.DataSource = Me.DsSeguro1
        Me.DetailReport6.Dpi = 254.0!
        Me.DetailReport6.Level = 6
        Me.DetailReport6.Name = "DetailReport6"
        Me.DetailReport6.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail7
        '
        Me.Detail7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10})
        Me.Detail7.Dpi = 254.0!
        Me.Detail7.HeightF = 35.0!
        Me.Detail7.Name = "Detail7"
        '
        'XrTable10
        '
        Me.XrTable10.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable10.Dpi = 254.0!
        Me.XrTable10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22})
        Me.XrTable10.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable10.StylePriority.UseBackColor = False
        Me.XrTable10.StylePriority.UseBorders = False
        '
        'XrTableRow22
        '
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
        Me.XrTableRow26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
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
        Me.Detail9.HeightF = 285.0!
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
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow45, Me.XrTableRow38, Me.XrTableRow40, Me.XrTableRow41, Me.XrTableRow43, Me.XrTableRow44})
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
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell187, Me.XrTableCell190, Me.XrTableCell191})
        Me.XrTableRow45.Dpi = 254.0!
        Me.XrTableRow45.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.StylePriority.UseBackColor = False
        Me.XrTableRow45.StylePriority.UseFont = False
        Me.XrTableRow45.Weight = 0.14583333333333334R
        '
        'XrTableCell187
        '
        Me.XrTableCell187.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.nitem")})
        Me.XrTableCell187.Dpi = 254.0!
        Me.XrTableCell187.Name = "XrTableCell187"
        Me.XrTableCell187.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell187.StylePriority.UsePadding = False
        Me.XrTableCell187.StylePriority.UseTextAlignment = False
        Me.XrTableCell187.Text = "XrTableCell187"
        Me.XrTableCell187.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell187.Weight = 0.7434002111932418R
        '
        'XrTableCell190
        '
        Me.XrTableCell190.Dpi = 254.0!
        Me.XrTableCell190.Name = "XrTableCell190"
        Me.XrTableCell190.Text = "PLACA"
        Me.XrTableCell190.Weight = 0.0839493136219641R
        '
        'XrTableCell191
        '
        Me.XrTableCell191.Dpi = 254.0!
        Me.XrTableCell191.Name = "XrTableCell191"
        Me.XrTableCell191.Text = "CHASSI"
        Me.XrTableCell191.Weight = 0.1726504751847941R
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell98, Me.XrTableCell142, Me.XrTableCell149})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Weight = 0.1875R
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
        Me.XrTableCell98.Text = "XrTableCell98"
        Me.XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell98.Weight = 0.7434002111932418R
        '
        'XrTableCell142
        '
        Me.XrTableCell142.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.placa")})
        Me.XrTableCell142.Dpi = 254.0!
        Me.XrTableCell142.Name = "XrTableCell142"
        Me.XrTableCell142.Text = "XrTableCell142"
        Me.XrTableCell142.Weight = 0.0839493136219641R
        '
        'XrTableCell149
        '
        Me.XrTableCell149.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.chassi")})
        Me.XrTableCell149.Dpi = 254.0!
        Me.XrTableCell149.Name = "XrTableCell149"
        Me.XrTableCell149.Text = "XrTableCell149"
        Me.XrTableCell149.Weight = 0.1726504751847941R
        '
        'XrTableRow40
        '
        Me.XrTableRow40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellRenavam, Me.XrTableCell151, Me.cellCI, Me.XrTableCell153, Me.XrTableCell154, Me.XrTableCell155, Me.XrTableCell156})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.StylePriority.UseBackColor = False
        Me.XrTableRow40.StylePriority.UseFont = False
        Me.XrTableRow40.Weight = 0.14583333333333334R
        '
        'cellRenavam
        '
        Me.cellRenavam.Dpi = 254.0!
        Me.cellRenavam.Name = "cellRenavam"
        Me.cellRenavam.Text = "RENAVAM"
        Me.cellRenavam.Weight = 0.15153115100316789R
        '
        'XrTableCell151
        '
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Text = "CL.BÔNUS"
        Me.XrTableCell151.Weight = 0.08447729672650475R
        '
        'cellCI
        '
        Me.cellCI.Dpi = 254.0!
        Me.cellCI.Name = "cellCI"
        Me.cellCI.Text = "C.I."
        Me.cellCI.Weight = 0.17845828933474128R
        '
        'XrTableCell153
        '
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.Text = "COMBUSTÍVEL"
        Me.XrTableCell153.Weight = 0.19060190073917635R
        '
        'XrTableCell154
        '
        Me.XrTableCell154.Dpi = 254.0!
        Me.XrTableCell154.Name = "XrTableCell154"
        Me.XrTableCell154.Text = "COR"
        Me.XrTableCell154.Weight = 0.13833157338965152R
        '
        'XrTableCell155
        '
        Me.XrTableCell155.Dpi = 254.0!
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.Text = "PASS."
        Me.XrTableCell155.Weight = 0.0839493136219641R
        '
        'XrTableCell156
        '
        Me.XrTableCell156.Dpi = 254.0!
        Me.XrTableCell156.Name = "XrTableCell156"
        Me.XrTableCell156.Text = "UTILIZAÇÃO"
        Me.XrTableCell156.Weight = 0.1726504751847941R
        '
        'XrTableRow41
        '
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell157, Me.XrTableCell158, Me.XrTableCell159, Me.XrTableCell160, Me.XrTableCell161, Me.XrTableCell162, Me.XrTableCell163})
        Me.XrTableRow41.Dpi = 254.0!
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Weight = 0.1875R
        '
        'XrTableCell157
        '
        Me.XrTableCell157.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.renavam")})
        Me.XrTableCell157.Dpi = 254.0!
        Me.XrTableCell157.Name = "XrTableCell157"
        Me.XrTableCell157.Text = "XrTableCell157"
        Me.XrTableCell157.Weight = 0.15153115100316789R
        '
        'XrTableCell158
        '
        Me.XrTableCell158.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.bonus")})
        Me.XrTableCell158.Dpi = 254.0!
        Me.XrTableCell158.Name = "XrTableCell158"
        Me.XrTableCell158.Text = "XrTableCell158"
        Me.XrTableCell158.Weight = 0.08447729672650475R
        '
        'XrTableCell159
        '
        Me.XrTableCell159.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.ci")})
        Me.XrTableCell159.Dpi = 254.0!
        Me.XrTableCell159.Name = "XrTableCell159"
        Me.XrTableCell159.Text = "XrTableCell159"
        Me.XrTableCell159.Weight = 0.17845828933474128R
        '
        'XrTableCell160
        '
        Me.XrTableCell160.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.combustivel")})
        Me.XrTableCell160.Dpi = 254.0!
        Me.XrTableCell160.Name = "XrTableCell160"
        Me.XrTableCell160.Text = "XrTableCell160"
        Me.XrTableCell160.Weight = 0.19060190073917635R
        '
        'XrTableCell161
        '
        Me.XrTableCell161.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.cor")})
        Me.XrTableCell161.Dpi = 254.0!
        Me.XrTableCell161.Name = "XrTableCell161"
        Me.XrTableCell161.Text = "XrTableCell161"
        Me.XrTableCell161.Weight = 0.13833157338965152R
        '
        'XrTableCell162
        '
        Me.XrTableCell162.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.passageiros")})
        Me.XrTableCell162.Dpi = 254.0!
        Me.XrTableCell162.Name = "XrTableCell162"
        Me.XrTableCell162.Text = "XrTableCell162"
        Me.XrTableCell162.Weight = 0.0839493136219641R
        '
        'XrTableCell163
        '
        Me.XrTableCell163.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.uso")})
        Me.XrTableCell163.Dpi = 254.0!
        Me.XrTableCell163.Name = "XrTableCell163"
        Me.XrTableCell163.Text = "XrTableCell163"
        Me.XrTableCell163.Weight = 0.1726504751847941R
        '
        'XrTableRow43
        '
        Me.XrTableRow43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow43.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell171, Me.XrTableCell172, Me.XrTableCell173, Me.XrTableCell174, Me.XrTableCell175, Me.XrTableCell176, Me.XrTableCell168})
        Me.XrTableRow43.Dpi = 254.0!
        Me.XrTableRow43.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow43.Name = "XrTableRow43"
        Me.XrTableRow43.StylePriority.UseBackColor = False
        Me.XrTableRow43.StylePriority.UseFont = False
        Me.XrTableRow43.Weight = 0.14583333333333334R
        '
        'XrTableCell171
        '
        Me.XrTableCell171.Dpi = 254.0!
        Me.XrTableCell171.Name = "XrTableCell171"
        Me.XrTableCell171.Text = "TIPO FRANQUIA"
        Me.XrTableCell171.Weight = 0.15153115100316789R
        '
        'XrTableCell172
        '
        Me.XrTableCell172.Dpi = 254.0!
        Me.XrTableCell172.Name = "XrTableCell172"
        Me.XrTableCell172.Text = "FRANQUIA"
        Me.XrTableCell172.Weight = 0.08447729672650475R
        '
        'XrTableCell173
        '
        Me.XrTableCell173.Dpi = 254.0!
        Me.XrTableCell173.Name = "XrTableCell173"
        Me.XrTableCell173.Text = "KIT GÁS"
        Me.XrTableCell173.Weight = 0.17845828933474128R
        '
        'XrTableCell174
        '
        Me.XrTableCell174.Dpi = 254.0!
        Me.XrTableCell174.Name = "XrTableCell174"
        Me.XrTableCell174.Text = "RASTREADOR"
        Me.XrTableCell174.Weight = 0.19060190073917635R
        '
        'XrTableCell175
        '
        Me.XrTableCell175.Dpi = 254.0!
        Me.XrTableCell175.Name = "XrTableCell175"
        Me.XrTableCell175.Text = "CAT. LICENCIAM."
        Me.XrTableCell175.Weight = 0.13833157338965152R
        '
        'XrTableCell176
        '
        Me.XrTableCell176.Dpi = 254.0!
        Me.XrTableCell176.Name = "XrTableCell176"
        Me.XrTableCell176.Text = "BLINDADO"
        Me.XrTableCell176.Weight = 0.08394931362196409R
        '
        'XrTableCell168
        '
        Me.XrTableCell168.Dpi = 254.0!
        Me.XrTableCell168.Name = "XrTableCell168"
        Me.XrTableCell168.Text = "CÓDIGO/VALOR FIPE"
        Me.XrTableCell168.Weight = 0.1726504751847941R
        '
        'XrTableRow44
        '
        Me.XrTableRow44.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell178, Me.XrTableCell179, Me.XrTableCell180, Me.XrTableCell181, Me.XrTableCell182, Me.XrTableCell183, Me.XrTableCell169})
        Me.XrTableRow44.Dpi = 254.0!
        Me.XrTableRow44.Name = "XrTableRow44"
        Me.XrTableRow44.Weight = 0.1875R
        '
        'XrTableCell178
        '
        Me.XrTableCell178.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.tipofranquia")})
        Me.XrTableCell178.Dpi = 254.0!
        Me.XrTableCell178.Name = "XrTableCell178"
        Me.XrTableCell178.Text = "XrTableCell178"
        Me.XrTableCell178.Weight = 0.15153115100316789R
        '
        'XrTableCell179
        '
        Me.XrTableCell179.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.vlfranquia")})
        Me.XrTableCell179.Dpi = 254.0!
        Me.XrTableCell179.Name = "XrTableCell179"
        Me.XrTableCell179.Text = "XrTableCell179"
        Me.XrTableCell179.Weight = 0.08447729672650475R
        '
        'XrTableCell180
        '
        Me.XrTableCell180.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.kitgas")})
        Me.XrTableCell180.Dpi = 254.0!
        Me.XrTableCell180.Name = "XrTableCell180"
        Me.XrTableCell180.Text = "XrTableCell180"
        Me.XrTableCell180.Weight = 0.17845828933474128R
        '
        'XrTableCell181
        '
        Me.XrTableCell181.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.rastreador")})
        Me.XrTableCell181.Dpi = 254.0!
        Me.XrTableCell181.Name = "XrTableCell181"
    End Sub

End Class
