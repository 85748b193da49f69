Partial Class frmProducaoDetalhada
    Inherits DevExpress.XtraEditors.XtraForm

End Class
