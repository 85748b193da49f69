Partial Class rptAvisoSinistroAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell91 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell97 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell100 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel7 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblCorretora = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.detailCoberturas = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell93 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell98 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell99 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel5 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DsSinistro1 = New SyteLio.dsSinistro()
        Me.detailTerceiros = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell92 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell94 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow41 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow42 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow40 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell127 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow39 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPanel6 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow44 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel8 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow43 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell95 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.detailHSegurado = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail4 = New DevExpress.XtraReports.UI.DetailBand()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.detailHTerceiro = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow46 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell125 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell126 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell128 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow45 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel9 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSinistro1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrTable10, Me.XrTable5, Me.XrTable4, Me.XrTable2, Me.XrPanel1, Me.XrPanel2, Me.XrPanel3, Me.XrPanel7, Me.XrPanel4})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1574.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 42.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow1, Me.XrTableRow4, Me.XrTableRow5})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1958.0!, 210.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseFont = False
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow2.Weight = 0.23809523809523808R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nomecliente")})
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell7.StylePriority.UsePadding = False
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 1.0R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseBackColor = False
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow3.Weight = 0.14285714285714285R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Vigência"
        Me.XrTableCell4.Weight = 0.18386108273748722R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Proposta"
        Me.XrTableCell10.Weight = 0.14300306435137897R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Apólice"
        Me.XrTableCell11.Weight = 0.15321756894790603R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 254.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Endosso"
        Me.XrTableCell12.Weight = 0.15321756894790603R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 254.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Item"
        Me.XrTableCell13.Weight = 0.08018386108273749R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "Bônus"
        Me.XrTableCell14.Weight = 0.06486210418794688R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "Seguradora"
        Me.XrTableCell15.Weight = 0.2216547497446374R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell8, Me.XrTableCell9})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow1.Weight = 0.23809523809523808R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.vigencia")})
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.Weight = 0.18386108273748722R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.proposta")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.Weight = 0.14300306435137897R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.apolice")})
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.Weight = 0.15321756894790603R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.endosso")})
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.Weight = 0.15321756894790603R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.item")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.Weight = 0.08018386108273749R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.bonus")})
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.06486210418794688R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.seguradora")})
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.2216547497446374R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell20, Me.XrTableCell22})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseBackColor = False
        Me.XrTableRow4.StylePriority.UseFont = False
        Me.XrTableRow4.StylePriority.UseTextAlignment = False
        Me.XrTableRow4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow4.Weight = 0.14285714285714285R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "Franquia"
        Me.XrTableCell16.Weight = 0.18386108273748722R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "Veículo"
        Me.XrTableCell17.Weight = 0.449438202247191R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Placa"
        Me.XrTableCell20.Weight = 0.14504596527068436R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Dpi = 254.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "Chassi"
        Me.XrTableCell22.Weight = 0.2216547497446374R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell21, Me.XrTableCell23})
        Me.XrTableRow5.Dpi = 254.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.StylePriority.UseTextAlignment = False
        Me.XrTableRow5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow5.Weight = 0.23809523809523808R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.franquia")})
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "XrTableCell18"
        Me.XrTableCell18.Weight = 0.18386108273748722R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.veiculo")})
        Me.XrTableCell19.Dpi = 254.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "XrTableCell19"
        Me.XrTableCell19.Weight = 0.449438202247191R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.placa")})
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.Weight = 0.14453524004085802R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.chassi")})
        Me.XrTableCell23.Dpi = 254.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "XrTableCell23"
        Me.XrTableCell23.Weight = 0.22216547497446373R
        '
        'XrTable10
        '
        Me.XrTable10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable10.Dpi = 254.0!
        Me.XrTable10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1524.0!)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow37})
        Me.XrTable10.SizeF = New System.Drawing.SizeF(1958.0!, 50.0!)
        Me.XrTable10.StylePriority.UseBorders = False
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell106})
        Me.XrTableRow37.Dpi = 254.0!
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.StylePriority.UseTextAlignment = False
        Me.XrTableRow37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow37.Weight = 1.0R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell106.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.obs")})
        Me.XrTableCell106.Dpi = 254.0!
        Me.XrTableCell106.Multiline = True
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell106.StylePriority.UseBorders = False
        Me.XrTableCell106.StylePriority.UsePadding = False
        Me.XrTableCell106.Text = "XrTableCell106"
        Me.XrTableCell106.Weight = 1.0R
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Dpi = 254.0!
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1206.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22, Me.XrTableRow23, Me.XrTableRow24, Me.XrTableRow25, Me.XrTableRow26, Me.XrTableRow27})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1958.0!, 241.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow22
        '
        Me.XrTableRow22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell63, Me.XrTableCell68})
        Me.XrTableRow22.Dpi = 254.0!
        Me.XrTableRow22.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.StylePriority.UseBackColor = False
        Me.XrTableRow22.StylePriority.UseFont = False
        Me.XrTableRow22.StylePriority.UseTextAlignment = False
        Me.XrTableRow22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow22.Weight = 0.12448132780082988R
        '
        'XrTableCell63
        '
        Me.XrTableCell63.Dpi = 254.0!
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell63.StylePriority.UsePadding = False
        Me.XrTableCell63.StylePriority.UseTextAlignment = False
        Me.XrTableCell63.Text = "Nome da Oficina"
        Me.XrTableCell63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell63.Weight = 0.7134831460674157R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Dpi = 254.0!
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell68.StylePriority.UsePadding = False
        Me.XrTableCell68.StylePriority.UseTextAlignment = False
        Me.XrTableCell68.Text = "Contato"
        Me.XrTableCell68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell68.Weight = 0.28651685393258425R
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell70, Me.XrTableCell78})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.StylePriority.UseTextAlignment = False
        Me.XrTableRow23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow23.Weight = 0.2074688796680498R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nomeoficina")})
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell70.StylePriority.UsePadding = False
        Me.XrTableCell70.Text = "XrTableCell1"
        Me.XrTableCell70.Weight = 0.7134831460674157R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.contatooficina")})
        Me.XrTableCell78.Dpi = 254.0!
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell78.StylePriority.UsePadding = False
        Me.XrTableCell78.Text = "XrTableCell6"
        Me.XrTableCell78.Weight = 0.28651685393258425R
        '
        'XrTableRow24
        '
        Me.XrTableRow24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell79})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.StylePriority.UseBackColor = False
        Me.XrTableRow24.StylePriority.UseFont = False
        Me.XrTableRow24.StylePriority.UseTextAlignment = False
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow24.Weight = 0.12448132780082988R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.Dpi = 254.0!
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell79.StylePriority.UsePadding = False
        Me.XrTableCell79.StylePriority.UseTextAlignment = False
        Me.XrTableCell79.Text = "Endereço da Oficina"
        Me.XrTableCell79.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell79.Weight = 1.0R
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell91})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.StylePriority.UseTextAlignment = False
        Me.XrTableRow25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow25.Weight = 0.2074688796680498R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.enderecooficina")})
        Me.XrTableCell91.Dpi = 254.0!
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell91.StylePriority.UsePadding = False
        Me.XrTableCell91.Text = "XrTableCell39"
        Me.XrTableCell91.Weight = 1.0R
        '
        'XrTableRow26
        '
        Me.XrTableRow26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell64, Me.XrTableCell71})
        Me.XrTableRow26.Dpi = 254.0!
        Me.XrTableRow26.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.StylePriority.UseBackColor = False
        Me.XrTableRow26.StylePriority.UseFont = False
        Me.XrTableRow26.StylePriority.UseTextAlignment = False
        Me.XrTableRow26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow26.Weight = 0.12448132780082988R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.Dpi = 254.0!
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell64.StylePriority.UsePadding = False
        Me.XrTableCell64.Text = "Fones da Oficina"
        Me.XrTableCell64.Weight = 0.48008171603677224R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.Dpi = 254.0!
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell71.StylePriority.UsePadding = False
        Me.XrTableCell71.Text = "Email da Oficina"
        Me.XrTableCell71.Weight = 0.5199182839632278R
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell97, Me.XrTableCell100})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Weight = 0.21161825726141079R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.fonesoficina")})
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell97.StylePriority.UsePadding = False
        Me.XrTableCell97.Text = "XrTableCell97"
        Me.XrTableCell97.Weight = 0.48008171603677224R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.emailoficina")})
        Me.XrTableCell100.Dpi = 254.0!
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell100.StylePriority.UsePadding = False
        Me.XrTableCell100.Text = "XrTableCell100"
        Me.XrTableCell100.Weight = 0.5199182839632278R
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Dpi = 254.0!
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 804.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow12, Me.XrTableRow14, Me.XrTableRow20, Me.XrTableRow15})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(1958.0!, 321.0!)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell62, Me.XrTableCell67})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.StylePriority.UseBackColor = False
        Me.XrTableRow18.StylePriority.UseFont = False
        Me.XrTableRow18.StylePriority.UseTextAlignment = False
        Me.XrTableRow18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow18.Weight = 0.09345794392523364R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Dpi = 254.0!
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell62.StylePriority.UsePadding = False
        Me.XrTableCell62.StylePriority.UseTextAlignment = False
        Me.XrTableCell62.Text = "Nome do Condutor"
        Me.XrTableCell62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell62.Weight = 0.8559754851889684R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Dpi = 254.0!
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Text = "Relação com o Segurado"
        Me.XrTableCell67.Weight = 0.14402451481103168R
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell69, Me.XrTableCell73})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.StylePriority.UseTextAlignment = False
        Me.XrTableRow19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow19.Weight = 0.1557632398753894R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nomecondutor")})
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell69.StylePriority.UsePadding = False
        Me.XrTableCell69.StylePriority.UseTextAlignment = False
        Me.XrTableCell69.Text = "XrTableCell40"
        Me.XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell69.Weight = 0.8559754851889684R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.relacaosegurado")})
        Me.XrTableCell73.Dpi = 254.0!
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Text = "XrTableCell45"
        Me.XrTableCell73.Weight = 0.14402451481103168R
        '
        'XrTableRow16
        '
        Me.XrTableRow16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57})
        Me.XrTableRow16.Dpi = 254.0!
        Me.XrTableRow16.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.StylePriority.UseBackColor = False
        Me.XrTableRow16.StylePriority.UseFont = False
        Me.XrTableRow16.StylePriority.UseTextAlignment = False
        Me.XrTableRow16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow16.Weight = 0.09345794392523364R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Dpi = 254.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Text = "Número CNH"
        Me.XrTableCell52.Weight = 0.18386108273748722R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Dpi = 254.0!
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Text = "Validade CNH"
        Me.XrTableCell53.Weight = 0.14300306435137897R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Dpi = 254.0!
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Text = "Categoria CNH"
        Me.XrTableCell54.Weight = 0.15321756894790603R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Dpi = 254.0!
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Text = "Nascimento"
        Me.XrTableCell55.Weight = 0.2334014300306435R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Dpi = 254.0!
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Text = "Estado Civil"
        Me.XrTableCell56.Weight = 0.1424923391215526R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Dpi = 254.0!
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Text = "Sexo"
        Me.XrTableCell57.Weight = 0.14402451481103168R
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell74, Me.XrTableCell75})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.StylePriority.UseTextAlignment = False
        Me.XrTableRow17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow17.Weight = 0.1557632398753894R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numerocnh")})
        Me.XrTableCell58.Dpi = 254.0!
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Text = "XrTableCell58"
        Me.XrTableCell58.Weight = 0.18386108273748722R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.validadecnh")})
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Text = "XrTableCell59"
        Me.XrTableCell59.Weight = 0.14300306435137897R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.categoriacnh")})
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Text = "XrTableCell60"
        Me.XrTableCell60.Weight = 0.15321756894790603R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nascimento")})
        Me.XrTableCell61.Dpi = 254.0!
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Text = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.2334014300306435R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.estadocivil")})
        Me.XrTableCell74.Dpi = 254.0!
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Text = "XrTableCell74"
        Me.XrTableCell74.Weight = 0.1424923391215526R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.sexo")})
        Me.XrTableCell75.Dpi = 254.0!
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Text = "XrTableCell75"
        Me.XrTableCell75.Weight = 0.14402451481103168R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell47, Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell76, Me.XrTableCell83})
        Me.XrTableRow12.Dpi = 254.0!
        Me.XrTableRow12.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.StylePriority.UseBackColor = False
        Me.XrTableRow12.StylePriority.UseFont = False
        Me.XrTableRow12.StylePriority.UseTextAlignment = False
        Me.XrTableRow12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow12.Weight = 0.09345794392523364R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Dpi = 254.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Text = "CPF"
        Me.XrTableCell47.Weight = 0.1843718079673136R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Dpi = 254.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Text = "RG"
        Me.XrTableCell49.Weight = 0.1424923391215526R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Dpi = 254.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Text = "Emissão RG"
        Me.XrTableCell50.Weight = 0.15321756894790603R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.Dpi = 254.0!
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Text = "Orgão Emissor RG"
        Me.XrTableCell76.Weight = 0.16853932584269662R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell83.StylePriority.UsePadding = False
        Me.XrTableCell83.StylePriority.UseTextAlignment = False
        Me.XrTableCell83.Text = "Fones do Condutor"
        Me.XrTableCell83.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell83.Weight = 0.35137895812053116R
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell85, Me.XrTableCell86, Me.XrTableCell87, Me.XrTableCell102, Me.XrTableCell103})
        Me.XrTableRow14.Dpi = 254.0!
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.StylePriority.UseTextAlignment = False
        Me.XrTableRow14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow14.Weight = 0.1557632398753894R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.mskcpf")})
        Me.XrTableCell85.Dpi = 254.0!
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.Text = "XrTableCell85"
        Me.XrTableCell85.Weight = 0.1843718079673136R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numdoc")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Text = "XrTableCell86"
        Me.XrTableCell86.Weight = 0.1424923391215526R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.emissaorg")})
        Me.XrTableCell87.Dpi = 254.0!
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.Text = "XrTableCell87"
        Me.XrTableCell87.Weight = 0.15321756894790603R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.orgaorg")})
        Me.XrTableCell102.Dpi = 254.0!
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Text = "XrTableCell102"
        Me.XrTableCell102.Weight = 0.16853932584269662R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.fonescondutor")})
        Me.XrTableCell103.Dpi = 254.0!
        Me.XrTableCell103.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell103.Multiline = True
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell103.StylePriority.UseFont = False
        Me.XrTableCell103.StylePriority.UsePadding = False
        Me.XrTableCell103.StylePriority.UseTextAlignment = False
        Me.XrTableCell103.Text = "XrTableCell103"
        Me.XrTableCell103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell103.Weight = 0.35137895812053116R
        '
        'XrTableRow20
        '
        Me.XrTableRow20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell110})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.StylePriority.UseBackColor = False
        Me.XrTableRow20.StylePriority.UseTextAlignment = False
        Me.XrTableRow20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow20.Weight = 0.09345794392523364R
        '
        'XrTableCell110
        '
        Me.XrTableCell110.Dpi = 254.0!
        Me.XrTableCell110.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell110.StylePriority.UseFont = False
        Me.XrTableCell110.StylePriority.UsePadding = False
        Me.XrTableCell110.Text = "Endereço Condutor"
        Me.XrTableCell110.Weight = 1.0R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell105})
        Me.XrTableRow15.Dpi = 254.0!
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 0.1588785046728972R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.endcondutor")})
        Me.XrTableCell105.Dpi = 254.0!
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell105.StylePriority.UsePadding = False
        Me.XrTableCell105.StylePriority.UseTextAlignment = False
        Me.XrTableCell105.Text = "XrTableCell105"
        Me.XrTableCell105.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell105.Weight = 1.0R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 328.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow6, Me.XrTableRow9, Me.XrTableRow32, Me.XrTableRow34, Me.XrTableRow33, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow13})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1958.0!, 400.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29})
        Me.XrTableRow7.Dpi = 254.0!
        Me.XrTableRow7.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.StylePriority.UseBackColor = False
        Me.XrTableRow7.StylePriority.UseFont = False
        Me.XrTableRow7.StylePriority.UseTextAlignment = False
        Me.XrTableRow7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow7.Weight = 0.075R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 254.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "Data do Aviso"
        Me.XrTableCell25.Weight = 0.18386108273748722R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Dpi = 254.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "Número do Aviso"
        Me.XrTableCell26.Weight = 0.14300306435137897R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = "Número da Vistoria"
        Me.XrTableCell27.Weight = 0.15321756894790603R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Dpi = 254.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "Natureza do Sinistro"
        Me.XrTableCell28.Weight = 0.2334014300306435R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Dpi = 254.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = "Status do Processo"
        Me.XrTableCell29.Weight = 0.28651685393258425R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36})
        Me.XrTableRow8.Dpi = 254.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.StylePriority.UseTextAlignment = False
        Me.XrTableRow8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow8.Weight = 0.125R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.dataaviso")})
        Me.XrTableCell32.Dpi = 254.0!
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = "XrTableCell1"
        Me.XrTableCell32.Weight = 0.18386108273748722R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numeroaviso")})
        Me.XrTableCell33.Dpi = 254.0!
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Text = "XrTableCell2"
        Me.XrTableCell33.Weight = 0.14300306435137897R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numerovistoria")})
        Me.XrTableCell34.Dpi = 254.0!
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "XrTableCell3"
        Me.XrTableCell34.Weight = 0.15321756894790603R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.naturezasinistro")})
        Me.XrTableCell35.Dpi = 254.0!
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "XrTableCell5"
        Me.XrTableCell35.Weight = 0.2334014300306435R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.statusprocesso")})
        Me.XrTableCell36.Dpi = 254.0!
        Me.XrTableCell36.Multiline = True
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "XrTableCell6"
        Me.XrTableCell36.Weight = 0.28651685393258425R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell37, Me.XrTableCell41, Me.XrTableCell38})
        Me.XrTableRow6.Dpi = 254.0!
        Me.XrTableRow6.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.StylePriority.UseBackColor = False
        Me.XrTableRow6.StylePriority.UseFont = False
        Me.XrTableRow6.StylePriority.UseTextAlignment = False
        Me.XrTableRow6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow6.Weight = 0.075R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "Data do Sinistro"
        Me.XrTableCell24.Weight = 0.18386108273748722R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Dpi = 254.0!
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Text = "Hora do Sinistro"
        Me.XrTableCell30.Weight = 0.14300306435137897R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Dpi = 254.0!
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "Número do BO"
        Me.XrTableCell31.Weight = 0.15321756894790603R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Dpi = 254.0!
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Text = "Local do BO"
        Me.XrTableCell37.Weight = 0.2334014300306435R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Dpi = 254.0!
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Text = "Culpado"
        Me.XrTableCell41.Weight = 0.1424923391215526R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Dpi = 254.0!
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "Veículo Guinchado"
        Me.XrTableCell38.Weight = 0.14402451481103168R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45})
        Me.XrTableRow9.Dpi = 254.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.StylePriority.UseTextAlignment = False
        Me.XrTableRow9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow9.Weight = 0.125R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.datasinistro")})
        Me.XrTableCell39.Dpi = 254.0!
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = "XrTableCell39"
        Me.XrTableCell39.Weight = 0.18386108273748722R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.horasinistro")})
        Me.XrTableCell40.Dpi = 254.0!
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Text = "XrTableCell40"
        Me.XrTableCell40.Weight = 0.14300306435137897R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numerobo")})
        Me.XrTableCell42.Dpi = 254.0!
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Text = "XrTableCell42"
        Me.XrTableCell42.Weight = 0.15321756894790603R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.localbo")})
        Me.XrTableCell43.Dpi = 254.0!
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Text = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.2334014300306435R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.culpado")})
        Me.XrTableCell44.Dpi = 254.0!
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "XrTableCell44"
        Me.XrTableCell44.Weight = 0.1424923391215526R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.guincho")})
        Me.XrTableCell45.Dpi = 254.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Text = "XrTableCell45"
        Me.XrTableCell45.Weight = 0.14402451481103168R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell101})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Weight = 0.075R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell101.StylePriority.UseBackColor = False
        Me.XrTableCell101.StylePriority.UseFont = False
        Me.XrTableCell101.StylePriority.UsePadding = False
        Me.XrTableCell101.StylePriority.UseTextAlignment = False
        Me.XrTableCell101.Text = "Local do Sinistro"
        Me.XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell101.Weight = 1.0R
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell84})
        Me.XrTableRow34.Dpi = 254.0!
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Weight = 0.125R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.localsinistro")})
        Me.XrTableCell84.Dpi = 254.0!
        Me.XrTableCell84.Multiline = True
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell84.StylePriority.UsePadding = False
        Me.XrTableCell84.StylePriority.UseTextAlignment = False
        Me.XrTableCell84.Text = "XrTableCell84"
        Me.XrTableCell84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell84.Weight = 1.0R
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell82})
        Me.XrTableRow33.Dpi = 254.0!
        Me.XrTableRow33.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.StylePriority.UseFont = False
        Me.XrTableRow33.Weight = 0.075R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell82.StylePriority.UseBackColor = False
        Me.XrTableCell82.StylePriority.UseFont = False
        Me.XrTableCell82.StylePriority.UsePadding = False
        Me.XrTableCell82.StylePriority.UseTextAlignment = False
        Me.XrTableCell82.Text = "Descrição do Sinistro"
        Me.XrTableCell82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell82.Weight = 1.0R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell46})
        Me.XrTableRow10.Dpi = 254.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 0.125R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.descricaosinistro")})
        Me.XrTableCell46.Dpi = 254.0!
        Me.XrTableCell46.Multiline = True
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell46.StylePriority.UsePadding = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.Text = "XrTableCell46"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell46.Weight = 1.0R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51})
        Me.XrTableRow11.Dpi = 254.0!
        Me.XrTableRow11.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.StylePriority.UseBackColor = False
        Me.XrTableRow11.StylePriority.UseFont = False
        Me.XrTableRow11.Weight = 0.075R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Dpi = 254.0!
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell51.StylePriority.UsePadding = False
        Me.XrTableCell51.StylePriority.UseTextAlignment = False
        Me.XrTableCell51.Text = "Danos Causados"
        Me.XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell51.Weight = 1.0R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell48})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 0.125R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.danoscausados")})
        Me.XrTableCell48.Dpi = 254.0!
        Me.XrTableCell48.Multiline = True
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell48.StylePriority.UsePadding = False
        Me.XrTableCell48.StylePriority.UseTextAlignment = False
        Me.XrTableCell48.Text = "XrTableCell48"
        Me.XrTableCell48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell48.Weight = 1.0R
        '
        'XrPanel1
        '
        Me.XrPanel1.BackColor = System.Drawing.Color.Silver
        Me.XrPanel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel1.StylePriority.UseBackColor = False
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "SEGURO"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPanel2
        '
        Me.XrPanel2.BackColor = System.Drawing.Color.Silver
        Me.XrPanel2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2})
        Me.XrPanel2.Dpi = 254.0!
        Me.XrPanel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 286.0!)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel2.StylePriority.UseBackColor = False
        Me.XrPanel2.StylePriority.UseBorders = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "SINISTRO"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPanel3
        '
        Me.XrPanel3.BackColor = System.Drawing.Color.Silver
        Me.XrPanel3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3})
        Me.XrPanel3.Dpi = 254.0!
        Me.XrPanel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 762.0!)
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel3.StylePriority.UseBackColor = False
        Me.XrPanel3.StylePriority.UseBorders = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CONDUTOR"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPanel7
        '
        Me.XrPanel7.BackColor = System.Drawing.Color.Silver
        Me.XrPanel7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7})
        Me.XrPanel7.Dpi = 254.0!
        Me.XrPanel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1482.0!)
        Me.XrPanel7.Name = "XrPanel7"
        Me.XrPanel7.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel7.StylePriority.UseBackColor = False
        Me.XrPanel7.StylePriority.UseBorders = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.ForeColor = System.Drawing.Color.Black
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "OBSERVAÇÕES"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPanel4
        '
        Me.XrPanel4.BackColor = System.Drawing.Color.Silver
        Me.XrPanel4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        Me.XrPanel4.Dpi = 254.0!
        Me.XrPanel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1164.0!)
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel4.StylePriority.UseBackColor = False
        Me.XrPanel4.StylePriority.UseBorders = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.ForeColor = System.Drawing.Color.Black
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "OFICINA"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.XrLine1, Me.lblDataHora, Me.XrPageInfo1, Me.lblCorretora, Me.lblTitulo})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 180.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pctLogo
        '
        Me.pctLogo.Dpi = 254.0!
        Me.pctLogo.LocationFloat = New DevExpress.Utils.PointFloat(1651.0!, 0.0!)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.SizeF = New System.Drawing.SizeF(300.0!, 150.0!)
        Me.pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 159.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1958.0!, 21.0!)
        '
        'lblDataHora
        '
        Me.lblDataHora.Dpi = 254.0!
        Me.lblDataHora.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataHora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 95.0!)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataHora.SizeF = New System.Drawing.SizeF(328.0!, 42.0!)
        Me.lblDataHora.StylePriority.UseFont = False
        Me.lblDataHora.StylePriority.UseTextAlignment = False
        Me.lblDataHora.Text = "05.11.2008 – 16:33 – Página:"
        Me.lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(328.0!, 95.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(64.0!, 42.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCorretora
        '
        Me.lblCorretora.Dpi = 254.0!
        Me.lblCorretora.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorretora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.0!)
        Me.lblCorretora.Name = "lblCorretora"
        Me.lblCorretora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCorretora.SizeF = New System.Drawing.SizeF(1376.0!, 42.0!)
        Me.lblCorretora.StylePriority.UseFont = False
        Me.lblCorretora.StylePriority.UseTextAlignment = False
        Me.lblCorretora.Text = "nome da corretora"
        Me.lblCorretora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New DevExpress.Drawing.DXFont("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.SizeF = New System.Drawing.SizeF(1397.0!, 53.0!)
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.Text = "Aviso de Sinistro Automóvel"
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 75.99996!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'detailCoberturas
        '
        Me.detailCoberturas.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader1})
        Me.detailCoberturas.DataMember = "sinistro_coberturas"
        Me.detailCoberturas.DataSource = Me.DsSinistro1
        Me.detailCoberturas.Dpi = 254.0!
        Me.detailCoberturas.Level = 0
        Me.detailCoberturas.Name = "detailCoberturas"
        Me.detailCoberturas.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.Detail1.Dpi = 254.0!
        Me.Detail1.HeightF = 51.0!
        Me.Detail1.Name = "Detail1"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Dpi = 254.0!
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow31})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(1958.0!, 51.0!)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell93, Me.XrTableCell96, Me.XrTableCell98, Me.XrTableCell99})
        Me.XrTableRow31.Dpi = 254.0!
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.StylePriority.UseTextAlignment = False
        Me.XrTableRow31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow31.Weight = 1.0R
        '
        'XrTableCell93
        '
        Me.XrTableCell93.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_coberturas.nomecobertura")})
        Me.XrTableCell93.Dpi = 254.0!
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell93.StylePriority.UsePadding = False
        Me.XrTableCell93.StylePriority.UseTextAlignment = False
        Me.XrTableCell93.Text = "XrTableCell58"
        Me.XrTableCell93.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell93.Weight = 0.48008171603677224R
        '
        'XrTableCell96
        '
        Me.XrTableCell96.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_coberturas.valorsegurado")})
        Me.XrTableCell96.Dpi = 254.0!
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.Text = "XrTableCell61"
        Me.XrTableCell96.Weight = 0.20633299284984677R
        '
        'XrTableCell98
        '
        Me.XrTableCell98.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_coberturas.franquia")})
        Me.XrTableCell98.Dpi = 254.0!
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.Text = "XrTableCell74"
        Me.XrTableCell98.Weight = 0.1567926455566905R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_coberturas.prejuizo")})
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Text = "XrTableCell75"
        Me.XrTableCell99.Weight = 0.1567926455566905R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7, Me.XrPanel5})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 104.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable7
        '
        Me.XrTable7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(1958.0!, 30.0!)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow28
        '
        Me.XrTableRow28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell65, Me.XrTableCell66, Me.XrTableCell72, Me.XrTableCell77})
        Me.XrTableRow28.Dpi = 254.0!
        Me.XrTableRow28.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.StylePriority.UseBackColor = False
        Me.XrTableRow28.StylePriority.UseFont = False
        Me.XrTableRow28.StylePriority.UseTextAlignment = False
        Me.XrTableRow28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow28.Weight = 1.0R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.Dpi = 254.0!
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell65.StylePriority.UsePadding = False
        Me.XrTableCell65.StylePriority.UseTextAlignment = False
        Me.XrTableCell65.Text = "Cobertura"
        Me.XrTableCell65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell65.Weight = 0.48008171603677224R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Dpi = 254.0!
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Text = "Valor Coberto"
        Me.XrTableCell66.Weight = 0.20633299284984677R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Dpi = 254.0!
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Text = "Franquia"
        Me.XrTableCell72.Weight = 0.1567926455566905R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Dpi = 254.0!
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Text = "Valor Indenizado"
        Me.XrTableCell77.Weight = 0.1567926455566905R
        '
        'XrPanel5
        '
        Me.XrPanel5.BackColor = System.Drawing.Color.Silver
        Me.XrPanel5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5})
        Me.XrPanel5.Dpi = 254.0!
        Me.XrPanel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.0!)
        Me.XrPanel5.Name = "XrPanel5"
        Me.XrPanel5.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel5.StylePriority.UseBackColor = False
        Me.XrPanel5.StylePriority.UseBorders = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.ForeColor = System.Drawing.Color.Black
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "COBERTURAS AFETADAS"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DsSinistro1
        '
        Me.DsSinistro1.DataSetName = "dsSinistro"
        Me.DsSinistro1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'detailTerceiros
        '
        Me.detailTerceiros.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader2})
        Me.detailTerceiros.DataMember = "sinistro_terceiros"
        Me.detailTerceiros.DataSource = Me.DsSinistro1
        Me.detailTerceiros.Dpi = 254.0!
        Me.detailTerceiros.Level = 1
        Me.detailTerceiros.Name = "detailTerceiros"
        Me.detailTerceiros.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.Detail2.Dpi = 254.0!
        Me.Detail2.HeightF = 437.0!
        Me.Detail2.Name = "Detail2"
        '
        'XrTable9
        '
        Me.XrTable9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable9.Dpi = 254.0!
        Me.XrTable9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 11.0!)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow30, Me.XrTableRow41, Me.XrTableRow42, Me.XrTableRow40, Me.XrTableRow39, Me.XrTableRow38, Me.XrTableRow36, Me.XrTableRow29, Me.XrTableRow35})
        Me.XrTable9.SizeF = New System.Drawing.SizeF(1958.0!, 405.0!)
        Me.XrTable9.StylePriority.UseBorders = False
        '
        'XrTableRow21
        '
        Me.XrTableRow21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell104, Me.XrTableCell107, Me.XrTableCell108})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow21.StylePriority.UseBackColor = False
        Me.XrTableRow21.StylePriority.UseBorders = False
        Me.XrTableRow21.StylePriority.UseFont = False
        Me.XrTableRow21.StylePriority.UsePadding = False
        Me.XrTableRow21.StylePriority.UseTextAlignment = False
        Me.XrTableRow21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow21.Weight = 0.07407407407407407R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Text = "Nome"
        Me.XrTableCell104.Weight = 0.3319713993871297R
        '
        'XrTableCell107
        '
        Me.XrTableCell107.Dpi = 254.0!
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Text = "Veículo"
        Me.XrTableCell107.Weight = 0.3319713993871297R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Dpi = 254.0!
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Text = "Fones"
        Me.XrTableCell108.Weight = 0.33605720122574056R
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell90, Me.XrTableCell92, Me.XrTableCell94})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.StylePriority.UseTextAlignment = False
        Me.XrTableRow30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow30.Weight = 0.1259259259259259R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.nome")})
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell90.StylePriority.UsePadding = False
        Me.XrTableCell90.StylePriority.UseTextAlignment = False
        Me.XrTableCell90.Text = "XrTableCell58"
        Me.XrTableCell90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell90.Weight = 0.3319713993871297R
        '
        'XrTableCell92
        '
        Me.XrTableCell92.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.veiculo")})
        Me.XrTableCell92.Dpi = 254.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell92.StylePriority.UsePadding = False
        Me.XrTableCell92.StylePriority.UseTextAlignment = False
        Me.XrTableCell92.Text = "XrTableCell61"
        Me.XrTableCell92.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell92.Weight = 0.3319713993871297R
        '
        'XrTableCell94
        '
        Me.XrTableCell94.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.fones")})
        Me.XrTableCell94.Dpi = 254.0!
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell94.StylePriority.UsePadding = False
        Me.XrTableCell94.StylePriority.UseTextAlignment = False
        Me.XrTableCell94.Text = "XrTableCell74"
        Me.XrTableCell94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell94.Weight = 0.33605720122574056R
        '
        'XrTableRow41
        '
        Me.XrTableRow41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell111, Me.XrTableCell112, Me.XrTableCell113})
        Me.XrTableRow41.Dpi = 254.0!
        Me.XrTableRow41.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow41.StylePriority.UseBackColor = False
        Me.XrTableRow41.StylePriority.UseFont = False
        Me.XrTableRow41.StylePriority.UsePadding = False
        Me.XrTableRow41.Weight = 0.07407407407407407R
        '
        'XrTableCell111
        '
        Me.XrTableCell111.Dpi = 254.0!
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.StylePriority.UseTextAlignment = False
        Me.XrTableCell111.Text = "Seguradora"
        Me.XrTableCell111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell111.Weight = 0.3319713993871297R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.Dpi = 254.0!
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.StylePriority.UseTextAlignment = False
        Me.XrTableCell112.Text = "Aviso de Sinistro"
        Me.XrTableCell112.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell112.Weight = 0.3319713993871297R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.Dpi = 254.0!
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.StylePriority.UseTextAlignment = False
        Me.XrTableCell113.Text = "Status do Processo"
        Me.XrTableCell113.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell113.Weight = 0.33605720122574056R
        '
        'XrTableRow42
        '
        Me.XrTableRow42.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell117, Me.XrTableCell118, Me.XrTableCell120})
        Me.XrTableRow42.Dpi = 254.0!
        Me.XrTableRow42.Name = "XrTableRow42"
        Me.XrTableRow42.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow42.StylePriority.UsePadding = False
        Me.XrTableRow42.Weight = 0.1259259259259259R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.seguradora")})
        Me.XrTableCell117.Dpi = 254.0!
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.StylePriority.UseTextAlignment = False
        Me.XrTableCell117.Text = "XrTableCell117"
        Me.XrTableCell117.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell117.Weight = 0.3319713993871297R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.aviso")})
        Me.XrTableCell118.Dpi = 254.0!
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.StylePriority.UseTextAlignment = False
        Me.XrTableCell118.Text = "XrTableCell118"
        Me.XrTableCell118.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell118.Weight = 0.3319713993871297R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.status")})
        Me.XrTableCell120.Dpi = 254.0!
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.StylePriority.UseTextAlignment = False
        Me.XrTableCell120.Text = "XrTableCell120"
        Me.XrTableCell120.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell120.Weight = 0.33605720122574056R
        '
        'XrTableRow40
        '
        Me.XrTableRow40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell127})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.StylePriority.UseBackColor = False
        Me.XrTableRow40.StylePriority.UseFont = False
        Me.XrTableRow40.StylePriority.UseTextAlignment = False
        Me.XrTableRow40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow40.Weight = 0.07407407407407407R
        '
        'XrTableCell127
        '
        Me.XrTableCell127.Dpi = 254.0!
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell127.StylePriority.UsePadding = False
        Me.XrTableCell127.Text = "Descrição do Sinistro Relatada pelo Terceiro"
        Me.XrTableCell127.Weight = 1.0R
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell123})
        Me.XrTableRow39.Dpi = 254.0!
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.StylePriority.UseTextAlignment = False
        Me.XrTableRow39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow39.Weight = 0.1259259259259259R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.descricao")})
        Me.XrTableCell123.Dpi = 254.0!
        Me.XrTableCell123.Multiline = True
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell123.StylePriority.UsePadding = False
        Me.XrTableCell123.Text = "XrTableCell123"
        Me.XrTableCell123.Weight = 1.0R
        '
        'XrTableRow38
        '
        Me.XrTableRow38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell119})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.StylePriority.UseBackColor = False
        Me.XrTableRow38.StylePriority.UseFont = False
        Me.XrTableRow38.StylePriority.UseTextAlignment = False
        Me.XrTableRow38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow38.Weight = 0.07407407407407407R
        '
        'XrTableCell119
        '
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell119.StylePriority.UsePadding = False
        Me.XrTableCell119.Text = "Danos ao Terceiro"
        Me.XrTableCell119.Weight = 1.0R
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell115})
        Me.XrTableRow36.Dpi = 254.0!
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.StylePriority.UseTextAlignment = False
        Me.XrTableRow36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow36.Weight = 0.1259259259259259R
        '
        'XrTableCell115
        '
        Me.XrTableCell115.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.danos")})
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Multiline = True
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell115.StylePriority.UsePadding = False
        Me.XrTableCell115.Text = "XrTableCell115"
        Me.XrTableCell115.Weight = 1.0R
        '
        'XrTableRow29
        '
        Me.XrTableRow29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80})
        Me.XrTableRow29.Dpi = 254.0!
        Me.XrTableRow29.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.StylePriority.UseBackColor = False
        Me.XrTableRow29.StylePriority.UseFont = False
        Me.XrTableRow29.Weight = 0.07407407407407407R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell80.StylePriority.UsePadding = False
        Me.XrTableCell80.StylePriority.UseTextAlignment = False
        Me.XrTableCell80.Text = "Oficina do Terceiro"
        Me.XrTableCell80.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell80.Weight = 1.0R
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell81})
        Me.XrTableRow35.Dpi = 254.0!
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Weight = 0.1259259259259259R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.oficina")})
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell81.Multiline = True
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell81.StylePriority.UseFont = False
        Me.XrTableCell81.StylePriority.UsePadding = False
        Me.XrTableCell81.StylePriority.UseTextAlignment = False
        Me.XrTableCell81.Text = "XrTableCell81"
        Me.XrTableCell81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell81.Weight = 1.0R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel6})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.HeightF = 75.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrPanel6
        '
        Me.XrPanel6.BackColor = System.Drawing.Color.Silver
        Me.XrPanel6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6})
        Me.XrPanel6.Dpi = 254.0!
        Me.XrPanel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.0!)
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel6.StylePriority.UseBackColor = False
        Me.XrPanel6.StylePriority.UseBorders = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.ForeColor = System.Drawing.Color.Black
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "TERCEIROS"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Dpi = 254.0!
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow44})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(1958.0!, 51.0!)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow44
        '
        Me.XrTableRow44.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell109, Me.XrTableCell114, Me.XrTableCell116})
        Me.XrTableRow44.Dpi = 254.0!
        Me.XrTableRow44.Name = "XrTableRow44"
        Me.XrTableRow44.StylePriority.UseTextAlignment = False
        Me.XrTableRow44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow44.Weight = 1.0R
        '
        'XrTableCell109
        '
        Me.XrTableCell109.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "historico_segurado.data")})
        Me.XrTableCell109.Dpi = 254.0!
        Me.XrTableCell109.Name = "XrTableCell109"
        Me.XrTableCell109.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell109.StylePriority.UsePadding = False
        Me.XrTableCell109.StylePriority.UseTextAlignment = False
        Me.XrTableCell109.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell109.Weight = 0.10257494948857654R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "historico_segurado.hora")})
        Me.XrTableCell114.Dpi = 254.0!
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Weight = 0.10361973233559037R
        '
        'XrTableCell116
        '
        Me.XrTableCell116.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "historico_segurado.descricao")})
        Me.XrTableCell116.Dpi = 254.0!
        Me.XrTableCell116.Multiline = True
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell116.StylePriority.UsePadding = False
        Me.XrTableCell116.StylePriority.UseTextAlignment = False
        Me.XrTableCell116.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell116.Weight = 0.793805318175833R
        '
        'XrPanel8
        '
        Me.XrPanel8.BackColor = System.Drawing.Color.Silver
        Me.XrPanel8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8})
        Me.XrPanel8.Dpi = 254.0!
        Me.XrPanel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.0!)
        Me.XrPanel8.Name = "XrPanel8"
        Me.XrPanel8.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel8.StylePriority.UseBackColor = False
        Me.XrPanel8.StylePriority.UseBorders = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.ForeColor = System.Drawing.Color.Black
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "HISTÓRICO SEGURADO"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Dpi = 254.0!
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 73.99994!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow43})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1958.0!, 30.00001!)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow43
        '
        Me.XrTableRow43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow43.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell88, Me.XrTableCell89, Me.XrTableCell95})
        Me.XrTableRow43.Dpi = 254.0!
        Me.XrTableRow43.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow43.Name = "XrTableRow43"
        Me.XrTableRow43.StylePriority.UseBackColor = False
        Me.XrTableRow43.StylePriority.UseFont = False
        Me.XrTableRow43.StylePriority.UseTextAlignment = False
        Me.XrTableRow43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow43.Weight = 1.0R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.Dpi = 254.0!
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell88.StylePriority.UsePadding = False
        Me.XrTableCell88.StylePriority.UseTextAlignment = False
        Me.XrTableCell88.Text = "Data"
        Me.XrTableCell88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell88.Weight = 0.10257494948857654R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.Dpi = 254.0!
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.Text = "Hora"
        Me.XrTableCell89.Weight = 0.10361974012863892R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.Dpi = 254.0!
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell95.StylePriority.UsePadding = False
        Me.XrTableCell95.StylePriority.UseTextAlignment = False
        Me.XrTableCell95.Text = "Descrição"
        Me.XrTableCell95.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell95.Weight = 0.7930392225380449R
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
        'detailHSegurado
        '
        Me.detailHSegurado.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail4, Me.GroupHeader4})
        Me.detailHSegurado.DataMember = "historico_segurado"
        Me.detailHSegurado.DataSource = Me.DsSinistro1
        Me.detailHSegurado.Dpi = 254.0!
        Me.detailHSegurado.Level = 2
        Me.detailHSegurado.Name = "detailHSegurado"
        Me.detailHSegurado.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail4
        '
        Me.Detail4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.Detail4.Dpi = 254.0!
        Me.Detail4.HeightF = 51.0!
        Me.Detail4.Name = "Detail4"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel8, Me.XrTable3})
        Me.GroupHeader4.Dpi = 254.0!
        Me.GroupHeader4.HeightF = 104.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'detailHTerceiro
        '
        Me.detailHTerceiro.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.GroupHeader3})
        Me.detailHTerceiro.DataMember = "historico_terceiro"
        Me.detailHTerceiro.DataSource = Me.DsSinistro1
        Me.detailHTerceiro.Dpi = 254.0!
        Me.detailHTerceiro.Level = 3
        Me.detailHTerceiro.Name = "detailHTerceiro"
        Me.detailHTerceiro.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.Detail3.Dpi = 254.0!
        Me.Detail3.HeightF = 51.0!
        Me.Detail3.Name = "Detail3"
        '
        'XrTable12
        '
        Me.XrTable12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable12.Dpi = 254.0!
        Me.XrTable12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow46})
        Me.XrTable12.SizeF = New System.Drawing.SizeF(1958.0!, 51.0!)
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow46
        '
        Me.XrTableRow46.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell125, Me.XrTableCell126, Me.XrTableCell128})
        Me.XrTableRow46.Dpi = 254.0!
        Me.XrTableRow46.Name = "XrTableRow46"
        Me.XrTableRow46.StylePriority.UseTextAlignment = False
        Me.XrTableRow46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow46.Weight = 1.0R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "historico_terceiro.data")})
        Me.XrTableCell125.Dpi = 254.0!
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell125.StylePriority.UsePadding = False
        Me.XrTableCell125.StylePriority.UseTextAlignment = False
        Me.XrTableCell125.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell125.Weight = 0.10257494948857654R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "historico_terceiro.hora")})
        Me.XrTableCell126.Dpi = 254.0!
        Me.XrTableCell126.Name = "XrTableCell126"
        Me.XrTableCell126.Weight = 0.10361972454254181R
        '
        'XrTableCell128
        '
        Me.XrTableCell128.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "historico_terceiro.descricao")})
        Me.XrTableCell128.Dpi = 254.0!
        Me.XrTableCell128.Multiline = True
        Me.XrTableCell128.Name = "XrTableCell128"
        Me.XrTableCell128.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell128.StylePriority.UsePadding = False
        Me.XrTableCell128.StylePriority.UseTextAlignment = False
        Me.XrTableCell128.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell128.Weight = 0.7938053259688815R
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrPanel9})
        Me.GroupHeader3.Dpi = 254.0!
        Me.GroupHeader3.HeightF = 104.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrTable11
        '
        Me.XrTable11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable11.Dpi = 254.0!
        Me.XrTable11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.0!)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow45})
        Me.XrTable11.SizeF = New System.Drawing.SizeF(1958.0!, 30.0!)
        Me.XrTable11.StylePriority.UseBorders = False
        '
        'XrTableRow45
        '
        Me.XrTableRow45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell121, Me.XrTableCell122, Me.XrTableCell124})
        Me.XrTableRow45.Dpi = 254.0!
        Me.XrTableRow45.Font = New DevExpress.Drawing.DXFont("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.StylePriority.UseBackColor = False
        Me.XrTableRow45.StylePriority.UseFont = False
        Me.XrTableRow45.StylePriority.UseTextAlignment = False
        Me.XrTableRow45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow45.Weight = 1.0R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.Dpi = 254.0!
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell121.StylePriority.UsePadding = False
        Me.XrTableCell121.StylePriority.UseTextAlignment = False
        Me.XrTableCell121.Text = "Data"
        Me.XrTableCell121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell121.Weight = 0.10257494948857654R
        '
        'XrTableCell122
        '
        Me.XrTableCell122.Dpi = 254.0!
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell122.Text = "Hora"
        Me.XrTableCell122.Weight = 0.10361974012863892R
        '
        'XrTableCell124
        '
        Me.XrTableCell124.Dpi = 254.0!
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell124.StylePriority.UsePadding = False
        Me.XrTableCell124.StylePriority.UseTextAlignment = False
        Me.XrTableCell124.Text = "Descrição"
        Me.XrTableCell124.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell124.Weight = 0.7930392225380449R
        '
        'XrPanel9
        '
        Me.XrPanel9.BackColor = System.Drawing.Color.Silver
        Me.XrPanel9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9})
        Me.XrPanel9.Dpi = 254.0!
        Me.XrPanel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.0!)
        Me.XrPanel9.Name = "XrPanel9"
        Me.XrPanel9.SizeF = New System.Drawing.SizeF(450.0!, 43.0!)
        Me.XrPanel9.StylePriority.UseBackColor = False
        Me.XrPanel9.StylePriority.UseBorders = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New DevExpress.Drawing.DXFont("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.ForeColor = System.Drawing.Color.Black
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(455.0!, 42.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "HISTÓRICO TERCEIRO"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rptAvisoSinistroAuto
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.detailCoberturas, Me.detailTerceiros, Me.TopMarginBand1, Me.BottomMarginBand1, Me.detailHSegurado, Me.detailHTerceiro})
        Me.DataMember = "cabec"
        Me.DataSource = Me.DsSinistro1
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New DevExpress.Drawing.DXMargins(98, 98, 99, 99)
        Me.PageHeight = 2794
        Me.PageWidth = 2159
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 10.58333!
        Me.Version = "16.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
