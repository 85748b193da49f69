Partial Public Class ComissoesTests

    <Fact>
    Public Sub Producer_payment_made_is_summed_in_the_general_receipt_and_is_not_deleted_while_active()
        AtrasDaLicenca()
        Dim nome As String = "PRODUTOR DO PAGAMENTO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codprod As Integer = Consultar("insert into produtores (nome,nomecompleto,docrecibo,cod_status,cod_pessoa,comissao,corretora,rateiopl,obs) values (@pnome,@pnome,'',1,1,10,0,0,''); select scope_identity()", "pnome", nome)
        ' An earlier payment of 1,234,567.64, so that the receipt sums 1,234,817.64 to the cent.
        Consultar("insert into com_pagprodutor (ativo,cod_produtor,cod_usuario,data,descricao,hora,valor) values (1,@pcodprod,1,@pdata,'PAGAMENTO ANTERIOR','10:00',1234567.64)", "pcodprod", codprod, "pdata", Today)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim previas As List(Of KeyValuePair(Of String, String))
        Try
            ' The producer filtered, a payment of 250.00 made, then the general receipt and Excluir on it.
            Abrindo(Sub() Comando("200130"), "frmPagamentosProdutores", {"cmdPagar", "cmdReciboGeral", "cmdExcluir"}, falhas, mensagens,
                    Sub(f)
                        Dim pagamentos = DirectCast(f, frmPagamentosProdutores)
                        pagamentos.lookProdutor.EditValue = codprod
                        pagamentos.SimpleButton5.PerformClick()
                    End Sub,
                    agir:=Function(f)
                              If TypeOf f Is frmPagarProdutor Then
                                  Dim pagar = DirectCast(f, frmPagarProdutor)
                                  pagar.calValor.Value = 250
                                  Clicar(pagar.cmdConfirma)
                                  Return False
                              ElseIf TypeOf f Is frmReciboPagamentoComissao Then
                                  ' A receipt the program could not make stays open: kept as a failure and closed.
                                  f.BeginInvoke(Sub()
                                                    Try
                                                        DirectCast(f, frmReciboPagamentoComissao).cmdConfirma.PerformClick()
                                                    Catch ex As Exception
                                                        falhas.Add("frmReciboPagamentoComissao: " & ex.Message)
                                                    End Try
                                                    If Not f.IsDisposed Then f.Close()
                                                End Sub)
                                  Return False
                              End If
                              Return True
                          End Function)
            previas = SegurosTests.TextosDasPrevias()
        Finally
            Consultar("delete from com_pagprodutor where cod_produtor=@pcodprod; delete from com_extrato where cod_produtor=@pcodprod; delete from produtores where codprod=@pcodprod", "pcodprod", codprod)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal({"frmMensagem: Apenas pagamentos CANCELADOS podem ser excluidos."}, mensagens)
        Dim recibo = previas.Single(Function(p) p.Value.Contains("RECIBO GERAL")).Value.Split(CChar(vbLf))
        Assert.Contains("R$ 1.234.817,64", recibo)
    End Sub

End Class
