' Changes one boleto instalment of a policy to account debit through the finance screens and
' checks that the client's account is stored on it. One SQL batch inserts the client's account and
' two launches. The first launch gets one boleto instalment and the second gets two, and the batch
' returns the key of the last instalment. Handlers keyed by form name then focus that launch and
' that instalment, switch the payment form to the 'B' type, and pick the first listed account. The
' saved row is finally read back as type, bank, agency and account.
Imports System.Data.SqlClient

Partial Public Class FinanceiroTests

    ''' <summary>
    ''' A policy's instalment paid by boleto changed to account debit (Parcela do Cliente): the client's account,
    ''' picked with Buscar Conta, is saved with it. The policy has two launches, so the instalment is picked among
    ''' its launch's two in frmSelecionarParcela.
    ''' </summary>
    <Fact>
    Public Sub Instalment_changed_to_account_debit_saves_the_clients_account()
        SegurosTests.PropostasComItens()
        Const Seguro As String = "SEGURO 6"
        Dim parcela As Integer
        ' The client's account, and two launches of the policy (as the premium screen saves them), the second with two
        ' instalments, by boleto.
        Dim lancamento = "insert into com_cabec (cod_tipolanca,cod_proposta,cod_dc,premioliquido,parcelacalculo,comissaobruta,comissaotrab,impostoretido,valorcomissao,custoapolice,iof,adicional,desconto,fga,qtd_comissao,qtd_parcelas,tipo_data,tipo_segunda,obs,dtproducao,lancamentoconfirmado) " &
                         "select 1,p.chave,2,1000,1000,10,10,0,100,0,0,0,0,0,1,1,1,1,'',@phoje,1 from seg_proposta p where p.descricaoseguro=@pseguro; " &
                         "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,faturaseguradora,nparcela,vlprevisto,vlrecebe) select 0,codigo,cod_proposta,1,@phoje,'',1,100,0 from com_cabec where codigo=(select max(codigo) from com_cabec); " &
                         "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto,vlrecebido) select cod_cabec,codigo,(select min(codprod) from produtores),cod_proposta,100,100,0 from com_parcelas where codigo=(select max(codigo) from com_parcelas); "
        ' The {0} placeholder becomes the instalment number through String.Format. The row
        ' attaches to the newest com_cabec, so each boleto must follow its own launch insert in
        ' the batch.
        Dim boleto = "insert into seg_parcelas (cod_cabec,cod_proposta,cod_formapagto,cod_status,nparcela,dtvencimento,valor,cod_pessoa,cod_banco,cod_bandeira,agencia,conta,cpfcnpj,ncartao,obscartao,validade) " &
                     "select codigo,cod_proposta,(select codigo from seg_formapag where descricao='BOLETO'),1,{0},@phoje,500,1,null,null,'','','','','','' from com_cabec where codigo=(select max(codigo) from com_cabec); "
        Dim cabec As Integer
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            ' The account is inserted only when client SEG001 has none, so reruns against the same
            ' database keep a single account. The batch order is launch, boleto 1, launch, boleto
            ' 1, boleto 2. The inserts return no result sets, so ExecuteScalar yields the final
            ' select, which is the second instalment of the second launch.
            Dim cmd As New SqlCommand("insert into clientes_contas (codcli,codpessoa,codbanco,agencia,conta,cpfcnpj,obs) select codcli,1,1,'0001','12345-6','','' from clientes c where codigocliente='SEG001' and not exists (select chave from clientes_contas k where k.codcli=c.codcli); " &
                                      lancamento & String.Format(boleto, 1) & lancamento & String.Format(boleto, 1) & String.Format(boleto, 2) &
                                      "select max(codigo) from seg_parcelas", c)
            cmd.Parameters.AddWithValue("phoje", Today)
            cmd.Parameters.AddWithValue("pseguro", Seguro)
            parcela = cmd.ExecuteScalar()
        End Using
        ' The instalment's own launch key identifies the grid row the user must focus.
        cabec = Consultar("select cod_cabec from seg_parcelas where codigo=@pcodigo", "pcodigo", parcela)
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmFinanceiroSeguro", Sub(f)
                                        ' The user first selects the second launch.
                                        Dim financeiro = DirectCast(f, frmFinanceiroSeguro)
                                        For h As Integer = 0 To financeiro.GridView1.RowCount - 1
                                            ' The loop scans every row and leaves the focus on the
                                            ' row whose codigo matches the launch.
                                            If CInt(financeiro.GridView1.GetRowCellValue(h, "codigo")) = cabec Then financeiro.GridView1.FocusedRowHandle = h
                                        Next
                                        SegurosTests.Acionar(f, "cmdAlteraParcelaCliente", "cmdSair1")
                                    End Sub},
            {"frmSelecionarParcela", Sub(f)
                                         Dim selecionar = DirectCast(f, frmSelecionarParcela)
                                         For h As Integer = 0 To selecionar.GridView3.RowCount - 1
                                             ' The instalment is picked by key because the
                                             ' selection form lists both instalments of the
                                             ' launch.
                                             If CInt(selecionar.GridView3.GetRowCellValue(h, "codigo")) = parcela Then selecionar.GridView3.FocusedRowHandle = h
                                         Next
                                         SegurosTests.Acionar(f, "navSelecionar")
                                     End Sub},
            {"frmAlteraParcela", Sub(f)
                                     Dim alterar = DirectCast(f, frmAlteraParcela)
                                     ' Takes the code of the first payment form whose tipodado is
                                     ' 'B'. The final query expects exactly that type on the saved
                                     ' instalment.
                                     alterar.cmbForma1.EditValue = Formularios.frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Select("tipodado='B'")(0)("codigo")
                                     SegurosTests.Acionar(f, "cmdBuscar1", "navSelecionar")
                                     ' The form is closed here only if the selection did not
                                     ' already dispose it.
                                     If Not f.IsDisposed Then f.Close()
                                 End Sub},
            {"frmContasCliente", Sub(f)
                                     DirectCast(f, frmContasCliente).GridView1.FocusedRowHandle = 0
                                     SegurosTests.Acionar(f, "navSelecionar")
                                 End Sub}}
        Dim vistos = Ui.Run(Sub()
                                ' The instalment form another test left closed but not disposed (the harness closes, the user's Sair disposes) starts anew.
                                Formularios.frmAlteraParcela.Dispose()
                                SegurosTests.AbrirPasta()
                            End Sub)
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Dim pasta = Formularios.frmPastas
                                               For h As Integer = 0 To pasta.GridView2.RowCount - 1
                                                   Dim i = pasta.GridView2.GetDataSourceRowIndex(h)
                                                   ' GetDataSourceRowIndex maps a grid handle to its
                                                   ' table row and returns a negative index for rows
                                                   ' without one, which are skipped. Otherwise the
                                                   ' focus ends on the row of SEGURO 6.
                                                   If i >= 0 AndAlso pasta.tbArquivoDeSeguros.Rows(i)("descricaoseguro").ToString = Seguro Then pasta.GridView2.FocusedRowHandle = h
                                               Next
                                               pasta.cmdFinanceiro2.PerformClick()
                                               pasta.Dispose()
                                           End Sub, acoes, falhas))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        ' Forms opened while reaching the folder are skipped by starting the comparison at the
        ' first frmFinanceiroSeguro. The sequence ends with the confirmation raised by saving.
        Assert.Equal({"frmFinanceiroSeguro", "frmSelecionarParcela", "frmAlteraParcela", "frmContasCliente", "frmConfirma"}, vistos.Skip(vistos.IndexOf("frmFinanceiroSeguro")))
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            ' isnull turns each missing part into '-', so an unsaved bank or account shows in the
            ' compared string instead of making the whole expression null.
            Dim cmd As New SqlCommand("select isnull(f.tipodado,'-')+' '+isnull(cast(p.cod_banco as varchar),'-')+' '+isnull(p.agencia,'-')+' '+isnull(p.conta,'-') from seg_parcelas p inner join seg_formapag f on p.cod_formapagto=f.codigo where p.codigo=@pcodigo", c)
            cmd.Parameters.AddWithValue("pcodigo", parcela)
            Assert.Equal("B 1 0001 12345-6", cmd.ExecuteScalar())
        End Using
    End Sub

End Class
