''' <summary>
''' The message box of mensagem() and erro_comum(): wc_mensagem_titulo, wc_mensagem_corpo and
''' wc_mensagem_cor ("azul" for a notice, "vermelho" for an error) are set before ShowDialog.
''' </summary>
Public Class frmMensagem

    Private Sub frmMensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = wc_mensagem_corpo
        LabelControl2.Text = wc_mensagem_titulo
        If wc_mensagem_cor = "vermelho" Then
            Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Else
            Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(46, Byte), Integer))
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub

End Class
