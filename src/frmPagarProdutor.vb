''' <summary>
''' Records a payment to the producer selected on frmPagamentosProdutores. On load it copies that
''' form's producer name and balance, and sets the default description and a zero amount. On confirm
''' it checks the input and sends the entry through webservicelocal or a ServiceSoapClient, chosen
''' by wc_tipoacesso. It then reads the returned table and sets stPagarNota.confirma before
''' disposing itself.
''' </summary>
Public Class frmPagarProdutor
    Private Sub frmPagarProdutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProdutor.Text = frmPagamentosProdutores.lookProdutor.Text
        lblSaldo.Text = frmPagamentosProdutores.lblSaldo.Text
        txtDescricao.Text = "PAGAMENTO DE COMISSÃO"
        calValor.Value = 0
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            Call mensagem("Atenção!", "Informe a descrição do lançamento.")
            Exit Sub
        End If

        ' Zero and negative amounts get separate messages, so only a positive amount reaches the
        ' service.
        If calValor.Value = 0 Then
            Call mensagem("Atenção!", "Valor do lançamento não pode ser ZERO.")
            Exit Sub
        End If

        If calValor.Value < 0 Then
            Call mensagem("Atenção!", "Valor do lançamento inválido.")
            Exit Sub
        End If

        ' Stays True when the service call succeeds and becomes False if either call throws.
        Dim local_erro As Boolean = True
        Dim dttemp As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                dttemp = webservicelocal.frmPagarProdutor_Confirma(wc_wregcliente, frmPagamentosProdutores.lookProdutor.EditValue, txtDescricao.Text, calValor.Value, stUsuario.codigo)
            Catch ex As Exception
                local_erro = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                dttemp = servico.frmPagarProdutor_Confirma(wc_wregcliente, frmPagamentosProdutores.lookProdutor.EditValue, txtDescricao.Text, calValor.Value, stUsuario.codigo)
            Catch ex As Exception
                local_erro = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If local_erro = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the service's table carries a vf flag and a mensagem text. When vf is
        ' False, the message is shown and the form stays open.
        If dttemp.Rows(0).Item("vf") = False Then
            Call erro_comum(dttemp.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Tells the opening form that a payment was saved.
        stPagarNota.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Tells the opening form that nothing was recorded.
        stPagarNota.confirma = False
        Me.Dispose()
    End Sub
End Class
