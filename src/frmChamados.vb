' Declares the controls of a DevExpress form: bar buttons and sub-menus, a ribbon page with two
' page groups, and nav bar parts (a control, a group, a group control container) plus two panel
' controls. Every control field is Friend and WithEvents, so any method of this partial class can
' bind to its events with a Handles clause, and code in the same assembly can reach it. The
' Imports bring in OLE DB and SQL Server data access, grid views, reports and PDF viewing by short
' name. One Boolean is the only state kept beside the controls.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPdfViewer
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmChamados
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' Five buttons declared as a numbered series; each is its own field, so each needs its own
    ''' handler or one shared handler naming all five in its Handles clause.
    ''' </summary>
    Friend WithEvents cmdNovo1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNovo2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNovo3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNovo4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNovo5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem is a drop-down container; the layout save and delete buttons after it are plain
    ''' BarButtonItems and show under it only once added to its links.
    ''' </summary>
    Friend WithEvents navLayout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVerCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents ribIncluir As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The ribbon page is the tab; the two RibbonPageGroup fields after it are sections that show
    ''' only once placed in a page.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ribExcluir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribVisualizarDescricao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribAlterarTipo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribQuebraLinhas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ribFicha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribResumo As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A NavBarGroupControlContainer lets a nav bar group host ordinary controls such as the panels
    ''' that follow.
    ''' </summary>
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup4 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' Dim at class level makes this a Private field of frmChamados; it starts as False and keeps
    ''' its value for the life of each form instance.
    ''' </summary>
    Dim wl_quebra As Boolean

End Class
