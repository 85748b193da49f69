Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmEstornaComisao
    Inherits DevExpress.XtraEditors.XtraForm

    Public tbSeguradora As New DataTable
    Public tbProdutor As New DataTable
    Public tbComissoes As New DataTable
    Dim tbGrupoProposta As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only on an explicit Dispose call; components stays Nothing when the designer adds none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, after the components, so the form's own resources are released too.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer

End Class
