Partial Class frmBaixaComisao
    Inherits DevExpress.XtraEditors.XtraForm

End Class
