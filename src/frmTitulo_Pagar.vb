' Declares the designer-generated part of a DevExpress form: the ribbon commands, a navigation bar
' with a control container, panels, group controls and labels, and two DataTables the form exposes
' publicly. Because the class is Partial, these declarations merge with every other part named
' frmTitulo_Pagar into a single class. Nothing in this part creates, places or fills these
' objects; it only names and types them. The WithEvents buttons can then be handled through
' Handles clauses anywhere in the class.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms
Imports Google.Apis.Drive.v3.Data
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTitulo_Pagar
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the bar items WithEvents lets any method of the class subscribe to their ItemClick
    ''' or other events through a Handles clause, and assigning a new object to such a field moves
    ''' those handlers onto the new object.
    ''' </summary>
    Friend WithEvents cmdAlterarLocal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarContaPrevista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCanelar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSomatoria As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents navLayout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiLayout2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVerCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdChamado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNovo5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPedidoCompra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFornecedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdZerarDiferenca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOutroAno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdClonar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerLancamento As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarButtonItem shows on the ribbon only through a link placed in a RibbonPageGroup, so the
    ''' page and its two groups are what decide where the commands above appear.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A NavBarGroupControlContainer lets a navigation bar group display ordinary controls instead
    ''' of only link items.
    ''' </summary>
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup4 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is a ribbon bar item like the commands at the top, and its place in this list does not
    ''' set its position on the ribbon.
    ''' </summary>
    Friend WithEvents cmdRecibo As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' These are plain fields, not WithEvents, so no Handles clause can subscribe to their events.
    ''' They start as empty tables until code assigns them. Being Public, other forms can read or replace
    ''' them.
    ''' </summary>
    Public tbTitulo As New DataTable, tbLocal As New DataTable
End Class
