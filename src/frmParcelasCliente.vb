' Declares the ribbon commands, sub-menus, ribbon page and groups, grid columns, lookup editors
' and binding sources of a designer-generated partial form derived from XtraForm. Each field is
' Friend WithEvents, so any code in the assembly can reach it, and methods can attach to its
' events with a Handles clause. Assigning a new object to such a field moves those Handles
' bindings to the new object.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmParcelasCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarButtonItem raises ItemClick when pressed, which is where a Handles clause usually
    ''' attaches behaviour.
    ''' </summary>
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdConferidoRetaguarda As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPedidoCompra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFornecedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdZerarDiferenca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOutroAno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdClonar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEnviar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem acts as a drop-down that holds other bar items rather than performing an action
    ''' of its own.
    ''' </summary>
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdImprimirRel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraVencimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribAlterarTipo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribQuebraLinhas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdMarcar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDesmarcar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFinanceiroProposta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdChamado As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonPage contains RibbonPageGroup objects, and each group displays bar items. These
    ''' fields only hold references to them.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdClientes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdChamados As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdChamadosCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdIncluirChamado As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A GridColumn shows a lookup instead of raw values only when its ColumnEdit is set to a
    ''' repository item, such as the lookup editors declared alongside it.
    ''' </summary>
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' A BindingSource can serve as the DataSource of a lookup editor, supplying the list from
    ''' which the displayed text for each stored key is taken.
    ''' </summary>
    Friend WithEvents StatusgeralBindingSource As BindingSource
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit12 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AtipopropostaBindingSource As BindingSource
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn

End Class
