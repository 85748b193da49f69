' Declares the controls and data components of a DevExpress form for working with a commission
' grade, plus a few fields of form state. Typed datasets feed the controls through BindingSource
' objects, and a grid with its view and columns shows the rows. The edits cover an instalment
' value, a note, a radio-group choice and a lookup.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFinanceiroSeguroGrade
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calParcelaCalculo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DsFinanceiroSeguro As SyteLio.dsFinanceiroSeguro
    ''' <summary>
    ''' A BindingSource sits between a typed dataset and its bound controls, so those controls
    ''' follow the source's current row.
    ''' </summary>
    Friend WithEvents SegformapagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsApoio As SyteLio.dsApoio
    Friend WithEvents AbancoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCliente As SyteLio.dsCliente
    Friend WithEvents ApessoaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AbandeiracartaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComparcelasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComrateioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraReplicar As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optAutomatica As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GradeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfiguraComissao As dsConfiguraComissao
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' GridControl1 shows its data through GridView1, whose columns can use RepositoryItemCalcEdit1
    ''' as an in-cell numeric editor.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents GradecomissaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' Public, so code outside the form can read or set it. As a Single it keeps about seven
    ''' significant digits, so 1234567.89 is stored as 1234567.875.
    ''' </summary>
    Public wn_valcomissao As Single
    ''' <summary>
    ''' The grade's commission per instalment; the load adds its columns.
    ''' </summary>
    Dim tbComissao As New DataTable

    ''' <summary>
    ''' &amp;H200 matches the Win32 CS_NOCLOSE class style, which disables a window's close button
    ''' when added to its class style.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

End Class
