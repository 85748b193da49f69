''' <summary>
''' Password prompt that accepts the upper-cased input only when it equals "SEG" plus characters 5
''' to 7 of wn_registrocliente, for example "SEG567" for "12345678". On a match it sets
''' stVar.confirma to True and disposes the form; cancelling disposes it without setting the flag.
''' </summary>
Public Class frmSenhaAutorun

    Private Sub frmSenhaAutorun_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtSenha.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wc_senha As String = "SEG" + Mid(wn_registrocliente, 5, 3)
        If UCase(txtSenha.Text) <> wc_senha Then
            mensagem("Atenção!", "Senha inválida.")
            Exit Sub
        End If
        stVar.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
