' Declares the fields of a DevExpress form as one part of a partial class: grid columns, panels,
' date and calc editors, binding sources, a typed dataset, nav bar items, and a few flags and
' numbers kept as form state. DesignerGenerated marks the control fields as ones the Windows Forms
' designer writes. WithEvents on each control lets Handles clauses in this class attach to its
' events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Container for the form's non-visual components; it is Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtprevista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlprevisto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtrecebe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlrecebe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fraPremioTotal As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraParcelasTotal As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblParcelasTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl38 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtPrevista As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' Each BindingSource sits between a data source and the controls bound to it, so currency and
    ''' edits pass through it rather than straight to the data.
    ''' </summary>
    Friend WithEvents ComstatusBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Repository items are in-place editor settings that grid columns use for their cells, so one
    ''' item can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colval As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ComrateioBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed dataset instance whose tables the binding sources can point at.
    ''' </summary>
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents navFluxoLivre As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCalculoRestituicao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navOrdem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtProducao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkNaoAlterarParcelas As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents fraNaoAlterarParcelas As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFGA As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl33 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calFGA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl40 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit


    ''' <summary>
    ''' Boolean fields start as False until code sets them.
    ''' </summary>
    Dim wl_primeira As Boolean
    Dim wl_alteraiof As Boolean
    ''' <summary>
    ''' Public Single fields can be read and written by other classes, and they hold about seven
    ''' significant digits.
    ''' </summary>
    Public wn_iofpadrao As Single
    Public wn_valcomissao As Single
    Dim wc_tab_pl As String

    Dim wl_editoudataprevisa As Boolean

    ''' <summary>
    ''' With no As clause, the constant takes its type from the hexadecimal literal, which is
    ''' Integer.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200
End Class
