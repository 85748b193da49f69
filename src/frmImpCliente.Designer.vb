Partial Class frmImpCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Variável de designer necessária.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public dsTabelas As New DataSet
    Dim tbMala As New DataTable
    Dim tbDias As New dsApoio.a_diasDataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
