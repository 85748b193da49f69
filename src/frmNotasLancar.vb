' Designer-side part of a DevExpress XtraForm holding its WithEvents controls, several DataTables
' and the component container. The constructor builds the controls, and Dispose releases the
' container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CpccustoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit

    ''' <summary>
    ''' Field initializers run before InitializeComponent in the constructor, so no table is ever
    ''' Nothing. tbLocalTitulo and tbTitulo are Public, so code outside the form can reach them.
    ''' </summary>
    Dim tbCPNota As New DataTable
    Dim tbFormapagto As New DataTable
    Dim tbContaCorrente As New DataTable
    Public tbLocalTitulo As New DataTable
    Public tbTitulo As New DataTable
    Dim tbSelecionaGrupo As New DataTable
    Dim tbCentroCusto As New DataTable
    Dim tbTituloCompara As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing if no container-owned component was added, and it is only
        ' released when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
