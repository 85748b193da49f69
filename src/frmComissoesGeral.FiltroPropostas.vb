' Lists commission records for the modes set by stUsoGeral.numero (1 open, 2 received, 3 both) and
' lets the user filter them by period, ramo, seguradora, produtor, grupo, client, vigência,
' emissão, status and movimento. Load fetches the lookup tables through carrega_dataset, shapes
' the grid columns for the mode, restores the saved layout, then inicializa_combos presets the
' filters from those tables, so that order is required. Each checkbox only enables its editor;
' navFiltrar gathers the checked ones in carrega_propostas and binds the server result. dsTabelas,
' tbPropostas, stPropostasGeral.codcli and wl_quebra are shared across these handlers.
Imports SyteLio.Rotinas
Partial Public Class frmComissoesGeral
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmComissoesGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only region 2 renames the cpf and cnpj captions to the region's literals; any other
        ' region keeps the captions already set on the columns.
        If stRegiao.codigo = 2 Then
            Me.GridView1.Columns("cpf").Caption = stRegiao.literal_cpf
            Me.GridView1.Columns("cnpj").Caption = stRegiao.literal_cnpj
        End If
        wl_quebra = True '(Alterada a variável devido ao método 'quebrar_linha' inverter seu valor antes de reconferí-lo, começaria invertido)
        ' On failure the form is disposed before inicializa_combos runs, because that method reads
        ' Rows(0) of the lookup tables and would fail on a missing table.
        If Not carrega_dataset() Then
            Me.Dispose()
            Return
        End If
        ' Modes 1 and 3 show the expected date and value columns and hide the received ones; mode
        ' 2 does the opposite. The canceled-records frame is hidden only in mode 1.
        Select Case stUsoGeral.numero
            Case 1
                Me.Text = "Comissões - Geral em Aberto"
                fraPeriodo.Text = "Período Previsto para Recebimento"
                Me.GridView1.Columns("dtprevista").Visible = True
                Me.GridView1.Columns("vlprevisto").Visible = True
                Me.GridView1.Columns("dtrecebe").Visible = False
                Me.GridView1.Columns("vlrecebe").Visible = False
                fraCanceladas.Visible = False
            Case 2
                Me.Text = "Comissões - Geral Recebido"
                fraPeriodo.Text = "Período de Recebimento"
                Me.GridView1.Columns("dtprevista").Visible = False
                Me.GridView1.Columns("vlprevisto").Visible = False
                Me.GridView1.Columns("dtrecebe").Visible = True
                Me.GridView1.Columns("vlrecebe").Visible = True
                fraCanceladas.Visible = True
            Case 3
                Me.Text = "Comissões - Geral em Aberto/Recebido"
                fraPeriodo.Text = "Período Previsto para Recebimento"
                Me.GridView1.Columns("dtprevista").Visible = True
                Me.GridView1.Columns("vlprevisto").Visible = True
                Me.GridView1.Columns("dtrecebe").Visible = False
                Me.GridView1.Columns("vlrecebe").Visible = False
                fraCanceladas.Visible = True
        End Select
        ' The layout key joins the form name and the mode, e.g. mode 2 gives its own key, so each
        ' mode keeps a separate layout; cmdSalvarLayout and cmdExcluirLayout build the same key.
        carregar_layout_grid(GridView1, MyBase.Name & stUsoGeral.numero)
        dsTabelas.AcceptChanges()
        inicializa_combos()

        ' wl_quebra is True here, so the first call turns auto row height on with height 25 and
        ' flips the flag to False, ready for the next toggle.
        quebrar_linhas()
    End Sub


    ''' <summary>
    ''' Builds the list of lookup tables to request, with their columns and ordering. produtores is
    ''' the only request that passes a filter field, cod_status with value 1. Returns True only when
    ''' the server returned tables and the binding sources were set.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim tb_selects As New dsApoio.TabelasSelectDataTable

        'OBRIGATORIAS PARA O FORM, DEVEM SER CARREGADAS DO SERVIDOR
        inserir_pedido_select(tb_selects, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(tb_selects, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(tb_selects, "produtores", "produtores", "codprod,nome,email,corretora", "cod_status", 1, "", 0, "codprod")
        inserir_pedido_select(tb_selects, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(tb_selects, "com_tipolanca", "com_tipolanca", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(tb_selects, "com_status", "com_status", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tb_selects, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tb_selects, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tb_selects, "clientes_intermedio", "clientes_intermedio", "*", "", 0, "", 0, "codigo")

        ' The existing tables are cleared first; on success dsTabelas is replaced by the returned
        ' dataset, and if the call throws, the cleared one is what remains.
        dsTabelas.Tables.Clear()
        tbPropostas.Clear()

        Try

            Call exibir_aguardando()

            ' Access type "D" calls webservicelocal directly; any other value goes through the
            ' SOAP client returned by criar_obj_web(0). Both receive the same arguments.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tb_selects)

            Else
                Dim wsCliente As New webSyteLio.ServiceSoapClient
                wsCliente = criar_obj_web(0)
                dsTabelas = wsCliente.carrega_lista_tabelas(wc_wregcliente, tb_selects)

            End If

            Call fechar_aguardando()

            ' A dataset with no tables counts as a failed load, even though no exception was
            ' raised.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each binding source is looked up by table name, so a name that is missing from the
            ' returned dataset leaves that source bound to Nothing.
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
            ComtipolancaBindingSource.DataSource = dsTabelas.Tables("com_tipolanca")
            ComstatusBindingSource.DataSource = dsTabelas.Tables("com_status")
            AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")
            AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
            ClientesintermedioBindingSource.DataSource = dsTabelas.Tables("clientes_intermedio")


            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Resets every filter to its default. Only the two period bounds start checked, over the range
    ''' from Rotinas.primeiro_dia to ultimo_dia of Today. Each combo is preset to the first row of
    ''' its lookup table, so an empty table makes this throw. It always returns True.
    ''' </summary>
    Function inicializa_combos() As Boolean

        ' Enabled is also set explicitly below because CheckedChanged fires only when Checked
        ' actually changes. When a box already has the target value, its handler does not run.
        rData1.Checked = True
        rData2.Checked = True

        dtInicioData.DateTime = Rotinas.primeiro_dia(Today)
        dtFinalData.DateTime = Rotinas.ultimo_dia(Today)
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True

        rRamo.Checked = False
        cRamo.Enabled = False
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")

        rGrupo.Checked = False
        cGrupo.Enabled = False
        cGrupo.EditValue = dsTabelas.Tables("seg_grupo").Rows(0)("codigo")

        ' codcli 0 means no client is chosen, and carrega_propostas treats that as missing when
        ' rCliente is checked.
        rCliente.Checked = False
        lblCliente.Text = ""
        GroupControl5.CustomHeaderButtons.Item(0).Properties.Enabled = False
        stPropostasGeral.codcli = 0

        rVigencia1.Checked = False
        rVigencia2.Checked = False
        Me.dtVigencia1.DateTime = Rotinas.primeiro_dia(Today)
        Me.dtVigencia2.DateTime = Rotinas.ultimo_dia(Today)
        dtVigencia1.Enabled = False
        dtVigencia2.Enabled = False

        rEmissao1.Checked = False
        rEmissao2.Checked = False
        Me.dtEmissao1.DateTime = Rotinas.primeiro_dia(Today)
        Me.dtEmissao2.DateTime = Rotinas.ultimo_dia(Today)
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False

        rProdutorSepara.Checked = False
        cProdutorSepara.Enabled = False
        cProdutorSepara.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")

        radioPessoa.EditValue = 0 '((0='ambas),(1='pf'),(2='pj'),3='entidade'
        radioExtra.EditValue = True
        radioCancelada.EditValue = False 'em aberto
        rStatus.Checked = False
        cStatus.Enabled = False
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0)("codigo")

        rMovimento1.Checked = False
        rMovimento2.Checked = False
        Me.dtMovimento1.DateTime = Rotinas.primeiro_dia(Today)
        Me.dtMovimento2.DateTime = Rotinas.ultimo_dia(Today)
        dtMovimento1.Enabled = False
        dtMovimento2.Enabled = False

        Return True
    End Function

    ''' <summary>
    ''' The grid is always reloaded and re-sorted, by the mode's date column and then by nome.
    ''' BeginSort and EndSort in Finally apply the sort in one pass. This runs even when
    ''' carrega_propostas returned False.
    ''' </summary>
    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        Call carrega_propostas()
        GridView1.BeginSort()
        Try
            GridView1.ClearSorting()
            Select Case stUsoGeral.numero

                Case 1, 3
                    Me.GridView1.Columns("dtprevista").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    Me.GridView1.Columns("nome").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                Case 2

                    Me.GridView1.Columns("dtrecebe").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    Me.GridView1.Columns("nome").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            End Select

        Finally
            GridView1.EndSort()
        End Try
        ' The two first-produtor value columns are captioned after the separation produtor only
        ' while its box is checked.
        If Me.rProdutorSepara.Checked Then
            Me.GridView1.Columns("vlaberto1").Caption = "$ Previsto " & Me.cProdutorSepara.Text
            Me.GridView1.Columns("vlrecebido1").Caption = "$ Recebido " & Me.cProdutorSepara.Text
        Else
            Me.GridView1.Columns("vlaberto1").Caption = "$ Previsto Produtor Principal"
            Me.GridView1.Columns("vlrecebido1").Caption = "$ Recebido Produtor Principal"
        End If

    End Sub
    ''' <summary>
    ''' Each checked filter sets a 0/1 flag (dates) or a code (lookups), and wfiltra records that at
    ''' least one was set. All eight date values are sent whether checked or not, so the flags are
    ''' what set them apart. Returns False without a query when no filter is set or when a client
    ''' filter has no client.
    ''' </summary>
    Function carrega_propostas() As Boolean
        Dim wv1 As Integer = 0
        Dim wv2 As Integer = 0
        Dim wr As Integer = 0
        Dim ws As Integer = 0
        Dim wc As Integer = 0
        Dim wcli As Integer = 0
        Dim wtp As Integer = 0

        Dim wtv1 As Integer = 0
        Dim wtv2 As Integer = 0
        Dim wte1 As Integer = 0
        Dim wte2 As Integer = 0

        Dim wps As Integer = 0 'produtor separação
        Dim wstatus As Integer = 0

        Dim wmv1 As Integer = 0
        Dim wmv2 As Integer = 0

        Dim wfiltra As Boolean = False

        ' The start and end bounds have separate flags, so either bound can be sent alone.
        If Me.rData1.Checked Then
            wv1 = 1
            wfiltra = True
        End If
        If Me.rData2.Checked Then
            wv2 = 1
            wfiltra = True
        End If
        If Me.rRamo.Checked Then
            wr = CInt(cRamo.EditValue)
            wfiltra = True
        End If
        If Me.rSeguradora.Checked Then
            ws = CInt(cSeguradora.EditValue)
            wfiltra = True
        End If
        If Me.rProdutor.Checked Then

            wc = CInt(cProdutor.EditValue)
            wfiltra = True
        End If
        If Me.rGrupo.Checked Then

            wtp = CInt(cGrupo.EditValue)
            wfiltra = True
        End If

        ' With rCliente checked but no client picked (codcli 0), the query is refused before any
        ' server call.
        If Me.rCliente.Checked Then
            If stPropostasGeral.codcli = 0 Then
                Call mensagem("Atenção!", "Selecione o cliente para consulta.")
                Return False
            Else
                wcli = stPropostasGeral.codcli
                wfiltra = True
            End If

        End If

        If Me.rVigencia1.Checked Then
            wtv1 = 1
            wfiltra = True
        End If
        If Me.rVigencia2.Checked Then
            wtv2 = 1
            wfiltra = True
        End If
        If Me.rEmissao1.Checked Then
            wte1 = 1
            wfiltra = True
        End If
        If Me.rEmissao2.Checked Then
            wte2 = 1
            wfiltra = True
        End If

        If Me.rStatus.Checked Then
            wstatus = CInt(cStatus.EditValue)
            wfiltra = True
        End If

        If Me.rMovimento1.Checked Then
            wmv1 = 1
            wfiltra = True
        End If
        If Me.rMovimento2.Checked Then
            wmv2 = 1
            wfiltra = True
        End If

        ' rProdutorSepara is read only after this check, so it does not count as a filter. With
        ' only that box checked, wfiltra stays False and the message is shown.
        If Not wfiltra Then
            Call mensagem("Atenção!", "Selecione pelo menos um filtro.")
            Return False
        End If

        ' wps stays 0 when unchecked. navFiltrar reads the same box to caption the vlaberto1 and
        ' vlrecebido1 columns.
        If rProdutorSepara.Checked Then
            wps = CInt(cProdutorSepara.EditValue)
        End If


        ' Rows are cleared before the request so the binding source, which still points at this
        ' table, shows nothing if the request fails.
        tbPropostas.Rows.Clear()

        Dim di As Date = data12(Me.dtInicioData.DateTime)
        Dim df As Date = data12(Me.dtFinalData.DateTime)
        Dim dvi As Date = data12(Me.dtVigencia1.DateTime)
        Dim dvf As Date = data12(Me.dtVigencia2.DateTime)
        Dim dei As Date = data12(Me.dtEmissao1.DateTime)
        Dim def As Date = data12(Me.dtEmissao2.DateTime)
        Dim dmi As Date = data12(Me.dtMovimento1.DateTime)
        Dim dmf As Date = data12(Me.dtMovimento2.DateTime)

        Try
            Call exibir_aguardando()

            ' The server method takes one long positional list. Both branches pass the identical
            ' list, so any change to it has to be made in both, in the same order.
            If wc_tipoacesso = "D" Then
                tbPropostas = webservicelocal.dsComissoesGeral(wc_wregcliente, wv1, wv2, di, df, wr, ws, _
                                                               wc, wtp, wcli, wtv1, wtv2, dvi, dvf, wte1, wte2, dei, def, _
                                                               stUsoGeral.numero, wps, CInt(radioPessoa.EditValue), wstatus, CBool(radioExtra.EditValue), CBool(radioCancelada.EditValue), wmv1, wmv2, dmi, dmf)
            Else
                Dim wsCliente As New webSyteLio.ServiceSoapClient
                wsCliente = criar_obj_web(0)
                tbPropostas = wsCliente.dsComissoesGeral(wc_wregcliente, wv1, wv2, di, df, wr, ws, _
                                                         wc, wtp, wcli, wtv1, wtv2, dvi, dvf, wte1, wte2, dei, def, _
                                                         stUsoGeral.numero, wps, CInt(radioPessoa.EditValue), wstatus, CBool(radioExtra.EditValue), CBool(radioCancelada.EditValue), wmv1, wmv2, dmi, dmf)
            End If

            Call fechar_aguardando()

            ' On an empty result the binding source is not rebound and keeps the table cleared
            ' above, so the grid ends up empty.
            If tb_Vazia(tbPropostas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ComissoesGeralBindingSource.DataSource = tbPropostas
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Each checkbox handler below mirrors Checked into Enabled on its editor or editors. The
    ''' values are read only when their box is checked.
    ''' </summary>
    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        dtInicioData.Enabled = rData1.Checked
    End Sub
    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub

    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        Me.cRamo.Enabled = rRamo.Checked
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        Me.cSeguradora.Enabled = rSeguradora.Checked
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        Me.cProdutor.Enabled = rProdutor.Checked
    End Sub

    Private Sub rGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo.CheckedChanged
        Me.cGrupo.Enabled = rGrupo.Checked
    End Sub

    ''' <summary>
    ''' Unchecking also clears the label and codcli so that a client picked earlier is not reused.
    ''' Checking only enables the header button that opens the client search.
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

    Private Sub rVigencia1_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia1.CheckedChanged
        dtVigencia1.Enabled = rVigencia1.Checked
    End Sub

    Private Sub rVigencia2_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia2.CheckedChanged
        dtVigencia2.Enabled = rVigencia2.Checked
    End Sub

    Private Sub rEmissao1_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao1.CheckedChanged
        dtEmissao1.Enabled = rEmissao1.Checked
    End Sub

    Private Sub rEmissao2_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao2.CheckedChanged
        dtEmissao2.Enabled = rEmissao2.Checked
    End Sub

    Private Sub rProdutorSepara_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutorSepara.CheckedChanged
        cProdutorSepara.Enabled = rProdutorSepara.Checked
    End Sub
    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        cStatus.Enabled = rStatus.Checked
    End Sub

    Private Sub rMovimento1_CheckedChanged(sender As Object, e As EventArgs) Handles rMovimento1.CheckedChanged
        dtMovimento1.Enabled = rMovimento1.Checked
    End Sub

    Private Sub rMovimento2_CheckedChanged(sender As Object, e As EventArgs) Handles rMovimento2.CheckedChanged
        dtMovimento2.Enabled = rMovimento2.Checked
    End Sub

    ''' <summary>
    ''' Opens the digital folders of the focused row's proposal. Rows with a null chaveproposta are
    ''' refused, and so are rows where acesso_produtor_proposta fails for the user's produtor
    ''' against the row's cod_produtor.
    ''' </summary>
    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        Dim wl_label1 As String = ""
        Dim wl_label2 As String = ""
        If Not linha_valida(GridView1) Then Return

        ' The DataRow is fetched from tbPropostas at the index returned by wn_linhadev, not by the
        ' grid's visible position.
        Dim tb_row As DataRow = tbPropostas.Rows(wn_linhadev(GridView1))

        If IsDBNull(tb_row("chaveproposta")) Then
            mensagem("Atenção!", "Este lançamento não possui Proposta relacionada.")
            Return
        End If

        stProposta.chave = CInt(tb_row("chaveproposta"))
        stProposta.chavepasta = 0


        ' The labels are read before tb_row is released, and they are passed to the digital form
        ' through stDigital.
        wl_label1 = CStr(tb_row("nome"))
        wl_label2 = CStr(tb_row("descricaoseguro"))
        If Not acesso_produtor_proposta(stUsuario.cod_produtor, CInt(tb_row("cod_produtor"))) Then Return


        tb_row = Nothing


        If Not configura_pastas_digitais() Then Return

        stDigital.label1 = wl_label1
        stDigital.label2 = wl_label2
        ' The origin is 31 and the proposal key is the origin code. Both are set just before the
        ' modal dialog, which reads stDigital.
        stDigital.origem = 31
        stDigital.codorigem = stProposta.chave
        stDigital.somentevisualizar = False
        frmDigital.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Dim wlperiodo As String = ""

        ' The period text is appended only when both bounds are checked; with one bound alone the
        ' title carries no dates.
        If rData1.Checked And rData2.Checked Then
            wlperiodo = " - de: " & Format(dtInicioData.DateTime, "d") & " até " & Format(dtFinalData.DateTime, "d")
        End If

        ' Only modes 1, 2 and 3 print; any other value does nothing.
        Select Case stUsoGeral.numero

            Case 1
                botao_imprimir(GridControl1, GridView1, "Comissões a Receber - Geral" & wlperiodo, True)
            Case 2
                botao_imprimir(GridControl1, GridView1, "Comissões Recebidas - Geral" & wlperiodo, True)
            Case 3
                botao_imprimir(GridControl1, GridView1, "Comissões a Receber e Recebidas - Geral" & wlperiodo, True)
        End Select
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, MyBase.Name & stUsoGeral.numero, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(MyBase.Name & stUsoGeral.numero, True)
    End Sub

    Private Sub navQuebraLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navQuebraLinha.LinkClicked
        quebrar_linhas()
    End Sub

    ''' <summary>
    ''' Applies the current wl_quebra and then inverts it, so successive calls alternate. True sets
    ''' auto row height with height 25; False sets fixed rows of height 20. RefreshData redraws the
    ''' rows with the new settings.
    ''' </summary>
    Public Function quebrar_linhas() As Boolean

        GridView1.OptionsView.RowAutoHeight = wl_quebra

        GridView1.RowHeight = CInt(IIf(wl_quebra, 25, 20))

        GridView1.RefreshData()

        wl_quebra = Not wl_quebra

        Return True
    End Function

    ''' <summary>
    ''' Each group's header button passes its own pair of date editors to aciona_data_completa.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicioData, dtFinalData)
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(dtVigencia1, dtVigencia2)
    End Sub

    Private Sub GroupControl6_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl6.CustomButtonClick
        aciona_data_completa(dtEmissao1, dtEmissao2)
    End Sub

    Private Sub GroupControl12_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl12.CustomButtonClick
        aciona_data_completa(dtMovimento1, dtMovimento2)
    End Sub

    ''' <summary>
    ''' The selection options are set before the modal search opens. The result is read back only
    ''' when the dialog set confirma to True, so cancelling keeps the client chosen before.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        stClienteSeleciona.confirma = False
        stClienteSeleciona.codtipo = 1
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.codclirelaciona = 0
        frmBuscarCadastro.ShowDialog()
        If Not stClienteSeleciona.confirma Then Return

        lblCliente.Text = stClienteSeleciona.nome
        stPropostasGeral.codcli = stClienteSeleciona.codcli


    End Sub

End Class
