' Lets the user set two options kept in the shared stProducaoDetalhada settings: on load the
' checkboxes show them only when marked configured, Confirm saves them, and either button sets
' confirma and disposes the form.
Imports DevExpress.XtraEditors
Public Class frmProducaoDetalhadaFatura
    Private Sub frmProducaoDetalhadaFatura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stProducaoDetalhada.configurado Then
            chkDataPessoas.Checked = stProducaoDetalhada.datapessoas
            chkPrimeiraParcela.Checked = stProducaoDetalhada.primeiraparcela
        Else
            chkDataPessoas.Checked = False
            chkPrimeiraParcela.Checked = False
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stProducaoDetalhada.datapessoas = chkDataPessoas.Checked
        stProducaoDetalhada.primeiraparcela = chkPrimeiraParcela.Checked
        ' configurado is True only when at least one box is ticked, so saving both clear makes the
        ' next load take the Else branch.
        If chkDataPessoas.Checked = False And chkPrimeiraParcela.Checked = False Then
            stProducaoDetalhada.configurado = False
        Else
            stProducaoDetalhada.configurado = True
        End If
        stProducaoDetalhada.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel changes only confirma, leaving the stored options and configurado as they were.
        stProducaoDetalhada.confirma = False
        Me.Dispose()
    End Sub
End Class
