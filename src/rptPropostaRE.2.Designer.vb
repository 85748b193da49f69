Partial Class rptPropostaRE
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
