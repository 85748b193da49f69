Partial Public Class rptPropostaViagem
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'XrTableCell101
        '
        Me.XrTableCell101.StylePriority.UseTextAlignment = False
        Me.XrTableCell101.Text = "NOME"
        Me.XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell101.Weight = 0.42178570616811979R
        '
        'cellCPF2
        '
        Me.cellCPF2.CanGrow = False
        Me.cellCPF2.Dpi = 254.0!
        Me.cellCPF2.Name = "cellCPF2"
        Me.cellCPF2.Text = "CPF"
        Me.cellCPF2.Weight = 0.15462959569455817R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "RG"
        Me.XrTableCell1.Weight = 0.1285232995587921R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.CanGrow = False
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Text = "NASCIMENTO"
        Me.XrTableCell104.Weight = 0.13923357489654226R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.CanGrow = False
        Me.XrTableCell95.Dpi = 254.0!
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Text = "SEXO"
        Me.XrTableCell95.Weight = 0.15396020471164254R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.CanGrow = False
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Text = "E. CIVIL"
        Me.XrTableCell99.Weight = 0.15188342886706313R
        '
        'DetailReport14
        '
        Me.DetailReport14.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail15, Me.GroupHeader8})
        Me.DetailReport14.DataMember = "itens.itens_extraitem"
        Me.DetailReport14.DataSource = Me.DsSeguro1
        Me.DetailReport14.Dpi = 254.0!
        Me.DetailReport14.Level = 3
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
        Me.XrTable24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableCell110.Weight = 0.78827877507919737R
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
        Me.XrTable23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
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
        Me.DetailReport15.Level = 4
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
        Me.XrTableRow46.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTable25.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableRow47.Weight = 0.38554216867469882R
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
        Me.XrTableCell113.Weight = 0.25712777191129881R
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
        Me.XrTableCell115.Weight = 0.60295670538542769R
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
        Me.XrTableCell116.Weight = 0.25712777191129881R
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
        Me.XrTableCell127.Weight = 0.54751847940865887R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.Borders = DevExpress.XtraPrinting.BorderSide.Right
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
        Me.XrTableRow49.Weight = 0.48192771084337349R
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
        Me.XrTableCell119.Weight = 0.25712777191129881R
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
        Me.XrTableCell124.Weight = 0.027983104540654701R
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
        Me.XrTableCell121.Weight = 0.54699049630411816R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14})
        Me.Detail6.Dpi = 254.0!
        Me.Detail6.HeightF = 35.0!
        Me.Detail6.Name = "Detail6"
        '
        'XrTable14
        '
        Me.XrTable14.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.XrTableCell83, Me.cellFGA2, Me.XrTableCell97, Me.celDet1, Me.celDet2, Me.celDet3, Me.celDet4, Me.celDet5})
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
        Me.XrTableCell80.Weight = 0.090813086460078021R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.CanGrow = False
        Me.XrTableCell81.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.ca")})
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Text = "XrTableCell65"
        Me.XrTableCell81.Weight = 0.090813086460078021R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.CanGrow = False
        Me.XrTableCell82.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.adicional")})
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Text = "XrTableCell67"
        Me.XrTableCell82.Weight = 0.090813086460073267R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.CanGrow = False
        Me.XrTableCell83.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.iof")})
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Text = "XrTableCell71"
        Me.XrTableCell83.Weight = 0.090813086460080899R
        '
        'cellFGA2
        '
        Me.cellFGA2.CanGrow = False
        Me.cellFGA2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.fga")})
        Me.cellFGA2.Dpi = 254.0!
        Me.cellFGA2.Name = "cellFGA2"
        Me.cellFGA2.Weight = 0.090813094516459392R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.CanGrow = False
        Me.XrTableCell97.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.premiototal")})
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Text = "XrTableCell72"
        Me.XrTableCell97.Weight = 0.090813094516459392R
        '
        'celDet1
        '
        Me.celDet1.CanGrow = False
        Me.celDet1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.desconto")})
        Me.celDet1.Dpi = 254.0!
        Me.celDet1.Name = "celDet1"
        Me.celDet1.Weight = 0.090813094516459378R
        '
        'celDet2
        '
        Me.celDet2.CanGrow = False
        Me.celDet2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.comissaotrab")})
        Me.celDet2.Dpi = 254.0!
        Me.celDet2.Name = "celDet2"
        Me.celDet2.Weight = 0.090813094516459378R
        '
        'celDet3
        '
        Me.celDet3.CanGrow = False
        Me.celDet3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.imposto")})
        Me.celDet3.Dpi = 254.0!
        Me.celDet3.Name = "celDet3"
        Me.celDet3.Weight = 0.090813094516459399R
        '
        'celDet4
        '
        Me.celDet4.CanGrow = False
        Me.celDet4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.parcelas")})
        Me.celDet4.Dpi = 254.0!
        Me.celDet4.Name = "celDet4"
        Me.celDet4.Weight = 0.090813094516459378R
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
        Me.XrTable29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableRow53.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell70})
        Me.XrTableRow53.Dpi = 254.0!
        Me.XrTableRow53.Name = "XrTableRow53"
        Me.XrTableRow53.Weight = 0.40909090909090912R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.CanGrow = False
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.StylePriority.UseFont = False
        Me.XrTableCell70.StylePriority.UseTextAlignment = False
        Me.XrTableCell70.Text = "PRÊMIOS DO SEGURO"
        Me.XrTableCell70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell70.Weight = 10.797060532637724R
        '
        'XrTableRow54
        '
        Me.XrTableRow54.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell71, Me.XrTableCell76, Me.XrTableCell77, Me.cellIOF, Me.cellFGA1, Me.XrTableCell79, Me.celCab1, Me.celCab2, Me.celCab3, Me.celCab4, Me.celCab5})
        Me.XrTableRow54.Dpi = 254.0!
        Me.XrTableRow54.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow54.Name = "XrTableRow54"
        Me.XrTableRow54.StylePriority.UseFont = False
        Me.XrTableRow54.StylePriority.UseTextAlignment = False
        Me.XrTableRow54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow54.Weight = 0.27272727272727271R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.CanGrow = False
        Me.XrTableCell71.Dpi = 254.0!
        Me.XrTableCell71.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.StylePriority.UseFont = False
        Me.XrTableCell71.Text = "Prêmio"
        Me.XrTableCell71.Weight = 0.22704562042615603R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.CanGrow = False
        Me.XrTableCell76.Dpi = 254.0!
        Me.XrTableCell76.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.StylePriority.UseFont = False
        Me.XrTableCell76.Text = "C.Apóilce"
        Me.XrTableCell76.Weight = 0.22704562076562074R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.CanGrow = False
        Me.XrTableCell77.Dpi = 254.0!
        Me.XrTableCell77.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.StylePriority.UseFont = False
        Me.XrTableCell77.Text = "Ad.Fracion."
        Me.XrTableCell77.Weight = 0.22704562307525913R
        '
        'cellIOF
        '
        Me.cellIOF.CanGrow = False
        Me.cellIOF.Dpi = 254.0!
        Me.cellIOF.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellIOF.Name = "cellIOF"
        Me.cellIOF.StylePriority.UseFont = False

    End Sub

End Class
