Partial Class rptPropostaPessoas
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'XrTable25
        '
        Me.XrTable25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable25.Name = "XrTable25"
        Me.XrTable25.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow42})
        Me.XrTable25.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable25.StylePriority.UseBackColor = False
        Me.XrTable25.StylePriority.UseBorders = False
        '
        'XrTableRow42
        '
        Me.XrTableRow42.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell111})
        Me.XrTableRow42.Dpi = 254.0!
        Me.XrTableRow42.Name = "XrTableRow42"
        Me.XrTableRow42.Weight = 1.0R
        '
        'XrTableCell111
        '
        Me.XrTableCell111.CanGrow = False
        Me.XrTableCell111.Dpi = 254.0!
        Me.XrTableCell111.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell111.StylePriority.UseFont = False
        Me.XrTableCell111.StylePriority.UsePadding = False
        Me.XrTableCell111.StylePriority.UseTextAlignment = False
        Me.XrTableCell111.Text = "OBSERVAÇÕES DO ITEM"
        Me.XrTableCell111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell111.Weight = 1.0R
        '
        'XrTable27
        '
        Me.XrTable27.Dpi = 254.0!
        Me.XrTable27.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 21.0!)
        Me.XrTable27.Name = "XrTable27"
        Me.XrTable27.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow47, Me.XrTableRow48, Me.XrTableRow49})
        Me.XrTable27.SizeF = New System.Drawing.SizeF(1894.0!, 83.0!)
        '
        'XrTableRow47
        '
        Me.XrTableRow47.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell113, Me.XrTableCell114, Me.XrTableCell115})
        Me.XrTableRow47.Dpi = 254.0!
        Me.XrTableRow47.Name = "XrTableRow47"
        Me.XrTableRow47.Weight = 0.38554216867469876R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell113.Dpi = 254.0!
        Me.XrTableCell113.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell113.StylePriority.UseBorders = False
        Me.XrTableCell113.StylePriority.UseFont = False
        Me.XrTableCell113.StylePriority.UsePadding = False
        Me.XrTableCell113.Text = "Local"
        Me.XrTableCell113.Weight = 0.25712777191129881R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell114.Dpi = 254.0!
        Me.XrTableCell114.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell114.StylePriority.UseBorders = False
        Me.XrTableCell114.StylePriority.UseFont = False
        Me.XrTableCell114.StylePriority.UsePadding = False
        Me.XrTableCell114.Text = "Data"
        Me.XrTableCell114.Weight = 0.13991552270327348R
        '
        'XrTableCell115
        '
        Me.XrTableCell115.Borders = CType(5, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell115.StylePriority.UseBorders = False
        Me.XrTableCell115.StylePriority.UsePadding = False
        Me.XrTableCell115.Weight = 0.60295670538542767R
        '
        'XrTableRow48
        '
        Me.XrTableRow48.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell116, Me.XrTableCell117, Me.XrTableCell118, Me.XrTableCell127, Me.XrTableCell123})
        Me.XrTableRow48.Dpi = 254.0!
        Me.XrTableRow48.Name = "XrTableRow48"
        Me.XrTableRow48.Weight = 0.13253012048192772R
        '
        'XrTableCell116
        '
        Me.XrTableCell116.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell116.Dpi = 254.0!
        Me.XrTableCell116.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell116.StylePriority.UseBorders = False
        Me.XrTableCell116.StylePriority.UseFont = False
        Me.XrTableCell116.StylePriority.UsePadding = False
        Me.XrTableCell116.Weight = 0.25712777191129881R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell117.Dpi = 254.0!
        Me.XrTableCell117.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell117.StylePriority.UseBorders = False
        Me.XrTableCell117.StylePriority.UseFont = False
        Me.XrTableCell117.StylePriority.UsePadding = False
        Me.XrTableCell117.Weight = 0.13991552270327348R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell118.Dpi = 254.0!
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.StylePriority.UseBorders = False
        Me.XrTableCell118.Weight = 0.027455121436114043R
        '
        'XrTableCell127
        '
        Me.XrTableCell127.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell127.Dpi = 254.0!
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.StylePriority.UseBorders = False
        Me.XrTableCell127.Weight = 0.54751847940865889R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.Borders = CType(4, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell123.Dpi = 254.0!
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.StylePriority.UseBorders = False
        Me.XrTableCell123.Weight = 0.027983104540654701R
        '
        'XrTableRow49
        '
        Me.XrTableRow49.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell119, Me.XrTableCell120, Me.XrTableCell124, Me.XrTableCell121, Me.XrTableCell125})
        Me.XrTableRow49.Dpi = 254.0!
        Me.XrTableRow49.Name = "XrTableRow49"
        Me.XrTableRow49.Weight = 0.4819277108433735R
        '
        'XrTableCell119
        '
        Me.XrTableCell119.Borders = CType(9, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell119.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.local")})
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell119.StylePriority.UseBorders = False
        Me.XrTableCell119.StylePriority.UseFont = False
        Me.XrTableCell119.StylePriority.UsePadding = False
        Me.XrTableCell119.Weight = 0.25712777191129881R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.Borders = CType(9, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell120.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.data")})
        Me.XrTableCell120.Dpi = 254.0!
        Me.XrTableCell120.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell120.StylePriority.UseBorders = False
        Me.XrTableCell120.StylePriority.UseFont = False
        Me.XrTableCell120.StylePriority.UsePadding = False
        Me.XrTableCell120.Weight = 0.13991552270327348R
        '
        'XrTableCell124
        '
        Me.XrTableCell124.Borders = CType(9, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell124.Dpi = 254.0!
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.StylePriority.UseBorders = False
        Me.XrTableCell124.Weight = 0.027983104540654701R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.Borders = CType(10, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell121.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.cliente")})
        Me.XrTableCell121.Dpi = 254.0!
        Me.XrTableCell121.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell121.Multiline = True
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.StylePriority.UseBorders = False
        Me.XrTableCell121.StylePriority.UseFont = False
        Me.XrTableCell121.StylePriority.UseTextAlignment = False
        Me.XrTableCell121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell121.Weight = 0.54699049630411817R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell125.Dpi = 254.0!
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.StylePriority.UseBorders = False
        Me.XrTableCell125.Weight = 0.027983104540654701R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable27})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 104.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 99.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 99.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'DetailReport5
        '
        Me.DetailReport5.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail6, Me.GroupHeader11})
        Me.DetailReport5.DataMember = "premios"
        Me.DetailReport5.DataSource = Me.DsSeguro1
        Me.DetailReport5.Dpi = 254.0!
        Me.DetailReport5.Level = 4
        Me.DetailReport5.Name = "DetailReport5"
        Me.DetailReport5.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail6
        '
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable30})
        Me.Detail6.Dpi = 254.0!
        Me.Detail6.HeightF = 35.0!
        Me.Detail6.Name = "Detail6"
        '
        'XrTable30
        '
        Me.XrTable30.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable30.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable30.Dpi = 254.0!
        Me.XrTable30.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable30.Name = "XrTable30"
        Me.XrTable30.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable30.SizeF = New System.Drawing.SizeF(1893.0!, 35.0!)
        Me.XrTable30.StylePriority.UseBackColor = False
        Me.XrTable30.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.XrTableCell83, Me.cellFGA2, Me.XrTableCell122, Me.celDet1, Me.celDet2, Me.celDet3, Me.celDet4, Me.celDet5})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.StylePriority.UseBackColor = False
        Me.XrTableRow19.StylePriority.UseFont = False
        Me.XrTableRow19.StylePriority.UseTextAlignment = False
        Me.XrTableRow19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow19.Weight = 0.31818181818181818R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.CanGrow = False
        Me.XrTableCell80.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.premioliquido")})
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Text = "XrTableCell63"
        Me.XrTableCell80.Weight = 0.090813086460078019R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.CanGrow = False
        Me.XrTableCell81.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.ca")})
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Text = "XrTableCell65"
        Me.XrTableCell81.Weight = 0.090813086460078019R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.CanGrow = False
        Me.XrTableCell82.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.adicional")})
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Text = "XrTableCell67"
        Me.XrTableCell82.Weight = 0.090813086460073274R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.CanGrow = False
        Me.XrTableCell83.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.iof")})
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Text = "XrTableCell71"
        Me.XrTableCell83.Weight = 0.090813086460080901R
        '
        'cellFGA2
        '
        Me.cellFGA2.CanGrow = False
        Me.cellFGA2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.fga")})
        Me.cellFGA2.Dpi = 254.0!
        Me.cellFGA2.Name = "cellFGA2"
        Me.cellFGA2.Weight = 0.090813094516459394R
        '
        'XrTableCell122
        '
        Me.XrTableCell122.CanGrow = False
        Me.XrTableCell122.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.premiototal")})
        Me.XrTableCell122.Dpi = 254.0!
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell122.Text = "XrTableCell72"
        Me.XrTableCell122.Weight = 0.090813094516459394R
        '
        'celDet1
        '
        Me.celDet1.CanGrow = False
        Me.celDet1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.desconto")})
        Me.celDet1.Dpi = 254.0!
        Me.celDet1.Name = "celDet1"
        Me.celDet1.Weight = 0.090813094516459375R
        '
        'celDet2
        '
        Me.celDet2.CanGrow = False
        Me.celDet2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.comissaotrab")})
        Me.celDet2.Dpi = 254.0!
        Me.celDet2.Name = "celDet2"
        Me.celDet2.Weight = 0.090813094516459375R
        '
        'celDet3
        '
        Me.celDet3.CanGrow = False
        Me.celDet3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.imposto")})
        Me.celDet3.Dpi = 254.0!
        Me.celDet3.Name = "celDet3"
        Me.celDet3.Weight = 0.090813094516459398R
        '
        'celDet4
        '
        Me.celDet4.CanGrow = False
        Me.celDet4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.parcelas")})
        Me.celDet4.Dpi = 254.0!
        Me.celDet4.Name = "celDet4"
        Me.celDet4.Weight = 0.090813094516459375R
        '
        'celDet5
        '
        Me.celDet5.CanGrow = False
        Me.celDet5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.comissaototal")})
        Me.celDet5.Dpi = 254.0!
        Me.celDet5.Name = "celDet5"
        Me.celDet5.Weight = 0.0913410453645188R
        '
        'GroupHeader11
        '
        Me.GroupHeader11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable29})
        Me.GroupHeader11.Dpi = 254.0!
        Me.GroupHeader11.HeightF = 120.0!
        Me.GroupHeader11.Name = "GroupHeader11"
        '
        'XrTable29
        '
        Me.XrTable29.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable29.Dpi = 254.0!
        Me.XrTable29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.0!)
        Me.XrTable29.Name = "XrTable29"
        Me.XrTable29.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow53, Me.XrTableRow54})
        Me.XrTable29.SizeF = New System.Drawing.SizeF(1893.0!, 75.0!)
        Me.XrTable29.StylePriority.UseBackColor = False
        Me.XrTable29.StylePriority.UseBorders = False
        '
        'XrTableRow53
        '
        Me.XrTableRow53.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell62})
        Me.XrTableRow53.Dpi = 254.0!
        Me.XrTableRow53.Name = "XrTableRow53"
        Me.XrTableRow53.Weight = 0.40909090909090912R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.CanGrow = False
        Me.XrTableCell62.Dpi = 254.0!
        Me.XrTableCell62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.StylePriority.UseFont = False
        Me.XrTableCell62.StylePriority.UseTextAlignment = False
        Me.XrTableCell62.Text = "PRÊMIOS DO SEGURO"
        Me.XrTableCell62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell62.Weight = 10.797060532637724R
        '
        'XrTableRow54
        '
        Me.XrTableRow54.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell70, Me.XrTableCell71, Me.XrTableCell76, Me.cellIOF, Me.cellFGA1, Me.XrTableCell78, Me.celCab1, Me.celCab2, Me.celCab3, Me.celCab4, Me.celCab5})
        Me.XrTableRow54.Dpi = 254.0!
        Me.XrTableRow54.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow54.Name = "XrTableRow54"
        Me.XrTableRow54.StylePriority.UseFont = False
        Me.XrTableRow54.StylePriority.UseTextAlignment = False
        Me.XrTableRow54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow54.Weight = 0.27272727272727271R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.CanGrow = False
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.StylePriority.UseFont = False
        Me.XrTableCell70.Text = "Prêmio"
        Me.XrTableCell70.Weight = 0.22704562042615603R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.CanGrow = False
        Me.XrTableCell71.Dpi = 254.0!
        Me.XrTableCell71.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.StylePriority.UseFont = False
        Me.XrTableCell71.Text = "C.Apóilce"
        Me.XrTableCell71.Weight = 0.22704562076562074R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.CanGrow = False
        Me.XrTableCell76.Dpi = 254.0!
        Me.XrTableCell76.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.StylePriority.UseFont = False
        Me.XrTableCell76.Text = "Ad.Fracion."
        Me.XrTableCell76.Weight = 0.22704562307525916R
        '
        'cellIOF
        '
        Me.cellIOF.CanGrow = False
        Me.cellIOF.Dpi = 254.0!
        Me.cellIOF.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellIOF.Name = "cellIOF"
        Me.cellIOF.StylePriority.UseFont = False
        Me.cellIOF.Text = "IOF"
        Me.cellIOF.Weight = 0.22704561743758828R
        '
        'cellFGA1
        '
        Me.cellFGA1.CanGrow = False
        Me.cellFGA1.Dpi = 254.0!
        Me.cellFGA1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellFGA1.Name = "cellFGA1"
        Me.cellFGA1.StylePriority.UseFont = False
        Me.cellFGA1.Text = "FGA/Fundo"
        Me.cellFGA1.Weight = 0.22704562563303382R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.CanGrow = False
        Me.XrTableCell78.Dpi = 254.0!
        Me.XrTableCell78.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.StylePriority.UseFont = False
        Me.XrTableCell78.Text = "Prêmio Total"
        Me.XrTableCell78.Weight = 0.22704560549093349R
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
        Me.celCab2.Weight = 0.22704560674473637R
        '
        'celCab3
        '
        Me.celCab3.CanGrow = False
        Me.celCab3.Dpi = 254.0!
        Me.celCab3.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab3.Name = "celCab3"
        Me.celCab3.StylePriority.UseFont = False
        Me.celCab3.Text = "Imposto Retido"
        Me.celCab3.Weight = 0.22704560734533713R
        '
        'celCab4
        '
        Me.celCab4.CanGrow = False
        Me.celCab4.Dpi = 254.0!
        Me.celCab4.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab4.Name = "celCab4"
        Me.celCab4.StylePriority.UseFont = False
        Me.celCab4.Text = "Parcelas Comissão"
        Me.celCab4.Weight = 0.227045605749745R
        '
        'celCab5
        '
        Me.celCab5.CanGrow = False
        Me.celCab5.Dpi = 254.0!
        Me.celCab5.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab5.Name = "celCab5"
        Me.celCab5.StylePriority.UseFont = False
        Me.celCab5.Text = "Comissão Líquida"
        Me.celCab5.Weight = 0.22836574345133026R
        '
        'DsSeguro2
        '
        Me.DsSeguro2.DataSetName = "dsSeguro"
        Me.DsSeguro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptPropostaPessoas
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.DetailReport, Me.DetailReport1, Me.DetailReport2, Me.DetailReport3, Me.DetailReport4, Me.DetailReport6, Me.DetailReport7, Me.DetailReport8, Me.ReportFooter, Me.TopMarginBand1, Me.BottomMarginBand1, Me.DetailReport5})
        Me.DataMember = "capa"
        Me.DataSource = Me.DsSeguro1
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 10.58333!
        Me.Version = "16.1"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
