''' <summary>
''' Collects a display text and a link target, and on confirmation hands both back through the
''' shared stMail structure with confirma set to True; cancelling leaves stMail untouched.
''' </summary>
Public Class frmLink

    Private Sub frmLink_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtTexto.Text = ""
        txtLink.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming first means input made only of spaces counts as empty and fails the checks
        ' below.
        txtTexto.Text = Trim(txtTexto.Text)
        txtLink.Text = Trim(txtLink.Text)

        If txtTexto.Text = "" Then
            mensagem("Atenção!", "Informe o texto para visualização.")
            txtTexto.Focus()
            Exit Sub
        ElseIf txtLink.Text = "" Then
            mensagem("Atenção!", "Informe o link para direcionamento.")
            txtLink.Focus()
            Exit Sub
        End If

        stMail.confirma = True
        stMail.linktexto = txtTexto.Text
        stMail.link = txtLink.Text
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
