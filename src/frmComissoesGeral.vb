' Designer-generated partial DevExpress form part that declares an event-raising navigation bar
' item and a private Boolean flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmComissoesGeral
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem

    Private wl_quebra As Boolean
End Class
