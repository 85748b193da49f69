Partial Class rptPropostaPrevidencia
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.XrTableCell111.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell111.StylePriority.UseFont = False
        Me.XrTableCell111.StylePriority.UsePadding = False
        Me.XrTableCell111.StylePriority.UseTextAlignment = False
        Me.XrTableCell111.Text = "OBSERVAÇÕES DO ITEM"
        Me.XrTableCell111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell111.Weight = 1.0R
        Me.XrTable27.Dpi = 254.0!
        Me.XrTable27.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 21.0!)
        Me.XrTable27.Name = "XrTable27"
        Me.XrTable27.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow47, Me.XrTableRow48, Me.XrTableRow49})
        Me.XrTable27.SizeF = New System.Drawing.SizeF(1894.0!, 83.0!)
        Me.XrTableRow47.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell113, Me.XrTableCell114, Me.XrTableCell115})
        Me.XrTableRow47.Dpi = 254.0!
        Me.XrTableRow47.Name = "XrTableRow47"
        Me.XrTableRow47.Weight = 0.38554216867469882R
        Me.XrTableCell113.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell113.Dpi = 254.0!
        Me.XrTableCell113.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell113.StylePriority.UseBorders = False
        Me.XrTableCell113.StylePriority.UseFont = False
        Me.XrTableCell113.StylePriority.UsePadding = False
        Me.XrTableCell113.Text = "Local"
        Me.XrTableCell113.Weight = 0.25712777191129879R
        Me.XrTableCell114.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell114.Dpi = 254.0!
        Me.XrTableCell114.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell114.StylePriority.UseBorders = False
        Me.XrTableCell114.StylePriority.UseFont = False
        Me.XrTableCell114.StylePriority.UsePadding = False
        Me.XrTableCell114.Text = "Data"
        Me.XrTableCell114.Weight = 0.13991552270327348R
        Me.XrTableCell115.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell115.StylePriority.UseBorders = False
        Me.XrTableCell115.StylePriority.UsePadding = False
        Me.XrTableCell115.Weight = 0.60295670538542772R
        Me.XrTableRow48.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell116, Me.XrTableCell117, Me.XrTableCell118, Me.XrTableCell127, Me.XrTableCell123})
        Me.XrTableRow48.Dpi = 254.0!
        Me.XrTableRow48.Name = "XrTableRow48"
        Me.XrTableRow48.Weight = 0.13253012048192772R
        Me.XrTableCell116.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell116.Dpi = 254.0!
        Me.XrTableCell116.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell116.StylePriority.UseBorders = False
        Me.XrTableCell116.StylePriority.UseFont = False
        Me.XrTableCell116.StylePriority.UsePadding = False
        Me.XrTableCell116.Weight = 0.25712777191129879R
        Me.XrTableCell117.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell117.Dpi = 254.0!
        Me.XrTableCell117.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell117.StylePriority.UseBorders = False
        Me.XrTableCell117.StylePriority.UseFont = False
        Me.XrTableCell117.StylePriority.UsePadding = False
        Me.XrTableCell117.Weight = 0.13991552270327348R
        Me.XrTableCell118.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell118.Dpi = 254.0!
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.StylePriority.UseBorders = False
        Me.XrTableCell118.Weight = 0.027455121436114043R
        Me.XrTableCell127.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell127.Dpi = 254.0!
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.StylePriority.UseBorders = False
        Me.XrTableCell127.Weight = 0.54751847940865888R
        Me.XrTableCell123.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell123.Dpi = 254.0!
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.StylePriority.UseBorders = False
        Me.XrTableCell123.Weight = 0.027983104540654702R
        Me.XrTableRow49.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell119, Me.XrTableCell120, Me.XrTableCell124, Me.XrTableCell121, Me.XrTableCell125})
        Me.XrTableRow49.Dpi = 254.0!
        Me.XrTableRow49.Name = "XrTableRow49"
        Me.XrTableRow49.Weight = 0.4819277108433735R
        Me.XrTableCell119.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell119.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.local")})
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell119.StylePriority.UseBorders = False
        Me.XrTableCell119.StylePriority.UseFont = False
        Me.XrTableCell119.StylePriority.UsePadding = False
        Me.XrTableCell119.Weight = 0.25712777191129879R
        Me.XrTableCell120.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell120.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.data")})
        Me.XrTableCell120.Dpi = 254.0!
        Me.XrTableCell120.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell120.StylePriority.UseBorders = False
        Me.XrTableCell120.StylePriority.UseFont = False
        Me.XrTableCell120.StylePriority.UsePadding = False
        Me.XrTableCell120.Weight = 0.13991552270327348R
        Me.XrTableCell124.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell124.Dpi = 254.0!
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.StylePriority.UseBorders = False
        Me.XrTableCell124.Weight = 0.027983104540654702R
        Me.XrTableCell121.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell121.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.cliente")})
        Me.XrTableCell121.Dpi = 254.0!
        Me.XrTableCell121.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell121.Multiline = True
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.StylePriority.UseBorders = False
        Me.XrTableCell121.StylePriority.UseFont = False
        Me.XrTableCell121.StylePriority.UseTextAlignment = False
        Me.XrTableCell121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell121.Weight = 0.54699049630411824R
        Me.XrTableCell125.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell125.Dpi = 254.0!
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.StylePriority.UseBorders = False
        Me.XrTableCell125.Weight = 0.027983104540654702R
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
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14})
        Me.Detail6.Dpi = 254.0!
        Me.Detail6.HeightF = 35.0!
        Me.Detail6.Name = "Detail6"
        '
        'XrTable14
        '
        Me.XrTable14.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable14.Dpi = 254.0!
        Me.XrTable14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable14.SizeF = New System.Drawing.SizeF(1893.0!, 35.0!)
        Me.XrTable14.StylePriority.UseBackColor = False
        Me.XrTable14.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.XrTableCell83, Me.cellFGA2, Me.XrTableCell94, Me.celDet1, Me.celDet2, Me.celDet3, Me.celDet4, Me.celDet5})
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
        Me.XrTableCell80.Weight = 0.090813086460078023R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.CanGrow = False
        Me.XrTableCell81.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.ca")})
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Text = "XrTableCell65"
        Me.XrTableCell81.Weight = 0.090813086460078023R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.CanGrow = False
        Me.XrTableCell82.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.adicional")})
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Text = "XrTableCell67"
        Me.XrTableCell82.Weight = 0.09081308646007327R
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
        Me.cellFGA2.Weight = 0.090813094516459387R
        '
        'XrTableCell94
        '
        Me.XrTableCell94.CanGrow = False
        Me.XrTableCell94.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.premiototal")})
        Me.XrTableCell94.Dpi = 254.0!
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Text = "XrTableCell72"
        Me.XrTableCell94.Weight = 0.090813094516459387R
        '
        'celDet1
        '
        Me.celDet1.CanGrow = False
        Me.celDet1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.desconto")})
        Me.celDet1.Dpi = 254.0!
        Me.celDet1.Name = "celDet1"
        Me.celDet1.Weight = 0.090813094516459373R
        '
        'celDet2
        '
        Me.celDet2.CanGrow = False
        Me.celDet2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.comissaotrab")})
        Me.celDet2.Dpi = 254.0!
        Me.celDet2.Name = "celDet2"
        Me.celDet2.Weight = 0.090813094516459373R
        '
        'celDet3
        '
        Me.celDet3.CanGrow = False
        Me.celDet3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.imposto")})
        Me.celDet3.Dpi = 254.0!
        Me.celDet3.Name = "celDet3"
        Me.celDet3.Weight = 0.090813094516459397R
        '
        'celDet4
        '
        Me.celDet4.CanGrow = False
        Me.celDet4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.parcelas")})
        Me.celDet4.Dpi = 254.0!
        Me.celDet4.Name = "celDet4"
        Me.celDet4.Weight = 0.090813094516459373R
        '
        'celDet5
        '
        Me.celDet5.CanGrow = False
        Me.celDet5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.comissaototal")})
        Me.celDet5.Dpi = 254.0!
        Me.celDet5.Name = "celDet5"
        Me.celDet5.Weight = 0.09134104536451881R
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
        Me.XrTable29.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableRow53.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow53.Dpi = 254.0!
        Me.XrTableRow53.Name = "XrTableRow53"
        Me.XrTableRow53.Weight = 0.40909090909090912R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "PRÊMIOS DO SEGURO"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 10.797060532637724R
        '
        'XrTableRow54
        '
        Me.XrTableRow54.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell68, Me.XrTableCell70, Me.XrTableCell71, Me.cellIOF, Me.cellFGA1, Me.XrTableCell77, Me.celCab1, Me.celCab2, Me.celCab3, Me.celCab4, Me.celCab5})
        Me.XrTableRow54.Dpi = 254.0!
        Me.XrTableRow54.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow54.Name = "XrTableRow54"
        Me.XrTableRow54.StylePriority.UseFont = False
        Me.XrTableRow54.StylePriority.UseTextAlignment = False
        Me.XrTableRow54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow54.Weight = 0.27272727272727271R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.CanGrow = False
        Me.XrTableCell68.Dpi = 254.0!
        Me.XrTableCell68.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.StylePriority.UseFont = False
        Me.XrTableCell68.Text = "Prêmio"
        Me.XrTableCell68.Weight = 0.22704562042615603R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.CanGrow = False
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.StylePriority.UseFont = False
        Me.XrTableCell70.Text = "C.Apóilce"
        Me.XrTableCell70.Weight = 0.22704562076562074R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.CanGrow = False
        Me.XrTableCell71.Dpi = 254.0!
        Me.XrTableCell71.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.StylePriority.UseFont = False
        Me.XrTableCell71.Text = "Ad.Fracion."
        Me.XrTableCell71.Weight = 0.22704562307525913R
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
        'XrTableCell77
        '
        Me.XrTableCell77.CanGrow = False
        Me.XrTableCell77.Dpi = 254.0!
        Me.XrTableCell77.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.StylePriority.UseFont = False
        Me.XrTableCell77.Text = "Prêmio Total"
        Me.XrTableCell77.Weight = 0.2270456054909335R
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
        Me.celCab2.Weight = 0.22704560674473642R
        '
        'celCab3
        '
        Me.celCab3.CanGrow = False
        Me.celCab3.Dpi = 254.0!
        Me.celCab3.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab3.Name = "celCab3"
        Me.celCab3.StylePriority.UseFont = False
        Me.celCab3.Text = "Imposto Retido"
        Me.celCab3.Weight = 0.22704560734533709R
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
        Me.celCab5.Weight = 0.22836576359343064R
        '
        'DsSeguro2
        '
        Me.DsSeguro2.DataSetName = "dsSeguro"
        Me.DsSeguro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable31})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 35.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable31
        '
        Me.XrTable31.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable31.Dpi = 254.0!
        Me.XrTable31.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable31.Name = "XrTable31"
        Me.XrTable31.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23})
        Me.XrTable31.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable31.StylePriority.UseBackColor = False
        Me.XrTable31.StylePriority.UseBorders = False
        '
        'XrTableRow23
        '
        Me.XrTableRow23.BackColor = System.Drawing.Color.White
        Me.XrTableRow23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell52})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow23.StylePriority.UseBackColor = False
        Me.XrTableRow23.StylePriority.UseBorders = False
        Me.XrTableRow23.StylePriority.UseFont = False
        Me.XrTableRow23.StylePriority.UsePadding = False
        Me.XrTableRow23.StylePriority.UseTextAlignment = False
        Me.XrTableRow23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow23.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell20.CanGrow = False
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "TOTAIS"
        Me.XrTableCell20.Weight = 0.59767687434002108R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell21.CanGrow = False
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.valorsegurado")})
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell21.Summary = XrSummary2
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell21.Weight = 0.20696937697993664R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell52.CanGrow = False
        Me.XrTableCell52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.contribuicao")})
        Me.XrTableCell52.Dpi = 254.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseBorders = False
        Me.XrTableCell52.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell52.Summary = XrSummary1
        Me.XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell52.Weight = 0.19535374868004224R
        '
        'rptPropostaPrevidencia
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
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
