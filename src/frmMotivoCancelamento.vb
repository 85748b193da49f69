''' <summary>
''' Asks for a cancellation reason and returns the result through stBaixaComissao: confirming stores
''' the trimmed reason and sets the flag True, while cancelling sets the flag False and leaves the
''' reason untouched.
''' </summary>
Public Class frmMotivoCancelamento

    Private Sub frmMotivoCancelamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtMotivoCancela.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Input made only of spaces is stored as an empty reason, and confirmation is still set.
        txtMotivoCancela.Text = Trim(txtMotivoCancela.Text)
        stBaixaComissao.motivocancelamento = txtMotivoCancela.Text
        stBaixaComissao.confirmacancelamento = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stBaixaComissao.confirmacancelamento = False
        Me.Dispose()
    End Sub

End Class
