Imports System.Data.SqlClient

''' <summary>The commissions area: write-off, producer statement, payments to producers and the producer's bank data open their forms, behind the licence.</summary>
Public Class ComissoesTests

    <Fact>
    Public Sub Commission_screens_open_their_forms()
        AtrasDaLicenca()
        CriarCadastros()
        ' The commission screens need no branch: it goes again.
        ExcluirRamo()
        Dim codprod As Integer
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            codprod = New SqlCommand("select codprod from produtores where cod_padrao=1", c).ExecuteScalar()
        End Using
        ' A free commission to write off, one written off (in the statement) and a payment, saved by the program's own routines.
        Assert.True(webservicelocal.frmLancaComissaoLivre_Salvar(wc_wregcliente, codprod, Today, 100, "COMISSÃO LIVRE A BAIXAR", False, 1).Rows(0)("vf"))
        Assert.True(webservicelocal.frmLancaComissaoLivre_Salvar(wc_wregcliente, codprod, Today, 50, "COMISSÃO LIVRE BAIXADA", True, 1).Rows(0)("vf"))
        Assert.True(webservicelocal.frmPagarProdutor_Confirma(wc_wregcliente, codprod, "PAGAMENTO DA FAIXA", 10, 1).Rows(0)("vf"))
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As New List(Of String)
        ' Write-off: all insurers, this month, the commission marked.
        vistos.AddRange(Abrindo(Sub() Comando("200100"), "frmBaixaComisao", {"cmdAlterarData", "cmdCancelar", "cmdBaixarMarcados", "cmdBaixar"}, falhas, mensagens,
                                Sub(f)
                                    Dim baixa = DirectCast(f, frmBaixaComisao)
                                    baixa.radioSeguradora.EditValue = 2
                                    baixa.SimpleButton5.PerformClick()
                                    baixa.tbComissoes.Select("obs='COMISSÃO LIVRE A BAIXAR'")(0)("chkbaixa") = True
                                    PagarTests.Focar(baixa.GridView1, baixa.tbComissoes, "obs", "COMISSÃO LIVRE A BAIXAR")
                                End Sub))
        ' An invoice commission of a policy (launch type 3), adjusted before its write-off when the user's settings ask for it.
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) values (3,0,1000,1000,10,0,100,1,1,'FATURA DA FAIXA',@phoje,1); " &
                                      "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,faturaseguradora,nparcela,vlprevisto,vlrecebe) select 0,max(codigo),0,1,@phoje,'',1,100,0 from com_cabec; " &
                                      "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto,vlrecebido) select (select max(codigo) from com_cabec),max(codigo),@pprod,0,100,100,0 from com_parcelas; " &
                                      "insert into seg_parcelas (cod_cabec,cod_proposta,cod_status,nparcela,dtvencimento,valor) select max(codigo),0,1,1,@phoje,1000 from com_cabec", c)
            cmd.Parameters.AddWithValue("phoje", Today)
            cmd.Parameters.AddWithValue("pprod", codprod)
            cmd.ExecuteNonQuery()
        End Using
        stBaixaComissao.usarajuste = True
        vistos.AddRange(Abrindo(Sub() Comando("200100"), "frmBaixaComisao", {"cmdBaixar"}, falhas, mensagens,
                                Sub(f)
                                    Dim baixa = DirectCast(f, frmBaixaComisao)
                                    baixa.radioSeguradora.EditValue = 2
                                    baixa.SimpleButton5.PerformClick()
                                    baixa.GridView1.FocusedRowHandle = Enumerable.Range(0, baixa.GridView1.RowCount).First(Function(h) "FATURA DA FAIXA".Equals(baixa.GridView1.GetRowCellValue(h, "obs")))
                                End Sub))
        stBaixaComissao.usarajuste = False
        ' The producer's statement and payments, filtered on the broker.
        vistos.AddRange(Abrindo(Sub() Comando("200120"), "frmContaCorrenteProdutor", {"cmdNovo", "cmdEditarADM", "cmdRecibo"}, falhas, mensagens,
                                Sub(f)
                                    Dim extrato = DirectCast(f, frmContaCorrenteProdutor)
                                    extrato.lookProdutor.EditValue = codprod
                                    extrato.SimpleButton5.PerformClick()
                                    extrato.GridView1.FocusedRowHandle = 0
                                End Sub))
        vistos.AddRange(Abrindo(Sub() Comando("200130"), "frmPagamentosProdutores", {"cmdPagar", "cmdEditar", "cmdRecibo", "cmdReciboGeral"}, falhas, mensagens,
                                Sub(f)
                                    Dim pagamentos = DirectCast(f, frmPagamentosProdutores)
                                    pagamentos.lookProdutor.EditValue = codprod
                                    pagamentos.SimpleButton5.PerformClick()
                                    pagamentos.GridView1.FocusedRowHandle = 0
                                End Sub))
        ' The producer commissions report's bank data button, as its handler opens it.
        vistos.AddRange(Ui.Run(Sub()
                                   stFormulario.janelassimultaneas = False
                                   stVar.codigo = codprod
                                   Formularios.frmComissoesProdutorDadosBancarios.ShowDialog()
                               End Sub))
        Dim esperados = {"frmPegaDataUnica", "frmMotivoCancelamento", "frmPegaDataBaixa", "frmBaixaComissaoBaixar", "frmBaixaComissaoAjusteFatura", "frmExtratoProdutorLancar",
                         "frmDataRecibo2", "frmPagarProdutor", "frmPagamentoProdutorEditar", "frmReciboPagamentoComissao", "frmComissoesProdutorDadosBancarios"}
        Dim faltam = esperados.Where(Function(e) Not vistos.Contains(e)).ToList()
        Assert.True(falhas.Count = 0 AndAlso faltam.Count = 0, "not opened: " & String.Join(", ", faltam) & vbLf & String.Join(vbLf, falhas) & vbLf & "seen: " & String.Join(", ", vistos) & vbLf & "messages: " & String.Join(" | ", mensagens))
    End Sub

End Class
