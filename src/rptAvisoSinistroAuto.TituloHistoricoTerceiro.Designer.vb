Partial Class rptAvisoSinistroAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrPanel9 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
End Class
