''' <summary>
''' A dialog for posting a manual entry to a producer's current account. It starts with the producer
''' chosen on frmContaCorrenteProdutor. It checks the description, type and amount, then sends the
''' entry to a local or remote service, chosen by wc_tipoacesso. stPagarNota.confirma becomes True
''' only when the service's result row reports success, and False on cancel.
''' </summary>
Public Class frmExtratoProdutorLancar

    Private Sub frmExtratoProdutorLancar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProdutoresBindingSource.DataSource = frmContaCorrenteProdutor.tbProdutores
        lookProdutor.EditValue = frmContaCorrenteProdutor.lookProdutor.EditValue
        txtDescricao.Text = ""
        ' "N" is neither "C" nor "D", so the check in cmdConfirma_Click makes the user pick a type
        ' before saving.
        RadioGroup1.EditValue = "N"
        calValor.Value = 0

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do lançamento.")
            Exit Sub
        End If

        If RadioGroup1.EditValue <> "C" And RadioGroup1.EditValue <> "D" Then
            mensagem("Atenção!", "Informe o tipo de lançamento.")
            Exit Sub
        End If

        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor do lançamento inválido.")
            Exit Sub
        End If

        ' Any exception from either service call clears ok, so a failed call is reported before tb
        ' is read.
        Dim ok As Boolean = True

        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmContaCorrenteProdutor_Lancar(wc_wregcliente, lookProdutor.EditValue, txtDescricao.Text, RadioGroup1.EditValue, calValor.Value, stUsuario.codigo)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim usaws As New webSyteLio.ServiceSoapClient
                usaws = criar_obj_web(0)
                tb = usaws.frmContaCorrenteProdutor_Lancar(wc_wregcliente, lookProdutor.EditValue, txtDescricao.Text, RadioGroup1.EditValue, calValor.Value, stUsuario.codigo)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries the outcome: "vf" false means the entry was rejected,
        ' with the reason in "mensagem".
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        stPagarNota.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPagarNota.confirma = False
        Me.Dispose()

    End Sub

End Class
