''' <summary>
''' Each of five toolbar buttons writes a distinct code to the shared VariaveisPublicas.stVar.codigo
''' and then disposes the form, so the value of the last button clicked outlives the form.
''' </summary>
Public Class frmMigrarSegFlexTipo

    Private Sub cmdClientes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdClientes.ItemClick
        ' The code is written before Dispose, so it is already stored when the form goes away.
        VariaveisPublicas.stVar.codigo = 1
        Me.Dispose()
    End Sub

    Private Sub cmdComissao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdComissao.ItemClick
        VariaveisPublicas.stVar.codigo = 2
        Me.Dispose()
    End Sub

    Private Sub cmdPagar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPagar.ItemClick
        VariaveisPublicas.stVar.codigo = 3
        Me.Dispose()
    End Sub

    Private Sub cmdFuso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFuso.ItemClick
        VariaveisPublicas.stVar.codigo = 4
        Me.Dispose()
    End Sub

    Private Sub cmdSair3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair3.ItemClick
        ' This button uses 0, apart from the 1 to 4 of the other buttons.
        VariaveisPublicas.stVar.codigo = 0
        Me.Dispose()
    End Sub
End Class
