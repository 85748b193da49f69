Partial Public Class ComissoesTests

    <Fact>
    Public Sub Commission_write_off_lists_a_commission_by_its_due_date_without_a_time()
        AtrasDaLicenca()
        ' The screen presets its insurer to the first one; it needs no branch.
        CriarCadastros()
        ExcluirRamo()
        Dim descricao = "COMISSÃO " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' A free commission due today, saved by the program's own routine (it keeps the day at noon).
        Dim codprod As Integer = Consultar("select codprod from produtores where cod_padrao=1")
        Assert.True(webservicelocal.frmLancaComissaoLivre_Salvar(wc_wregcliente, codprod, Today, 100, descricao, False, 1).Rows(0)("vf"))
        Dim falhas As New List(Of String)
        Dim mostrado As String = Nothing
        ' Write-off: all insurers, this month; the commission's "Previsão" cell as the list shows it.
        Abrindo(Sub() Comando("200100"), "frmBaixaComisao", {}, falhas, Mensagens,
                Sub(f)
                    Dim baixa = DirectCast(f, frmBaixaComisao)
                    baixa.radioSeguradora.EditValue = 2
                    baixa.SimpleButton5.PerformClick()
                    Dim linha = Enumerable.Range(0, baixa.GridView1.DataRowCount).First(Function(h) descricao.Equals(baixa.GridView1.GetRowCellValue(h, "obs")))
                    mostrado = baixa.GridView1.GetRowCellDisplayText(linha, "dtprevista")
                End Sub)
        Consultar("delete from com_rateio where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_cabec where obs=@pobs", "pobs", descricao)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal(Today.ToString("dd/MM/yyyy"), mostrado)
    End Sub

    ''' <summary>
    ''' Write-off of the marked commissions (200100) with the list sorted by due date, latest first: of three free commissions
    ''' of a producer (due on three days of a month nobody else uses), the first and the last are marked and written off; the
    ''' list keeps only the middle one (the user's setting writes each off on its own due date, without asking for a date).
    ''' </summary>
    <Fact>
    Public Sub Commission_write_off_of_the_marked_removes_them_from_a_sorted_list()
        AtrasDaLicenca()
        CriarCadastros()
        ExcluirRamo()
        Dim nome As String = "PRODUTOR DA BAIXA " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codprod As Integer = Consultar("insert into produtores (nome,nomecompleto,docrecibo,cod_status,cod_pessoa,comissao,corretora,rateiopl,obs) values (@pnome,@pnome,'',1,1,10,0,0,''); select scope_identity()", "pnome", nome)
        Dim dia As New Date(2045, 1, 10)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim restantes As New List(Of String)
        Dim abertas As Integer
        Dim aberta As String = Nothing
        Dim padrao = stFinanceiro.datapadraobaixacomissao
        Try
            For Each d In {0, 1, 2}
                Assert.True(webservicelocal.frmLancaComissaoLivre_Salvar(wc_wregcliente, codprod, dia.AddDays(d), 100 + d, nome & " " & (d + 1), False, 1).Rows(0)("vf"))
            Next
            stFinanceiro.datapadraobaixacomissao = 3
            Abrindo(Sub() Comando("200100"), "frmBaixaComisao", {"cmdBaixarMarcados"}, falhas, mensagens,
                    Sub(f)
                        Dim baixa = DirectCast(f, frmBaixaComisao)
                        baixa.radioSeguradora.EditValue = 2
                        baixa.dtVence1.DateTime = dia
                        baixa.dtVence2.DateTime = dia.AddDays(2)
                        baixa.SimpleButton5.PerformClick()
                        baixa.GridView1.Columns("dtprevista").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                        baixa.tbComissoes.Select("obs='" & nome & " 1'")(0)("chkbaixa") = True
                        baixa.tbComissoes.Select("obs='" & nome & " 3'")(0)("chkbaixa") = True
                    End Sub, manter:=True,
                    agir:=Function(f)
                              If TypeOf f Is frmConfirma Then
                                  Clicar(DirectCast(f, frmConfirma).SimpleButton2)
                                  Return False
                              End If
                              Return True
                          End Function)
            Ui.Run(Sub()
                       Dim baixa = Formularios.frmBaixaComisao
                       For h As Integer = 0 To baixa.GridView1.RowCount - 1
                           restantes.Add(CStr(baixa.GridView1.GetRowCellValue(h, "obs")))
                       Next
                       baixa.Dispose()
                   End Sub)
            ' The producer's commissions still open.
            Dim abertos = "from com_parcelas inner join com_cabec on com_parcelas.cod_cabec=com_cabec.codigo where com_cabec.obs like @pnome and com_parcelas.cod_status=1"
            abertas = Consultar("select count(*) " & abertos, "pnome", nome & " %")
            aberta = Consultar("select max(com_cabec.obs) " & abertos, "pnome", nome & " %")
        Finally
            stFinanceiro.datapadraobaixacomissao = padrao
            Consultar("delete from com_extrato where cod_produtor=@pcodprod; delete from com_rateio where cod_produtor=@pcodprod; delete from com_parcelas where cod_cabec in (select codigo from com_cabec where obs like @pnome); " &
                      "delete from com_cabec where obs like @pnome; delete from produtores where codprod=@pcodprod", "pcodprod", codprod, "pnome", nome & " %")
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        ' The server wrote off the two marked; the list shows what is still open.
        Assert.Equal(1, abertas)
        Assert.Equal(nome & " 2", aberta)
        Assert.Equal({nome & " 2"}, restantes)
    End Sub

    ''' <summary>
    ''' Write-off (200100) of an insurer's invoice commission (launch type 3) by Enter on its row, with the user's setting that
    ''' adjusts invoices before their write-off: the adjustment comes first, as with the ribbon's button; closed without
    ''' confirming, no write-off opens.
    ''' </summary>
    <Fact>
    Public Sub Commission_write_off_by_Enter_adjusts_an_invoice_first()
        AtrasDaLicenca()
        CriarCadastros()
        ExcluirRamo()
        Dim obs As String = "FATURA DO ENTER " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim dia As New Date(2045, 2, 10)
        Consultar("insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) values (3,0,1000,1000,10,0,100,1,1,@pobs,@pdia,1); " &
                  "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,faturaseguradora,nparcela,vlprevisto,vlrecebe) select 0,codigo,0,1,@pdia,'',1,100,0 from com_cabec where obs=@pobs; " &
                  "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto,vlrecebido) select p.cod_cabec,p.codigo,(select codprod from produtores where cod_padrao=1),0,100,100,0 from com_parcelas p inner join com_cabec c on p.cod_cabec=c.codigo where c.obs=@pobs; " &
                  "insert into seg_parcelas (cod_cabec,cod_proposta,cod_status,nparcela,dtvencimento,valor) select codigo,0,1,1,@pdia,1000 from com_cabec where obs=@pobs", "pobs", obs, "pdia", dia)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As New List(Of String)
        Dim ajuste = stBaixaComissao.usarajuste
        Try
            stBaixaComissao.usarajuste = True
            Abrindo(Sub() Comando("200100"), "frmBaixaComisao", {}, falhas, mensagens,
                    Sub(f)
                        Dim baixa = DirectCast(f, frmBaixaComisao)
                        baixa.radioSeguradora.EditValue = 2
                        baixa.dtVence1.DateTime = dia
                        baixa.dtVence2.DateTime = dia
                        baixa.SimpleButton5.PerformClick()
                        baixa.GridView1.FocusedRowHandle = 0
                    End Sub, manter:=True)
            ' Enter on the list, as the user presses it.
            vistos = Ui.Run(Sub()
                                Dim baixa = Formularios.frmBaixaComisao
                                Try
                                    GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(baixa.GridControl1, {New KeyPressEventArgs(ChrW(Keys.Enter))})
                                Finally
                                    baixa.Dispose()
                                End Try
                            End Sub)
        Finally
            stBaixaComissao.usarajuste = ajuste
            Consultar("delete from seg_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_rateio where cod_cabec in (select codigo from com_cabec where obs=@pobs); " &
                      "delete from com_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_cabec where obs=@pobs", "pobs", obs)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal({"frmBaixaComissaoAjusteFatura"}, vistos)
    End Sub

    ''' <summary>
    ''' Write-off of an automatic commission whose policy has two instalments: the next month's header gets the policy's third
    ''' instalment, a month after the second, not a second copy of the first.
    ''' </summary>
    <Fact>
    Public Sub Commission_write_off_of_an_automatic_one_continues_after_the_last_policy_instalment()
        AtrasDaLicenca()
        Dim nome As String = "PRODUTOR DA AUTOMATICA " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codprod As Integer = Consultar("insert into produtores (nome,nomecompleto,docrecibo,cod_status,cod_pessoa,comissao,corretora,rateiopl,obs) values (@pnome,@pnome,'',1,1,10,0,0,''); select scope_identity()", "pnome", nome)
        Dim proposta As Integer = 900000000 + New Random().Next(1, 99999999)
        Dim dia As New Date(2046, 3, 10)
        Dim nova As Object()
        Try
            Consultar("insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) values (3,@pprop,1000,1000,10,0,100,1,2,@pnome,@pdia,1); " &
                      "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,faturaseguradora,nparcela,vlprevisto) select 1,codigo,@pprop,1,@pdia,'',1,100 from com_cabec where cod_proposta=@pprop; " &
                      "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto) select cod_cabec,codigo,@pprod,@pprop,100,100 from com_parcelas where cod_proposta=@pprop; " &
                      "insert into seg_parcelas (cod_cabec,cod_proposta,cod_status,nparcela,dtvencimento,valor) select codigo,@pprop,1,1,@pdia,500 from com_cabec where cod_proposta=@pprop; " &
                      "insert into seg_parcelas (cod_cabec,cod_proposta,cod_status,nparcela,dtvencimento,valor) select codigo,@pprop,1,2,@pdia2,500 from com_cabec where cod_proposta=@pprop",
                      "pprop", proposta, "pnome", nome, "pdia", dia, "pdia2", dia.AddMonths(1), "pprod", codprod)
            Dim tb As New DataTable("baixas")
            For Each c In {"codigo", "cod_cabec", "nparcela"}
                tb.Columns.Add(c, GetType(Integer))
            Next
            For Each c In {"temsaldo", "destinosaldo", "obs", "faturaseguradora"}
                tb.Columns.Add(c, GetType(String))
            Next
            For Each c In {"dtrecebe", "dtprevistasaldogerar", "datafaturaseguradora"}
                tb.Columns.Add(c, GetType(DateTime))
            Next
            tb.Columns.Add("vlrecebe", GetType(Decimal))
            tb.Columns.Add("vlsaldo", GetType(Decimal))
            tb.Columns.Add("automatica", GetType(Boolean))
            tb.Rows.Add(Consultar("select codigo from com_parcelas where cod_proposta=@pprop", "pprop", proposta), Consultar("select codigo from com_cabec where cod_proposta=@pprop", "pprop", proposta), 1,
                        "N", "", "", "", dia, dia, dia, 100, 0, True)
            Assert.True(webservicelocal.frmBaixaComissao_Baixar(wc_wregcliente, 1, -1, tb).Rows(0)("vf"))
            nova = {Consultar("select nparcela from seg_parcelas where cod_proposta=@pprop and cod_cabec=(select max(codigo) from com_cabec where cod_proposta=@pprop)", "pprop", proposta),
                    CDate(Consultar("select dtvencimento from seg_parcelas where cod_proposta=@pprop and cod_cabec=(select max(codigo) from com_cabec where cod_proposta=@pprop)", "pprop", proposta)).Date}
        Finally
            Consultar("delete from com_extrato where cod_produtor=@pprod; delete from com_rateio where cod_proposta=@pprop; delete from seg_parcelas where cod_proposta=@pprop; delete from com_parcelas where cod_proposta=@pprop; " &
                      "delete from com_cabec where cod_proposta=@pprop; delete from produtores where codprod=@pprod", "pprop", proposta, "pprod", codprod)
        End Try
        Assert.Equal(New Object() {3, dia.AddMonths(2)}, nova)
    End Sub

End Class
