Partial Class frmPrevidencia
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Public dsSeguro As New DataSet
    Dim dsCompara As New DataSet
    Dim dsEnvio As New DataSet
    Dim vet_tabelas(3) As String
    Dim tbTrueFalse As New DataTable("tbTrueFalse")
    Dim wn_font As Integer = 11

End Class
