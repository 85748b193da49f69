Partial Public Class frmNotas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, never from the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer

    Private tbGrupo As New DataTable
    Public tbCPNota As New DataTable

End Class
