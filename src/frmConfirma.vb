''' <summary>
''' The yes/no question of confirma(): wc_mensagem_titulo and wc_mensagem_corpo are set before
''' ShowDialog, and the answer comes back in wl_mensagem_confirma (True only for "Sim").
''' </summary>
Public Class frmConfirma

    Private Sub frmConfirma_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = wc_mensagem_corpo
        LabelControl2.Text = wc_mensagem_titulo
        If wc_mensagem_cor = "vermelho" Then
            Me.BackColor = System.Drawing.Color.FromArgb(140, 20, 20)
        Else
            Me.BackColor = System.Drawing.Color.FromArgb(10, 22, 46)
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        wl_mensagem_confirma = True
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        wl_mensagem_confirma = False
        Me.Dispose()
    End Sub

End Class
