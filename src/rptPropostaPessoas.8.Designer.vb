Partial Class rptPropostaPessoas
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
