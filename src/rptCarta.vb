' Declares rptCarta with no members, importing DevExpress XtraReports UI types into scope.
Imports DevExpress.XtraReports.UI

Public Class rptCarta

End Class
