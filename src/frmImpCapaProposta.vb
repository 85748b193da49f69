' Declares, as designer-managed fields, the controls, grid columns, binding sources and typed data
' sets of a DevExpress form. Every field is Friend and WithEvents: code in the same assembly can
' reach each control, and handlers with Handles clauses attach to whatever object the field holds.
' Assigning a new object to a field detaches those handlers from the old one and attaches them to
' the new one. The DesignerGenerated attribute marks the declarations as owned by the Visual
' Studio designer, which may rewrite them when the form is redesigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmImpCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A DateEdit's EditValue is Nothing while the box is empty, so readers must check for it
    ''' before converting to a date.
    ''' </summary>
    Friend WithEvents dtInicioCampo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Visual Basic ignores letter case, so this field and its type dsExtras share a name; in
    ''' expressions inside the class the name resolves to the field.
    ''' </summary>
    Friend WithEvents DsExtras As dsExtras
    ''' <summary>
    ''' A BindingSource sits between a data set table and the controls bound to it, so every control
    ''' bound through the same source follows one shared current row.
    ''' </summary>
    Friend WithEvents AcamposcapaBindingSource As System.Windows.Forms.BindingSource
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
    Friend WithEvents rEnderecoCadastrado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents camposselecionadosBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A NavBarItem raises LinkClicked when the user clicks its link, and that event is where a
    ''' Handles clause attaches the item's action.
    ''' </summary>
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsImp As dsImp
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navCarta As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A RadioGroup reports the chosen item's value through EditValue, and SelectedIndex is -1
    ''' while no item is chosen.
    ''' </summary>
    Friend WithEvents optEmitido As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor configuration that grid columns use for in-place editing; a
    ''' lookup shows the display text for a stored key found in its data source.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AsexoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AtipopropostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SeggrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colrenovar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rApenasSemEmail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rStatusCliente As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' EditValue holds the ValueMember value of the chosen row, not the text shown to the user.
    ''' </summary>
    Friend WithEvents cStatusCliente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AstatusclienteBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The scrollable container shows scroll bars once its children extend beyond its visible area.
    ''' </summary>
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rTemRamo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cTemRamo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rInicioVigencia As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' With dInicioInicio, this gives a date range, and each end can be empty independently of the
    ''' other.
    ''' </summary>
    Friend WithEvents dInicioFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dInicioInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem

End Class
