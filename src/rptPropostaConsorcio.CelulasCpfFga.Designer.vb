Partial Class rptPropostaConsorcio
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFGA2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFGA1 As DevExpress.XtraReports.UI.XRTableCell
End Class
