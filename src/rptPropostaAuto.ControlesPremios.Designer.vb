Partial Class rptPropostaAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCab2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCab3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCab4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCab5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celDet1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celDet2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celDet3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celDet4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celDet5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow55 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblSeguro As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblItens As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFGA2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFGA1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow56 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
End Class
