Partial Class rptPropostaFianca
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
