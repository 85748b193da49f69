Imports System.Data.SqlClient

Partial Public Class ComissoesTests

    Private Const ProdutorDoRecibo As String = "PRODUTOR DO RECIBO"

    <Fact>
    Public Sub Producer_receipt_with_values_prints_each_commission_and_the_total()
        AtrasDaLicenca()
        ' The report's lookups start on the first branch, insurer and group: a broker's tables.
        CriarCadastros()
        ExcluirRamo()
        SegurosTests.Cadastros()
        Dim codprod As Integer
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("if not exists (select codprod from produtores where nome=@pnome) insert into produtores (nome,nomecompleto,cod_pessoa,comissao,corretora,rateiopl,agencia,conta,favorecido,cpfcnpj,docrecibo,obs) values (@pnome,@pnome,1,10,0,0,'','','','','',''); " &
                                      "select codprod from produtores where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", ProdutorDoRecibo)
            codprod = cmd.ExecuteScalar()
            ' Two free commissions received today: the producer's share is 50% of one (100.00) and 40% of the other (60.00).
            For Each parte In {({100D, 50D}), ({60D, 40D})}
                cmd = New SqlCommand("insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) values (4,0,0,0,0,0,@pvalor,1,1,'COMISSÃO DO RECIBO',@phoje,1); " &
                                     "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,dtrecebe,dtmovimento,faturaseguradora,nparcela,vlprevisto,vlrecebe) select 0,max(codigo),0,2,@phoje,@phoje,@phoje,'',1,@pvalor,@pvalor from com_cabec; " &
                                     "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto,vlrecebido) select (select max(codigo) from com_cabec),max(codigo),@pprod,0,@prateio,@pvalor,@pvalor from com_parcelas", c)
                cmd.Parameters.AddWithValue("pvalor", parte(0))
                cmd.Parameters.AddWithValue("prateio", parte(1))
                cmd.Parameters.AddWithValue("phoje", Today)
                cmd.Parameters.AddWithValue("pprod", codprod)
                cmd.ExecuteNonQuery()
            Next
        End Using
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        ' The producer's received commissions of this month, then the receipt with values.
        Dim vistos = Abrindo(Sub() Comando("400160"), "frmComissoesProdutor", {"navFiltrar", "navRecibo"}, falhas, mensagens,
                             Sub(f)
                                 Dim consulta = DirectCast(f, frmComissoesProdutor)
                                 consulta.cProdutor.EditValue = codprod
                                 consulta.rData1.Checked = True
                                 consulta.rData2.Checked = True
                             End Sub,
                             agir:=Function(f)
                                       If TypeOf f Is frmDataRecibo Then
                                           Dim recibo = DirectCast(f, frmDataRecibo)
                                           recibo.MemoEdit1.Text = "COMISSÕES DO MÊS"
                                           recibo.optReciboValores.EditValue = 1
                                           Clicar(recibo.cmdConfirma)
                                           Return False
                                       End If
                                       Return True
                                   End Function)
        Dim previas = SegurosTests.TextosDasPrevias()
        Assert.True(falhas.Count = 0 AndAlso mensagens.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(" | ", mensagens) & vbLf & String.Join(", ", vistos))
        Dim linhas = previas.Single(Function(p) p.Key = "rptComissoesRecebidasValores").Value.Split(vbLf)
        ' Each commission's base (received / share), share, gross and net; the total net in the TOTAL row.
        For Each valor In {"200,00", "50,00", "100,00", "150,00", "40,00", "60,00", "TOTAL", "160,00"}
            Assert.True(linhas.Contains(valor), valor & " missing in:" & vbLf & String.Join(vbLf, linhas))
        Next
    End Sub

    ''' <summary>
    ''' The statement's receipt (200120) for a producer registered without bank data (as the database's own broker row is): a
    ''' commission of 100.00 written off and a payment of 40.00 (stored as a debit of -40.00) give a net 60.00 to offer and print.
    ''' </summary>
    <Fact>
    Public Sub Producer_statement_receipt_offers_the_net_balance_for_a_producer_without_bank_data()
        AtrasDaLicenca()
        Dim nome As String = "PRODUTOR DO EXTRATO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codprod As Integer = Consultar("insert into produtores (nome,nomecompleto,docrecibo,cod_status,cod_pessoa,comissao,corretora,rateiopl,obs) values (@pnome,@pnome,'',1,1,10,0,0,''); select scope_identity()", "pnome", nome)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim oferecido As Decimal = -1
        Dim previas As List(Of KeyValuePair(Of String, String))
        Try
            Assert.True(webservicelocal.frmLancaComissaoLivre_Salvar(wc_wregcliente, codprod, Today, 100, nome, True, 1).Rows(0)("vf"))
            Assert.True(webservicelocal.frmPagarProdutor_Confirma(wc_wregcliente, codprod, "PAGAMENTO DO EXTRATO", 40, 1).Rows(0)("vf"))
            ' The producer's statement of the last days, then the receipt with the value it offers.
            Abrindo(Sub() Comando("200120"), "frmContaCorrenteProdutor", {"cmdRecibo"}, falhas, mensagens,
                    Sub(f)
                        Dim extrato = DirectCast(f, frmContaCorrenteProdutor)
                        extrato.lookProdutor.EditValue = codprod
                        extrato.SimpleButton5.PerformClick()
                    End Sub,
                    agir:=Function(f)
                              If TypeOf f Is frmDataRecibo2 Then
                                  Dim dados = DirectCast(f, frmDataRecibo2)
                                  oferecido = dados.calValor.Value
                                  Clicar(dados.cmdConfirma)
                                  Return False
                              End If
                              Return True
                          End Function)
            previas = SegurosTests.TextosDasPrevias()
        Finally
            Consultar("delete from com_rateio where cod_produtor=@pcodprod; delete from com_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pnome); delete from com_cabec where obs=@pnome; " &
                      "delete from com_pagprodutor where cod_produtor=@pcodprod; delete from com_extrato where cod_produtor=@pcodprod; delete from produtores where codprod=@pcodprod", "pcodprod", codprod, "pnome", nome)
        End Try
        Assert.True(falhas.Count = 0 AndAlso mensagens.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(" | ", mensagens))
        Assert.Equal(60D, oferecido)
        Dim recibo = previas.Single(Function(p) p.Key = "rptComissoesExtrato").Value
        Assert.Contains("o valor de R$ 60,00", recibo)
    End Sub

    ''' <summary>
    ''' The producer's receipt to sign (400160) for a producer registered without bank data (no agency, account, payee or
    ''' document, as the database's own broker row is): it is printed, its bank fields blank.
    ''' </summary>
    <Fact>
    Public Sub Producer_receipt_to_sign_prints_for_a_producer_without_bank_data()
        AtrasDaLicenca()
        CriarCadastros()
        ExcluirRamo()
        SegurosTests.Cadastros()
        Dim nome As String = "PRODUTOR SEM BANCO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codprod As Integer = Consultar("insert into produtores (nome,nomecompleto,docrecibo,cod_status,cod_pessoa,comissao,corretora,rateiopl,obs) values (@pnome,@pnome,'',1,1,10,0,0,''); select scope_identity()", "pnome", nome)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim previas As List(Of KeyValuePair(Of String, String))
        Try
            ' A free commission of 80.00 received today, all of it the producer's.
            Consultar("insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) values (4,0,0,0,0,0,80,1,1,@pnome,@phoje,1); " &
                      "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,dtrecebe,dtmovimento,faturaseguradora,nparcela,vlprevisto,vlrecebe) select 0,codigo,0,2,@phoje,@phoje,@phoje,'',1,80,80 from com_cabec where obs=@pnome; " &
                      "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto,vlrecebido) select p.cod_cabec,p.codigo,@pprod,0,100,80,80 from com_parcelas p inner join com_cabec c on p.cod_cabec=c.codigo where c.obs=@pnome",
                      "pnome", nome, "phoje", Today, "pprod", codprod)
            Abrindo(Sub() Comando("400160"), "frmComissoesProdutor", {"navFiltrar", "navRecibo"}, falhas, mensagens,
                    Sub(f)
                        Dim consulta = DirectCast(f, frmComissoesProdutor)
                        consulta.cProdutor.EditValue = codprod
                        consulta.rData1.Checked = True
                        consulta.rData2.Checked = True
                    End Sub,
                    agir:=Function(f)
                              If TypeOf f Is frmDataRecibo Then
                                  Dim recibo = DirectCast(f, frmDataRecibo)
                                  recibo.MemoEdit1.Text = "COMISSÕES DO MÊS"
                                  Clicar(recibo.cmdConfirma)
                                  Return False
                              End If
                              Return True
                          End Function)
            previas = SegurosTests.TextosDasPrevias()
        Finally
            Consultar("delete from com_rateio where cod_produtor=@pcodprod; delete from com_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pnome); delete from com_cabec where obs=@pnome; " &
                      "delete from produtores where codprod=@pcodprod", "pcodprod", codprod, "pnome", nome)
        End Try
        Assert.True(falhas.Count = 0 AndAlso mensagens.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(" | ", mensagens))
        Dim linhas = previas.Single(Function(p) p.Key = "rptComissoesRecebidasAssinatura").Value.Split(vbLf)
        Assert.True(linhas.Contains("80,00"), "80,00 missing in:" & vbLf & String.Join(vbLf, linhas))
    End Sub

    ''' <summary>
    ''' The producers' commissions chart (400176) of a month whose only expected commission is of a policy without commission
    ''' (0.00): its row shows a share of 0%.
    ''' </summary>
    <Fact>
    Public Sub Producer_commissions_chart_of_commissions_summing_to_zero_shows_zero_shares()
        SegurosTests.PropostasComItens()
        Dim obs As String = "COMISSAO ZERO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim dia As New Date(2046, 3, 10)
        Consultar("insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) select 1,min(chave),1000,1000,0,0,0,1,1,@pobs,@pdia,1 from seg_proposta; " &
                  "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,faturaseguradora,nparcela,vlprevisto,vlrecebe) select 0,codigo,cod_proposta,1,@pdia,'',1,0,0 from com_cabec where obs=@pobs; " &
                  "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto,vlrecebido) select p.cod_cabec,p.codigo,(select min(codprod) from produtores),p.cod_proposta,100,0,0 from com_parcelas p inner join com_cabec c on p.cod_cabec=c.codigo where c.obs=@pobs",
                  "pobs", obs, "pdia", dia)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim partes As New List(Of String)
        Try
            Abrindo(Sub() Comando("400176"), "frmGraficoComissaoProdutor", {"SimpleButton5"}, falhas, mensagens,
                    Sub(f)
                        Dim grafico = DirectCast(f, frmGraficoComissaoProdutor)
                        grafico.dtInicioData.DateTime = New Date(2046, 3, 1)
                        grafico.dtFinalData.DateTime = New Date(2046, 3, 31)
                    End Sub, manter:=True)
            Ui.Run(Sub()
                       Dim grafico = Formularios.frmGraficoComissaoProdutor
                       Dim tabela = DirectCast(grafico.ComissoesGraficoBindingSource.DataSource, DataTable)
                       For Each linha As DataRow In tabela.Rows
                           partes.Add(CDec(linha("totalcomissao")).ToString("0.00") & " " & CDec(linha("porcentagem")).ToString("0.00"))
                       Next
                       grafico.Dispose()
                   End Sub)
        Finally
            Consultar("delete from com_rateio where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_cabec where obs=@pobs", "pobs", obs)
        End Try
        Assert.True(falhas.Count = 0 AndAlso mensagens.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(" | ", mensagens))
        Assert.Equal({"0,00 0,00"}, partes)
    End Sub

End Class
