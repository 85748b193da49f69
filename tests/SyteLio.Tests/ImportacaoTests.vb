Imports System.Data.SqlClient
Imports System.Reflection
Imports UglyToad.PdfPig.Content
Imports UglyToad.PdfPig.Core
Imports UglyToad.PdfPig.Writer

''' <summary>Insurers' proposal PDFs imported as the policy cover's, the premium launch's and the client record's Import commands open them, behind the licence.</summary>
Public Class ImportacaoTests

    ''' <summary>A one-page PDF with these lines, as a user keeps documents in the default folder.</summary>
    Private Shared Sub EscreverPdf(ByVal arquivo As String, ByVal ParamArray linhas As String())
        Dim documento As New PdfDocumentBuilder()
        ' A TrueType font (Debian's fonts-dejavu-core, which fontconfig brings) writes the layouts' accented labels.
        Dim fonte = documento.AddTrueTypeFont(File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf"))
        Dim pagina = documento.AddPage(PageSize.A4)
        For i As Integer = 0 To linhas.Length - 1
            pagina.AddText(linhas(i), 11, New PdfPoint(40, 780 - 16 * i), fonte)
        Next
        File.WriteAllBytes(arquivo, documento.Build())
    End Sub

    <Fact>
    Public Sub Proposal_import_reads_a_pdf_of_the_default_folder_shows_its_text_and_refuses_an_unknown_layout()
        SegurosTests.PropostasComItens()
        Dim pasta = Path.Combine(Path.GetTempPath(), "sytelio-importar-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(pasta)
        EscreverPdf(Path.Combine(pasta, "proposta.pdf"), "PROPOSTA DE SEGURO", "SEGURADO: CLIENTE DOS SEGUROS", "VEICULO: GOL 1.0 FLEX 4P")
        Dim falhas As New List(Of String)
        Dim texto As String = ""
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmCapaProposta", Sub(f) SegurosTests.Acionar(f, "cmdImportar", "cmdSair1")},
            {"frmImportaProposta", Sub(f)
                                       ' The file chosen in the folder's list, its text shown, then imported.
                                       Dim importa = DirectCast(f, frmImportaProposta)
                                       importa.GridView1.FocusedRowHandle = 0
                                       GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(importa.GridControl1, {EventArgs.Empty})
                                       SegurosTests.Acionar(f, "navClipboard", "navImportar", "navSair")
                                   End Sub},
            {"frmImportaVerTexto", Sub(f)
                                       texto = DirectCast(f, frmImportaVerTexto).MemoEdit1.Text
                                       f.Close()
                                   End Sub}}
        ' The default folder of the digital archive, as the local settings give it.
        stDigital.pastapadrao = pasta
        Dim vistos = Ui.Run(Sub() SegurosTests.AbrirPasta())
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Formularios.frmPastas.GridView2.FocusedRowHandle = 0
                                               Formularios.frmPastas.cmdAlterarSeguro2.PerformClick()
                                           End Sub, acoes, falhas))
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        stDigital.pastapadrao = ""
        Directory.Delete(pasta, True)
        ' No insurer's layout matches this document: the import says so and imports nothing.
        Assert.Equal({"messages: frmMensagem: O documento escolhido não pode ser importado."}, falhas)
        Assert.Equal({"frmCapaProposta", "frmImportaProposta", "frmImportaVerTexto"}, vistos.Take(3))
        Assert.Contains("SEGURADO: CLIENTE DOS SEGUROS", texto)
    End Sub

    Private Const Segurada As String = "MARIA DAS IMPORTACOES"

    ''' <summary>A proposal of the Porto 2026 auto layout, as its parsers read it: a woman insured, a car, four coverages (the deductible half the compulsory one), four instalments.</summary>
    Private Shared ReadOnly Porto As String() = {
        "Proposta de Seguro Auto", "Porto Seguro Cia de Seguros Gerais 61.198.164/0001-60", "Segurado(a)", Segurada, "Nascimento CPF",
        "15/05/1980 123.456.789-09", "Sexo Profissão", "FEMININO PROFESSORA", "Endereço residencial", "Rua das Flores, 120", "Complemento", "-",
        "CEP", "01234-567", "UF", "SP", "Bairro", "CENTRO", "Cidade", "SAO PAULO", "E-mail", "maria@importacoes.com.br", "Telefone Tipo",
        "Celular: (11) 98888-7777", "Veículo", "001367-6 VOLKSWAGEN GOL 1.0 FLEX 4P", "Vigência", "Das 24h do dia 01/03/2026 até as 24h do dia 01/03/2027",
        "Tipo de Operação", "SEGURO NOVO", "Segmento Origem do bônus", "Classe de Bônus", "Classe 5", "Numero da proposta 7770001", "Proposta Apólice", "-",
        "Combustível", "GASOLINA/ALCOOL", "ABC1D23", "Placa", "9BWZZZ377VT004251", "Ano fabricação modelo", "2020 2021", "Código FIPE Zero km", "Código",
        "0053406 N", "Lotação", "5", "Blindado", "NAO", "Kit gás", "NAO", "Portas", "Portas 4",
        "Coberturas e serviços automóvel", "Cobertura", "COMPREENSIVA", "Valor", "45000,00 Franquia R$ 2500,00 (50% da obrigatória)",
        "RCF-V Danos Materiais R$ 100000,00", "RCF-V Danos Corporais R$ 200000,00", "Acidentes Pessoais Passageiros R$ 10000,00",
        "Forma de pagamento", "Código", "11 DEBITO EM CONTA COLETIVO", "1200,00 R$ 84,00 R$ 0,00 R$ 0,00 4x R$ 321,00 R$ 1284,00"}

    ''' <summary>The Porto proposal with these of its lines replaced.</summary>
    Private Shared Function PortoCom(ByVal trocas As Dictionary(Of String, String)) As String()
        Return Porto.Select(Function(linha) If(trocas.ContainsKey(linha), trocas(linha), linha)).ToArray()
    End Function

    ''' <summary>Another proposal of the Porto 2026 layout, for another car, its amounts printed as insurers print them, with a dot between the thousands.</summary>
    Private Shared ReadOnly PortoMilhares As String() = PortoCom(New Dictionary(Of String, String) From {
        {"Numero da proposta 7770001", "Numero da proposta 7770002"}, {"ABC1D23", "ABC1D24"}, {"9BWZZZ377VT004251", "9BWZZZ377VT004253"},
        {"45000,00 Franquia R$ 2500,00 (50% da obrigatória)", "45.000,00 Franquia R$ 2.500,00 (50% da obrigatória)"},
        {"RCF-V Danos Materiais R$ 100000,00", "RCF-V Danos Materiais R$ 100.000,00"}, {"RCF-V Danos Corporais R$ 200000,00", "RCF-V Danos Corporais R$ 200.000,00"},
        {"Acidentes Pessoais Passageiros R$ 10000,00", "Acidentes Pessoais Passageiros R$ 10.000,00"}})

    ''' <summary>A proposal of Suhai's auto layout: the same insured, another car, its comprehensive coverage, three instalments.</summary>
    Private Shared ReadOnly Suhai As String() = {
        "Proposta de Seguro Auto Suhai", "Suhai Seguradora S.A. CNPJ 16825255000123", Segurada, "Tipo de Pessoa", "FISICA", "Marca/Modelo do Veículo",
        "VOLKSWAGEN/GOL 1.0 FLEX", "Vigência: das 24h de 10/04/2026 às 24h de 10/04/2027", "Início 10/04/2026", "Classe Bônus", "3", "Proposta: 5550001",
        "0053406 Código FIPE", "Ano Fabricação/Modelo", "2019/2020", "Chassi", "9BWZZZ377VT004252", "Placa", "XYZ9A87", "Zero KM", "NAO",
        "COBERTURAS CONTRATADAS", "Colisão/Danos Compreensiva", "Valor 55000,00 V.M.R 100%", "DADOS DO PERFIL", "DEMONSTRATIVO DO PRÊMIO", "Prêmio Líquido",
        "900,00", "Adicional", "0,00", "IOF", "66,42", "Prêmio Total", "966,42", "Forma de Pagamento", "Boleto", "Vencimento", "Dia 10", "Nº Parcelas", "3",
        "Valor da Parcela", "322,14"}

    ''' <summary>A proposal of HDI's auto layout: the same insured, a car with no deductible (its code 10).</summary>
    Private Shared ReadOnly Hdi As String() = {
        "HDI SEGUROS S.A.", "Segurado : " & Segurada & " CPF : 123.456.789-09", "Especificação da Proposta 8880001", "Modelo : 001 - ONIX 1.0 4P",
        "Ano Fabr./Modelo : 2021/2022", "Franquia : 10 - NÃO POSSUI", "Período de Vigência", "Das 24 hs do dia 10/05/2026 às 24 hs do dia 10/05/2027"}

    ''' <summary>The broker's tables an import reads: the insurers by SUSEP code, an auto branch with their products, its coverages and the boleto payment by import id; the insured.</summary>
    Private Shared Sub CadastrosDaImportacao()
        SegurosTests.Cadastros()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            ' The program writes a new insurer's SUSEP code as '00000' (the import compares every insurer's code): so on the policy tests' insurer, added with none.
            For Each texto In {"update seguradoras set codigosusep='00000' where codigosusep is null and descricao='SEGURADORA DOS TESTES'",
                               "insert into seguradoras (descricao,codigosusep,obs,fone24horas) select 'PORTO SEGURO','05886','','' where not exists (select codigo from seguradoras where codigosusep='05886')",
                               "insert into seguradoras (descricao,codigosusep,obs,fone24horas) select 'SUHAI SEGURADORA','04952','','' where not exists (select codigo from seguradoras where codigosusep='04952')",
                               "insert into seguradoras (descricao,codigosusep,obs,fone24horas) select 'HDI SEGUROS','06572','','' where not exists (select codigo from seguradoras where codigosusep='06572')",
                               "insert into ramos (codigo_tipo,descricao,iofpadrao,isspadrao,renovar) select 1,'AUTO DAS IMPORTACOES',0,0,0 where not exists (select codigo from ramos where descricao='AUTO DAS IMPORTACOES')",
                               "insert into produtos (cod_ramo,cod_seguradora,descricao) select r.codigo,s.codigo,'AUTO ' + s.descricao from ramos r, seguradoras s where r.descricao='AUTO DAS IMPORTACOES' and s.codigosusep in ('05886','04952','06572') and not exists (select codigo from produtos p where p.cod_ramo=r.codigo and p.cod_seguradora=s.codigo)",
                               "insert into coberturas (ativo,cod_ramo,descricao,franquia_padrao,id_importacao,is_padrao,obs_padrao,ordem,premio_padrao,uso_padrao) select 'S',r.codigo,d.descricao,0,d.id,0,'',d.id,0,0 from ramos r, (select 'COMPREENSIVA' descricao,1 id union select 'RCF DANOS MATERIAIS',5 union select 'RCF DANOS CORPORAIS',6 union select 'APP',7) d where r.descricao='AUTO DAS IMPORTACOES' and not exists (select chave from coberturas c where c.cod_ramo=r.codigo)",
                               "update seg_formapag set id_importacao=3 where descricao='BOLETO'",
                               "insert into clientes (nome,codigocliente,codpessoa,cpf,cnpj,codtipo,codstatus,datacadastro,email,fonesms,codprodutor,codtipodoc,rg_numero,rg_orgao,cnh_numero,cnh_categoria,obs,contato,codsexo,codecivil,codprofissao,codatividade,codrenda,fantasia,cod_intermedio,apelidocliente) " &
                               "select '" & Segurada & "','IMP001',1,'','',1,1,getdate(),'','',codprod,1,'','','','','','',1,1,1,1,1,'',1,'' from produtores where nome='CORRETORA DOS TESTES' and not exists (select codcli from clientes where codigocliente='IMP001')"}
                Dim cmd As New SqlCommand(texto, c)
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>The insured's policy folder, opened as the main window's command does for the client selected in its list.</summary>
    Private Shared Sub AbrirPastaDaSegurada()
        SegurosTests.AbrirPasta("IMP001", Consultar("select codcli from clientes where codigocliente='IMP001'"), Segurada)
    End Sub

    ''' <summary>The import form answered as the user does: the PDF of the default folder chosen in its list, then imported.</summary>
    Private Shared Sub Importar(ByVal f As Form)
        Dim importa = DirectCast(f, frmImportaProposta)
        importa.GridView1.FocusedRowHandle = 0
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(importa.GridControl1, {EventArgs.Empty})
        SegurosTests.Acionar(f, "navImportar")
    End Sub

    <Fact>
    Public Sub Proposal_import_of_Porto_Suhai_and_HDI_pdfs_saves_the_cover_the_item_with_its_coverages_the_premium_launch_and_the_client()
        AtrasDaLicenca()
        CadastrosDaImportacao()
        Dim falhas As New List(Of String)
        Dim documentos As New Dictionary(Of String, String()) From {{"7770001", Porto}, {"5550001", Suhai}, {"8880001", Hdi}, {"7770002", PortoMilhares}}
        ' Each PDF alone in the default folder of the digital archive, where the import form lists it.
        Dim pastas = documentos.ToDictionary(Function(d) d.Key, Function(d)
                                                                     Dim pasta = Path.Combine(Path.GetTempPath(), "sytelio-importar-" & Guid.NewGuid().ToString("N"))
                                                                     Directory.CreateDirectory(pasta)
                                                                     EscreverPdf(Path.Combine(pasta, "proposta.pdf"), d.Value)
                                                                     Return pasta
                                                                 End Function)
        ' A new policy of the auto branch, its cover filled by the import.
        Dim novaApolice As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f) SegurosTests.EscolherRamo(f, "AUTO DAS IMPORTACOES")},
            {"frmCapaProposta", Sub(f) SegurosTests.Acionar(f, "cmdImportar", "cmdSair1")},
            {"frmImportaProposta", AddressOf Importar}}
        ' Then its premium launch: premium and instalments imported from the same PDF, then its commission given and calculated.
        Dim financeiro As New Dictionary(Of String, Action(Of Form)) From {
            {"frmFinanceiroSeguro", Sub(f) SegurosTests.Acionar(f, "cmdPremioLiquido", "cmdSair1")},
            {"frmFinanceiroSeguroPL", Sub(f)
                                          Dim pl = DirectCast(f, frmFinanceiroSeguroPL)
                                          SegurosTests.Acionar(f, "navImportar")
                                          pl.calTrabalhada.Value = 10
                                          pl.calComissao.Value = 10
                                          SegurosTests.Acionar(f, "cmdCalcular", "navSalvar")
                                          If Not f.IsDisposed Then f.Close()
                                      End Sub},
            {"frmImportaProposta", AddressOf Importar}}
        For Each nproposta In documentos.Keys
            stDigital.pastapadrao = pastas(nproposta)
            Ui.Run(Sub() AbrirPastaDaSegurada())
            SegurosTests.Rodar(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(), novaApolice, falhas)
            ' HDI's proposal holds no premium, and the second Porto one is there for its cover's amounts: only their covers are imported.
            If nproposta <> "8880001" AndAlso nproposta <> "7770002" Then
                SegurosTests.Rodar(Sub()
                                       Dim grade = Formularios.frmPastas.GridView2
                                       grade.FocusedRowHandle = Enumerable.Range(0, grade.RowCount).First(Function(h) nproposta.Equals(grade.GetRowCellValue(h, "nproposta")))
                                       Formularios.frmPastas.cmdFinanceiro2.PerformClick()
                                   End Sub, financeiro, falhas)
            End If
            Ui.Run(Sub() Formularios.frmPastas.Dispose())
        Next
        ' The insured's record completed from the Porto PDF and saved (Suhai's gives only a CEP, looked up online).
        stDigital.pastapadrao = pastas("7770001")
        Ui.Run(Sub()
                   stCliente.operacao = "A"
                   stCliente.botaosalvar = True
                   stCliente.sairdireto = False
                   Formularios.frmClientes.Dispose()
                   abrir_form(Formularios.frmClientes, False)
               End Sub)
        SegurosTests.Rodar(Sub() SegurosTests.Acionar(Formularios.frmClientes, "navImportar", "navSalvar"), New Dictionary(Of String, Action(Of Form)) From {{"frmImportaProposta", AddressOf Importar}}, falhas)
        Ui.Run(Sub()
                   If Not Formularios.frmClientes.IsDisposed Then Formularios.frmClientes.Dispose()
                   stFormulario.janelassimultaneas = False
               End Sub)
        stDigital.pastapadrao = ""
        For Each pasta In pastas.Values
            Directory.Delete(pasta, True)
        Next
        ' With no commission configured for the insurer, each launch's import asks for the worked commission, which the user then gives.
        Dim pergunta = "messages: frmMensagem: Informe o % de comissão trabalhada."
        Assert.Equal({pergunta, pergunta}, falhas)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim ler = Function(sql As String, valor As String) As String
                          Dim cmd As New SqlCommand(sql, c)
                          cmd.Parameters.AddWithValue("pvalor", valor)
                          Dim linhas As New List(Of String)
                          Using r = cmd.ExecuteReader()
                              While r.Read()
                                  linhas.Add(String.Join("|", Enumerable.Range(0, r.FieldCount).Select(Function(i) If(TypeOf r(i) Is Date, CDate(r(i)).ToString("yyyy-MM-dd"), Convert.ToString(r(i), Globalization.CultureInfo.InvariantCulture)))))
                              End While
                          End Using
                          Return String.Join(";", linhas)
                      End Function
            Const Capa = "select s.codigosusep,p.dtiniciovig,p.dtfinalvig,p.cod_tipoproposta from seg_proposta p inner join seguradoras s on s.codigo=p.cod_seguradora inner join seg_pasta a on a.chave=p.chavepasta inner join clientes c on c.codcli=a.codcli where c.codigocliente='IMP001' and p.nproposta=@pvalor"
            Const Item = "select i.descricaoseguro,a.descricao,a.anofab,a.anomod,a.placa,a.chassi,a.renavam,a.combustivel,a.bonus from seg_itens i inner join seg_itensauto a on a.chaveitem=i.chave inner join seg_proposta p on p.chave=i.chaveproposta where p.nproposta=@pvalor"
            Const Coberturas = "select c.descricao,k.valoris from seg_itenscobertura k inner join coberturas c on c.chave=k.chavecobertura inner join seg_itens i on i.chave=k.chaveitem inner join seg_proposta p on p.chave=i.chaveproposta where p.nproposta=@pvalor order by c.ordem"
            Assert.Equal("05886|2026-03-01|2027-03-01|1", ler(Capa, "7770001"))
            Assert.Equal("VOLKSWAGEN GOL 1.0 FLEX 4P - 2020/2021 - ABC-1D23|VOLKSWAGEN GOL 1.0 FLEX 4P|2020|2021|ABC-1D23|9BWZZZ377VT004251||8|5", ler(Item, "7770001"))
            Assert.Equal("COMPREENSIVA|45000.00;RCF DANOS MATERIAIS|100000.00;RCF DANOS CORPORAIS|200000.00;APP|10000.00", ler(Coberturas, "7770001"))
            ' Amounts printed with a dot between the thousands are read as the same amounts.
            Assert.Equal("COMPREENSIVA|45000.00;RCF DANOS MATERIAIS|100000.00;RCF DANOS CORPORAIS|200000.00;APP|10000.00", ler(Coberturas, "7770002"))
            ' The item's deductible type as Porto's reader gives it: half the compulsory one.
            Const Franquia = "select f.descricao from seg_itensauto a inner join a_franquia f on f.codigo=a.tipofranquia inner join seg_itens i on i.chave=a.chaveitem inner join seg_proposta p on p.chave=i.chaveproposta where p.nproposta=@pvalor"
            Assert.Equal("REDUZIDA 50%", ler(Franquia, "7770001"))
            Assert.Equal("04952|2026-04-10|2027-04-10|1", ler(Capa, "5550001"))
            Assert.Equal("VOLKSWAGEN GOL 1.0 FLEX - 2019/2020 - XYZ-9A87|VOLKSWAGEN GOL 1.0 FLEX|2019|2020|XYZ-9A87|9BWZZZ377VT004252||8|3", ler(Item, "5550001"))
            Assert.Equal("COMPREENSIVA|55000.00", ler(Coberturas, "5550001"))
            ' HDI's "no deductible" (its reader's type 0) as an exempt one.
            Assert.Equal("ISENTA", ler(Franquia, "8880001"))
            Assert.Equal("FEMININO|1980-05-15|123.456.789-09|RUA|DAS FLORES|120|01234-567|CENTRO|SAO PAULO|SP|(11) 98888-7777|maria@importacoes.com.br",
                         ler("select s.descricao,c.nascimento,c.cpf,e.tipologradouro,e.logradouro,e.numero,e.cep,e.bairro,e.cidade,e.estado,f.fone,i.internet from clientes c inner join a_sexo s on s.codigo=c.codsexo " &
                             "inner join clientes_enderecos e on e.codcli=c.codcli inner join clientes_fones f on f.codcli=c.codcli inner join clientes_internet i on i.codcli=c.codcli where c.nome=@pvalor", Segurada))
            Const Lancamento = "select l.premioliquido,l.iof,l.adicional,l.qtd_parcelas from com_cabec l inner join seg_proposta p on p.chave=l.cod_proposta where p.nproposta=@pvalor"
            Assert.Equal("1200.00|84.00|0.00|4", ler(Lancamento, "7770001"))
            Const Parcelas = "select k.nparcela,k.dtvencimento,k.valor from seg_parcelas k inner join seg_proposta p on p.chave=k.cod_proposta where p.nproposta=@pvalor order by k.nparcela"
            Assert.Equal("1|2026-03-01|321.00;2|2026-04-01|321.00;3|2026-05-01|321.00;4|2026-06-01|321.00", ler(Parcelas, "7770001"))
            Assert.Equal("900.00|66.42|0.00|3", ler(Lancamento, "5550001"))
            Assert.Equal("1|2026-04-10|322.14;2|2026-05-10|322.14;3|2026-06-10|322.14", ler(Parcelas, "5550001"))
        End Using
    End Sub

    ''' <summary>A Liberty proposal's premium, its instalments with no preferred payment day, read by the import form's reader for the premium launch.</summary>
    <Fact>
    Public Sub Proposal_import_of_a_Liberty_premium_dates_each_instalment_on_the_start_day_and_reads_the_discount_cents()
        AtrasDaLicenca()
        ' A start day other than today's.
        Dim dia = If(Today.Day = 10, 11, 10)
        Dim parcelas As New List(Of String)
        Dim desconto As Object = Nothing
        Ui.Run(Sub()
                   Dim importa As New frmImportaProposta()
                   importa.TextBox1.Text = String.Join(vbCrLf, {"Liberty Auto Perfil", "Proposta Nº Vigência", "7771234 " & dia & "/01/2026 " & dia & "/01/2027",
                                                                "Tipo de Cobrança", "01 + 03 CARNÊ", "250,00 Dia Preferencial", "Desconto Especial", "Desconto 12,50"})
                   dsImportaMemoria.Clear()
                   stImporta.ramo = "AUTOMÓVEL"
                   stImporta.susepseguradora = "05185"
                   stImporta.versao = "Normal"
                   stImporta.local = "F"
                   If importa.carregar_proposta_selecionada() Then
                       parcelas.AddRange(dsImportaMemoria.parcelas.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("vencimento")).ToString("yyyy-MM-dd")))
                       desconto = dsImportaMemoria.premios.Rows(0)("descontocorretor")
                   End If
                   importa.Dispose()
                   dsImportaMemoria.Clear()
               End Sub)
        Dim d = dia.ToString("00")
        Assert.Equal({"2026-01-" & d, "2026-02-" & d, "2026-03-" & d, "2026-04-" & d}, parcelas)
        Assert.Equal(12.5, CDbl(desconto))
    End Sub

    ''' <summary>A proposal of layout 05177 2019, read by the import form's reader for the policy cover: its third-party coverages and an alcohol-only car's fuel.</summary>
    <Fact>
    Public Sub Proposal_import_of_layout_05177_2019_reads_its_third_party_coverages_and_an_alcohol_fuel()
        AtrasDaLicenca()
        Dim coberturas As New List(Of String)
        Dim combustivel As Object = Nothing
        Ui.Run(Sub()
                   Dim importa As New frmImportaProposta()
                   importa.TextBox1.Text = String.Join(vbCrLf, {"PROPOSTA DE SEGURO AUTO", "RCFV - Danos Materiais R$ 100.000,00 1.537,96",
                                                                "RCFV* - Danos Corporais R$ 200.000,00 1.696,81", "RCFV - Danos Morais R$ 10.000,00 169,68"})
                   dsImportaMemoria.Clear()
                   stImporta.ramo = "AUTOMÓVEL"
                   stImporta.susepseguradora = "05177"
                   stImporta.versao = "2019"
                   stImporta.local = "P"
                   stImporta.tipoproposta = "N"
                   stImporta.descricaoseguro = "FIAT UNO MILLE ALCOOL"
                   If importa.carregar_proposta_selecionada() Then
                       coberturas.AddRange(dsImportaMemoria.coberturas.Rows.Cast(Of DataRow).Where(Function(r) CInt(r("id_importacao")) <> 1).Select(Function(r) CStr(r("id_importacao") & "|" & CDbl(r("valor")))))
                       combustivel = dsImportaMemoria.seguro.Rows(0)("combustivel")
                   End If
                   importa.Dispose()
                   dsImportaMemoria.Clear()
               End Sub)
        Assert.Equal({"5|100000", "6|200000", "10|10000"}, coberturas)
        Assert.Equal(1, CInt(combustivel))
    End Sub

    ''' <summary>A proposal of Allianz's 2023 auto layout for another insured, who gave no phone.</summary>
    Private Shared ReadOnly Allianz As String() = {
        "Proposta de Seguro Auto Allianz", "Allianz Seguros S.A.", "Nome: JULIA DAS IMPORTACOES", "CPF/CNPJ: 123.456.789-09 Tel: E-mail: julia@importacoes.com.br",
        "Endereço: RUA DAS PALMEIRAS, 50 - CENTRO - SAO PAULO/SP - 01234-567", "Auto em allianz.com.br"}

    ''' <summary>Imports a PDF of these lines into the insured's record open for change, and reads back its name and CPF unsaved.</summary>
    Private Shared Function ImportarNoCliente(linhasPdf As String(), falhas As List(Of String)) As String
        AtrasDaLicenca()
        CadastrosDaImportacao()
        Dim pasta = Path.Combine(Path.GetTempPath(), "sytelio-importar-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(pasta)
        EscreverPdf(Path.Combine(pasta, "proposta.pdf"), linhasPdf)
        stDigital.pastapadrao = pasta
        Dim lidos As String = ""
        ' The insured's record open for change, the PDF imported into it and the record read back unsaved.
        Ui.Run(Sub()
                   stCliente.codcli = Consultar("select codcli from clientes where codigocliente='IMP001'")
                   stCliente.operacao = "A"
                   stCliente.botaosalvar = True
                   stCliente.sairdireto = False
                   Formularios.frmClientes.Dispose()
                   abrir_form(Formularios.frmClientes, False)
               End Sub)
        SegurosTests.Rodar(Sub() SegurosTests.Acionar(Formularios.frmClientes, "navImportar"), New Dictionary(Of String, Action(Of Form)) From {{"frmImportaProposta", AddressOf Importar}}, falhas)
        Ui.Run(Sub()
                   Dim linha = Formularios.frmClientes.tbCliente.Rows(0)
                   lidos = linha("nome") & "|" & linha("cpf")
                   Formularios.frmClientes.Dispose()
                   stFormulario.janelassimultaneas = False
               End Sub)
        stDigital.pastapadrao = ""
        Directory.Delete(pasta, True)
        Return lidos
    End Function

    <Fact>
    Public Sub Client_import_of_an_Allianz_pdf_without_a_phone_fills_the_record()
        Dim falhas As New List(Of String)
        Dim lidos = ImportarNoCliente(Allianz, falhas)
        ' No phone to read stops nothing: the name and CPF come in.
        Assert.Empty(falhas)
        Assert.Equal("JULIA DAS IMPORTACOES|123.456.789-09", lidos)
    End Sub

    ''' <summary>A Bradesco vehicle-substitution endorsement for a holder whose name carries accents, as Portuguese names do.</summary>
    Private Shared ReadOnly BradescoEndosso As String() = {
        "Bradesco Auto/RE", "ENDOSSO DE SEGURO DE AUTOMÓVEL", "Bradesco Auto/RE Companhia de Seguros CNPJ 92.682.038/0001-00", "101. SUBSTITUICAO DE VEICULOS",
        "CHAVE SEGURADO", "0001 123456 01 3132 JOÃO DA CONCEIÇÃO 123.456.789-09", "Nome: JOÃO DA CONCEIÇÃO 123.456.789-09"}

    <Fact>
    Public Sub Client_import_of_a_Bradesco_endorsement_reads_an_accented_holder_name_whole()
        Dim falhas As New List(Of String)
        Dim lidos = ImportarNoCliente(BradescoEndosso, falhas)
        ' The name comes in whole, its accented letters with it.
        Assert.Empty(falhas)
        Assert.Equal("JOÃO DA CONCEIÇÃO|123.456.789-09", lidos)
    End Sub

End Class
