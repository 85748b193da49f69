''' <summary>
''' Shows a confirmation dialog whose message and three button captions come from the shared
''' stConfirma structure, plus two checkboxes. Each button stores its own number (1, 2 or 3) in
''' stConfirma.retorno, copies both checkbox states into impressao_ficha.wl_contas and wl_cartoes,
''' then disposes the form, leaving the choice in shared fields after the form is gone.
''' </summary>
Public Class frmImpressaoFichaOpcoes

    Private Sub frmImpressaoFichaOpcoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '--
        LabelControl1.Text = VariaveisPublicas.stConfirma.corpo
        '--
        SimpleButton1.Text = VariaveisPublicas.stConfirma.botao1
        SimpleButton2.Text = VariaveisPublicas.stConfirma.botao2
        SimpleButton3.Text = VariaveisPublicas.stConfirma.botao3
        '--
        chkContas.Checked = True
        chKCartoes.Checked = True
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        VariaveisPublicas.stConfirma.retorno = 1
        impressao_ficha.wl_contas = chkContas.Checked
        impressao_ficha.wl_cartoes = chKCartoes.Checked
        ' Dispose closes the form after the shared values are written.
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        VariaveisPublicas.stConfirma.retorno = 2
        impressao_ficha.wl_contas = chkContas.Checked
        impressao_ficha.wl_cartoes = chKCartoes.Checked
        Me.Dispose()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        VariaveisPublicas.stConfirma.retorno = 3
        impressao_ficha.wl_contas = chkContas.Checked
        impressao_ficha.wl_cartoes = chKCartoes.Checked
        Me.Dispose()
    End Sub

End Class
