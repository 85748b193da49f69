Partial Class rptPropostaViagem
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
