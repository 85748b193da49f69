' Declares the controls and data components of a DevExpress form: a date editor, check editors,
' panels, a lookup editor, a radio group, grid columns with in-cell editors, binding sources, a
' typed dataset and navigation bar items named for filtering, printing and copying. Every field is
' Friend and WithEvents, so code in the same assembly can reach each one and methods can handle
' its events through Handles clauses. The DesignerGenerated attribute marks the class as
' maintained by the Windows Forms designer, which may rewrite hand edits made here.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMailCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Friend WithEvents dtInicioCampo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Declared WithEvents like the controls, so the dataset's events can be handled through
    ''' Handles clauses as well.
    ''' </summary>
    Friend WithEvents DsExtras As SyteLio.dsExtras
    Friend WithEvents AcamposcapaBindingSource As BindingSource
    ''' <summary>
    ''' Each check editor is its own named field rather than an item in a collection, so renaming
    ''' one in the designer breaks every Handles clause and reference that still uses the old name.
    ''' </summary>
    Friend WithEvents rPessoa As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rProdutor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rSeguradora As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rRamo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rEmissao As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rVigencia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rTipo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rExtra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents fraCampoTexto As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraCampoData As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tCampos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rEmailCadastrado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents camposselecionadosBindingSource1 As BindingSource
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' NavBarItem raises LinkClicked when the user clicks it, which WithEvents lets a method handle
    ''' directly.
    ''' </summary>
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navCopiar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optEmitido As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates that grid columns use to edit their cells, and one
    ''' instance can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AsexoBindingSource As BindingSource
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AtipopropostaBindingSource As BindingSource
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SeggrupoBindingSource As BindingSource
    Friend WithEvents colrenovar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rStatusCliente As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cStatusCliente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AstatusclienteBindingSource As BindingSource
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A memo repository item edits multi-line text inside a grid cell.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit

End Class
