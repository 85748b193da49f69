' The designer half of a DevExpress form: it declares the form's controls, two binding sources and
' three empty data holders created with each instance, plus the constructor and Dispose override
' that tie the designer's component container to the form's lifetime.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGraficoProducao
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rDocumentos As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rTipo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cTipo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AtipopropostaBindingSource As BindingSource
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSinistro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComissoesGraficoBindingSource1 As BindingSource
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' Each form instance gets its own data set and tables, and all three start empty with no
    ''' columns.
    ''' </summary>
    Dim tbComissoes As New DataTable
    Dim dsTabelas As New DataSet
    Dim tbSinistro As New DataTable

    ''' <summary>
    ''' The WithEvents fields above stay Nothing until InitializeComponent assigns them, so nothing
    ''' should use them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization, and only
        ' if the container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, even when the container is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
