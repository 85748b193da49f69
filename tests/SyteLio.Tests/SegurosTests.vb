Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar

''' <summary>A client's policy folder and the forms it opens: the branch choice, the proposal cover and the item form of each kind.</summary>
Public Class SegurosTests

    Private Const Cliente As String = "CLIENTE DOS SEGUROS"

    ''' <summary>The tables a broker fills before a first policy: a branch of each item kind, an insurer and its products.</summary>
    Friend Shared Sub Cadastros()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As SqlCommand
            For Each produtor In {"CORRETORA DOS TESTES", "PRODUTOR DOS TESTES"}
                cmd = New SqlCommand("if not exists (select codprod from produtores where nome=@pnome) insert into produtores (nome,cod_status,corretora,comissao,rateiopl) values (@pnome,1,@pcorretora,@pcomissao,0)", c)
                cmd.Parameters.AddWithValue("pnome", produtor)
                cmd.Parameters.AddWithValue("pcorretora", If(produtor.StartsWith("CORRETORA"), 1, 0))
                cmd.Parameters.AddWithValue("pcomissao", If(produtor.StartsWith("CORRETORA"), 10, 5))
                cmd.ExecuteNonQuery()
            Next
            cmd = New SqlCommand("if not exists (select codcli from clientes where nome=@pnome) insert into clientes (nome,codigocliente,codtipo,codstatus,codpessoa,codtipodoc,codsexo,codecivil,codprofissao,codatividade,codrenda,rg_numero,rg_orgao,cnh_numero,cnh_categoria,cpf,cnpj,cod_intermedio,codprodutor) select @pnome,'SEG001',1,1,1,1,1,1,1,1,1,'','','','','','',1,codprod from produtores where nome='CORRETORA DOS TESTES'", c)
            cmd.Parameters.AddWithValue("pnome", Cliente)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("if not exists (select codigo from seguradoras where descricao=@pdescricao) insert into seguradoras (descricao) values (@pdescricao)", c)
            cmd.Parameters.AddWithValue("pdescricao", "SEGURADORA DOS TESTES")
            cmd.ExecuteNonQuery()
            For tipo As Integer = 1 To 8
                cmd = New SqlCommand("if not exists (select codigo from ramos where descricao=@pdescricao) begin " &
                                     "insert into ramos (codigo_tipo,descricao,iofpadrao,isspadrao,renovar) values (@ptipo,@pdescricao,0,0,0); " &
                                     "insert into produtos (cod_ramo,cod_seguradora,descricao) select scope_identity(),codigo,@pdescricao from seguradoras where descricao='SEGURADORA DOS TESTES' end", c)
                cmd.Parameters.AddWithValue("ptipo", tipo)
                cmd.Parameters.AddWithValue("pdescricao", "RAMO " & tipo)
                cmd.ExecuteNonQuery()
            Next
            ' Each branch's endorsement and cancellation types, and the receipt texts of policies and instalments.
            For Each texto In {"insert into a_tipoendosso (cancela,cod_ramo,descricao) select @pcancela,codigo,@pdescricao from ramos r where descricao like 'RAMO _' and not exists (select codigo from a_tipoendosso e where e.cod_ramo=r.codigo and e.cancela=@pcancela)",
                               "if not exists (select chaverecibo from recibos where nomerecibo=@pdescricao) insert into recibos (nomerecibo,titulorecibo,obsrecibo,reciboparcela) values (@pdescricao,@pdescricao,'',@pcancela)"}
                For Each cancela In {False, True}
                    cmd = New SqlCommand(texto, c)
                    cmd.Parameters.AddWithValue("pcancela", cancela)
                    cmd.Parameters.AddWithValue("pdescricao", If(cancela, "CANCELAMENTO", "ENDOSSO") & If(texto.Contains("recibos"), " RECIBO", ""))
                    cmd.ExecuteNonQuery()
                Next
            Next
            ' A standard coverage of each branch, which new items take.
            cmd = New SqlCommand("insert into coberturas (ativo,cod_ramo,descricao,franquia_padrao,is_padrao,obs_padrao,ordem,premio_padrao,uso_padrao) select 'S',r.codigo,'COBERTURA BASICA',500,50000,'',1,800,1 from ramos r where r.descricao like 'RAMO _' and not exists (select chave from coberturas c where c.cod_ramo=r.codigo)", c)
            cmd.ExecuteNonQuery()
            ' A commission grade of each branch at the insurer, paid in one instalment.
            cmd = New SqlCommand("insert into grade (cod_ramo,cod_seguradora,descricao) select r.codigo,s.codigo,'GRADE DOS TESTES' from ramos r, seguradoras s where r.descricao like 'RAMO _' and s.descricao='SEGURADORA DOS TESTES' and not exists (select codigo from grade g where g.cod_ramo=r.codigo); " &
                                 "insert into grade_comissao (cod_grade,comissao,nparcela) select codigo,10,1 from grade g where descricao='GRADE DOS TESTES' and not exists (select cod_grade from grade_comissao c where c.cod_grade=g.codigo)", c)
            cmd.ExecuteNonQuery()
            ' The auto items' driver profile: a questionnaire with a free-text question and a single-choice one.
            cmd = New SqlCommand(QuestionarioPerfil, c)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Opens the client's policy folder as the main window's command 100110 does for the selected client.</summary>
    Friend Shared Sub AbrirPasta()
        SelecionarCliente()
        stPasta.layout = "PADRAO"
        Formularios.frmPastas.Dispose()
        abrir_form(Formularios.frmPastas, False)
    End Sub

    ''' <summary>The client selected in the main window's list, its windows opening beside the main one.</summary>
    Friend Shared Sub SelecionarCliente()
        stFormulario.janelassimultaneas = True
        ' The client is the one selected in the main window's list (searched by its code), which the folder's forms read.
        Formularios.frmInicial.filtrar_clientes(20, "SEG001", 0, Today, Today)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select codcli,codtipo from clientes where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", Cliente)
            Using r = cmd.ExecuteReader()
                r.Read()
                stCliente.codcli = r("codcli")
                stCliente.codtipo = r("codtipo")
            End Using
        End Using
        stCliente.nome = Cliente
    End Sub

    ''' <summary>The fields each item form requires before it saves, by branch type: table, then name and value pairs.</summary>
    Private Shared ReadOnly Obrigatorios As New Dictionary(Of Integer, Object()) From {
        {1, {"seg_itensauto", "anofab", 2020, "anomod", 2020, "descricao", "GOL 1.0 FLEX 4P"}},
        {2, {"seg_itenslocal", "logradouro", "RUA UM", "numero", "10"}},
        {3, {"seg_itensdescricao", "descricao", "EQUIPAMENTOS DOS TESTES"}},
        {4, {"seg_itenspessoas", "nome", "SEGURADO DOS TESTES"}},
        {5, {"seg_itensaluguel", "tipologradouro", "RUA", "logradouro", "UM", "numero", "10"}},
        {6, {"seg_itensviagem", "nome", "VIAJANTE DOS TESTES"}},
        {7, {"seg_itensconsorcio", "grupo", "100", "cota", "20"}},
        {8, {"seg_itensprevidencia", "nome", "PARTICIPANTE DOS TESTES"}}}

    Friend Shared ReadOnly FormsDeItem As String() = {"frmAuto", "frmLocalRisco", "frmREDescricao", "frmPessoas", "frmAluguel", "frmViagem", "frmConsorcio", "frmPrevidencia"}

    ''' <summary>A control or field of a form by its name.</summary>
    Friend Shared Function Membro(ByVal f As Form, ByVal nome As String) As Object
        Const Todos = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim p = f.GetType().GetProperty(nome, Todos)
        Return If(p IsNot Nothing, p.GetValue(f), f.GetType().GetField(nome, Todos).GetValue(f))
    End Function

    ''' <summary>Fires the named buttons, bar or ribbon commands and side-bar links of a form, one after the other.</summary>
    Friend Shared Sub Acionar(ByVal f As Form, ByVal ParamArray nomes As String())
        For Each nome In nomes
            Dim alvo = Membro(f, nome)
            If TypeOf alvo Is Button Then
                ' The user first brings the button's tab to the front.
                Dim pai As Control = DirectCast(alvo, Control).Parent
                While pai IsNot Nothing
                    If TypeOf pai Is TabPage Then DirectCast(pai.Parent, TabControl).SelectedTab = DirectCast(pai, TabPage)
                    pai = pai.Parent
                End While
                DirectCast(alvo, Button).PerformClick()
            ElseIf TypeOf alvo Is BarItem Then
                DirectCast(alvo, BarItem).PerformClick()
            Else
                DirectCast(alvo, NavBarItem).Links(0).PerformClick()
            End If
        Next
    End Sub

    Private Shared ReadOnly excecoes As New List(Of String)

    ''' <summary>Acts on a form after the answer returns; an exception is kept and closes the form.</summary>
    Friend Shared Sub Depois(ByVal f As Form, ByVal acao As Action)
        f.BeginInvoke(Sub()
                          ' A form that closed itself while loading is not acted on.
                          If f.IsDisposed Then Return
                          Try
                              acao()
                          Catch ex As Exception
                              excecoes.Add(f.Name & ": " & ex.ToString)
                              f.Close()
                          End Try
                      End Sub)
    End Sub

    ''' <summary>
    ''' Runs body on the program's thread and answers its forms: a confirmation with yes, a form named in acoes with
    ''' its action, any other closed (messages kept). Failures are added to falhas; returns the forms seen.
    ''' </summary>
    Friend Shared Function Rodar(ByVal body As Action, ByVal acoes As Dictionary(Of String, Action(Of Form)), ByVal falhas As List(Of String)) As List(Of String)
        Dim mensagens As New List(Of String)
        excecoes.Clear()
        Try
            Return Ui.Run(body,
                Function(f)
                    If TypeOf f Is frmConfirma Then
                        Depois(f, Sub() Acionar(f, "SimpleButton2"))
                        Return False
                    ElseIf acoes.ContainsKey(f.Name) Then
                        Depois(f, Sub() acoes(f.Name)(f))
                        Return False
                    End If
                    If TypeOf f Is frmMensagem Then mensagens.Add(f.Name & ": " & wc_mensagem_corpo)
                    Return True
                End Function, seconds:=90)
        Catch ex As Exception
            falhas.Add(If(ex.InnerException, ex).ToString)
            Return New List(Of String)
        Finally
            falhas.AddRange(excecoes)
            If mensagens.Count > 0 Then falhas.Add("messages: " & String.Join(" | ", mensagens))
        End Try
    End Function

    ''' <summary>The print previews the program left open (they are not modal): their report titles; closes them.</summary>
    Friend Shared Function Previas() As List(Of String)
        Dim titulos As New List(Of String)
        Ui.Run(Sub()
                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "PrintPreviewWindow").ToList()
                       titulos.Add(f.Text)
                       f.Close()
                   Next
               End Sub)
        Return titulos
    End Function

    Private Shared criadas As List(Of String)
    Private Shared ReadOnly falhasNaCriacao As New List(Of String)

    ''' <summary>
    ''' A policy of each branch type with one item, entered once as a user does in the folder: new policy, branch,
    ''' cover saved, item filled and saved. Returns the forms seen.
    ''' </summary>
    Friend Shared Function PropostasComItens() As List(Of String)
        AtrasDaLicenca()
        If criadas IsNot Nothing Then Return criadas
        Cadastros()
        criadas = New List(Of String)
        Dim t As Integer
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f) EscolherRamo(f, "RAMO " & t)},
            {"frmCapaProposta", Sub(f)
                                    Dim capa = DirectCast(f, frmCapaProposta)
                                    capa.dsCapa.Tables("SegProposta").Rows(0)("descricaoseguro") = "SEGURO " & t
                                    capa.cmbSeguradoraProduto.EditValue = capa.dsCapa.Tables("seguradora_produto").Rows(0)("codigo")
                                    Acionar(f, "cmdSalvarCapa", "cmdIncluirItem", "cmdSair1")
                                End Sub}}
        For Each item In FormsDeItem
            acoes.Add(item, Sub(f)
                                Dim campos = Obrigatorios(t)
                                Dim ds = DirectCast(Membro(f, "dsSeguro"), DataSet)
                                Dim linha As DataRow = ds.Tables(campos(0)).Rows(0)
                                For i As Integer = 1 To campos.Length - 1 Step 2
                                    linha(campos(i)) = campos(i + 1)
                                Next
                                If linha("nitem") = 0 Then linha("nitem") = 1
                                Acionar(f, "cmdSalvar")
                            End Sub)
        Next
        criadas.AddRange(Ui.Run(Sub() AbrirPasta()))
        For tipo As Integer = 1 To 8
            t = tipo
            criadas.AddRange(Rodar(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(), acoes, falhasNaCriacao))
        Next
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        Return criadas
    End Function

    <Fact>
    Public Sub New_policy_of_each_branch_saves_its_cover_and_item()
        Dim vistos = PropostasComItens()
        Assert.True(falhasNaCriacao.Count = 0, String.Join(vbLf, falhasNaCriacao))
        For Each item In FormsDeItem
            Assert.Contains(item, vistos)
        Next
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select count(*) from seg_itens i inner join seg_proposta p on p.chave=i.chaveproposta inner join seg_pasta s on s.chave=p.chavepasta inner join clientes c on c.codcli=s.codcli where c.nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", Cliente)
            Assert.True(CInt(cmd.ExecuteScalar()) >= 8)
        End Using
    End Sub

    ''' <summary>The buttons and links of each item form that open its own forms.</summary>
    Private Shared ReadOnly BotoesDoItem As New Dictionary(Of String, String()) From {
        {"frmAuto", {"SimpleButton1", "SimpleButton6", "NavBarItem1"}},
        {"frmLocalRisco", {"SimpleButton6"}},
        {"frmREDescricao", {}},
        {"frmPessoas", {"SimpleButton1", "NavBarItem1", "NavBarItem7"}},
        {"frmAluguel", {"SimpleButton21", "SimpleButton25"}},
        {"frmViagem", {"SimpleButton1", "NavBarItem1"}},
        {"frmConsorcio", {}},
        {"frmPrevidencia", {"SimpleButton1"}}}

    ''' <summary>Runs acao once for each policy row of the open folder, with that row focused.</summary>
    Friend Shared Sub CadaSeguro(ByVal acao As Action)
        Dim grade = Formularios.frmPastas.GridView2
        For h As Integer = 0 To grade.RowCount - 1
            If grade.GetDataSourceRowIndex(h) >= 0 Then
                grade.FocusedRowHandle = h
                acao()
            End If
        Next
    End Sub

    <Fact>
    Public Sub Existing_policy_reopens_with_its_item_and_the_item_forms()
        PropostasComItens()
        ' The vehicle table lookup (FIPE) asks the maker's server.
        IniciarWebServices()
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmCapaProposta", Sub(f)
                                    DirectCast(f, frmCapaProposta).GridView1.FocusedRowHandle = 0
                                    Acionar(f, "cmdAlterarItem", "cmdSair1")
                                End Sub}}
        For Each item In FormsDeItem
            acoes.Add(item, Sub(f)
                                Acionar(f, BotoesDoItem(f.Name))
                                If TypeOf f Is frmAuto Then
                                    ' Each answer of the driver profile: a free-text question and a choice one.
                                    Dim auto = DirectCast(f, frmAuto)
                                    For linha As Integer = 0 To 1
                                        auto.GridView7.FocusedRowHandle = linha
                                        auto.RepositoryItemButtonEdit1.RaiseClick(auto, EventArgs.Empty)
                                    Next
                                End If
                                Acionar(f, "cmdCancela")
                            End Sub)
        Next
        Dim vistos = Ui.Run(Sub() AbrirPasta())
        vistos.AddRange(Rodar(Sub() CadaSeguro(Sub() Formularios.frmPastas.cmdAlterarSeguro2.PerformClick()), acoes, falhas))
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        For Each item In FormsDeItem.Concat({"frmFIPE", "frmQuestionarioPerfil", "frmRelacionamentosEscolher", "frmPerfilRespostaTexto", "frmPerfilResposta",
                                             "frmSelecionarEndereco", "frmBuscarCadastro", "frmDependenteBeneficiario", "frmPessoasAlteracoes", "frmAcompanhante"})
            Assert.Contains(item, vistos)
        Next
    End Sub

    ''' <summary>The general proposals query of the main window, searched for this month's policies, with the first policy of the client (by its name, else the class's client) focused.</summary>
    Friend Shared Function ConsultarPropostas(Optional ByVal nome As String = Cliente) As frmPropostasGeral
        SelecionarCliente()
        Comando("400100")
        Dim consulta = Formularios.frmPropostasGeral
        ' Registered this month, renewable or not.
        consulta.rCadastro1.Checked = True
        consulta.rVigencia2.Checked = False
        consulta.radioRenova.EditValue = 0
        Acionar(consulta, "SimpleButton1")
        PagarTests.Focar(consulta.GridView1, consulta.tbPropostas, "nome", nome)
        Return consulta
    End Function

    <Fact>
    Public Sub Proposals_query_lists_the_policies_and_opens_their_commands()
        PropostasComItens()
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmDuplica", Sub(f) f.Close()}}
        Dim consulta As frmPropostasGeral = Nothing
        Dim vistos = Rodar(Sub() consulta = ConsultarPropostas(), acoes, falhas)
        vistos.AddRange(Rodar(Sub() Acionar(consulta, "cmdProposta", "cmdFinanceiro", "cmdRenovar", "cmdStatus", "cmdFichas"), acoes, falhas))
        Ui.Run(Sub()
                   consulta.Dispose()
                   Comando("400115")
                   Acionar(Formularios.frmPropostasLocalRisco, "SimpleButton1")
                   Formularios.frmPropostasLocalRisco.Dispose()
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
        Assert.Equal({"frmCapaProposta", "frmFinanceiroSeguro", "frmDuplica", "frmAlteraStatusProposta", "frmImprimeFichaAuto"}, vistos)
    End Sub

    <Fact>
    Public Sub Branches_and_their_extra_cover_and_item_fields_open_their_forms()
        PropostasComItens()
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f)
                             ' A branch added and changed, then chosen for its extra fields.
                             Dim ramos = DirectCast(f, frmRamos)
                             ramos.GridView1.FocusedRowHandle = ramos.tbRamos.Rows.IndexOf(ramos.tbRamos.Select("descricao='RAMO 1'")(0))
                             Acionar(f, "navIncluir", "navAlterar", "navSelecionar")
                         End Sub},
            {"frmRamosManutencao", Sub(f) Acionar(f, "cmdCancela")},
            {"frmCamposCapaItemManutencao", Sub(f) Acionar(f, "cmdCancela")},
            {"frmCamposCapaItem", Sub(f) Acionar(f, "navIncluir", "navSair")}}
        Dim vistos As New List(Of String)
        For Each etiqueta In {"500320", "500330"}
            vistos.AddRange(Rodar(Sub() Comando(etiqueta), acoes, falhas))
        Next
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
        Assert.Equal({"frmRamos", "frmRamosManutencao", "frmRamosManutencao", "frmCamposCapaItem", "frmCamposCapaItemManutencao",
                      "frmRamos", "frmRamosManutencao", "frmRamosManutencao", "frmCamposCapaItem", "frmCamposCapaItemManutencao"}, vistos.Where(Function(v) v <> "frmConfirma"))
    End Sub

    <Fact>
    Public Sub Folder_commands_open_their_forms_on_existing_policies()
        PropostasComItens()
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmDuplica", Sub(f)
                               Acionar(f, "SimpleButton1")
                               ' A copy the server refused leaves the question open.
                               If Not f.IsDisposed Then f.Close()
                           End Sub},
            {"frmCapaProposta", Sub(f) Acionar(f, "cmdSair1")},
            {"frmImprimeFichaAuto", Sub(f) Acionar(f, "cmdConfirma", "cmdCancela")},
            {"frmImprimeRecibo", Sub(f) Acionar(f, "cmdConfirma", "cmdCancela")}}
        Dim pasta As frmPastas = Nothing
        Dim vistos = Ui.Run(Sub()
                                AbrirPasta()
                                pasta = Formularios.frmPastas
                            End Sub)
        ' Each branch type has its own item summary and proposal sheet.
        vistos.AddRange(Rodar(Sub() CadaSeguro(Sub() Acionar(pasta, "cmdResumoItens", "cmdImprimirFicha")), acoes, falhas))
        ' The other commands on the first policy; the old proposal from the policy's history last.
        vistos.AddRange(Rodar(Sub()
                                  pasta.GridView2.FocusedRowHandle = 0
                                  Acionar(pasta, "cmdBloquearProposta2", "cmdAlterarStatus2", "cmdPadraoCobertura", "cmdTodosItens", "cmdRecibos", "cmdSalvarCopia2",
                                          "cmdTransferirCliente", "cmdTransferirRamo", "cmdRenovarSeguro2", "cmdEndossarSeguro2", "cmdCancelarSeguro2",
                                          "cmdSelecionarTipoProposta", "cmdPropostaAntiga2", "cmdSelecionarTipoProposta")
                              End Sub, acoes, falhas))
        Ui.Run(Sub() pasta.Dispose())
        Dim previas = SegurosTests.Previas()
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        ' The proposal sheet of each branch and the policy receipt.
        Assert.True(previas.Count = 9, String.Join(", ", previas))
        For Each item In {"frmResumoAuto", "frmResumoLocal", "frmResumoDescricao", "frmResumoPessoas", "frmResumoAluguel", "frmResumoViagem", "frmResumoConsorcio", "frmResumoPrevidencia",
                          "frmImprimeFichaAuto", "frmAlteraBloqueioProposta", "frmAlteraStatusProposta", "frmPadronizarCoberturasClausulas", "frmTodosItens",
                          "frmImprimeRecibo", "frmDuplicaIdentica", "frmBuscarCadastro", "frmRamos", "frmDuplica", "frmCapaProposta"}
            Assert.Contains(item, vistos)
        Next
        Assert.Equal(4, vistos.Where(Function(v) v = "frmCapaProposta").Count())
    End Sub

End Class
