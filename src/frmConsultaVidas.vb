' Declares a DevExpress form's controls and the state it keeps between event handlers: tab pages,
' two date editors, a radio group, and a grid with its view, columns and a binding source. Two
' datasets and an integer sit at form level. The constructor's only step is the call to
' InitializeComponent.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConsultaVidas
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinalData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicioData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents VidasdetalhadoclienteBindingSource As BindingSource
    Friend WithEvents optEmissao As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' Both datasets are created with the form and live as long as it does, so any handler sees the
    ''' same tables.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Dim dsConsulta As New DataSet
    ''' <summary>
    ''' Holds 0 until code assigns it, so 0 doubles as the value before any assignment.
    ''' </summary>
    Dim wn_clienteescolhido As Integer

    ''' <summary>
    ''' Runs InitializeComponent before anything else, so code added here should come after that
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
