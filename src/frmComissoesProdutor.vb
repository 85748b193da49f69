Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmComissoesProdutor
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    ''' <summary>
    ''' A Dim at class level is Private to the form. Each form instance starts with this flag set to
    ''' False.
    ''' </summary>
    Dim wl_quebra As Boolean

End Class
