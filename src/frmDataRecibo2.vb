''' <summary>
''' Collects receipt settings and hands them back through the shared stPegaData structure. On load
''' it copies the date range from frmContaCorrenteProdutor's due-date pickers and the amount already
''' in stPegaData.valor. Confirm checks the amount and description, fills stPegaData, sets confirma
''' to True and disposes the form. Cancel only sets confirma to False, so callers should check
''' confirma before reading the other fields.
''' </summary>
Public Class frmDataRecibo2

    Private Sub frmDataRecibo2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.RadioGroup1.EditValue = "S"
        Me.dtInicio.DateTime = frmContaCorrenteProdutor.dtVence1.DateTime
        Me.dtFinal.DateTime = frmContaCorrenteProdutor.dtVence2.DateTime
        Me.fraTitulo.Enabled = True
        Me.MemoEdit1.Text = "COMISSÕES RECEBIDAS"
        Me.calValor.Value = stPegaData.valor
        Me.RadioGroup2.EditValue = "N"

    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged

        ' The title frame is editable only when the period option is "S"; any other value disables
        ' it.
        If Me.RadioGroup1.EditValue = "S" Then
            Me.fraTitulo.Enabled = True
        Else
            Me.fraTitulo.Enabled = False
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Me.calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor do Recibo inválido.")
            Me.calValor.Focus()
        Else

            ' Trimming before the empty check rejects a description of only spaces and stores the
            ' trimmed text.
            Me.MemoEdit1.Text = Trim(Me.MemoEdit1.Text)
            If Me.MemoEdit1.Text = "" Then
                mensagem("Atenção!", "Informe a descrição do que se refere o recibo.")
                Me.MemoEdit1.Focus()
            Else

                stPegaData.usaperiodo = IIf(Me.RadioGroup1.EditValue = "S", True, False)
                stPegaData.inicio = Me.dtInicio.DateTime
                stPegaData.final = Me.dtFinal.DateTime
                stPegaData.titulo = Me.MemoEdit1.Text
                stPegaData.valor = CSng(Me.calValor.Value)
                ' These fields are reset and tiporecebido is fixed on each confirm, so values from
                ' an earlier use of stPegaData are not carried over.
                stPegaData.txtprevisto = ""
                stPegaData.txtrecebido = ""
                stPegaData.chkprevisto = False
                stPegaData.chkrecebido = False
                stPegaData.tiporecebido = "L" 'Líquido
                stPegaData.exibircontacorrente = IIf(Me.RadioGroup2.EditValue = "S", True, False)
                stPegaData.confirma = True
                Me.Dispose()

            End If

        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        stPegaData.confirma = False
        Me.Dispose()

    End Sub

End Class
