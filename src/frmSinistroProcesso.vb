' Declares the designer-managed half of a DevExpress form: fields for its buttons, grids, tab
' pages, panels, editors and text boxes, plus a shared dataset and a counter. Because the class is
' Partial, every field here can also be used by code in the class's other parts. The attribute
' marks the class as designer-generated.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSinistroProcesso
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any part of the partial class attach handlers with Handles clauses.
    ''' Assigning a new control to one of these fields moves those handlers from the old control to
    ''' the new one.
    ''' </summary>
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This is an unqualified WinForms BindingSource, so it depends on the System.Windows.Forms
    ''' namespace being imported. Controls bound through it follow its current item.
    ''' </summary>
    Friend WithEvents SinistroterceiroBindingSource As BindingSource
    ''' <summary>
    ''' Repository items hold editor settings that grid columns can use as in-place editors. One
    ''' item can serve several columns, so changing it affects every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbBonus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fraFranquiaAuto As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblFranquiaAuto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraAdvogado As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtAdvogado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtReclamante As DevExpress.XtraEditors.TextEdit
    Friend WithEvents calValorAcao As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents fraBonusRE As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbBonusRE As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' These are standard WinForms RichTextBox controls, not DevExpress editors. Their Rtf property
    ''' keeps formatting, while Text returns plain text only.
    ''' </summary>
    Friend WithEvents txtDescricao As RichTextBox
    Friend WithEvents txtDanos As RichTextBox
    Friend WithEvents txtLocal As RichTextBox
    Friend WithEvents txtMotivoRecusa As RichTextBox
    Friend WithEvents txtObs As RichTextBox
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblOficina2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCondutor2 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Declared Public as a plain DataSet, unlike the Friend controls and the typed DsSinistro
    ''' field, so it is reachable from outside the assembly; the load clears it before the
    ''' service's dataset replaces it.
    ''' </summary>
    Public dsTabelasSinistro As New System.Data.DataSet
    ''' <summary>
    ''' The field starts at 0 until something assigns it. Being Private to the class, it is shared
    ''' by all of the class's partial parts for the form's lifetime.
    ''' </summary>
    Private wn_qtdterceiros As Integer
End Class
