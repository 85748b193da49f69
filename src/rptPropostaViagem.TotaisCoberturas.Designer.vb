Partial Public Class rptPropostaViagem
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.cellIOF.Text = "IOF"
        Me.cellIOF.Weight = 0.22704561743758822
        Me.cellFGA1.CanGrow = False
        Me.cellFGA1.Dpi = 254.0!
        Me.cellFGA1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellFGA1.Name = "cellFGA1"
        Me.cellFGA1.StylePriority.UseFont = False
        Me.cellFGA1.Text = "FGA/Fundo"
        Me.cellFGA1.Weight = 0.22704560549093347
        Me.XrTableCell79.CanGrow = False
        Me.XrTableCell79.Dpi = 254.0!
        Me.XrTableCell79.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.StylePriority.UseFont = False
        Me.XrTableCell79.Text = "Prêmio Total"
        Me.XrTableCell79.Weight = 0.2270456054909335
        Me.celCab1.CanGrow = False
        Me.celCab1.Dpi = 254.0!
        Me.celCab1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab1.Name = "celCab1"
        Me.celCab1.StylePriority.UseFont = False
        Me.celCab1.Text = "Desc. Corretor"
        Me.celCab1.Weight = 0.22704560691277173
        Me.celCab2.CanGrow = False
        Me.celCab2.Dpi = 254.0!
        Me.celCab2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab2.Name = "celCab2"
        Me.celCab2.StylePriority.UseFont = False
        Me.celCab2.Text = "Comissão Trabalhada"
        Me.celCab2.Weight = 0.2270456067447364
        Me.celCab3.CanGrow = False
        Me.celCab3.Dpi = 254.0!
        Me.celCab3.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab3.Name = "celCab3"
        Me.celCab3.StylePriority.UseFont = False
        Me.celCab3.Text = "Imposto Retido"
        Me.celCab3.Weight = 0.2270456073453371
        Me.celCab4.CanGrow = False
        Me.celCab4.Dpi = 254.0!
        Me.celCab4.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab4.Name = "celCab4"
        Me.celCab4.StylePriority.UseFont = False
        Me.celCab4.Text = "Parcelas Comissão"
        Me.celCab4.Weight = 0.22704560574974503
        Me.celCab5.CanGrow = False
        Me.celCab5.Dpi = 254.0!
        Me.celCab5.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCab5.Name = "celCab5"
        Me.celCab5.StylePriority.UseFont = False
        Me.celCab5.Text = "Comissão Líquida"
        Me.celCab5.Weight = 0.22836576359343064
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
        Me.XrTable31.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable31.Dpi = 254.0!
        Me.XrTable31.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable31.Name = "XrTable31"
        Me.XrTable31.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27})
        Me.XrTable31.SizeF = New System.Drawing.SizeF(1894.0!, 35.0!)
        Me.XrTable31.StylePriority.UseBackColor = False
        Me.XrTable31.StylePriority.UseBorders = False
        '
        'XrTableRow27
        '
        Me.XrTableRow27.BackColor = System.Drawing.Color.White
        Me.XrTableRow27.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell52})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow27.StylePriority.UseBackColor = False
        Me.XrTableRow27.StylePriority.UseBorders = False
        Me.XrTableRow27.StylePriority.UseFont = False
        Me.XrTableRow27.StylePriority.UsePadding = False
        Me.XrTableRow27.StylePriority.UseTextAlignment = False
        Me.XrTableRow27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow27.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell20.CanGrow = False
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "TOTAIS"
        Me.XrTableCell20.Weight = 0.5976768743400211R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell21.CanGrow = False
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.valorsegurado")})
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell21.Summary = XrSummary1
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell21.Weight = 0.20696937697993664R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell52.CanGrow = False
        Me.XrTableCell52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.contribuicao")})
        Me.XrTableCell52.Dpi = 254.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseBorders = False
        Me.XrTableCell52.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell52.Summary = XrSummary2
        Me.XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell52.Weight = 0.19535374868004224R
        '
        'rptPropostaViagem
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
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).EndInit()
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
