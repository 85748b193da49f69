' Declares the panel, group and navigation-bar controls of a DevExpress XtraForm as WithEvents
' fields, so Handles clauses in the partial class can bind to their events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMailCliente
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' The only navigation-bar item here; its events can be handled through Handles navFiltrar.
    ''' </summary>
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem
End Class
