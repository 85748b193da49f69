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

    ''' <summary>
    ''' A payment of 10.25 to a producer whose balance is 1,234,567.64, then cancelled twice, as the payments list still offers the
    ''' cancelled row: the balance goes down and back to the cent, and the second cancel is refused without a second credit.
    ''' </summary>
    <Fact>
    Public Sub Producer_payment_cancelled_twice_gives_the_amount_back_once()
        AtrasDaLicenca()
        Dim nome As String = "PRODUTOR DO CANCELAMENTO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codprod As Integer = Consultar("insert into produtores (nome,nomecompleto,docrecibo,cod_status,cod_pessoa,comissao,corretora,rateiopl,obs) values (@pnome,@pnome,'',1,1,10,0,0,''); select scope_identity()", "pnome", nome)
        Dim ultimo = "select top 1 saldo from com_extrato where cod_produtor=@pcodprod order by codigo desc"
        Dim saldos As New List(Of Decimal)
        Dim cancelou As New List(Of Boolean)
        Try
            Consultar("insert into com_extrato (cod_produtor,cod_usuario,data,descricao,hora,tipodc,valorc,valord,saldo) values (@pcodprod,1,@pdata,'SALDO ANTERIOR','10:00','C',1234567.64,0,1234567.64)", "pcodprod", codprod, "pdata", Today)
            Assert.True(webservicelocal.frmPagarProdutor_Confirma(wc_wregcliente, codprod, "PAGAMENTO A CANCELAR", 10.25, 1).Rows(0)("vf"))
            saldos.Add(Consultar(ultimo, "pcodprod", codprod))
            Dim codpag As Integer = Consultar("select max(codigo) from com_pagprodutor where cod_produtor=@pcodprod", "pcodprod", codprod)
            For Each vez In {1, 2}
                cancelou.Add(webservicelocal.frmPagamentosProdutores_Cancelar(wc_wregcliente, codprod, codpag, 10.25, 1).Rows(0)("vf"))
            Next
            saldos.Add(Consultar(ultimo, "pcodprod", codprod))
        Finally
            Consultar("delete from com_pagprodutor where cod_produtor=@pcodprod; delete from com_extrato where cod_produtor=@pcodprod; delete from produtores where codprod=@pcodprod", "pcodprod", codprod)
        End Try
        Assert.Equal({1234557.39D, 1234567.64D}, saldos)
        Assert.Equal({True, False}, cancelou)
    End Sub

    ''' <summary>
    ''' A producer's balance of 1,234,567.64 and a debit of 0.25 posted on the statement, then the debit moved ten days back:
    ''' the balances are rebuilt in date order and the producers' balance list shows the last one, 1,234,567.39.
    ''' </summary>
    <Fact>
    Public Sub Producer_balance_after_moving_a_debit_back_is_the_last_in_date_order()
        AtrasDaLicenca()
        Dim nome As String = "PRODUTOR DA DATA " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codprod As Integer = Consultar("insert into produtores (nome,nomecompleto,docrecibo,cod_status,cod_pessoa,comissao,corretora,rateiopl,obs) values (@pnome,@pnome,'',1,1,10,0,0,''); select scope_identity()", "pnome", nome)
        Dim saldo As Decimal
        Try
            Consultar("insert into com_extrato (cod_produtor,cod_usuario,data,descricao,hora,tipodc,valorc,valord,saldo) values (@pcodprod,1,@pdata,'SALDO ANTERIOR','10:00','C',1234567.64,0,1234567.64)", "pcodprod", codprod, "pdata", Today)
            Assert.True(webservicelocal.frmContaCorrenteProdutor_Lancar(wc_wregcliente, codprod, "DEBITO A MOVER", "D", 0.25, 1).Rows(0)("vf"))
            Dim coddebito As Integer = Consultar("select max(codigo) from com_extrato where cod_produtor=@pcodprod", "pcodprod", codprod)
            Assert.True(webservicelocal.frmExtratoProdutor_AlterarData(wc_wregcliente, codprod, coddebito, Today.AddDays(-10)).Rows(0)("vf"))
            saldo = webservicelocal.dsSaldoProdutores(wc_wregcliente, 0, codprod).Rows(0)("saldo")
        Finally
            Consultar("delete from com_extrato where cod_produtor=@pcodprod; delete from produtores where codprod=@pcodprod", "pcodprod", codprod)
        End Try
        Assert.Equal(1234567.39D, saldo)
    End Sub

End Class
