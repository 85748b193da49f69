' Declares the designer-generated half of a partial DevExpress XtraForm: a ribbon page, its page
' groups, sub-menus and buttons, plus four DataTables that the rest of the class works with.
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSinistroAcompanhamento
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these items with Handles clauses, and it moves those
    ''' bindings whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdHistoricoSegurado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHistoricoTerceiro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdDigitalSinistro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDigitalProposta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdImpListagem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImpAviso As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdExcluirSinistro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirTerceiro As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' It is Public and created with the instance, so code outside the form can read or fill it,
    ''' and it starts empty rather than Nothing.
    ''' </summary>
    Public tbSinistros As New DataTable
    ''' <summary>
    ''' These private tables also start empty, with no columns.
    ''' </summary>
    Private tbStatus As New DataTable
    Private tbGrupo As New DataTable
    Private tbPessoa As New DataTable

    ''' <summary>
    ''' This flag starts as False until the class sets it.
    ''' </summary>
    Private wl_quebra As Boolean

End Class
