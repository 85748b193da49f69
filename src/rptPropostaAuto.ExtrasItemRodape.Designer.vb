Partial Class rptPropostaAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'XrTableRow28
        '
        Me.XrTableRow28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow28.Weight = 0.5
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
        Me.XrTableCell105.Text = "GRUPO"
        Me.XrTableCell105.Weight = 0.21172122492080253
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
        Me.XrTableCell100.Text = "ACESSÓRIO"
        Me.XrTableCell100.Weight = 0.5813093980992609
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
        Me.XrTableCell102.Text = "VALOR SEGURADO"
        Me.XrTableCell102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell102.Weight = 0.20696937697993664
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
        Me.XrTableCell109.Text = "Nº"
        Me.XrTableCell109.Weight = 0.21172122492080253
        '
        'XrTableCell110
        '
        Me.XrTableCell110.CanGrow = False
        Me.XrTableCell110.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_extraitem.descricao")})
        Me.XrTableCell110.Dpi = 254.0!
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Text = "FORMA"
        Me.XrTableCell110.Weight = 0.7882787750791974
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
        Me.XrTableCell112.Text = "XrTableCell87"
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
        Me.XrTableRow47.Weight = 0.3855421686746988R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell113.Dpi = 254.0!
        Me.XrTableCell113.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell113.StylePriority.UseBorders = False
        Me.XrTableCell113.StylePriority.UseFont = False
        Me.XrTableCell113.StylePriority.UsePadding = False
        Me.XrTableCell113.Text = "Local"
        Me.XrTableCell113.Weight = 0.2571277719112988R
        '
        'XrTableCell114
        '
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
        '
        'XrTableCell115
        '
        Me.XrTableCell115.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell115.StylePriority.UseBorders = False
        Me.XrTableCell115.StylePriority.UsePadding = False
        Me.XrTableCell115.Weight = 0.6029567053854277R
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
        Me.XrTableCell116.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell116.Dpi = 254.0!
        Me.XrTableCell116.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell116.StylePriority.UseBorders = False
        Me.XrTableCell116.StylePriority.UseFont = False
        Me.XrTableCell116.StylePriority.UsePadding = False
        Me.XrTableCell116.Weight = 0.2571277719112988R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.Borders = DevExpress.XtraPrinting.BorderSide.Left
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
        Me.XrTableCell118.Borders = DevExpress.XtraPrinting.BorderSide.Left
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
        Me.XrTableCell127.Weight = 0.5475184794086589R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell123.Dpi = 254.0!
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.StylePriority.UseBorders = False
        Me.XrTableCell123.Weight = 0.0279831045406547R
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
        Me.XrTableCell119.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell119.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.local")})
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell119.StylePriority.UseBorders = False
        Me.XrTableCell119.StylePriority.UseFont = False
        Me.XrTableCell119.StylePriority.UsePadding = False
        Me.XrTableCell119.Weight = 0.2571277719112988R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableCell124.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell124.Dpi = 254.0!
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.StylePriority.UseBorders = False
        Me.XrTableCell124.Weight = 0.0279831045406547R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell121.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "assina.cliente")})
        Me.XrTableCell121.Dpi = 254.0!
        Me.XrTableCell121.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell121.Multiline = True
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.StylePriority.UseBorders = False
        Me.XrTableCell121.StylePriority.UseFont = False
        Me.XrTableCell121.StylePriority.UseTextAlignment = False
        Me.XrTableCell121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell121.Weight = 0.5469904963041182R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell125.Dpi = 254.0!
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.StylePriority.UseBorders = False
        Me.XrTableCell125.Weight = 0.0279831045406547R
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
        'rptPropostaAuto
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.DetailReport, Me.DetailReport1, Me.DetailReport2, Me.DetailReport3, Me.DetailReport4, Me.DetailReport5, Me.DetailReport6, Me.DetailReport7, Me.DetailReport8, Me.ReportFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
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
        CType(Me.XrTable28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
