Imports System.Data.SqlClient

''' <summary>The client record and the forms it opens, opened as the program opens them, behind the licence.</summary>
Public Class ClientesTests

    ''' <summary>A client as a user would have registered it, with one address, phone, e-mail, bank account and card.</summary>
    Friend Shared Function ClienteCompleto(Optional ByVal codtipo As Integer = 1) As Integer
        Dim nome As String = "CLIENTE FICHA " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            ' The client's producer, registered first as the user does.
            Dim cmd As New SqlCommand("if not exists (select codprod from produtores where nome='PRODUTOR DA FICHA') insert into produtores (nome,email,cod_status,cod_padrao) values ('PRODUTOR DA FICHA','',1,0)", c)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("insert into clientes (nome,codigocliente,codpessoa,cpf,cnpj,codtipo,codstatus,datacadastro,email,fonesms,codprodutor,codtipodoc,rg_numero,rg_orgao,obs,contato,codsexo,codecivil,codprofissao,codatividade,codrenda,fantasia,cod_intermedio,apelidocliente) " &
                                 "select @pnome,'',1,'','',@pcodtipo,1,@pdata,'ficha@exemplo.com.br','',codprod,1,'','','','',1,1,1,1,1,'',1,'' from produtores where nome='PRODUTOR DA FICHA'", c)
            cmd.Parameters.AddWithValue("pnome", nome)
            cmd.Parameters.AddWithValue("pdata", Today)
            cmd.Parameters.AddWithValue("pcodtipo", codtipo)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("select codcli from clientes where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", nome)
            Dim codcli As Integer = cmd.ExecuteScalar()
            For Each texto In {"insert into clientes_enderecos (codcli,codtipoendereco,tipologradouro,logradouro,numero,complemento,endereco,bairro,cidade,estado,cep,padrao) values (@pcodcli,1,'RUA','UM','10','','RUA UM, 10','CENTRO','CAMPINAS','SP','13000000',1)",
                             "insert into clientes_fones (codcli,codtipofone,fone,obs) values (@pcodcli,3,'(19) 99876-5432','')",
                             "insert into clientes_internet (codcli,codtipointernet,internet,obs) values (@pcodcli,1,'ficha@exemplo.com.br','')",
                             "insert into clientes_contas (codcli,codpessoa,codbanco,agencia,conta,cpfcnpj,obs) values (@pcodcli,1,1,'0001','12345-6','','')",
                             "insert into clientes_cartoes (codcli,codbandeira,ncartao,nomeimpresso,validade,obs) values (@pcodcli,1,'4111','CLIENTE FICHA','12/2030','')"}
                cmd = New SqlCommand(texto, c)
                cmd.Parameters.AddWithValue("pcodcli", codcli)
                cmd.ExecuteNonQuery()
            Next
            Return codcli
        End Using
    End Function

    ''' <summary>Finds the client by name in the main window's quick search, as the user does before a client command.</summary>
    Friend Shared Sub SelecionarCliente(ByVal codcli As Integer)
        Dim nome As String
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select nome from clientes where codcli=@pcodcli", c)
            cmd.Parameters.AddWithValue("pcodcli", codcli)
            nome = cmd.ExecuteScalar()
        End Using
        ' The start builds the list's client-type filter after the licence; the search button takes the types checked in it, then searches by name.
        Ui.Run(Sub()
                   Formularios.frmInicial.inicializa_combo_tipo_cliente()
                   Formularios.frmInicial.ButtonEdit1.Text = nome
                   Formularios.frmInicial.inicializa_variavies_tipo()
                   Formularios.frmInicial.filtrar_clientes(1, nome, 0, Today, Today)
               End Sub)
    End Sub

    ''' <summary>Clicks the buttons of a form left open, each in its own run; returns the forms each click opened (which are closed).</summary>
    Private Function Clicando(ByVal f As Form, ByVal ParamArray botoes As String()) As List(Of String)
        Dim vistos As New List(Of String)
        Try
            For Each nome In botoes
                vistos.AddRange(Ui.Run(Sub()
                                           Dim botao = DirectCast(f.Controls.Find(nome, True).Single(), Button)
                                           ' The user first brings the button's tab to the front.
                                           Dim pai As Control = botao.Parent
                                           While pai IsNot Nothing
                                               If TypeOf pai Is TabPage Then DirectCast(pai.Parent, TabControl).SelectedTab = DirectCast(pai, TabPage)
                                               pai = pai.Parent
                                           End While
                                           botao.PerformClick()
                                       End Sub))
            Next
        Finally
            Ui.Run(Sub()
                       f.Close()
                       stFormulario.janelassimultaneas = False
                   End Sub)
        End Try
        Return vistos
    End Function

    <Fact>
    Public Sub Client_record_opens_with_its_addresses_phones_internet_accounts_and_cards()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        Dim ficha As frmClientes = Nothing
        ' The record opens as a window beside the main one (a user setting), so it stays open for each button.
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = True
                   stCliente.codcli = codcli
                   stCliente.codtipo = 1
                   stCliente.confirma = False
                   stCliente.operacao = "A"
                   stCliente.botaosalvar = True
                   stCliente.sairdireto = False
                   Formularios.frmClientes.Dispose()
                   abrir_form(Formularios.frmClientes, False)
                   ficha = Formularios.frmClientes
               End Sub)
        Dim vistos = Clicando(ficha, "SimpleButton4", "SimpleButton3", "SimpleButton13", "SimpleButton12", "SimpleButton16", "SimpleButton15",
                              "SimpleButton7", "SimpleButton6", "SimpleButton10", "SimpleButton9")
        Assert.Equal({"frmEndereco", "frmEndereco", "frmFone", "frmFone", "frmInternet", "frmInternet",
                      "frmContaBancaria", "frmContaBancaria", "frmCartaoCredito", "frmCartaoCredito"}, vistos)
    End Sub

    <Fact>
    Public Sub Client_relationships_open_with_the_type_choice_and_the_related_person_summary()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        Dim conjuge = ClienteCompleto(3)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into clientes_relacao (codcli,codclirelacao,codtiporelacao) values (@pcodcli,@pcodclirelacao,1)", c)
            cmd.Parameters.AddWithValue("pcodcli", codcli)
            cmd.Parameters.AddWithValue("pcodclirelacao", conjuge)
            cmd.ExecuteNonQuery()
        End Using
        Dim relacoes As frmRelacionamentos = Nothing
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = True
                   stCliente.codclirelaciona = codcli
                   stCliente.nome = "CLIENTE FICHA"
                   abrir_form(Formularios.frmRelacionamentos, False)
                   relacoes = Formularios.frmRelacionamentos
               End Sub)
        Assert.Equal(1, relacoes.tbRelacoes.Rows.Count)
        Dim vistos = Clicando(relacoes, "cmdIncluir", "cmdAlterar", "cmdVerCadastro")
        Assert.Equal({"frmRelacionamentosEscolher", "frmRelacionamentosEscolher", "frmClientesResumo"}, vistos)
    End Sub

    <Fact>
    Public Sub New_ticket_for_a_client_opens_with_the_client_named()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        Dim vistos = Ui.Run(Sub()
                                stFormulario.janelassimultaneas = False
                                stChamado.confirma = False
                                stChamado.nomeform = "frmInicial"
                                stChamado.descricao = "CLIENTE: CLIENTE FICHA"
                                stChamado.cod_tipo = 4
                                stChamado.cod_cliente = codcli
                                stChamado.descricao_tipo = "CLIENTE"
                                abrir_form(Formularios.frmChamadosIncluir, False)
                            End Sub)
        Assert.Equal({"frmChamadosIncluir"}, vistos)
        Assert.False(stChamado.confirma)
    End Sub

    <Fact>
    Public Sub Client_commands_of_the_main_window_open_their_forms_for_the_selected_client()
        AtrasDaLicenca()
        CriarCadastros()
        Dim codcli = ClienteCompleto()
        SelecionarCliente(codcli)
        ' An extra field of every client, as the extra fields table (500190) saves it, and the client named as another's spouse (a link).
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into clientes_relacao (codcli,codclirelacao,codtiporelacao) values (@pcodcli,@pcodclirelacao,1)", c)
            cmd.Parameters.AddWithValue("pcodcli", ClienteCompleto())
            cmd.Parameters.AddWithValue("pcodclirelacao", codcli)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("if not exists (select * from a_camposcliente where descricao=@pdescricao) insert into a_camposcliente (descricao,codtipo,codpessoa,ordem) values (@pdescricao,1,0,1)", c)
            cmd.Parameters.AddWithValue("pdescricao", "COMO CONHECEU A CORRETORA")
            cmd.ExecuteNonQuery()
        End Using
        stFormulario.janelassimultaneas = False
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        ' Score, envelope address, extra fields, record print (all policies), links, registration date, blank envelope.
        Dentro("frmImpressaoFichaOpcoes") = {Sub(f As frmImpressaoFichaOpcoes) f.SimpleButton2.PerformClick()}
        For Each etiqueta In {"100140", "100180", "100200", "100235", "100237", "100238", "300190"}
            vistos.AddRange(Dialogo(falhas, Sub() Comando(Of Form)(etiqueta, Function() Nothing)))
            If etiqueta = "100235" Then Dentro.Clear()
        Next
        ' The main window's detailed search, WhatsApp phone, the client list's double click and the version label.
        vistos.AddRange(Dialogo(falhas, Sub() Clicado(Formularios.frmInicial.SimpleButton35)))
        vistos.AddRange(Dialogo(falhas, Sub() Clicado(Formularios.frmInicial.SimpleButton4)))
        vistos.AddRange(Dialogo(falhas, Sub() Clicado(Formularios.frmInicial.GridControl1, "OnDoubleClick")))
        vistos.AddRange(Dialogo(falhas, Sub() Clicado(Formularios.frmInicial.lblVersao)))
        ' The tables of extra fields and statuses of clients.
        vistos.AddRange(Passos(falhas, Function() Comando(Of frmCamposCliente)("500190", Function() Formularios.frmCamposCliente),
                               Sub(f) Clique(f.navIncluir)))
        vistos.AddRange(Passos(falhas, Function() Comando(Of frmStatusCliente)("500192", Function() Formularios.frmStatusCliente),
                               Sub(f) Clique(f.navIncluir)))
        ' The client types the search took stay with the main window: put back as the start left them, for the tests after.
        Ui.Run(Sub()
                   For i As Integer = 1 To 7
                       GetType(frmInicial).GetField("wn_codtipo" & i, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Formularios.frmInicial, 0)
                   Next
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmScore", "frmSelecionarEndereco", "frmCamposExtras", "frmImpressaoFichaOpcoes", "frmVerificarVinculosCliente", "frmAlteraDataCadastroCliente",
                      "frmEnvelopeSelecao", "frmBuscaDetalhadaCliente", "frmPedirTelefone", "frmClientesResumo", "frmInfoConexao",
                      "frmCamposClienteManutencao", "frmStatusClienteManutencao"}, vistos)
    End Sub

    <Fact>
    Public Sub Envelope_of_a_client_address_saved_without_complement_takes_its_street_line()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        ' The address as saved with its complement left empty (NULL).
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("update clientes_enderecos set complemento=null where codcli=@pcodcli", c)
            cmd.Parameters.AddWithValue("pcodcli", codcli)
            cmd.ExecuteNonQuery()
        End Using
        SelecionarCliente(codcli)
        stFormulario.janelassimultaneas = False
        stEnvelope.t2 = ""
        ' An envelope layout, as the layouts screen saves one, for the envelope screen to offer.
        Dim codigo = webservicelocal.frmEnvelopes_IncluirAlterar(wc_wregcliente, 0, "ENVELOPE SEM COMPLEMENTO", 229, 114, "N", "S", "S", "", "", 0, 0).Rows(0)("codigo")
        Try
            ' Command 100180 (client envelope): the user confirms the address offered.
            Ui.Run(Sub() Comando(Of Form)("100180", Function() Nothing),
                   Function(f)
                       If TypeOf f Is frmSelecionarEndereco Then
                           Clicar(DirectCast(f, frmSelecionarEndereco).cmdConfirma)
                           Return False
                       End If
                       Return True
                   End Function)
        Finally
            Using c As New SqlConnection(wc_cnDireta)
                c.Open()
                Dim cmd As New SqlCommand("delete from envelope where codigo=@pcodigo", c)
                cmd.Parameters.AddWithValue("pcodigo", codigo)
                cmd.ExecuteNonQuery()
            End Using
        End Try
        Assert.Equal("RUA UM, 10", stEnvelope.t2)
    End Sub

    ''' <summary>The sub-records of the client (one of each) whose name is given, counted in their tables.</summary>
    Private Shared Function SubRegistros(ByVal nome As String) As String
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim contagens As New List(Of String)
            For Each tabela In {"clientes_enderecos", "clientes_fones", "clientes_internet", "clientes_contas", "clientes_cartoes"}
                Dim cmd As New SqlCommand("select count(*) from " & tabela & " t inner join clientes c on t.codcli=c.codcli where c.nome=@pnome", c)
                cmd.Parameters.AddWithValue("pnome", nome)
                contagens.Add(tabela & " " & cmd.ExecuteScalar())
            Next
            Return String.Join(", ", contagens)
        End Using
    End Function

    ''' <summary>The user types the client's name and own code (the one suggested may be another client's) in the record, moving on from each field.</summary>
    Private Shared Sub NomeECodigo(ByVal ficha As frmClientes, ByVal nome As String)
        ficha.TextEdit1.Focus()
        ficha.TextEdit1.Text = nome
        ficha.txtCodigoCliente.Focus()
        ficha.txtCodigoCliente.Text = nome.Substring(nome.Length - 6)
        ficha.TextEdit1.Focus()
    End Sub

    ''' <summary>The main window's Duplicar Cliente (100239) on the selected client: the copy, given its own name, is saved with the sub-records it shows.</summary>
    <Fact>
    Public Sub Duplicated_client_is_saved_with_the_addresses_phones_internet_accounts_and_cards_it_shows()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        SelecionarCliente(codcli)
        Dim nome As String = "CLIENTE DUPLICADO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim mensagens As New List(Of String)
        Dim vistos = Ui.Run(Sub()
                                stFormulario.janelassimultaneas = False
                                Comando("100239")
                            End Sub,
                            Function(f)
                                If TypeOf f Is frmClientes Then
                                    Dim ficha = DirectCast(f, frmClientes)
                                    NomeECodigo(ficha, nome)
                                    ' A record the save refused stays open: closed, the test goes on to its checks.
                                    f.BeginInvoke(Sub()
                                                      Clique(ficha.navSalvar)
                                                      If Not f.IsDisposed Then f.Close()
                                                  End Sub)
                                    Return False
                                End If
                                If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                                Return True
                            End Function)
        Assert.True(mensagens.Count = 0, String.Join(" | ", mensagens))
        Assert.Equal({"frmClientes"}, vistos)
        Assert.Equal("clientes_enderecos 1, clientes_fones 1, clientes_internet 1, clientes_contas 1, clientes_cartoes 1", SubRegistros(nome))
    End Sub

    ''' <summary>
    ''' Relationships (100170): Incluir, the relation type confirmed, then in the client search a new person
    ''' registered (Novo Cadastro): the search lists the person, who is picked and related to the client.
    ''' </summary>
    <Fact>
    Public Sub Person_registered_from_the_relationship_search_is_listed_and_related()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        Dim nome As String = "CONJUGE NOVO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim listados As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim relacoes As frmRelacionamentos = Nothing
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = True
                   stCliente.codclirelaciona = codcli
                   stCliente.nome = "CLIENTE FICHA"
                   abrir_form(Formularios.frmRelacionamentos, False)
                   relacoes = Formularios.frmRelacionamentos
               End Sub)
        Dim vistos = Ui.Run(Sub()
                                Try
                                    relacoes.cmdIncluir.PerformClick()
                                Finally
                                    stFormulario.janelassimultaneas = False
                                End Try
                            End Sub,
                            Function(f)
                                If TypeOf f Is frmRelacionamentosEscolher Then
                                    Clicar(DirectCast(f, frmRelacionamentosEscolher).cmdConfirma)
                                ElseIf TypeOf f Is frmBuscarCadastro Then
                                    Dim busca = DirectCast(f, frmBuscarCadastro)
                                    f.BeginInvoke(Sub()
                                                      Clique(busca.navNovoCadastro)
                                                      For h As Integer = 0 To busca.GridView1.RowCount - 1
                                                          listados.Add(busca.GridView1.GetRowCellValue(h, "nome"))
                                                      Next
                                                      busca.GridView1.FocusedRowHandle = 0
                                                      Clique(busca.navSelecionar)
                                                      If Not f.IsDisposed Then f.Close()
                                                  End Sub)
                                ElseIf TypeOf f Is frmClientes Then
                                    Dim ficha = DirectCast(f, frmClientes)
                                    NomeECodigo(ficha, nome)
                                    ' A record the save refused stays open: closed, the test goes on to its checks.
                                    f.BeginInvoke(Sub()
                                                      Clique(ficha.navSalvar)
                                                      If Not f.IsDisposed Then f.Close()
                                                  End Sub)
                                Else
                                    If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                                    Return True
                                End If
                                Return False
                            End Function)
        Dim relacionados = relacoes.tbRelacoes.Rows.Count
        Ui.Run(Sub() relacoes.Dispose())
        Assert.True(mensagens.Count = 0, String.Join(" | ", mensagens))
        Assert.Equal({"frmRelacionamentosEscolher", "frmBuscarCadastro", "frmClientes"}, vistos)
        Assert.Equal({nome}, listados)
        Assert.Equal(1, relacionados)
    End Sub

    ''' <summary>
    ''' A bank account added in the client record (Incluir of its accounts): a CPF mistyped in its box and left, then the
    ''' client's own CPF taken with Usar do Cliente; the account is confirmed with the client's CPF.
    ''' </summary>
    <Fact>
    Public Sub Bank_account_takes_the_client_CPF_after_a_mistyped_one_and_is_confirmed()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        Consultar("update clientes set cpf='111.444.777-35' where codcli=@pcodcli", "pcodcli", codcli)
        Dim falhas As New List(Of String)
        Dim contas As DataTable = Nothing
        Mensagens.Clear()
        Dentro("frmContaBancaria") = {Sub(f As frmContaBancaria)
                                          f.txtCPF.Focus()
                                          f.txtCPF.Text = "111.444.777-00"
                                          f.txtAgencia.Focus()
                                          f.SimpleButton1.PerformClick()
                                          f.txtAgencia.Text = "0002"
                                          f.txtConta.Text = "98765-4"
                                          f.cmdConfirma.PerformClick()
                                      End Sub}
        Passos(falhas, Function()
                           stCliente.codcli = codcli
                           stCliente.codtipo = 1
                           stCliente.confirma = False
                           stCliente.operacao = "A"
                           stCliente.botaosalvar = True
                           stCliente.sairdireto = True
                           Formularios.frmClientes.Dispose()
                           abrir_form(Formularios.frmClientes, False)
                           Return Formularios.frmClientes
                       End Function,
               Sub(f)
                   ' The user first brings the accounts' tab to the front.
                   Dim pai As Control = f.SimpleButton7.Parent
                   While pai IsNot Nothing
                       If TypeOf pai Is TabPage Then DirectCast(pai.Parent, TabControl).SelectedTab = DirectCast(pai, TabPage)
                       pai = pai.Parent
                   End While
                   f.SimpleButton7.PerformClick()
               End Sub,
               Sub(f) contas = f.tbConta.Copy())
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.DoesNotContain("frmMensagem: Informe um CPF válido.", Mensagens)
        Assert.Single(contas.Select("conta='98765-4' and cpfcnpj='111.444.777-35'"))
    End Sub

    ''' <summary>
    ''' The main window's detailed search by client code, the code typed as "1,5": the search says the code is invalid
    ''' and, closed without a search, leaves the client list as it was.
    ''' </summary>
    <Fact>
    Public Sub Detailed_search_by_a_client_code_typed_with_a_comma_is_refused_and_leaves_the_list()
        AtrasDaLicenca()
        ' The first client's code is 000001; two more clients have none.
        CriarCadastros()
        Dim codcli = ClienteCompleto()
        ClienteCompleto()
        SelecionarCliente(codcli)
        Dim falhas As New List(Of String)
        Dim listados As New List(Of Integer)
        Mensagens.Clear()
        Dentro("frmBuscaDetalhadaCliente") = {Sub(f As frmBuscaDetalhadaCliente)
                                                  f.cmbTipoBusca.EditValue = 20
                                                  f.txtTexto.Text = "1,5"
                                                  f.cmdConfirma.PerformClick()
                                              End Sub}
        Dialogo(falhas, Sub() Clicado(Formularios.frmInicial.SimpleButton35))
        Ui.Run(Sub()
                   For Each linha As DataRow In Formularios.frmInicial.dsInicial.Tables("clientes").Rows
                       listados.Add(linha("codcli"))
                   Next
                   ' The client types the search took stay with the main window: put back as the start left them, for the tests after.
                   For i As Integer = 1 To 7
                       GetType(frmInicial).GetField("wn_codtipo" & i, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Formularios.frmInicial, 0)
                   Next
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Contains("frmMensagem: Código inválido.", Mensagens)
        Assert.Equal({codcli}, listados)
    End Sub

    <Fact>
    Public Sub Client_list_type_filter_restores_a_saved_eleventh_type_alone()
        AtrasDaLicenca()
        Dim guardado As String = stLocal.combocliente
        Dim marcados As New List(Of Integer)
        ' A brokerage with eleven client types whose saved filter checks only the eleventh ("10;").
        Ui.Run(Sub()
                   Dim tipos = Formularios.frmInicial.dsInicial.Tables("a_tipocliente")
                   Dim novos As New List(Of DataRow)
                   While tipos.Rows.Count + novos.Count < 11
                       Dim linha = tipos.NewRow()
                       linha("codigo") = 900 + novos.Count
                       linha("descricao") = "TIPO DO FILTRO " & novos.Count
                       novos.Add(linha)
                   End While
                   novos.ForEach(Sub(l) tipos.Rows.Add(l))
                   Try
                       stLocal.combocliente = "10;"
                       Formularios.frmInicial.inicializa_combo_tipo_cliente()
                       For i As Integer = 0 To Formularios.frmInicial.CheckedComboBoxEdit1.Properties.Items.Count - 1
                           If Formularios.frmInicial.CheckedComboBoxEdit1.Properties.Items(i).CheckState = CheckState.Checked Then marcados.Add(i)
                       Next
                   Finally
                       novos.ForEach(Sub(l) tipos.Rows.Remove(l))
                       stLocal.combocliente = guardado
                       Formularios.frmInicial.inicializa_combo_tipo_cliente()
                   End Try
               End Sub)
        Assert.Equal({10}, marcados)
    End Sub

End Class
