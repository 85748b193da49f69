' Declares the client form's data tables, dataset and working fields, builds its designer controls
' on construction and releases designer components on disposal.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Partial Public Class frmClientes : Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public tbCliente As DataTable = New DataTable
    Dim tbEndereco As DataTable = New DataTable
    Dim tbFone As DataTable = New DataTable
    Dim tbInternet As DataTable = New DataTable
    Public tbConta As DataTable = New DataTable
    Public dsClienteWeb As DataSet = New DataSet
    Dim wc_novocodigocliente As String = ""
    Dim wc_codigoclienteload As String = ""
    Dim wn_font As Integer = 11

    ''' <summary>
    ''' Field initializers run before this body, so the empty tables and blank strings already exist
    ''' when the designer controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, and it is released only on an explicit Dispose,
        ' not from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
