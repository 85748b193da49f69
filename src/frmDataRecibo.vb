''' <summary>
''' A dialog that collects the options for printing a receipt. On load it fills in defaults and
''' takes its start and end dates from frmComissoesProdutor's date pickers. The radio-group handlers
''' switch frames on and off and change a column caption. On confirm it checks that a description
''' was typed, then copies every choice into the shared VariaveisPublicas.stPegaData structure and
''' closes. Cancel only sets the confirma flag to False before closing.
''' </summary>
Public Class frmDataRecibo
    Private Sub frmDataRecibo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RadioGroup1.EditValue = "S"
        ' The period comes from frmComissoesProdutor's default instance, so the dialog opens with
        ' the dates already chosen on that form.
        dtInicio.DateTime = frmComissoesProdutor.dtInicioData.DateTime
        dtFinal.DateTime = frmComissoesProdutor.dtFinalData.DateTime
        fraTitulo.Enabled = True
        MemoEdit1.Text = ""
        txtPrevisto.Text = "Valor Previsto"
        chkPrevisto.Checked = True
        txtRecebido.Text = "Líquido Recebido"
        chkRecebido.Checked = True
        RadioGroup2.EditValue = "L"
        optReciboValores.EditValue = 0
        fraColunas.Enabled = True
        optParcela.EditValue = 1
        optDataMovimento.EditValue = 1
        optContaCorrente.EditValue = "N"
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = "S" Then
            fraTitulo.Enabled = True
        Else
            fraTitulo.Enabled = False
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first means a description made only of spaces counts as empty, so the dialog
        ' stays open.
        MemoEdit1.Text = Trim(MemoEdit1.Text)
        If MemoEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do que se refere o recibo.")
            MemoEdit1.Focus()
        Else
            ' Only "S" stores True; any other radio value means the period is not used.
            VariaveisPublicas.stPegaData.usaperiodo = IIf(RadioGroup1.EditValue = "S", True, False)
            VariaveisPublicas.stPegaData.inicio = dtInicio.DateTime
            VariaveisPublicas.stPegaData.final = dtFinal.DateTime
            VariaveisPublicas.stPegaData.titulo = MemoEdit1.Text
            VariaveisPublicas.stPegaData.txtprevisto = Trim(txtPrevisto.Text)
            VariaveisPublicas.stPegaData.txtrecebido = Trim(txtRecebido.Text)
            VariaveisPublicas.stPegaData.chkprevisto = chkPrevisto.Checked
            VariaveisPublicas.stPegaData.chkrecebido = chkRecebido.Checked
            VariaveisPublicas.stPegaData.tiporecebido = RadioGroup2.EditValue
            VariaveisPublicas.stPegaData.recibovalores = optReciboValores.EditValue
            VariaveisPublicas.stPegaData.exibirparcela = optParcela.EditValue
            VariaveisPublicas.stPegaData.exibirdatamovimento = optDataMovimento.EditValue
            VariaveisPublicas.stPegaData.exibircontacorrente = IIf(optContaCorrente.EditValue = "S", True, False)
            ' With confirma set to True, the fields written above can be read as this confirmed
            ' set of choices.
            VariaveisPublicas.stPegaData.confirma = True
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Only the flag is reset here; the other stPegaData fields keep whatever values they
        ' already had.
        VariaveisPublicas.stPegaData.confirma = False
        Me.Dispose()
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = "L" Then
            txtRecebido.Text = "Líquido Recebido"
        Else
            txtRecebido.Text = "Bruto Recebido"
        End If
    End Sub

    Private Sub optReciboValores_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optReciboValores.SelectedIndexChanged
        ' The column frame can only be edited when option 0 is selected.
        If optReciboValores.EditValue = 0 Then
            fraColunas.Enabled = True
        Else
            fraColunas.Enabled = False
        End If
    End Sub
End Class
