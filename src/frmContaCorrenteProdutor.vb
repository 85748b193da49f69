Partial Public Class frmContaCorrenteProdutor
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public tbProdutores As New DataTable
    Public tbExtrato As New DataTable
    Private tbBanco As New DataTable
    Private tbTipoPix As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer may create no components, and they are released only on explicit disposal,
        ' never from finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base form cleanup runs in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
