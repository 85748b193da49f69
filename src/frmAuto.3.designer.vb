Partial Class frmAuto
    Inherits DevExpress.XtraEditors.XtraForm

End Class
