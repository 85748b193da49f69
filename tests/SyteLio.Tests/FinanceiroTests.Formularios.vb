Imports System.Data.SqlClient

Partial Public Class FinanceiroTests

    ''' <summary>
    ''' A new policy of a client of the test's own, its finance opened from the folder and its first launch entered as the
    ''' user does it (net premium in one instalment, or the steps premio takes on the premium screen); then the steps on
    ''' the screen. Returns the policy's key.
    ''' </summary>
    Private Shared Function PrimeiroLancamento(ByVal cliente As String, ByVal codigo As String, ByVal passos As Action(Of frmFinanceiroSeguro), Optional ByVal premio As Action(Of frmFinanceiroSeguroPL) = Nothing) As Integer
        Dim falhas As New List(Of String)
        Dim chave = SegurosTests.NovaPropostaDe(cliente, codigo, falhas)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmFinanceiroSeguro", Sub(f)
                                        SegurosTests.Acionar(f, "cmdPremioLiquido")
                                        passos(DirectCast(f, frmFinanceiroSeguro))
                                        SegurosTests.Acionar(f, "cmdSair1")
                                    End Sub},
            {"frmFinanceiroSeguroPL", Sub(f)
                                          If premio Is Nothing Then premio = AddressOf PremioEmUmaParcela
                                          premio(DirectCast(f, frmFinanceiroSeguroPL))
                                      End Sub}}
        SegurosTests.Rodar(Sub()
                               Formularios.frmPastas.GridView2.FocusedRowHandle = 0
                               Formularios.frmPastas.cmdFinanceiro2.PerformClick()
                           End Sub, acoes, falhas)
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Return chave
    End Function

    ''' <summary>The first launch as the user enters it: net premium 1.000,00, 10% commission, in one instalment; saved.</summary>
    Private Shared Sub PremioEmUmaParcela(ByVal pl As frmFinanceiroSeguroPL)
        pl.calPremioLiquido.Value = 1000
        pl.spinQtdParcelas.Value = 1
        pl.calTrabalhada.Value = 10
        pl.calComissao.Value = 10
        SegurosTests.Acionar(pl, "cmdCalcular")
        pl.calValor1.Value = 1000
        SegurosTests.Acionar(pl, "navSalvar")
    End Sub

    <Fact>
    Public Sub Policy_finance_lists_its_first_launch_once_saved_and_none_once_deleted()
        Dim listados As New List(Of String)
        Dim listar = Sub(f As frmFinanceiroSeguro) listados.Add(f.GridView1.RowCount & " launch, " & f.GridView3.RowCount & " instalment")
        PrimeiroLancamento("CLIENTE DO PRIMEIRO LANÇAMENTO", "SEG068", Sub(f)
                                                                          listar(f)
                                                                          SegurosTests.Acionar(f, "BarButtonItem20")
                                                                          listar(f)
                                                                      End Sub)
        Assert.Equal({"1 launch, 1 instalment", "0 launch, 0 instalment"}, listados)
    End Sub

    <Fact>
    Public Sub Policy_finance_confirms_a_launch()
        Dim chave = PrimeiroLancamento("CLIENTE DO LANÇAMENTO CONFIRMADO", "SEG077", Sub(f) SegurosTests.Acionar(f, "cmdConfirmarLancamento"))
        Assert.Equal(True, Consultar("select lancamentoconfirmado from com_cabec where cod_proposta=@pchave", "pchave", chave))
    End Sub

    <Fact>
    Public Sub Premium_launch_pays_the_first_commission_on_one_client_instalment()
        ' The branch's product set up as its commission screen saves it: paid in 4 client instalments, the commission
        ' comes in 2, the first on one client instalment's premium, the rest in the second.
        Dim chave = LancamentoEmDuasComissoes("CLIENTE DA PRIMEIRA COMISSÃO", "SEG083", Sub(f) f.Refresh())
        ' 10% of one instalment of 250,00 first, the other 75,00 of the 100,00 commission next.
        Dim previstos As New List(Of Decimal)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select p.vlprevisto from com_parcelas p inner join com_cabec c on c.codigo=p.cod_cabec where c.cod_proposta=@pchave order by p.nparcela", c)
            cmd.Parameters.AddWithValue("pchave", chave)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    previstos.Add(r.GetDecimal(0))
                End While
            End Using
        End Using
        Assert.Equal({25D, 75D}, previstos)
    End Sub

    <Fact>
    Public Sub Duplicated_launch_gives_each_commission_instalment_only_its_own_producer_share()
        ' The commission of the launch comes in 2 instalments (the product's rule), each with the producer's share;
        ' the launch is then duplicated: the copy's instalments get one share each, as the source's.
        Dim chave = LancamentoEmDuasComissoes("CLIENTE DO LANÇAMENTO DUPLICADO", "SEG808", Sub(f) SegurosTests.Acionar(f, "cmdDuplicarLancamento"))
        Assert.Equal(2, Consultar("select count(*) from com_cabec where cod_proposta=@pchave", "pchave", chave))
        Assert.Equal(4, Consultar("select count(*) from com_parcelas where cod_proposta=@pchave", "pchave", chave))
        Assert.Equal(4, Consultar("select count(*) from com_rateio where cod_proposta=@pchave", "pchave", chave))
    End Sub

    ' A premium of 1000,00 in 4 client instalments of 250,00 launched on the first proposal of cliente, its branch's
    ' product set up as its commission screen saves it: the commission comes in 2, the first on one client
    ' instalment's premium. passos runs on the finance screen after the launch; the proposal's key comes back.
    Private Shared Function LancamentoEmDuasComissoes(ByVal cliente As String, ByVal codigo As String, ByVal passos As Action(Of frmFinanceiroSeguro)) As Integer
        AtrasDaLicenca()
        SegurosTests.Cadastros()
        Dim regra As Integer = Consultar("insert into com_calculocabec (ca_primeira,cod_produto,cod_ramo,cod_seguradora,cod_tipo,comissaobase,configurado,custoapolice,esgotamentodif,pliquidadif,tipodesconto) " &
                                         "select 'S',codigo,cod_ramo,cod_seguradora,3,10,1,0,'N','N','P' from produtos where descricao='RAMO 3'; select max(codigo) from com_calculocabec")
        Try
            Consultar("insert into com_calculoitem (cod_cabec,divisaosimples,pagaadicional,parcelaliquida,qtdpcliente,qtdpcomissao,tipofluxo) values (@pregra,'S','N',0,4,2,'F')", "pregra", regra)
            Return PrimeiroLancamento(cliente, codigo, passos,
                                      Sub(pl)
                                          pl.calPremioLiquido.Value = 1000
                                          pl.spinQtdParcelas.Value = 4
                                          SegurosTests.Acionar(pl, "cmdCalcular")
                                          pl.calValor1.Value = 250
                                          SegurosTests.Acionar(pl, "navSalvar")
                                      End Sub)
        Finally
            Consultar("delete from com_calculoitem where cod_cabec=@pregra; delete from com_calculocabec where codigo=@pregra", "pregra", regra)
        End Try
    End Function

    <Fact>
    Public Sub Grade_launch_in_monthly_instalments_keeps_a_first_due_date_on_the_31st()
        ' The grade's save (its SOAP operation) with 3 client instalments a month apart, the first due on 31/01:
        ' after February's last day the later ones go back to the month's last day.
        Dim falhas As New List(Of String)
        Dim chave = SegurosTests.NovaPropostaDe("CLIENTE DA GRADE DO DIA 31", "SEG809", falhas)
        Dim ds As New DataSet
        Dim cabec = ds.Tables.Add("ComCabec")
        For Each c In {"cod_proposta", "cod_tipolanca", "cod_dc", "qtd_comissao", "qtd_parcelas", "premioliquido", "custoapolice", "adicional", "iof", "fga", "impostoretido",
                       "parcelacalculo", "comissaobruta", "desconto", "tipo_data", "tipo_segunda"}
            cabec.Columns.Add(c, GetType(Integer))
        Next
        cabec.Columns.Add("dtproducao", GetType(Date))
        cabec.Columns.Add("obs", GetType(String))
        cabec.Rows.Add(chave, 3, 1, 1, 3, 300, 0, 0, 0, 0, 0, 100, 0, 0, 1, 1, New Date(2027, 1, 31), "")
        ds.Tables.Add("grade").Columns.AddRange({New DataColumn("nparcela", GetType(Integer)), New DataColumn("comissao", GetType(Single)), New DataColumn("valorcomissao", GetType(Single))})
        ds.Tables("grade").Rows.Add(1, 10, 30)
        ds.Tables.Add("com_parcelas").Columns.AddRange({New DataColumn("dtprevista", GetType(Date)), New DataColumn("vlprevisto", GetType(Single))})
        ds.Tables("com_parcelas").Rows.Add(New Date(2027, 1, 31), 30)
        ds.Tables.Add("com_rateio").Columns.AddRange({New DataColumn("cod_produtor", GetType(Integer)), New DataColumn("rateio", GetType(Single))})
        Dim parcelas = ds.Tables.Add("SegParcelas")
        parcelas.Columns.AddRange({New DataColumn("dtvencimento", GetType(Date)), New DataColumn("valor", GetType(Single)), New DataColumn("cod_formapagto", GetType(Integer)), New DataColumn("tipodado", GetType(String))})
        parcelas.Rows.Add(New Date(2027, 1, 31), 100, Consultar("select min(codigo) from seg_formapag where tipodado='N'"), "N")
        Assert.True(webservicelocal.frmFinanceiroSeguroGrade_Salvar(wc_wregcliente, False, ds).Rows(0)("vf"))
        Dim vencimentos As New List(Of String)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select dtvencimento from seg_parcelas where cod_proposta=@pchave order by codigo", c)
            cmd.Parameters.AddWithValue("pchave", chave)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    vencimentos.Add(r.GetDateTime(0).ToString("dd/MM/yyyy"))
                End While
            End Using
        End Using
        Assert.Equal({"31/01/2027", "28/02/2027", "31/03/2027"}, vencimentos)
    End Sub

    <Fact>
    Public Sub Premium_launch_searches_with_the_payment_method_cleared()
        ' On the premium screen the user picks account debit for the first instalment (its account search shows), clears
        ' the method again (Delete) and presses the search: nothing is searched, and the launch is entered as usual.
        Dim chave = PrimeiroLancamento("CLIENTE DA FORMA APAGADA", "SEG084", Sub(f) f.Refresh(),
                                       Sub(pl)
                                           pl.spinQtdParcelas.Value = 1
                                           pl.cmbForma1.EditValue = Formularios.frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Select("tipodado='B'")(0)("codigo")
                                           pl.cmbForma1.EditValue = Nothing
                                           SegurosTests.Acionar(pl, "cmdBuscar1")
                                           pl.cmbForma1.EditValue = Formularios.frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(0)("codigo")
                                           PremioEmUmaParcela(pl)
                                       End Sub)
        Assert.Equal(1, Consultar("select count(*) from com_cabec where cod_proposta=@pchave", "pchave", chave))
    End Sub

End Class
