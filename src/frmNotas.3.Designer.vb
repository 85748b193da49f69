Partial Class frmNotas
    Inherits DevExpress.XtraEditors.XtraForm

End Class
