''' <summary>
''' Shows the import text from stImporta.vertexto in a memo on load.
''' </summary>
Public Class frmImportaVerTexto

    Private Sub frmImportaVerTexto_Load(sender As Object, e As EventArgs) Handles Me.Load
        MemoEdit1.Text = stImporta.vertexto
        MemoEdit1.SelectedText = ""
    End Sub
End Class
