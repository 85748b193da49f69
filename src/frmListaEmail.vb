Public Class frmListaEmail

    Private Sub frmListaEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MemoEdit1.Text = stMail.listaemail
    End Sub

    Private Sub navCopiar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiar.LinkClicked
        ' The memo's current text, including user edits, is copied; an empty memo clears
        ' the clipboard instead.
        If String.IsNullOrEmpty(MemoEdit1.Text) Then
            My.Computer.Clipboard.Clear()
        Else
            My.Computer.Clipboard.SetText(MemoEdit1.Text)
        End If
        mensagem("Copiar Lista", "Lista copiada com sucesso.")
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
