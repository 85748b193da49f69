' Declares the designer-managed part of a DevExpress form: a component container and two ribbon
' page groups that other partial code can handle.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEstornaComisao
    Inherits DevExpress.XtraEditors.XtraForm

    'Necessário pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class bind to these groups through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

End Class
