''' <summary>
''' Prefills the phone box from stWA.fone; on confirm, writes the edited text back and sets
''' stWA.confirma to True.
''' </summary>
Public Class frmPedirTelefone

    Private Sub frmPedirTelefone_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFoneSMS.Text = VariaveisPublicas.stWA.fone

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        VariaveisPublicas.stWA.fone = txtFoneSMS.Text
        VariaveisPublicas.stWA.confirma = True
        '--
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        ' Cancel leaves stWA.fone and stWA.confirma unchanged.
        Me.Dispose()
    End Sub
End Class
