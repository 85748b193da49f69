Partial Class frmAluguel
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public dsSeguro As New DataSet
    Private dsCompara As New DataSet
    Private dsEnvio As New DataSet
    Private vet_tabelas(6) As String
    Dim tbTrueFalse As New DataTable("tbTrueFalse")
    Dim wn_font As Integer = 11
End Class
