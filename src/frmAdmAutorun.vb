' Stand-in for the maker's support sign-in (Senha do Suporte): the real screen checks a support person's
' password that the program does not hold. This one always refuses: stAdmAutorun.confirma stays
' False and stAdmAutorun.retorno 0, so every caller takes its "refused" branch.
Public Class frmAdmAutorun

    Private Sub frmAdmAutorun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        stAdmAutorun.confirma = False
        stAdmAutorun.retorno = 0
        lblMensagem.Text = "Acesso do suporte não disponível nesta instalação."
    End Sub

    Private Sub cmdFechar_Click(sender As Object, e As EventArgs) Handles cmdFechar.Click
        stAdmAutorun.confirma = False
        Me.Dispose()
    End Sub
End Class
