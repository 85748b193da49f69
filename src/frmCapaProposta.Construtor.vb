' Declares form-level data tables, a public DataSet and an integer starting at 11, builds the form
' through InitializeComponent, and releases designer components on disposal.
Imports DevExpress.XtraEditors
Imports System.Management
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.OleDb

Partial Public Class frmCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Dim tbTipoEndosso As New DataTable
    Dim tbProduto As New DataTable
    ''' <summary>
    ''' Public, so code outside the form can read or fill this DataSet.
    ''' </summary>
    Public dsCapa As New DataSet
    Dim tbCapaCompara As New DataTable

    Dim wn_font As Integer = 11

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not during finalization, and
        ' only when the designer container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
