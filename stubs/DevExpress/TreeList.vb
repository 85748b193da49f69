' Stand-in for the DevExpress tree list used by SyteLio (see README).
Namespace DevExpress.XtraTreeList.Filtering.Helpers
    Partial Public Class FilterHelper
    End Class
End Namespace
