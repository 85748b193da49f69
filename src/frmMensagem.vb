''' <summary>
''' The message box of mensagem() and erro_comum(): wc_mensagem_titulo, wc_mensagem_corpo and
''' wc_mensagem_cor ("azul" for a notice, "vermelho" for an error) are set before ShowDialog.
''' </summary>
Public Class frmMensagem

    Private Sub frmMensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = wc_mensagem_corpo
        LabelControl2.Text = wc_mensagem_titulo
        If wc_mensagem_cor = "vermelho" Then
            Me.BackColor = System.Drawing.Color.FromArgb(140, 20, 20)
        Else
            Me.BackColor = System.Drawing.Color.FromArgb(10, 22, 46)
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub

End Class
