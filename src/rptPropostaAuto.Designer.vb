Partial Class rptPropostaAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow55 = New DevExpress.XtraReports.UI.XRTableRow()
        lblSeguro = New DevExpress.XtraReports.UI.XRTableCell()
        lblItens = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell139 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell141 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        cellCPF = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        pctLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        lblCorretora = New DevExpress.XtraReports.UI.XRLabel()
        lblDataHora = New DevExpress.XtraReports.UI.XRLabel()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable28 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow51 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell129 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell166 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow52 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell184 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell189 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        cellCNH = New DevExpress.XtraReports.UI.XRTableCell()
        cellValidadeCNH = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell126 = New DevExpress.XtraReports.UI.XRTableCell()
        DsSeguro1 = New dsSeguro()
        DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport3 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail4 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport4 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail5 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        cellFGA2 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        celDet1 = New DevExpress.XtraReports.UI.XRTableCell()
        celDet2 = New DevExpress.XtraReports.UI.XRTableCell()
        celDet3 = New DevExpress.XtraReports.UI.XRTableCell()
        celDet4 = New DevExpress.XtraReports.UI.XRTableCell()
        celDet5 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader10 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable29 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow53 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow54 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        cellIOF = New DevExpress.XtraReports.UI.XRTableCell()
        cellFGA1 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        celCab1 = New DevExpress.XtraReports.UI.XRTableCell()
        celCab2 = New DevExpress.XtraReports.UI.XRTableCell()
        celCab3 = New DevExpress.XtraReports.UI.XRTableCell()
        celCab4 = New DevExpress.XtraReports.UI.XRTableCell()
        celCab5 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport5 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail6 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader11 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable32 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow50 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport6 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail7 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport7 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail8 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable18 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport8 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail9 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable21 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow45 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell187 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell190 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell191 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell98 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell142 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell149 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow40 = New DevExpress.XtraReports.UI.XRTableRow()
        cellRenavam = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell151 = New DevExpress.XtraReports.UI.XRTableCell()
        cellCI = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell153 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell154 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell155 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell156 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow41 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell157 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell158 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell159 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell160 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell161 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell162 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell163 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow43 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell171 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell172 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell173 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell174 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell175 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell176 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell168 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow44 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell178 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell179 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell180 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell181 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell182 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell183 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell169 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport9 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail10 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable13 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell132 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell133 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell93 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell131 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport10 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail11 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell91 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable15 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell134 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport11 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail12 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable16 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell148 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell144 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell137 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell147 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell145 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell146 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow56 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable17 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell136 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell138 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell()
        cellCPFCondutor = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell95 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell99 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell135 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell92 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport12 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail13 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable20 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow39 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell143 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader6 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable19 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell94 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell97 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport13 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail14 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable22 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader7 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable14 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell100 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport14 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail15 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable24 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader8 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable23 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        DetailReport15 = New DevExpress.XtraReports.UI.DetailReportBand()
        Detail16 = New DevExpress.XtraReports.UI.DetailBand()
        XrTable26 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow46 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        GroupHeader9 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrTable25 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow42 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTable27 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow47 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow48 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell127 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableRow49 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell119 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell125 = New DevExpress.XtraReports.UI.XRTableCell()
        ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DsSeguro1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrTable5})
        Detail.Dpi = 254.0!
        Detail.HeightF = 345.0!
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        XrTable5.Dpi = 254.0!
        XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        XrTable5.Name = "XrTable5"
        XrTable5.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow16, XrTableRow55, XrTableRow11, XrTableRow12, XrTableRow13, XrTableRow14, XrTableRow7, XrTableRow9})
        XrTable5.SizeF = New System.Drawing.SizeF(1894.0!, 345.0!)
        XrTable5.StylePriority.UsePadding = False
        '
        'XrTableRow16
        '
        XrTableRow16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        XrTableRow16.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell61, XrTableCell64})
        XrTableRow16.Dpi = 254.0!
        XrTableRow16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableRow16.Name = "XrTableRow16"
        XrTableRow16.StylePriority.UseBackColor = False
        XrTableRow16.StylePriority.UseBorders = False
        XrTableRow16.StylePriority.UseFont = False
        XrTableRow16.Weight = 0.09575112464298698R
        '
        'XrTableCell61
        '
        XrTableCell61.Dpi = 254.0!
        XrTableCell61.Name = "XrTableCell61"
        XrTableCell61.StylePriority.UseTextAlignment = False
        XrTableCell61.Text = "SEGURO"
        XrTableCell61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell61.Weight = 0.810454065469905R
        '
        'XrTableCell64
        '
        XrTableCell64.Dpi = 254.0!
        XrTableCell64.Name = "XrTableCell64"
        XrTableCell64.StylePriority.UseTextAlignment = False
        XrTableCell64.Text = "QTD. ITENS"
        XrTableCell64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell64.Weight = 0.18954593453009505R
        '
        'XrTableRow55
        '
        XrTableRow55.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTableRow55.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {lblSeguro, lblItens})
        XrTableRow55.Dpi = 254.0!
        XrTableRow55.Name = "XrTableRow55"
        XrTableRow55.StylePriority.UseBorders = False
        XrTableRow55.Weight = 0.15958521011095084R
        '
        'lblSeguro
        '
        lblSeguro.Dpi = 254.0!
        lblSeguro.Name = "lblSeguro"
        lblSeguro.StylePriority.UseTextAlignment = False
        lblSeguro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        lblSeguro.Weight = 0.810454065469905R
        '
        'lblItens
        '
        lblItens.Dpi = 254.0!
        lblItens.Multiline = True
        lblItens.Name = "lblItens"
        lblItens.StylePriority.UseTextAlignment = False
        lblItens.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        lblItens.Weight = 0.18954593453009505R
        '
        'XrTableRow11
        '
        XrTableRow11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        XrTableRow11.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell30, XrTableCell38, XrTableCell31, XrTableCell36, XrTableCell32})
        XrTableRow11.Dpi = 254.0!
        XrTableRow11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableRow11.Name = "XrTableRow11"
        XrTableRow11.StylePriority.UseBackColor = False
        XrTableRow11.StylePriority.UseBorders = False
        XrTableRow11.StylePriority.UseFont = False
        XrTableRow11.Weight = 0.09575113073067976R
        '
        'XrTableCell30
        '
        XrTableCell30.Dpi = 254.0!
        XrTableCell30.Name = "XrTableCell30"
        XrTableCell30.StylePriority.UseTextAlignment = False
        XrTableCell30.Text = "VIGÊNCIA"
        XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell30.Weight = 0.13991552270327348R
        '
        'XrTableCell38
        '
        XrTableCell38.Dpi = 254.0!
        XrTableCell38.Name = "XrTableCell38"
        XrTableCell38.StylePriority.UseTextAlignment = False
        XrTableCell38.Text = "EMISSÃO"
        XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell38.Weight = 0.1282998944033791R
        '
        'XrTableCell31
        '
        XrTableCell31.Dpi = 254.0!
        XrTableCell31.Name = "XrTableCell31"
        XrTableCell31.StylePriority.UseTextAlignment = False
        XrTableCell31.Text = "TIPO DE PROPOSTA"
        XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell31.Weight = 0.3136219640971489R
        '
        'XrTableCell36
        '
        XrTableCell36.Dpi = 254.0!
        XrTableCell36.Name = "XrTableCell36"
        XrTableCell36.StylePriority.UseTextAlignment = False
        XrTableCell36.Text = "PRODUTOR"
        XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell36.Weight = 0.2286166842661035R
        '
        'XrTableCell32
        '
        XrTableCell32.Dpi = 254.0!
        XrTableCell32.Name = "XrTableCell32"
        XrTableCell32.StylePriority.UseTextAlignment = False
        XrTableCell32.Text = "RAMO/SEGURADORA"
        XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell32.Weight = 0.18954593453009505R
        '
        'XrTableRow12
        '
        XrTableRow12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell33, XrTableCell39, XrTableCell34, XrTableCell37, XrTableCell35})
        XrTableRow12.Dpi = 254.0!
        XrTableRow12.Name = "XrTableRow12"
        XrTableRow12.StylePriority.UseBorders = False
        XrTableRow12.StylePriority.UseTextAlignment = False
        XrTableRow12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableRow12.Weight = 0.3032119109366395R
        '
        'XrTableCell33
        '
        XrTableCell33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.vigencia")})
        XrTableCell33.Dpi = 254.0!
        XrTableCell33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell33.Multiline = True
        XrTableCell33.Name = "XrTableCell33"
        XrTableCell33.StylePriority.UseFont = False
        XrTableCell33.StylePriority.UseTextAlignment = False
        XrTableCell33.Text = "08/08/2008 08/08/2008"
        XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell33.Weight = 0.13991552270327348R
        '
        'XrTableCell39
        '
        XrTableCell39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.emissao")})
        XrTableCell39.Dpi = 254.0!
        XrTableCell39.Name = "XrTableCell39"
        XrTableCell39.StylePriority.UseTextAlignment = False
        XrTableCell39.Text = "08/08/2008"
        XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell39.Weight = 0.1282998944033791R
        '
        'XrTableCell34
        '
        XrTableCell34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.tipoproposta")})
        XrTableCell34.Dpi = 254.0!
        XrTableCell34.Multiline = True
        XrTableCell34.Name = "XrTableCell34"
        XrTableCell34.Text = "ENDOSSO DE SUBSTITUIÇÃO DE VEÍCULO"
        XrTableCell34.Weight = 0.3136219640971489R
        '
        'XrTableCell37
        '
        XrTableCell37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.produtor")})
        XrTableCell37.Dpi = 254.0!
        XrTableCell37.Multiline = True
        XrTableCell37.Name = "XrTableCell37"
        XrTableCell37.Text = "CARLOS MENDES"
        XrTableCell37.Weight = 0.2286166842661035R
        '
        'XrTableCell35
        '
        XrTableCell35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.seguradora")})
        XrTableCell35.Dpi = 254.0!
        XrTableCell35.Multiline = True
        XrTableCell35.Name = "XrTableCell35"
        XrTableCell35.Text = "PORTO SEGURO"
        XrTableCell35.Weight = 0.18954593453009505R
        '
        'XrTableRow13
        '
        XrTableRow13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        XrTableRow13.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell42, XrTableCell43, XrTableCell44, XrTableCell139})
        XrTableRow13.Dpi = 254.0!
        XrTableRow13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableRow13.Name = "XrTableRow13"
        XrTableRow13.StylePriority.UseBackColor = False
        XrTableRow13.StylePriority.UseBorders = False
        XrTableRow13.StylePriority.UseFont = False
        XrTableRow13.Weight = 0.09575112464298698R
        '
        'XrTableCell42
        '
        XrTableCell42.Dpi = 254.0!
        XrTableCell42.Name = "XrTableCell42"
        XrTableCell42.StylePriority.UseTextAlignment = False
        XrTableCell42.Text = "NÚMERO DA PROPOSTA"
        XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell42.Weight = 0.4582893347412883R
        '
        'XrTableCell43
        '
        XrTableCell43.Dpi = 254.0!
        XrTableCell43.Name = "XrTableCell43"
        XrTableCell43.StylePriority.UseTextAlignment = False
        XrTableCell43.Text = "NÚMERO DA APÓLICE"
        XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell43.Weight = 0.1900739176346357R
        '
        'XrTableCell44
        '
        XrTableCell44.Dpi = 254.0!
        XrTableCell44.Name = "XrTableCell44"
        XrTableCell44.StylePriority.UseTextAlignment = False
        XrTableCell44.Text = "NÚMERO ENDOSSO"
        XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell44.Weight = 0.162090813093981R
        '
        'XrTableCell139
        '
        XrTableCell139.Dpi = 254.0!
        XrTableCell139.Name = "XrTableCell139"
        XrTableCell139.Text = "GRUPO"
        XrTableCell139.Weight = 0.18954593453009505R
        '
        'XrTableRow14
        '
        XrTableRow14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell45, XrTableCell46, XrTableCell47, XrTableCell141})
        XrTableRow14.Dpi = 254.0!
        XrTableRow14.Name = "XrTableRow14"
        XrTableRow14.StylePriority.UseBorders = False
        XrTableRow14.Weight = 0.12766816213218746R
        '
        'XrTableCell45
        '
        XrTableCell45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.nproposta")})
        XrTableCell45.Dpi = 254.0!
        XrTableCell45.Name = "XrTableCell45"
        XrTableCell45.StylePriority.UseTextAlignment = False
        XrTableCell45.Text = "XrTableCell45"
        XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell45.Weight = 0.4582893347412883R
        '
        'XrTableCell46
        '
        XrTableCell46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.napolice")})
        XrTableCell46.Dpi = 254.0!
        XrTableCell46.Name = "XrTableCell46"
        XrTableCell46.StylePriority.UseTextAlignment = False
        XrTableCell46.Text = "XrTableCell46"
        XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell46.Weight = 0.1900739176346357R
        '
        'XrTableCell47
        '
        XrTableCell47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.nendosso")})
        XrTableCell47.Dpi = 254.0!
        XrTableCell47.Name = "XrTableCell47"
        XrTableCell47.StylePriority.UseTextAlignment = False
        XrTableCell47.Text = "XrTableCell47"
        XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell47.Weight = 0.162090813093981R
        '
        'XrTableCell141
        '
        XrTableCell141.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.descricaogrupo")})
        XrTableCell141.Dpi = 254.0!
        XrTableCell141.Name = "XrTableCell141"
        XrTableCell141.Text = "XrTableCell141"
        XrTableCell141.Weight = 0.18954593453009505R
        '
        'XrTableRow7
        '
        XrTableRow7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        XrTableRow7.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell24, cellCPF})
        XrTableRow7.Dpi = 254.0!
        XrTableRow7.Name = "XrTableRow7"
        XrTableRow7.StylePriority.UseBackColor = False
        XrTableRow7.StylePriority.UseBorders = False
        XrTableRow7.Weight = 0.09575112464298698R
        '
        'XrTableCell24
        '
        XrTableCell24.Dpi = 254.0!
        XrTableCell24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell24.Name = "XrTableCell24"
        XrTableCell24.StylePriority.UseFont = False
        XrTableCell24.StylePriority.UseTextAlignment = False
        XrTableCell24.Text = "NOME"
        XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell24.Weight = 0.810454065469905R
        '
        'cellCPF
        '
        cellCPF.Dpi = 254.0!
        cellCPF.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cellCPF.Name = "cellCPF"
        cellCPF.StylePriority.UseFont = False
        cellCPF.StylePriority.UseTextAlignment = False
        cellCPF.Text = "CPF/CNPJ"
        cellCPF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        cellCPF.Weight = 0.18954593453009505R
        '
        'XrTableRow9
        '
        XrTableRow9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell49, XrTableCell52})
        XrTableRow9.Dpi = 254.0!
        XrTableRow9.Name = "XrTableRow9"
        XrTableRow9.StylePriority.UseBorders = False
        XrTableRow9.Weight = 0.127668196432589R
        '
        'XrTableCell49
        '
        XrTableCell49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.nomecliente")})
        XrTableCell49.Dpi = 254.0!
        XrTableCell49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell49.Multiline = True
        XrTableCell49.Name = "XrTableCell49"
        XrTableCell49.StylePriority.UseFont = False
        XrTableCell49.StylePriority.UseTextAlignment = False
        XrTableCell49.Text = "XrTableCell49"
        XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell49.Weight = 0.810454065469905R
        '
        'XrTableCell52
        '
        XrTableCell52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "capa.cpfcnpj")})
        XrTableCell52.Dpi = 254.0!
        XrTableCell52.Name = "XrTableCell52"
        XrTableCell52.StylePriority.UseTextAlignment = False
        XrTableCell52.Text = "XrTableCell52"
        XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell52.Weight = 0.18954593453009505R
        '
        'PageHeader
        '
        PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {pctLogo, XrLabel1, lblCorretora, lblDataHora, XrPageInfo1, lblTitulo})
        PageHeader.Dpi = 254.0!
        PageHeader.HeightF = 193.0!
        PageHeader.Name = "PageHeader"
        PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pctLogo
        '
        pctLogo.Dpi = 254.0!
        pctLogo.LocationFloat = New DevExpress.Utils.PointFloat(1513.0!, 0.0!)
        pctLogo.Name = "pctLogo"
        pctLogo.SizeF = New System.Drawing.SizeF(380.0!, 190.0!)
        pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrLabel1
        '
        XrLabel1.Dpi = 254.0!
        XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 138.0!)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrLabel1.SizeF = New System.Drawing.SizeF(508.0!, 53.0!)
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.StylePriority.UseTextAlignment = False
        XrLabel1.Text = "Número Pasta:"
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCorretora
        '
        lblCorretora.Dpi = 254.0!
        lblCorretora.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCorretora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.0!)
        lblCorretora.Name = "lblCorretora"
        lblCorretora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        lblCorretora.SizeF = New System.Drawing.SizeF(1376.0!, 42.0!)
        lblCorretora.StylePriority.UseFont = False
        lblCorretora.StylePriority.UseTextAlignment = False
        lblCorretora.Text = "nome da corretora"
        lblCorretora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDataHora
        '
        lblDataHora.Dpi = 254.0!
        lblDataHora.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDataHora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 95.0!)
        lblDataHora.Name = "lblDataHora"
        lblDataHora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        lblDataHora.SizeF = New System.Drawing.SizeF(339.0!, 42.0!)
        lblDataHora.StylePriority.UseFont = False
        lblDataHora.StylePriority.UseTextAlignment = False
        lblDataHora.Text = "05.11.2008 – 16:33 – Página:"
        lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        XrPageInfo1.Dpi = 254.0!
        XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(339.0!, 95.0!)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        XrPageInfo1.SizeF = New System.Drawing.SizeF(64.0!, 42.0!)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
