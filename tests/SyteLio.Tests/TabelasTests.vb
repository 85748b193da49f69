Imports System.Data.SqlClient

''' <summary>The tables area: each table's screen, opened as its ribbon command opens it, opens its record forms.</summary>
Public Class TabelasTests

    Private Const RamoPessoas As String = "PESSOAS DA TABELA"

    ''' <summary>
    ''' A record in each table whose screen has one to change: a branch of people (product items take only
    ''' those), its product item, a commission grid and configuration, and the driver profile questionnaire
    ''' (DadosDeTeste.QuestionarioPerfil).
    ''' </summary>
    Private Shared Sub Registros()
        Executar("if not exists (select * from ramos where descricao=@pramo) insert into ramos (codigo_tipo,descricao,iofpadrao,isspadrao,renovar) values (4,@pramo,0,0,0)",
                 "insert into produtos_item (cod_ramo,cod_seguradora,descricao) select r.codigo,s.codigo,'ITEM DA TABELA' from ramos r, seguradoras s where r.descricao=@pramo and s.descricao='SEGURADORA DA FAIXA'",
                 "insert into grade (cod_ramo,cod_seguradora,descricao) select r.codigo,s.codigo,'GRADE DA TABELA' from ramos r, seguradoras s where r.descricao=@pramo and s.descricao='SEGURADORA DA FAIXA'",
                 "insert into com_calculocabec (cod_tipo,cod_seguradora,cod_ramo,cod_produto,comissaobase,custoapolice,configurado,ca_primeira,esgotamentodif,pliquidadif,tipodesconto) select 1,s.codigo,r.codigo,0,10,0,0,'N','N','N','N' from ramos r, seguradoras s where r.descricao=@pramo and s.descricao='SEGURADORA DA FAIXA'",
                 QuestionarioPerfil)
    End Sub

    ''' <summary>Removes the branch of people again with what hangs on it.</summary>
    Private Shared Sub ExcluirRamoPessoas()
        Executar("delete from produtos_item where cod_ramo in (select codigo from ramos where descricao=@pramo)",
                 "delete from grade where cod_ramo in (select codigo from ramos where descricao=@pramo)",
                 "delete from com_calculocabec where cod_ramo in (select codigo from ramos where descricao=@pramo)",
                 "delete from ramos where descricao=@pramo")
    End Sub

    Private Shared Sub Executar(ByVal ParamArray comandos As String())
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            For Each texto In comandos
                Dim cmd As New SqlCommand(texto, c)
                cmd.Parameters.AddWithValue("pramo", RamoPessoas)
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>Fires a ribbon command that first asks for a branch and picks the one the user registered.</summary>
    Private Shared Function EscolherRamo(ByVal etiqueta As String) As List(Of String)
        Return Ui.Run(Sub() Comando(etiqueta),
                      Function(f)
                          If TypeOf f Is frmRamos Then
                              Dim ramos = DirectCast(f, frmRamos)
                              f.BeginInvoke(Sub()
                                                Try
                                                    ramos.GridView1.FocusedRowHandle = ramos.tbRamos.Rows.IndexOf(ramos.tbRamos.Select("descricao='" & NomeRamo & "'")(0))
                                                    ramos.navSelecionar.Links(0).PerformClick()
                                                Finally
                                                    If Not ramos.IsDisposed Then ramos.Dispose()
                                                End Try
                                            End Sub)
                              Return False
                          End If
                          Return True
                      End Function)
    End Function

    <Fact>
    Public Sub Each_table_opens_its_record_forms()
        AtrasDaLicenca()
        CriarCadastros()
        Registros()
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As New List(Of String)
        Dim incluirAlterar = {"navIncluir", "navAlterar"}
        Try
            For Each t In {Tuple.Create("500100", "frmCadastroPadrao", incluirAlterar),
                           Tuple.Create("500160", "frmBancos", incluirAlterar),
                           Tuple.Create("500194", "frmFaixaRenda", incluirAlterar),
                           Tuple.Create("500220", "frmProdutores", {"navIncluir", "navAlterar", "navTransferenciaProdutor", "navAssinatura"}),
                           Tuple.Create("500260", "frmAcessorios", incluirAlterar),
                           Tuple.Create("500278", "frmCadastroRecibos", incluirAlterar),
                           Tuple.Create("500290", "frmProdutos", incluirAlterar),
                           Tuple.Create("500300", "frmProdutosItem", incluirAlterar),
                           Tuple.Create("500310", "frmTipoEndosso", incluirAlterar),
                           Tuple.Create("500335", "frmFormaPagamentoSeguro", incluirAlterar),
                           Tuple.Create("500350", "frmImportaRFormas", New String() {}),
                           Tuple.Create("500360", "frmImportaRSeguradoras", New String() {}),
                           Tuple.Create("500370", "frmQuestionarioPerfil", {"navIncluir", "navAlterar", "navPerguntas"}),
                           Tuple.Create("500390", "frmConfiguraComissao", {"navIncluir", "navAlterar", "navParcelas"}),
                           Tuple.Create("500395", "frmGrade", {"navIncluir", "navAlterar", "navParcelas"}),
                           Tuple.Create("500420", "frmDigitalTipoDocumento", incluirAlterar)}
                Dim etiqueta = t.Item1
                vistos.AddRange(Abrindo(Sub() Comando(etiqueta), t.Item2, t.Item3, falhas, mensagens))
            Next
            ' The questions and answers, on the single-choice question (free text has no answers to choose).
            vistos.AddRange(Abrindo(Sub() Comando("500380"), "frmPerfilPerguntasRespostas", {"navIncluir", "navAlterar", "navIncluirReposta", "navAlterarReposta"}, falhas, mensagens,
                                    Sub(f)
                                        Dim perguntas = DirectCast(f, frmPerfilPerguntasRespostas)
                                        perguntas.GridView1.FocusedRowHandle = perguntas.ds.Tables("perguntas").Rows.IndexOf(perguntas.ds.Tables("perguntas").Select("pergunta='GARAGEM NA RESIDENCIA'")(0))
                                    End Sub))
            ' The insurers' list and the screens behind a branch pick are modal in the ribbon; here they open
            ' beside the main window, on the branch the pick left.
            vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmSeguradoras, False), "frmSeguradoras", {"navIncluir", "navAlterar", "navConsultar"}, falhas, mensagens))
            vistos.AddRange(EscolherRamo("500230"))
            vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmCoberturas, False), "frmCoberturas", incluirAlterar, falhas, mensagens))
            vistos.AddRange(EscolherRamo("500240"))
            vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmClausulas, False), "frmClausulas", incluirAlterar, falhas, mensagens))
            vistos.AddRange(EscolherRamo("500320"))
            ' An extra field of the cover on the branch picked.
            Using c As New SqlConnection(wc_cnDireta)
                c.Open()
                Dim cmd As New SqlCommand("insert into a_camposcapa (codramo,codtipo,descricao,ordem) values (@pcodramo,1,'CAMPO DA TABELA',1)", c)
                cmd.Parameters.AddWithValue("pcodramo", stRamo.codigo)
                cmd.ExecuteNonQuery()
            End Using
            vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmCamposCapaItem, False), "frmCamposCapaItem", incluirAlterar, falhas, mensagens))
            ' The importers' coverages: the ribbon's branch list there holds the branches of the type of branch code 1
            ' (a fixed code, which other tests' branches may or may not hold); the form opens on the branch picked.
            Dim codramo As Integer
            Using c As New SqlConnection(wc_cnDireta)
                c.Open()
                Dim cmd As New SqlCommand("select codigo from ramos where descricao=@pdescricao", c)
                cmd.Parameters.AddWithValue("pdescricao", NomeRamo)
                codramo = cmd.ExecuteScalar()
            End Using
            vistos.AddRange(Ui.Run(Sub()
                                       stFormulario.janelassimultaneas = False
                                       stRamo.codigo = codramo
                                       stRamo.descricao = NomeRamo
                                       Formularios.frmImportaRCoberturas.ShowDialog()
                                   End Sub))
            ' Franchise types change only in region 2 (the ribbon says so elsewhere); the screen itself opens its form.
            vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmTipoFranquia, False), "frmTipoFranquia", incluirAlterar, falhas, mensagens))
        Finally
            ExcluirRamoPessoas()
            ExcluirRamo()
        End Try
        Dim esperados = {"frmCadastroPadraoManutencao", "frmBancosManutencao", "frmFaixaRendaManutencao", "frmSeguradorasManutencao",
                         "frmProdutoresManutencao", "frmProdutoresTransferencia", "frmProdutoresAssinatura", "frmCoberturasManutencao",
                         "frmClausulasManutencao", "frmAcessoriosManutencao", "frmCadastroRecibosManutencao", "frmProdutosManutencao",
                         "frmProdutosItemManutencao", "frmTipoEndossoManutencao", "frmCamposCapaItemManutencao", "frmCamposCapaItemAlterar",
                         "frmFormaPagamentoSeguroManutencao", "frmImportaRCoberturas", "frmQuestionarioPerfilManutencao", "frmQuestionarioPerguntas",
                         "frmPerfilIncluirPergunta", "frmPerfilAlteraPergunta", "frmPerfilIncluirResposta", "frmConfiguraComissaoIncluir",
                         "frmConfiguraComissaoCabec", "frmConfiguraComissaoParcelas", "frmGradeIncluir", "frmGradeComissao",
                         "frmDigitalTipoDocumentoManutencao", "frmTipoFranquiaManutencao"}
        Dim faltam = esperados.Where(Function(e) Not vistos.Contains(e)).ToList()
        Assert.True(falhas.Count = 0 AndAlso faltam.Count = 0, "not opened: " & String.Join(", ", faltam) & vbLf & String.Join(vbLf, falhas) & vbLf & "seen: " & String.Join(", ", vistos) & vbLf & "messages: " & String.Join(" | ", mensagens))
    End Sub

    <Fact>
    Public Sub Table_readers_take_names_and_their_lists_only()
        AtrasDaLicenca()
        ' The generic screen's two-column order still reads; a table with an alias or an order or column
        ' by an expression is no name, and nothing is read.
        Assert.NotEqual(0, webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_profissao", "ordem,descricao", "").Columns.Count)
        Assert.Equal(0, webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_profissao p", "descricao", "").Columns.Count)
        Assert.Equal(0, webservicelocal.carrega_cadastro_padrao_campos(wc_wregcliente, "a_profissao p", "codigo", "descricao", "").Columns.Count)
        Assert.Equal(0, webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "a_profissao p", "descricao", "ordem", 2).Columns.Count)
        Assert.Equal(0, webservicelocal.carrega_cadastro_padrao_bit(wc_wregcliente, "usuarios u", "nome", "ativo", True).Columns.Count)
        Assert.Equal(0, webservicelocal.carrega_cadastro_query(wc_wregcliente, "count(*)", "a_profissao").Columns.Count)
        Dim pedido As New dsApoio.TabelasSelectDataTable
        Rotinas.inserir_pedido_select(pedido, "a_profissao", "a_profissao", "*", "", 0, "", 0, "len(descricao)")
        Assert.Equal(0, webservicelocal.carrega_lista_tabelas(wc_wregcliente, pedido).Tables.Count)
    End Sub

End Class
