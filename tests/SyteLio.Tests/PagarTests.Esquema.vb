Imports System.Data.SqlClient

Partial Public Class PagarTests

    ''' <summary>The focused row of a list form's grid moved to the row of its table whose column holds valor.</summary>
    Friend Shared Sub Focar(ByVal grade As DevExpress.XtraGrid.Views.Grid.GridView, ByVal tabela As DataTable, ByVal coluna As String, ByVal valor As String)
        Dim linha = tabela.Rows.IndexOf(tabela.Select(coluna & "='" & valor & "'")(0))
        For h As Integer = 0 To grade.RowCount - 1
            If grade.GetDataSourceRowIndex(h) = linha Then grade.FocusedRowHandle = h
        Next
    End Sub

    ''' <summary>A step in a dialog: the confirmation answered yes.</summary>
    Private Shared ReadOnly Sim As Action(Of Form)() = {Sub(f) DirectCast(f, frmConfirma).SimpleButton2.PerformClick()}

    <Fact>
    Public Sub New_supplier_cost_centre_and_title_location_are_saved_edited_and_made_default()
        AtrasDaLicenca()
        CriarCadastros()
        ' These screens need no branch: it goes again.
        ExcluirRamo()
        Dim falhas As New List(Of String)
        Mensagens.Clear()
        ' A supplier registered, then edited from the list (both read its indefinido flag).
        Dim passosFornecedor As Action(Of Form)() = {Sub(f)
                                                         Dim m = DirectCast(f, frmFornecedorManutencao)
                                                         If stFornecedor.operacao = "I" Then
                                                             m.txtFantasia.Text = "FORNECEDOR DO ESQUEMA"
                                                             m.txtRazao.Text = "FORNECEDOR DO ESQUEMA LTDA"
                                                             m.txtCNPJ.Text = "11.222.333/0001-81"
                                                         Else
                                                             m.txtContato.Text = "CONTATO ALTERADO"
                                                         End If
                                                         m.cmdSalvar.PerformClick()
                                                     End Sub}
        Passos(falhas, Function() Comando(Of frmFornecedor)("200290", Function() Formularios.frmFornecedor),
               Sub(f)
                   Dentro("frmFornecedorManutencao") = passosFornecedor
                   Dentro("frmConfirma") = Sim
                   Clique(f.navIncluir)
               End Sub,
               Sub(f)
                   Dentro("frmFornecedorManutencao") = passosFornecedor
                   Dentro("frmConfirma") = Sim
                   Focar(f.GridView1, f.tbfornecedor, "fantasia", "FORNECEDOR DO ESQUEMA")
                   Clique(f.navEditar)
               End Sub)
        ' A cost centre made the default: the defaults there are taken off first (the screen allows one).
        Dim custos As DataTable = Nothing
        Dim antes As New List(Of Object)
        Passos(falhas, Function() Comando(Of frmCP_Ccusto)("200250", Function() Formularios.frmCP_Ccusto),
               Sub(f)
                   Dentro("frmCP_CcustoManutencao") = {Sub(m)
                                                           DirectCast(m, frmCP_CcustoManutencao).txtDescricao.Text = "CENTRO DO ESQUEMA"
                                                           DirectCast(m, frmCP_CcustoManutencao).cmdConfirma.PerformClick()
                                                       End Sub}
                   Clique(f.navIncluir)
               End Sub,
               Sub(f)
                   For Each padrao In f.tbCusto.Select("padrao=1")
                       antes.Add(padrao("codigo"))
                       Focar(f.GridView1, f.tbCusto, "codigo", padrao("codigo"))
                       Clique(f.navPadrao)
                   Next
                   Focar(f.GridView1, f.tbCusto, "descricao", "CENTRO DO ESQUEMA")
                   Clique(f.navPadrao)
                   custos = f.tbCusto.Copy()
               End Sub)
        ' The former default comes back: the other tests' new bills take the default cost centre.
        Consultar("update cp_ccusto set padrao=0 where descricao='CENTRO DO ESQUEMA'")
        For Each codigo In antes
            Consultar("update cp_ccusto set padrao=1 where codigo=@pcodigo", "pcodigo", codigo)
        Next
        ' A new title location, whose default is refused while another location holds it.
        Passos(falhas, Function() Comando(Of frmCP_LocalTitulo)("200280", Function() Formularios.frmCP_LocalTitulo),
               Sub(f)
                   Dentro("frmCP_LocalTituloManutencao") = {Sub(m)
                                                                DirectCast(m, frmCP_LocalTituloManutencao).txtDescricao.Text = "LOCAL DO ESQUEMA"
                                                                DirectCast(m, frmCP_LocalTituloManutencao).cmdConfirma.PerformClick()
                                                            End Sub}
                   Clique(f.navIncluir)
               End Sub,
               Sub(f)
                   Focar(f.GridView1, f.tbLocal, "descricao", "LOCAL DO ESQUEMA")
                   Clique(f.navPadrao)
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select contato from fornecedor where fantasia='FORNECEDOR DO ESQUEMA' and indefinido=0", c)
            Assert.Equal("CONTATO ALTERADO", cmd.ExecuteScalar())
            cmd = New SqlCommand("select count(*) from cp_localtitulo where descricao='LOCAL DO ESQUEMA' and padrao=0", c)
            Assert.Equal(1, cmd.ExecuteScalar())
        End Using
        Assert.Equal({"CENTRO DO ESQUEMA"}, custos.Select("padrao=1").Select(Function(r) r("descricao").ToString()))
        Assert.Equal({"frmMensagem: Já existe um padrão definido. Remova o padrão antes de selecionar outro."}, Mensagens.Where(Function(m) m.StartsWith("frmMensagem")))
    End Sub

    <Fact>
    Public Sub Payables_accumulated_per_day_keep_their_cents()
        AtrasDaLicenca()
        CriarCadastros()
        ' These screens need no branch: it goes again.
        ExcluirRamo()
        ' A bill of its own with two open titles on two days of a month no other test uses, as the bills screen saves them.
        Dim nota As Integer = Consultar("insert into cp_nota (automatico,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,cod_usuario,dtemissao,dtlanca,nota,obs,vlbruto,vldesconto,vlliquido) " &
                                        "select 'N',(select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'),(select codigo from fornecedor where razao='FORNECEDOR DA FAIXA'),(select codigo from cp_grupo where descricao='DESPESAS DA FAIXA'),(select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'),1,@pdia,@pdia,'NOTA DO ACUMULADO','',223456.79,0,223456.79; " &
                                        "select max(codigo) from cp_nota", "pdia", #3/1/2061#)
        Dim acumulados As New List(Of Decimal)
        Dim falhas As New List(Of String)
        Try
            For Each t In {Tuple.Create(1, #3/1/2061#, 123456.78D), Tuple.Create(2, #3/2/2061#, 100000.01D)}
                Consultar("insert into cp_titulo (cod_cc,cod_formapagto,cod_local,cod_nota,cod_status,documento,dtvencimento,nparcela,titulo,vldesconto,vljuros,vloriginal,vlpago) " &
                          "values (0,0,0,@pnota,1,'',@pvence,@pparcela,'',0,0,@pvalor,0)", "pnota", nota, "pvence", t.Item2, "pparcela", t.Item1, "pvalor", t.Item3)
            Next
            Passos(falhas, Function() Comando(Of frmCP_AcumuladoDia)("200180", Function() Formularios.frmCP_AcumuladoDia),
                   Sub(f)
                       f.dtVence1.DateTime = #3/1/2061#
                       f.dtVence2.DateTime = #3/31/2061#
                       f.SimpleButton5.PerformClick()
                       For Each linha As DataRow In f.tbTitulo.Rows
                           acumulados.Add(linha("acumulado"))
                       Next
                   End Sub)
        Finally
            Consultar("delete from cp_titulo where cod_nota=@pnota; delete from cp_nota where codigo=@pnota", "pnota", nota)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal({123456.78D, 223456.79D}, acumulados)
    End Sub

    <Fact>
    Public Sub A_title_paid_alone_and_its_reversal_keep_their_cents()
        AtrasDaLicenca()
        CriarCadastros()
        ' These screens need no branch: it goes again.
        ExcluirRamo()
        ' An account and a title location of its own, and a bill with one open title of 123456.78 on a day of a month no other test uses.
        Dim conta As Integer = Consultar("insert into cp_contacorrente (descricao) values ('CONTA DOS CENTAVOS'); select max(codigo) from cp_contacorrente")
        Dim local As Integer = Consultar("insert into cp_localtitulo (descricao,padrao) values ('LOCAL DOS CENTAVOS',0); select max(codigo) from cp_localtitulo")
        Dim nota As Integer = Consultar("insert into cp_nota (automatico,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,cod_usuario,dtemissao,dtlanca,nota,obs,vlbruto,vldesconto,vlliquido) " &
                                        "select 'N',(select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'),(select codigo from fornecedor where razao='FORNECEDOR DA FAIXA'),(select codigo from cp_grupo where descricao='DESPESAS DA FAIXA'),(select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'),1,@pdia,@pdia,'NOTA DOS CENTAVOS','',123456.78,0,123456.78; " &
                                        "select max(codigo) from cp_nota", "pdia", #4/1/2061#)
        Dim falhas As New List(Of String)
        Dim pago, debito, estorno As Object
        Try
            Consultar("insert into cp_titulo (cod_cc,cod_formapagto,cod_local,cod_nota,cod_status,documento,dtvencimento,nparcela,titulo,vldesconto,vljuros,vloriginal,vlpago) " &
                      "values (0,0,@plocal,@pnota,1,'',@pvence,1,'1/1',0,0,123456.78,0)", "plocal", local, "pnota", nota, "pvence", #4/1/2061#)
            ' The title is paid from the open titles screen, alone, from the account with cash.
            Dentro("frmTitulo_Pagar_Unico") = {Sub(x)
                                                   Dim baixa = DirectCast(x, frmTitulo_Pagar_Unico)
                                                   baixa.lookConta.EditValue = conta
                                                   baixa.lookForma.EditValue = 1
                                                   baixa.cmdConfirma.PerformClick()
                                               End Sub}
            Passos(falhas, Function() Comando(Of frmTitulo_Pagar)("200160", Function() Formularios.frmTitulo_Pagar),
                   Sub(f)
                       f.radioFornecedor.EditValue = 2
                       f.radioVence.EditValue = 1
                       f.dtVence1.DateTime = #4/1/2061#
                       f.dtVence2.DateTime = #4/30/2061#
                       f.SimpleButton5.PerformClick()
                       f.GridView1.FocusedRowHandle = 0
                       f.GridView1.SelectRow(0)
                       f.cmdBaixar.PerformClick()
                   End Sub)
            pago = Consultar("select vlpago from cp_titulo where cod_nota=@pnota", "pnota", nota)
            debito = Consultar("select valord from cp_extrato where cod_cc=@pconta and tipodc='D'", "pconta", conta)
            ' Then the payment is reversed from the paid titles screen, on the title's due day.
            Dentro("frmConfirma") = Sim
            Passos(falhas, Function() Comando(Of frmTitulo_Pagos)("200170", Function() Formularios.frmTitulo_Pagos),
                   Sub(f)
                       f.radioData.EditValue = 2
                       f.radioFornecedor.EditValue = 2
                       f.radioVence.EditValue = 1
                       f.dtVence1.DateTime = #4/1/2061#
                       f.dtVence2.DateTime = #4/30/2061#
                       f.SimpleButton5.PerformClick()
                       f.GridView1.FocusedRowHandle = 0
                       f.GridView1.SelectRow(0)
                       f.cmdBaixar.PerformClick()
                   End Sub)
            estorno = Consultar("select valorc from cp_extrato where cod_cc=@pconta and tipodc='C'", "pconta", conta)
        Finally
            Consultar("delete from cp_extrato where cod_cc=@pconta; delete from cp_titulo where cod_nota=@pnota; delete from cp_nota where codigo=@pnota; " &
                      "delete from cp_localtitulo where codigo=@plocal; delete from cp_contacorrente where codigo=@pconta", "pconta", conta, "pnota", nota, "plocal", local)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal(123456.78D, CDec(pago))
        Assert.Equal(123456.78D, CDec(debito))
        Assert.Equal(123456.78D, CDec(estorno))
    End Sub

    <Fact>
    Public Sub A_new_bill_split_in_three_instalments_adds_up_to_its_total()
        AtrasDaLicenca()
        ' A new bill of 100.00 split in three from the bills screen's instalment dialog; nothing is saved.
        Dim valores As New List(Of Decimal)
        Dim falhas As New List(Of String)
        Dentro("frmNotasLancar") = {Sub(f)
                                        Dim lancar = DirectCast(f, frmNotasLancar)
                                        lancar.CalcEdit1.Value = 100D
                                        Clique(lancar.navIncluirParcelas)
                                        For Each linha As DataRow In lancar.tbTitulo.Rows
                                            valores.Add(linha("vloriginal"))
                                        Next
                                    End Sub}
        Dentro("frmNotasLancarParcelamento") = {Sub(f)
                                                    DirectCast(f, frmNotasLancarParcelamento).SpinEdit1.Value = 3
                                                    DirectCast(f, frmNotasLancarParcelamento).cmdConfirma.PerformClick()
                                                End Sub}
        Dialogo(falhas, Sub()
                            stPagarNota.codigofornecedor = 0
                            stPagarNota.codnota = 0
                            stPagarNota.confirma = 0
                            stPagarNota.exibirsalvar = True
                            stPagarNota.nomeform = "frmNotas"
                            Formularios.frmNotasLancar.ShowDialog()
                            Formularios.frmNotasLancar.Dispose()
                        End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal({33.33D, 33.33D, 33.34D}, valores)
    End Sub

    <Fact>
    Public Sub New_bills_in_instalments_single_and_paid_keep_their_cents()
        AtrasDaLicenca()
        CriarCadastros()
        ' These screens need no branch: it goes again.
        ExcluirRamo()
        ' Three bills of 123456.78 of their own, each begun from the bills screen on the supplier picked; the paid one from an account of its own.
        Dim notas = {"NOTA GRANDE PARCELADA", "NOTA GRANDE ÚNICA", "NOTA GRANDE PAGA"}
        Dim conta As Integer = Consultar("insert into cp_contacorrente (descricao) values ('CONTA DAS NOTAS GRANDES'); select max(codigo) from cp_contacorrente")
        Dim centro As Integer = Consultar("select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'")
        Dim subgrupo As Integer = Consultar("select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'")
        Dim local As Integer = Consultar("select min(codigo) from cp_localtitulo")
        Dim valores As New List(Of Decimal)
        Dim falhas As New List(Of String)
        Try
            Passos(falhas, Function() Comando(Of frmNotas)("200150", Function() Formularios.frmNotas),
                   Sub(f)
                       Dentro("frmFornecedor") = {Sub(x)
                                                      Dim lista = DirectCast(x, frmFornecedor)
                                                      Clique(lista.navTodos)
                                                      Focar(lista.GridView1, lista.tbfornecedor, "fantasia", "FORNECEDOR DA FAIXA")
                                                      Clique(lista.navSelecionar)
                                                  End Sub}
                       Dentro("frmNotasLancar") = {Sub(x)
                                                       Dim lancar = DirectCast(x, frmNotasLancar)
                                                       lancar.TextEdit1.Text = notas(0)
                                                       lancar.LookUpEdit1.EditValue = centro
                                                       lancar.SearchLookUpEdit1.EditValue = subgrupo
                                                       lancar.CalcEdit1.Value = 123456.78D
                                                       Clique(lancar.navIncluirParcelas)
                                                       Clique(lancar.navSalvar)
                                                   End Sub}
                       Dentro("frmNotasLancarParcelamento") = {Sub(x)
                                                                   DirectCast(x, frmNotasLancarParcelamento).LookUpEdit1.EditValue = local
                                                                   DirectCast(x, frmNotasLancarParcelamento).cmdConfirma.PerformClick()
                                                               End Sub}
                       f.cmdNovo1.PerformClick()
                   End Sub,
                   Sub(f)
                       Dentro("frmNotasLancarUnica") = {Sub(x)
                                                            Dim unica = DirectCast(x, frmNotasLancarUnica)
                                                            unica.TextEdit2.Text = notas(1)
                                                            unica.LookUpEdit2.EditValue = centro
                                                            unica.SearchLookUpEdit1.EditValue = subgrupo
                                                            unica.LookUpEdit1.EditValue = local
                                                            unica.CalcEdit3.Value = 123456.78D
                                                            unica.cmdConfirma.PerformClick()
                                                        End Sub}
                       f.cmdNovo2.PerformClick()
                   End Sub,
                   Sub(f)
                       Dentro("frmNotasLancarPaga") = {Sub(x)
                                                           Dim paga = DirectCast(x, frmNotasLancarPaga)
                                                           paga.TextEdit2.Text = notas(2)
                                                           paga.LookUpEdit2.EditValue = centro
                                                           paga.SearchLookUpEdit1.EditValue = subgrupo
                                                           paga.LookUpEdit1.EditValue = local
                                                           paga.LookUpEdit3.EditValue = conta
                                                           paga.LookUpEdit4.EditValue = 1
                                                           paga.CalcEdit3.Value = 123456.78D
                                                           paga.cmdConfirma.PerformClick()
                                                       End Sub}
                       f.cmdNovo3.PerformClick()
                   End Sub)
            For Each nota In notas
                valores.Add(CDec(Consultar("select vlliquido from cp_nota where nota=@pnota", "pnota", nota)))
                valores.Add(CDec(Consultar("select sum(t.vloriginal) from cp_titulo t inner join cp_nota n on n.codigo=t.cod_nota where n.nota=@pnota", "pnota", nota)))
            Next
        Finally
            For Each nota In notas
                Consultar("delete from cp_titulo where cod_nota in (select codigo from cp_nota where nota=@pnota); delete from cp_nota where nota=@pnota", "pnota", nota)
            Next
            Consultar("delete from cp_extrato where cod_cc=@pconta; delete from cp_contacorrente where codigo=@pconta", "pconta", conta)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal(Enumerable.Repeat(123456.78D, 6), valores)
    End Sub

    <Fact>
    Public Sub Bills_filtered_on_a_supplier_stay_on_it_after_a_new_bill_is_given_up()
        AtrasDaLicenca()
        CriarCadastros()
        ' These screens need no branch: it goes again.
        ExcluirRamo()
        ' A supplier of its own with a bill of this month.
        Dim fornecedor As Integer = Consultar("insert into fornecedor (razao,fantasia,codpessoa,datacadastro,indefinido,obs) values (@pnome,@pnome,2,@phoje,0,''); " &
                                              "insert into cp_nota (automatico,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,cod_usuario,dtemissao,dtlanca,nota,obs,vlbruto,vldesconto,vlliquido) " &
                                              "select 'N',(select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'),codigo,(select codigo from cp_grupo where descricao='DESPESAS DA FAIXA'),(select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'),1,@phoje,@phoje,'NOTA DO FILTRO','',10,0,10 from fornecedor where razao=@pnome; " &
                                              "select codigo from fornecedor where razao=@pnome", "pnome", "FORNECEDOR DO FILTRO", "phoje", Today)
        Dim notas As New List(Of String)
        Dim falhas As New List(Of String)
        Try
            ' The supplier picked for the filter; then a new bill begun and its supplier choice closed unpicked; then the search.
            Passos(falhas, Function() Comando(Of frmNotas)("200150", Function() Formularios.frmNotas),
                   Sub(f)
                       f.radioFornecedor.EditValue = 1
                       Dentro("frmFornecedor") = {Sub(x)
                                                      Dim lista = DirectCast(x, frmFornecedor)
                                                      Clique(lista.navTodos)
                                                      Focar(lista.GridView1, lista.tbfornecedor, "fantasia", "FORNECEDOR DO FILTRO")
                                                      Clique(lista.navSelecionar)
                                                  End Sub}
                       CliqueCabecalho(f.GroupControl9)
                   End Sub,
                   Sub(f)
                       Dentro.Remove("frmFornecedor")
                       f.cmdNovo1.PerformClick()
                   End Sub,
                   Sub(f)
                       f.SimpleButton5.PerformClick()
                       For Each linha As DataRow In f.tbCPNota.Rows
                           notas.Add(linha("nota"))
                       Next
                   End Sub)
        Finally
            Consultar("delete from cp_nota where cod_fornecedor=@pcodigo; delete from fornecedor where codigo=@pcodigo", "pcodigo", fornecedor)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal({"NOTA DO FILTRO"}, notas)
    End Sub

    <Fact>
    Public Sub Titles_paid_at_once_from_two_accounts_keep_each_accounts_balance()
        AtrasDaLicenca()
        CriarCadastros()
        ' Two accounts of their own, with 1000.00 and 500.00 launched on them, and a bill with two open titles.
        Dim contas As Integer() = {Consultar("insert into cp_contacorrente (descricao) values ('CONTA UM DOS SALDOS'); select max(codigo) from cp_contacorrente"),
                                   Consultar("insert into cp_contacorrente (descricao) values ('CONTA DOIS DOS SALDOS'); select max(codigo) from cp_contacorrente")}
        Dim notas As New List(Of Integer) From {Consultar("insert into cp_nota (automatico,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,cod_usuario,dtemissao,dtlanca,nota,obs,vlbruto,vldesconto,vlliquido) " &
                                                          "select 'N',(select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'),(select codigo from fornecedor where razao='FORNECEDOR DA FAIXA'),(select codigo from cp_grupo where descricao='DESPESAS DA FAIXA'),(select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'),1,@phoje,@phoje,'NOTA DOS SALDOS','',150,0,150; " &
                                                          "select max(codigo) from cp_nota", "phoje", Today)}
        Dim saldos As New List(Of Decimal)
        Dim saldo = Sub() saldos.AddRange(contas.Select(Function(c) CDec(Consultar("select top 1 saldo from cp_extrato where cod_cc=@pconta order by codigo desc", "pconta", c))))
        Try
            Assert.True(webservicelocal.frmContaCorrente_Lancar(wc_wregcliente, contas(0), "SALDO DA CONTA UM", "C", 1000D, 1).Rows(0)("vf"))
            Assert.True(webservicelocal.frmContaCorrente_Lancar(wc_wregcliente, contas(1), "SALDO DA CONTA DOIS", "C", 500D, 1).Rows(0)("vf"))
            ' The two titles (100.00 and 50.00) settled in one batch, each from its own account.
            Dim baixa As New DataTable("baixa")
            For Each coluna In {"codigo", "cod_nota", "cod_cc", "cod_formapagto", "cod_local", "cod_usuario"}
                baixa.Columns.Add(coluna, GetType(Integer))
            Next
            For Each coluna In {"vloriginal", "vldesconto", "vljuros", "vlpago"}
                baixa.Columns.Add(coluna, GetType(Decimal))
            Next
            For Each coluna In {"titulo", "documento", "automatico", "descricao"}
                baixa.Columns.Add(coluna, GetType(String))
            Next
            baixa.Columns.Add("dtvencimento", GetType(Date))
            baixa.Columns.Add("dtpagamento", GetType(Date))
            For i = 0 To 1
                Dim valor = If(i = 0, 100D, 50D)
                Dim titulo As Integer = Consultar("insert into cp_titulo (cod_cc,cod_formapagto,cod_local,cod_nota,cod_status,documento,dtvencimento,nparcela,titulo,vldesconto,vljuros,vloriginal,vlpago) " &
                                                  "values (0,0,0,@pnota,1,'',@phoje,@pparcela,'',0,0,@pvalor,0); select max(codigo) from cp_titulo", "pnota", notas(0), "phoje", Today, "pparcela", i + 1, "pvalor", valor)
                baixa.Rows.Add(titulo, notas(0), contas(i), 1, 0, 1, valor, 0D, 0D, valor, "", "", "N", "PAGAMENTO DOS SALDOS", Today, Today)
            Next
            Assert.True(webservicelocal.frmTitulo_Pagar_Multiplo_Confirma(wc_wregcliente, baixa).Rows(0)("vf"))
            saldo()
            ' A new bill saved paid, its two instalments (10.00 and 20.00) each from its own account.
            Dim cabecalho As New DataTable("cabecalho")
            For Each coluna In {"nota", "cod_ccusto", "cod_fornecedor", "cod_grupo", "cod_subgrupo", "dtemissao", "vlbruto", "vldesconto", "vlliquido", "cod_usuario", "automatico", "obs"}
                cabecalho.Columns.Add(coluna, GetType(Object))
            Next
            cabecalho.Rows.Add("NOTA PAGA DOS SALDOS", Consultar("select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'"), Consultar("select codigo from fornecedor where razao='FORNECEDOR DA FAIXA'"),
                               Consultar("select codigo from cp_grupo where descricao='DESPESAS DA FAIXA'"), Consultar("select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'"), Today, 30D, 0D, 30D, 1, "N", "")
            Dim parcelas As New DataTable("tituloincluir")
            For Each coluna In {"nparcela", "titulo", "cod_local", "dtvencimento", "vloriginal", "vldesconto", "documento", "cod_cc", "cod_formapagto", "dtpagamento"}
                parcelas.Columns.Add(coluna, GetType(Object))
            Next
            parcelas.Rows.Add(1, "1/2", 0, Today, 10D, 0D, "", contas(0), 1, Today)
            parcelas.Rows.Add(2, "2/2", 0, Today, 20D, 0D, "", contas(1), 1, Today)
            Dim salvo = webservicelocal.frmNotasLancar_Salvar(wc_wregcliente, 0, True, True, cabecalho, parcelas, New DataTable("tituloalterar"), New DataTable("tituloexcluir"), True)
            Assert.True(salvo.Rows(0)("vf"), salvo.Rows(0)("mensagem").ToString())
            notas.Add(salvo.Rows(0)("codigo"))
            saldo()
        Finally
            For Each nota In notas
                Consultar("delete from cp_titulo where cod_nota=@pnota; delete from cp_nota where codigo=@pnota", "pnota", nota)
            Next
            For Each conta In contas
                Consultar("delete from cp_extrato where cod_cc=@pconta; delete from cp_contacorrente where codigo=@pconta", "pconta", conta)
            Next
        End Try
        Assert.Equal({900D, 450D, 890D, 430D}, saldos)
    End Sub

End Class
