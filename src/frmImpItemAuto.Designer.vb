Partial Class frmImpItemAuto
    Inherits DevExpress.XtraEditors.XtraForm

    Public dsTabelas As DataSet = New DataSet()
    Private tbMala As DataTable = New DataTable()

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
End Class
