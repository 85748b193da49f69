' Lets the user set filters for a list of proposals, fetches the rows that match from a web
' service and shows them in GridView1. On load, carrega_dataset fills the lookup tables in
' dsTabelas and binds them to the combos. inicializa_combos then reads the first row of each
' lookup table, so it must run after carrega_dataset, and it sets defaults based on
' stPropostasGeral.codigo. carrega_propostas turns the checked filters into flags and codes and
' replaces tbPropostas. cmdProposta opens one row for editing and then refreshes only that row.
' Every server call goes through webservicelocal when wc_tipoacesso is "D", and otherwise through
' a SOAP client built by criar_obj_web(0).
Imports System.Management
Imports System.ServiceProcess
Imports System.ServiceModel.Description
Imports System.Runtime
Partial Public Class frmPropostasGeral
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPropostasGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only when stRegiao.codigo is 2 are the cpf and cnpj column captions swapped for the
        ' region's own literals; otherwise the designer captions stay.
        If stRegiao.codigo = 2 Then
            GridView1.Columns("cpf").Caption = stRegiao.literal_cpf
            GridView1.Columns("cnpj").Caption = stRegiao.literal_cnpj

        End If

        ' wl_quebra is set True so that the quebrar_linhas call below turns auto row height on;
        ' that call then flips the flag, so the next call turns it off.
        wl_quebra = True
        ' If the lookup tables fail to load, the form disposes itself and returns before
        ' inicializa_combos, which would fail reading Rows(0) of tables that are missing.
        If Not carrega_dataset() Then
            Me.Dispose()

            Exit Sub
        End If

        ' The saved layout is restored first, and the sort below then replaces any sort the layout
        ' held.
        carregar_layout_grid(GridView1, Me.Name)


        ' BeginSort/EndSort batch the sort change so the grid re-sorts once, and the Finally makes
        ' sure EndSort runs even if a column lookup throws. The result sorts by dtfinalvig and
        ' then by nome.
        GridView1.BeginSort()
        Try
            GridView1.ClearSorting()
            GridView1.Columns("dtfinalvig").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            GridView1.Columns("nome").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        Finally
            GridView1.EndSort()
        End Try

        quebrar_linhas()
        ' Marks the freshly loaded lookup rows as unchanged.
        dsTabelas.AcceptChanges()
        Call inicializa_combos()
        liberar_bloquear_botoes_ribbon(RibbonControl1)
        ' This block runs after inicializa_combos, which unchecks rProdutor, so for a user with
        ' cod_tipo 3 it overrides that reset. The producer filter is then forced on and locked to
        ' the user's own cod_produtor.
        If stUsuario.cod_tipo = 3 Then
            rProdutor.Checked = True
            cProdutor.Enabled = True
            rProdutor.ReadOnly = True
            cProdutor.ReadOnly = True
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            rProdutor.ReadOnly = False
            cProdutor.ReadOnly = False
        End If

        ' The grid format rule at index 1 is active only while stProposta.exibirfinalvigencia is
        ' False.
        GridView1.FormatRules.Item(1).Enabled = Not stProposta.exibirfinalvigencia

    End Sub

    ''' <summary>
    ''' Toggles between two row modes and always returns True. With wl_quebra True it sets
    ''' RowAutoHeight on with height 25 and leaves the flag False; the next call sets auto height
    ''' off with height 20 and sets the flag back to True.
    ''' </summary>
    Public Function quebrar_linhas() As Boolean
        Me.GridView1.OptionsView.RowAutoHeight = wl_quebra
        Me.GridView1.RowHeight = IIf(wl_quebra, 25, 20)
        GridView1.RefreshData()
        wl_quebra = Not wl_quebra
        Return True
    End Function

    ''' <summary>
    ''' The local dsTabelas shadows the form field, so inside this function the bare name is the
    ''' request table and Me.dsTabelas is the result. Returns False after showing an error when
    ''' loading fails.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        'Carrega as tabelas básicas
        Dim dsTabelas As New dsApoio.TabelasSelectDataTable

        ' Each call adds one request to the local request table, and the table name given here is
        ' the name later used to look the returned table up.
        inserir_pedido_select(dsTabelas, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsTabelas, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsTabelas, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        inserir_pedido_select(dsTabelas, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsTabelas, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsTabelas, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsTabelas, "a_tipoendosso", "a_tipoendosso", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsTabelas, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsTabelas, "clientes_intermedio", "clientes_intermedio", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsTabelas, "usuarios", "usuarios", "codigo,nome", "", 0, "", 0, "nome")
        inserir_pedido_select(dsTabelas, "produtos", "produtos", "*", "", 0, "", 0, "descricao")


        ' Old lookup tables and proposal rows are dropped before the call, so after a failure the
        ' form holds no data rather than stale data.
        Me.dsTabelas.Tables.Clear()

        tbPropostas.Clear()

        Try
            exibir_aguardando()

            ' "D" selects webservicelocal; any other value uses a SOAP client.
            If wc_tipoacesso = "D" Then
                Me.dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsTabelas)
            Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                Me.dsTabelas = wc.carrega_lista_tabelas(wc_wregcliente, dsTabelas)
            End If

            fechar_aguardando()

            ' A result with no tables at all counts as failure, and this check comes before any
            ' binding source is touched.
            If Me.dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each binding source looks its table up by the same name requested above, so renaming
            ' a request means renaming it here as well.
            RamosBindingSource.DataSource = Me.dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = Me.dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = Me.dsTabelas.Tables("produtores")
            AstatuspropostaBindingSource.DataSource = Me.dsTabelas.Tables("a_statusproposta")
            ApessoaBindingSource.DataSource = Me.dsTabelas.Tables("a_pessoa")
            AtipopropostaBindingSource.DataSource = Me.dsTabelas.Tables("a_tipoproposta")
            AtipoendossoBindingSource.DataSource = Me.dsTabelas.Tables("a_tipoendosso")
            SeggrupoBindingSource.DataSource = Me.dsTabelas.Tables("seg_grupo")
            ClientesintermedioBindingSource.DataSource = Me.dsTabelas.Tables("clientes_intermedio")
            UsuariosBindingSource.DataSource = Me.dsTabelas.Tables("usuarios")
            ProdutosBindingSource.DataSource = Me.dsTabelas.Tables("produtos")

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Puts every filter back to unchecked and disabled, with date pairs covering
    ''' primeiro_dia(Today) to ultimo_dia(Today). Each lookup combo points at the first row of its
    ''' table, then the defaults for the query mode are applied. Always returns True.
    ''' </summary>
    Public Function inicializa_combos() As Boolean
        'Emissão
        rEmissao1.Checked = False
        rEmissao2.Checked = False
        dtInicioEmissao.DateTime = primeiro_dia(Today)
        dtFinalEmissao.DateTime = ultimo_dia(Today)
        dtInicioEmissao.Enabled = False
        dtFinalEmissao.Enabled = False
        'Inicio Vigência
        rInicio1.Checked = False
        rInicio2.Checked = False
        dtInicio1.DateTime = primeiro_dia(Today)
        dtInicio2.DateTime = ultimo_dia(Today)
        dtInicio1.Enabled = False
        dtInicio2.Enabled = False
        'Cadastro
        rCadastro1.Checked = False
        rCadastro2.Checked = False
        dtCadastro1.DateTime = primeiro_dia(Today)
        dtCadastro2.DateTime = ultimo_dia(Today)
        dtCadastro1.Enabled = False
        dtCadastro2.Enabled = False
        'Ramo
        rRamo.Checked = False
        cRamo.Enabled = False
        ' Rows(0) assumes each lookup table has at least one row; an empty ramos, seguradoras,
        ' produtores, seg_grupo or a_pessoa table throws here.
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0).Item("codigo")
        'Seguradora
        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")
        'produtor
        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")
        'grupo
        rGrupo.Checked = False
        cGrupo.Enabled = False
        cGrupo.EditValue = dsTabelas.Tables("seg_grupo").Rows(0).Item("codigo")
        'cliente
        rCliente.Checked = False
        lblCliente.Text = ""
        ' The client picker button stays disabled until rCliente is checked. Setting codcli to 0
        ' means no client is chosen, which carrega_propostas rejects while rCliente is checked.
        GroupControl5.CustomHeaderButtons.Item(0).Properties.Enabled = False
        stPropostasGeral.codcli = 0
        'Pessoa
        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0).Item("codigo")

        ' Variaveis dependetes do tipo de Consulta
        Select Case stPropostasGeral.codigo

            ' Setting Checked fires the CheckedChanged handlers below, which set Enabled; the
            ' explicit Enabled lines come after and decide the final state. For example,
            ' rStatus.Checked = True first enables cStatus through its handler, and the next line
            ' disables it again. A codigo other than 1, 2 or 3 skips all of this and keeps the
            ' designer values.
            Case 1
                'Renovação
                Me.Text = "Renovações"

                rStatus.Checked = True
                cStatus.Enabled = False
                rStatus.Enabled = False
                rUltimaProposta.Checked = False
                rUltimaProposta.Enabled = True
                cStatus.EditValue = 1
                rVigencia1.Checked = False
                rVigencia2.Checked = True
                dtInicioVig.DateTime = primeiro_dia(Today)
                ' This mode keeps only the end bound of the vigência range active, ending 15 days
                ' from today; rVigencia1 stays unchecked, so the start date is not flagged.
                dtFinalVig.DateTime = Today.AddDays(15)
                dtInicioVig.Enabled = False
                dtFinalVig.Enabled = True
                radioRenova.EditValue = 1
                radioRenova.Enabled = False

            Case 2
                'inativos
                Me.Text = "Seguros Inativos"

                rStatus.Checked = True
                cStatus.Enabled = False
                rStatus.Enabled = False
                rUltimaProposta.Checked = False
                rUltimaProposta.Enabled = True
                ' Status is fixed at 2 in this mode, and both vigência bounds are active over the
                ' current month.
                cStatus.EditValue = 2
                rVigencia1.Checked = True
                rVigencia2.Checked = True
                dtInicioVig.DateTime = primeiro_dia(Today)
                dtFinalVig.DateTime = ultimo_dia(Today)
                dtInicioVig.Enabled = True
                dtFinalVig.Enabled = True
                radioRenova.EditValue = 1
                radioRenova.Enabled = True


            Case 3
                'consulta geral
                Me.Text = "Consulta Geral de Seguros"


                rStatus.Checked = True
                ' Only in this mode does status stay editable; it starts at 1.
                cStatus.Enabled = True
                rUltimaProposta.Checked = False
                rUltimaProposta.Enabled = True
                cStatus.EditValue = 1
                rVigencia1.Checked = True
                rVigencia2.Checked = True
                dtInicioVig.DateTime = primeiro_dia(Today)
                dtFinalVig.DateTime = ultimo_dia(Today)
                dtInicioVig.Enabled = True
                dtFinalVig.Enabled = True
                radioRenova.EditValue = 1
                radioRenova.Enabled = True

        End Select

        Return True

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        carrega_propostas()
    End Sub

    ''' <summary>
    ''' Each checked filter becomes either flag 1 (date bounds and last proposal) or the selected
    ''' combo code; unchecked filters stay 0. wl_selecionado records whether any filter is on.
    ''' Returns False on a validation or load failure, leaving the grid as described below.
    ''' </summary>
    Public Function carrega_propostas() As Boolean
        Dim wn_vigencia1 As Integer = 0
        Dim wn_vigencia2 As Integer = 0
        Dim wn_emissao1 As Integer = 0
        Dim wn_emissao2 As Integer = 0
        Dim wn_inicio1 As Integer = 0
        Dim wn_inicio2 As Integer = 0
        Dim wn_cadastro1 As Integer = 0
        Dim wn_cadastro2 As Integer = 0
        Dim wn_ramo As Integer = 0
        Dim wn_seguradora As Integer = 0
        Dim wn_produtor As Integer = 0
        Dim wn_grupo As Integer = 0
        Dim wn_status As Integer = 0
        Dim wn_ultimaproposta As Integer = 0
        Dim wn_pessoa As Integer = 0
        Dim wn_codcliente As Integer = 0

        Dim wl_selecionado As Boolean = False

        If rVigencia1.Checked Then
            wn_vigencia1 = 1
            wl_selecionado = True
        End If

        If rVigencia2.Checked Then
            wn_vigencia2 = 1
            wl_selecionado = True
        End If

        If rEmissao1.Checked Then
            wn_emissao1 = 1
            wl_selecionado = True
        End If

        If rEmissao2.Checked Then
            wn_emissao2 = 1
            wl_selecionado = True
        End If

        If rInicio1.Checked Then
            wn_inicio1 = 1
            wl_selecionado = True
        End If

        If rInicio2.Checked Then
            wn_inicio2 = 1
            wl_selecionado = True
        End If

        If rCadastro1.Checked Then
            wn_cadastro1 = 1
            wl_selecionado = True
        End If

        If rCadastro2.Checked Then
            wn_cadastro2 = 1
            wl_selecionado = True
        End If

        If rRamo.Checked Then
            wn_ramo = cRamo.EditValue
            wl_selecionado = True
        End If

        If rSeguradora.Checked Then
            wn_seguradora = cSeguradora.EditValue
            wl_selecionado = True
        End If

        If rProdutor.Checked Then
            wn_produtor = cProdutor.EditValue
            wl_selecionado = True
        End If

        If rGrupo.Checked Then
            wn_grupo = cGrupo.EditValue
            wl_selecionado = True
        End If

        If rStatus.Checked Then
            wn_status = cStatus.EditValue
            wl_selecionado = True
        End If

        If rUltimaProposta.Checked Then
            wn_ultimaproposta = 1
            wl_selecionado = True
        End If

        If rPessoa.Checked Then
            wn_pessoa = cPessoa.EditValue
            wl_selecionado = True
        End If

        ' The client filter does not set wl_selecionado, so a client alone does not satisfy the
        ' one-filter check below.
        If rCliente.Checked Then
            If stPropostasGeral.codcli = 0 Then
                mensagem("Atenção!", "Selecione o cliente para consulta.")
                Return False
            End If
            wn_codcliente = stPropostasGeral.codcli
        End If


        ' radioRenova values 0 or 2 cannot be combined with the final-vigência filter unless
        ' exibirfinalvigencia is True.
        If (radioRenova.EditValue = 0 Or radioRenova.EditValue = 2) And rVigencia2.Checked = True Then
            If stProposta.exibirfinalvigencia = False Then
                mensagem("Atenção!", "Para utilizar seguros Sem Renovação, desmarque o filtro de Final de Vigência.")
                Return False
            End If
        End If

        ' This check runs only after the client and renewal checks have passed.
        If Not wl_selecionado Then
            mensagem("Atenção!", "Selecione pelo menos um filtro.")
            Return False
        End If

        ' Rows are cleared before the query, so any later failure leaves the grid empty.
        tbPropostas.Rows.Clear()

        ' All eight dates pass through data12 and are sent even when their flag is 0.
        Dim wd_inicio_vig As Date = data12(dtInicioVig.DateTime)
        Dim wd_final_vig As Date = data12(dtFinalVig.DateTime)
        Dim wd_inicio_emissao As Date = data12(dtInicioEmissao.DateTime)
        Dim wd_final_emissao As Date = data12(dtFinalEmissao.DateTime)
        Dim wd_inicio_inicio As Date = data12(dtInicio1.DateTime)
        Dim wd_final_inicio As Date = data12(dtInicio2.DateTime)
        Dim wd_inicio_cadastro As Date = data12(dtCadastro1.DateTime)
        Dim wd_final_cadastro As Date = data12(dtCadastro2.DateTime)


        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' Arguments are positional and must match the service signature: each flag comes
                ' before its pair of dates, then the codes, then radioRenova.EditValue and the
                ' last-proposal flag.
                Me.tbPropostas = webservicelocal.dsPropostasGeral(wc_wregcliente, wn_vigencia1, wn_vigencia2, wd_inicio_vig, wd_final_vig, wn_emissao1, wn_emissao2, wd_inicio_emissao, wd_final_emissao, wn_inicio1, wn_inicio2, wd_inicio_inicio, wd_final_inicio, wn_cadastro1, wn_cadastro2, wd_inicio_cadastro, wd_final_cadastro, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_pessoa, wn_codcliente, radioRenova.EditValue, wn_ultimaproposta)
            Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                Me.tbPropostas = wc.dsPropostasGeral(wc_wregcliente, wn_vigencia1, wn_vigencia2, wd_inicio_vig, wd_final_vig, wn_emissao1, wn_emissao2, wd_inicio_emissao, wd_final_emissao, wn_inicio1, wn_inicio2, wd_inicio_inicio, wd_final_inicio, wn_cadastro1, wn_cadastro2, wd_inicio_cadastro, wd_final_cadastro, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_pessoa, wn_codcliente, radioRenova.EditValue, wn_ultimaproposta)
            End If
            fechar_aguardando()

            ' An empty result is reported with the same load error message, so a query that
            ' matches nothing also shows an error.
            If tb_Vazia(tbPropostas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            ' cpfcnpj is filled per row: codpessoa 1 copies cpf, and any other value copies cnpj.
            ' For example, a row with codpessoa 2 shows its cnpj.
            For Each wr As DataRow In tbPropostas.Rows
                If wr.Item("codpessoa") = 1 Then
                    wr.Item("cpfcnpj") = wr.Item("cpf")
                Else
                    wr.Item("cpfcnpj") = wr.Item("cnpj")
                End If

            Next
            ' AcceptChanges keeps the filled cpfcnpj values from leaving every row marked
            ' Modified.
            tbPropostas.AcceptChanges()
            PropostasGeralBindingSource.DataSource = tbPropostas


            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Each of these handlers enables its editor only while its checkbox is checked.
    ''' </summary>
    Private Sub rVigencia1_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia1.CheckedChanged
        dtInicioVig.Enabled = rVigencia1.Checked
    End Sub

    Private Sub rVigencia2_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia2.CheckedChanged
        dtFinalVig.Enabled = rVigencia2.Checked
    End Sub

    Private Sub rEmissao1_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao1.CheckedChanged
        dtInicioEmissao.Enabled = rEmissao1.Checked
    End Sub

    Private Sub rEmissao2_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao2.CheckedChanged
        dtFinalEmissao.Enabled = rEmissao2.Checked
    End Sub

    Private Sub rInicio1_CheckedChanged(sender As Object, e As EventArgs) Handles rInicio1.CheckedChanged
        dtInicio1.Enabled = rInicio1.Checked
    End Sub

    Private Sub rInicio2_CheckedChanged(sender As Object, e As EventArgs) Handles rInicio2.CheckedChanged
        dtInicio2.Enabled = rInicio2.Checked
    End Sub

    Private Sub rCadastro1_CheckedChanged(sender As Object, e As EventArgs) Handles rCadastro1.CheckedChanged
        dtCadastro1.Enabled = rCadastro1.Checked
    End Sub

    Private Sub rCadastro2_CheckedChanged(sender As Object, e As EventArgs) Handles rCadastro2.CheckedChanged
        dtCadastro2.Enabled = rCadastro2.Checked
    End Sub

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        cStatus.Enabled = rStatus.Checked
    End Sub

    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        cRamo.Enabled = rRamo.Checked
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        cSeguradora.Enabled = rSeguradora.Checked
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        cProdutor.Enabled = rProdutor.Checked
    End Sub

    Private Sub rGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo.CheckedChanged
        cGrupo.Enabled = rGrupo.Checked
    End Sub


    ''' <summary>
    ''' Unchecking clears the chosen client and sets codcli back to 0, so a hidden client choice is
    ''' never sent.
    ''' </summary>
    Private Sub rCliente_CheckedChanged(sender As Object, e As EventArgs) Handles rCliente.CheckedChanged

        If rCliente.Checked Then
            GroupControl5.CustomHeaderButtons.Item(0).Properties.Enabled = True
        Else
            GroupControl5.CustomHeaderButtons.Item(0).Properties.Enabled = False
            lblCliente.Text = ""
            stPropostasGeral.codcli = 0
        End If

    End Sub

    ''' <summary>
    ''' Sets up the shared stClienteSeleciona state before the modal search. Name and codcli are
    ''' copied only if the dialog leaves confirma True.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        stClienteSeleciona.confirma = False
        stClienteSeleciona.codtipo = 1
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.codclirelaciona = 0
        frmBuscarCadastro.ShowDialog()

        If Not stClienteSeleciona.confirma Then Exit Sub
        lblCliente.Text = stClienteSeleciona.nome
        stPropostasGeral.codcli = stClienteSeleciona.codcli

    End Sub

    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        cPessoa.Enabled = rPessoa.Checked
    End Sub


    ''' <summary>
    ''' wn_linhadev(GridView1) is used as an index into tbPropostas.Rows, and the same index is read
    ''' again for each field.
    ''' </summary>
    Private Sub cmdProposta_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdProposta.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        stProposta.chave = tbPropostas.Rows(wn_linhadev(GridView1)).Item("chaveproposta")
        stProposta.cod_ramo = tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_ramo")
        stProposta.bloqueio = tbPropostas.Rows(wn_linhadev(GridView1)).Item("bloqueio")
        ' chave, cod_ramo and bloqueio are already written to stProposta before this access check;
        ' if the check fails, the method returns with them set.
        If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_produtor")) Then
            Exit Sub
        End If

        stProposta.chavepasta = 0
        stProposta.confirma = False
        ' Operation "A" with excluiraosair False; the row is refreshed only if stProposta.confirma
        ' is True after frmCapaProposta closes.
        stProposta.operacao = "A"
        stProposta.codcli = tbPropostas.Rows(wn_linhadev(GridView1)).Item("codcli")
        stProposta.excluiraosair = False
        stProposta.ativarchave = 0
        stProposta.nomecliente = tbPropostas.Rows(wn_linhadev(GridView1)).Item("nome")
        stProposta.nomeform = Me.Name
        frmCapaProposta.ShowDialog()

        If stProposta.confirma Then
            Dim tblAltera As New DataTable

            Try
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    ' Only the edited proposal is fetched again, by its key, instead of rerunning
                    ' the whole filter.
                    tblAltera = webservicelocal.dsPropostasGeralAlterada(wc_wregcliente, stProposta.chave)
                Else
                    Dim wc As New webSyteLio.ServiceSoapClient
                    wc = criar_obj_web(0)
                    tblAltera = wc.dsPropostasGeralAlterada(wc_wregcliente, stProposta.chave)
                End If

                fechar_aguardando()

                If tb_Vazia(tblAltera) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Exit Sub
                End If

                Dim wn_linha As Integer = wn_linhadev(GridView1)
                ' Values are copied by column position, so tblAltera must list its columns in the
                ' same order as tbPropostas. The three named columns (qtdsinitros,
                ' qtdsinistrosefeito, telefones) are skipped and keep their old values.
                For wn_coluna = 0 To tblAltera.Columns.Count - 1
                    Dim wr As DataColumn = tblAltera.Columns(wn_coluna)
                    If wr.ColumnName <> "qtdsinitros" And wr.ColumnName <> "qtdsinistrosefeito" And wr.ColumnName <> "telefones" Then
                        tbPropostas.Rows(wn_linha).Item(wn_coluna) = tblAltera.Rows(0).Item(wn_coluna)
                    End If
                Next

                ' cpfcnpj is recomputed for the refreshed row with the same codpessoa rule used in
                ' carrega_propostas.
                With tbPropostas.Rows(wn_linha)
                    If .Item("codpessoa") = 1 Then
                        .Item("cpfcnpj") = .Item("cpf")
                    Else
                        .Item("cpfcnpj") = .Item("cnpj")
                    End If
                End With
                ' AcceptChanges marks the refreshed row as unchanged, just as after a full load.
                tbPropostas.AcceptChanges()

            Catch ex As Exception
                erro_comum(ex.Message)

                Exit Sub
            End Try
        Else
            Exit Sub

        End If

    End Sub

End Class
