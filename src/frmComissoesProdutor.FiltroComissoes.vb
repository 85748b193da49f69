' Shows a producer's commission entries in a grid, filtered by receipt, movement, validity and
' issue dates, line, insurer, group, client, status, person type and cancellation. On load the
' form pulls lookup tables into dsTabelas from either the local service or the SOAP client, then
' adapts titles, columns and links to the mode in VariaveisPublicas.stUsoGeral.numero (1, 2 or 3),
' restores the saved grid layout and resets all filters. Each r* checkbox enables its matching
' editor, and the filter link validates the choice, fetches rows into tbPropostas and sorts them.
' The selected client lives in the shared VariaveisPublicas.stPropostasGeral.codcli, which is set
' by the header button and cleared when the client filter is turned off.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar

Partial Public Class frmComissoesProdutor
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmComissoesProdutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only region code 2 relabels the cpf and cnpj columns with that region's literals; every
        ' other region keeps the captions from the designer.
        If VariaveisPublicas.stRegiao.codigo = 2 Then
            GridView1.Columns("cpf").Caption = VariaveisPublicas.stRegiao.literal_cpf
            GridView1.Columns("cnpj").Caption = VariaveisPublicas.stRegiao.literal_cnpj
        End If

        wl_quebra = True

        ' If the lookup tables fail to load, the form disposes itself and stops, so nothing below
        ' ever reads rows from tables that were not returned.
        If carrega_dataset() = False Then

            Me.Dispose()
            Exit Sub

        End If

        ' The mode picks the date/value column pair: modes 1 and 3 show the expected date and
        ' value, and mode 2 shows the received ones. The receipt link appears only in mode 2, and
        ' the cancelled-entries frame is hidden only in mode 1. Any other number leaves the
        ' designer defaults.
        Select Case VariaveisPublicas.stUsoGeral.numero

            Case 1
                Me.Text = "Comissões - Produtor em Aberto"
                fraPeriodo.Text = "Período Previsto para Recebimento"
                GridView1.Columns("dtprevista").Visible = True
                GridView1.Columns("vlprevisto").Visible = True
                GridView1.Columns("dtrecebe").Visible = False
                GridView1.Columns("vlrecebe").Visible = False
                rData1.Enabled = True
                rData2.Enabled = True
                navRecibo.Visible = False
                fraCanceladas.Visible = False

            Case 2
                Me.Text = "Comissões - Produtor Recebido"
                fraPeriodo.Text = "Período de Recebimento"
                GridView1.Columns("dtprevista").Visible = False
                GridView1.Columns("vlprevisto").Visible = False
                GridView1.Columns("dtrecebe").Visible = True
                GridView1.Columns("vlrecebe").Visible = True
                rData1.Enabled = True
                rData2.Enabled = True
                navRecibo.Visible = True
                fraCanceladas.Visible = True

            Case 3
                Me.Text = "Comissões - Produtor em Aberto/Recebido"
                fraPeriodo.Text = "Período Previsto para Recebimento"
                GridView1.Columns("dtprevista").Visible = True
                GridView1.Columns("vlprevisto").Visible = True
                GridView1.Columns("dtrecebe").Visible = False
                GridView1.Columns("vlrecebe").Visible = False
                rData1.Enabled = True
                rData2.Enabled = True
                navRecibo.Visible = False
                fraCanceladas.Visible = True

        End Select

        ' The layout key is the form name followed by the mode number, so each mode keeps its own
        ' saved column layout.
        carregar_layout_grid(GridView1, Me.Name & VariaveisPublicas.stUsoGeral.numero)

        dsTabelas.AcceptChanges()

        ' Must run after carrega_dataset succeeds, because it reads Rows(0) of several lookup
        ' tables and would throw if one came back empty.
        inicializa_combos()

        ' A type 3 user is locked to their own producer. This must come after inicializa_combos,
        ' which would otherwise overwrite the value with the first producer in the table.
        If VariaveisPublicas.stUsuario.cod_tipo = 3 Then

            cProdutor.ReadOnly = True
            cProdutor.EditValue = VariaveisPublicas.stUsuario.cod_produtor

        Else

            cProdutor.ReadOnly = False

        End If

        quebrar_linhas()

    End Sub

    ''' <summary>
    ''' Builds one select request per lookup table, giving the table, the columns, an optional
    ''' filter column and value (producers limited to cod_status 1) and the order column. It sends
    ''' them in one call and replaces dsTabelas with the dataset that comes back. It returns False
    ''' after showing the message when no tables return or the call throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        ' tabelas a carregar
        Dim pedido As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(pedido, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(pedido, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(pedido, "produtores", "produtores", "*", "cod_status", 1, "", 0, "codprod")
        inserir_pedido_select(pedido, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(pedido, "com_tipolanca", "com_tipolanca", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(pedido, "com_status", "com_status", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(pedido, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(pedido, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(pedido, "clientes_intermedio", "clientes_intermedio", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(pedido, "a_banco", "a_banco", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(pedido, "produtores_tipopix", "produtores_tipopix", "*", "", 0, "", 0, "codigo")

        ' Clears the old tables and the grid rows before the reload, because dsTabelas is replaced
        ' by whatever the service returns.
        dsTabelas.Tables.Clear()

        tbPropostas.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" goes through the local service object. Any other type uses the SOAP
            ' client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then

                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, pedido)

            Else

                Dim wfuncionou As New webSyteLio.ServiceSoapClient

                wfuncionou = criar_obj_web(0)

                dsTabelas = wfuncionou.carrega_lista_tabelas(wc_wregcliente, pedido)

            End If

            fechar_aguardando()

            ' A dataset with no tables counts as a failed load.
            If dsTabelas.Tables.Count = 0 Then

                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False

            End If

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
    ''' Resets every filter to its default. The receipt period starts checked and covers the current
    ''' month through primeiro_dia/ultimo_dia of Today. All other filters are unchecked with their
    ''' editors disabled, and the combos preselect the first row of their tables. It always returns
    ''' True.
    ''' </summary>
    Public Function inicializa_combos() As Boolean

        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")

        ' Setting Checked fires the CheckedChanged handlers only when the value actually changes,
        ' so the explicit Enabled assignments that follow keep each editor in step even when the
        ' box was already in that state.
        rData1.Checked = True
        rData2.Checked = True

        dtInicioData.DateTime = primeiro_dia(Today)
        dtFinalData.DateTime = ultimo_dia(Today)

        dtInicioData.Enabled = True
        dtFinalData.Enabled = True

        rRamo.Checked = False
        cRamo.Enabled = False
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")

        rGrupo.Checked = False
        cGrupo.Enabled = False
        cGrupo.EditValue = dsTabelas.Tables("seg_grupo").Rows(0)("codigo")

        rCliente.Checked = False
        ' Clears the shared client code as well as the label, so a client picked in an earlier
        ' session is not sent again.
        lblCliente.Text = ""
        GroupControl5.CustomHeaderButtons(0).Properties.Enabled = False
        VariaveisPublicas.stPropostasGeral.codcli = 0

        rVigencia1.Checked = False
        rVigencia2.Checked = False
        dtVigencia1.DateTime = primeiro_dia(Today)
        dtVigencia2.DateTime = ultimo_dia(Today)
        dtVigencia1.Enabled = False
        dtVigencia2.Enabled = False

        rEmissao1.Checked = False
        rEmissao2.Checked = False
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False

        ' radioPessoa and radioCancelada values are passed unchanged to the service by
        ' carrega_comissoes.
        radioPessoa.EditValue = 0

        rStatus.Checked = False
        cStatus.Enabled = False
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0)("codigo")

        radioCancelada.EditValue = False

        rMovimento1.Checked = False
        rMovimento2.Checked = False
        dtMovimento1.DateTime = primeiro_dia(Today)
        dtMovimento2.DateTime = ultimo_dia(Today)
        dtMovimento1.Enabled = False
        dtMovimento2.Enabled = False

        Return True

    End Function

    Private Sub navFiltrar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFiltrar.LinkClicked

        ' Only mode 2 requires exactly one complete period: both receipt boxes with no movement
        ' box checked, or both movement boxes with no receipt box checked. For example, with
        ' rData1, rData2 and rMovimento1 checked, the block below clears valido and the query is
        ' refused.
        If VariaveisPublicas.stUsoGeral.numero = 2 Then

            Dim valido As Boolean = True
            If rData1.Checked Then
                If rData2.Checked = False Then
                    valido = False
                End If
                If rMovimento1.Checked Or rMovimento2.Checked Then
                    valido = False
                End If
            End If

            If rData2.Checked Then
                If rData1.Checked = False Then
                    valido = False
                End If
                If rMovimento1.Checked Or rMovimento2.Checked Then
                    valido = False
                End If
            End If

            If rMovimento1.Checked Then
                If rMovimento2.Checked = False Then
                    valido = False
                End If
                If rData1.Checked Or rData2.Checked Then
                    valido = False
                End If
            End If

            If rMovimento2.Checked Then
                If rMovimento1.Checked = False Then
                    valido = False
                End If
                If rData1.Checked Or rData2.Checked Then
                    valido = False
                End If
            End If

            ' Having no period box checked at all is also rejected.
            If rData1.Checked = False And rData2.Checked = False And rMovimento1.Checked = False And rMovimento2.Checked = False Then
                valido = False
            End If

            If valido = False Then
                mensagem("Atenção!", "Para esta consulta deve ser selecionado o Período Completo de Recebimento ou o Período Completo de Movimento.")
                Exit Sub
            End If

        End If

        ' The boolean result is not checked, so sorting runs even when the load failed or was
        ' refused.
        carrega_comissoes()

        ' BeginSort/EndSort batch the sort changes so the grid re-sorts once. Finally guarantees
        ' EndSort even if a column lookup throws.
        GridView1.BeginSort()

        Try

            GridView1.ClearSorting()

            ' Sorts by the mode's date column, expected for modes 1 and 3 and received for mode 2,
            ' then by name within each date.
            Select Case VariaveisPublicas.stUsoGeral.numero

                Case 1, 3
                    GridView1.Columns("dtprevista").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    GridView1.Columns("nome").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

                Case 2
                    GridView1.Columns("dtrecebe").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    GridView1.Columns("nome").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            End Select

        Finally
            GridView1.EndSort()
        End Try

    End Sub

    ''' <summary>
    ''' Turns each filter into a flag or code. Date boxes send 1 when checked and 0 when not, and
    ''' their dates are sent either way. Code filters send the combo value when checked and 0
    ''' otherwise. The producer is always sent. The result replaces tbPropostas and is rebound to
    ''' the grid. It returns False on a missing client, an empty result or an exception.
    ''' </summary>
    Public Function carrega_comissoes() As Boolean

        Dim wl_data1 As Integer = 0
        Dim wl_data2 As Integer = 0

        Dim wcod_ramo As Integer = 0
        Dim wcod_seg As Integer = 0
        Dim wcod_prod As Integer = 0
        Dim wcod_grupo As Integer = 0

        Dim wcod_cli As Integer = 0

        Dim wvigencia1 As Integer = 0
        Dim wvigencia2 As Integer = 0

        Dim wemissao1 As Integer = 0
        Dim wemissao2 As Integer = 0

        Dim wstatus As Integer = 0
        Dim wcancelada As Integer = 0

        Dim wmovimento1 As Integer = 0
        Dim wmovimento2 As Integer = 0

        wcod_prod = cProdutor.EditValue

        If rData1.Checked Then
            wl_data1 = 1
        End If

        If rData2.Checked Then
            wl_data2 = 1
        End If

        If rRamo.Checked Then
            wcod_ramo = cRamo.EditValue
        End If

        If rSeguradora.Checked Then
            wcod_seg = cSeguradora.EditValue
        End If

        If rGrupo.Checked Then
            wcod_grupo = cGrupo.EditValue
        End If

        If rCliente.Checked Then
            ' With the client filter on but no client picked, it aborts before clearing rows, so
            ' the grid keeps its previous results.
            If VariaveisPublicas.stPropostasGeral.codcli = 0 Then
                mensagem("Atenção!", "Selecione o cliente para consulta.")
                Return False
            End If
            wcod_cli = VariaveisPublicas.stPropostasGeral.codcli
        End If

        If rVigencia1.Checked Then
            wvigencia1 = 1
        End If
        If rVigencia2.Checked Then
            wvigencia2 = 1
        End If

        If rEmissao1.Checked Then
            wemissao1 = 1
        End If
        If rEmissao2.Checked Then
            wemissao2 = 1
        End If

        If rStatus.Checked Then
            wstatus = cStatus.EditValue
        End If

        If rMovimento1.Checked Then
            wmovimento1 = 1
        End If

        If rMovimento2.Checked Then
            wmovimento2 = 1
        End If

        ' Rows are cleared before the call, so a failed or empty query leaves the bound table
        ' empty instead of showing stale results.
        tbPropostas.Rows.Clear()

        ' Every date goes through data12 before being sent, including dates whose filter flag is
        ' 0.
        Dim wdata1 As Date = data12(dtInicioData.DateTime)
        Dim wdata2 As Date = data12(dtFinalData.DateTime)

        Dim wvigencia1data As Date = data12(dtVigencia1.DateTime)
        Dim wvigencia2data As Date = data12(dtVigencia2.DateTime)

        Dim wemissao1data As Date = data12(dtEmissao1.DateTime)
        Dim wemissao2data As Date = data12(dtEmissao2.DateTime)

        Dim wmovimento1data As Date = data12(dtMovimento1.DateTime)
        Dim wmovimento2data As Date = data12(dtMovimento2.DateTime)

        Try

            exibir_aguardando()

            ' Both branches pass the same argument list in the same order. Any parameter change
            ' has to be made in both calls.
            If wc_tipoacesso = "D" Then

                tbPropostas = webservicelocal.dsComissoesProdutor(wc_wregcliente, wl_data1, wl_data2, wdata1, wdata2,
                    wcod_ramo, wcod_seg, wcod_prod, wcod_grupo, wcod_cli,
                    wvigencia1, wvigencia2, wvigencia1data, wvigencia2data, wemissao1, wemissao2, wemissao1data, wemissao2data,
                    VariaveisPublicas.stUsoGeral.numero, radioPessoa.EditValue, wstatus, radioCancelada.EditValue,
                    wmovimento1, wmovimento2, wmovimento1data, wmovimento2data)

            Else

                Dim wfuncionou As New webSyteLio.ServiceSoapClient

                wfuncionou = criar_obj_web(0)

                tbPropostas = wfuncionou.dsComissoesProdutor(wc_wregcliente, wl_data1, wl_data2, wdata1, wdata2,
                    wcod_ramo, wcod_seg, wcod_prod, wcod_grupo, wcod_cli,
                    wvigencia1, wvigencia2, wvigencia1data, wvigencia2data, wemissao1, wemissao2, wemissao1data, wemissao2data,
                    VariaveisPublicas.stUsoGeral.numero, radioPessoa.EditValue, wstatus, radioCancelada.EditValue,
                    wmovimento1, wmovimento2, wmovimento1data, wmovimento2data)

            End If

            fechar_aguardando()

            ' An empty result is reported with the same message as a load failure.
            If tb_Vazia(tbPropostas) Then

                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False

            End If

            ' Rebinding is required because tbPropostas now refers to the table the service
            ' returned, not the one the grid was bound to.
            ComissoesGeralBindingSource.DataSource = tbPropostas

            Return True

        Catch ex As Exception


            erro_comum(ex.Message)

            Return False

        End Try

    End Function

    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        dtInicioData.Enabled = rData1.Checked
    End Sub

    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub

    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        cRamo.Enabled = rRamo.Checked
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        cSeguradora.Enabled = rSeguradora.Checked
    End Sub

    Private Sub rGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo.CheckedChanged
        cGrupo.Enabled = rGrupo.Checked
    End Sub

    ''' <summary>
    ''' Turning the client filter off also clears the label and the shared client code, so a later
    ''' query cannot send a client that is no longer shown.
    ''' </summary>
    Private Sub rCliente_CheckedChanged(sender As Object, e As EventArgs) Handles rCliente.CheckedChanged

        If rCliente.Checked Then
            GroupControl5.CustomHeaderButtons(0).Properties.Enabled = True
        Else
            GroupControl5.CustomHeaderButtons(0).Properties.Enabled = False
            lblCliente.Text = ""
            VariaveisPublicas.stPropostasGeral.codcli = 0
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
    ''' Prepares the shared stClienteSeleciona before the modal search. confirma is reset to False
    ''' so that closing the search without confirming leaves the current client unchanged.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick

        stClienteSeleciona.confirma = False
        stClienteSeleciona.codtipo = 1
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.codclirelaciona = 0

        frmBuscarCadastro.ShowDialog()

        If stClienteSeleciona.confirma = False Then
            Exit Sub
        End If

        lblCliente.Text = stClienteSeleciona.nome

        VariaveisPublicas.stPropostasGeral.codcli = stClienteSeleciona.codcli

    End Sub

    Private Sub navDigital_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDigital.LinkClicked

        Dim wnome As String = ""
        Dim wdescri As String = ""

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The data row is read from tbPropostas by the index wn_linhadev returns for the grid, not
        ' by the grid's own row handle.
        Dim wlinha As DataRow = tbPropostas.Rows(wn_linhadev(GridView1))

        ' Entries without a linked proposal key have no digital folders to open.
        If IsDBNull(wlinha("chaveproposta")) Then

            mensagem("Atenção!", "Este lançamento não possui Proposta relacionada.")
            Exit Sub

        End If

        ' The proposal key is stored in shared state before the access check, so it stays set even
        ' when access is then denied.
        VariaveisPublicas.stProposta.chave = wlinha("chaveproposta")
        VariaveisPublicas.stProposta.chavepasta = 0
        wnome = wlinha("nome")
        wdescri = wlinha("descricaoseguro")

        ' Access is decided by comparing the user's producer with the producer on the selected
        ' row. A denial stops here.
        If Not acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, CInt(wlinha("cod_produtor"))) Then
            Exit Sub
        End If

        wlinha = Nothing

        If Not configura_pastas_digitais() Then
            Exit Sub
        End If

        VariaveisPublicas.stDigital.label1 = wnome
        VariaveisPublicas.stDigital.label2 = wdescri
        VariaveisPublicas.stDigital.origem = 31
        ' The digital form receives the proposal key as its origin code, plus the client name and
        ' insurance description as its labels.
        VariaveisPublicas.stDigital.codorigem = VariaveisPublicas.stProposta.chave
        VariaveisPublicas.stDigital.somentevisualizar = False

        frmDigital.ShowDialog()

    End Sub

    ''' <summary>
    ''' The print title depends on the mode and includes the producer shown in the combo. The
    ''' period, in short date format "d", is appended only when both receipt-period boxes are
    ''' checked.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        Dim wperiodo As String = ""

        If rData1.Checked And rData2.Checked Then
            wperiodo = " - de: " & Format(dtInicioData.DateTime, "d") & " até " & Format(dtFinalData.DateTime, "d")
        End If

        Select Case VariaveisPublicas.stUsoGeral.numero

            Case 1
                botao_imprimir(GridControl1, GridView1, "Comissões a Receber - Produtor: " & cProdutor.Text & wperiodo, True)

            Case 2
                botao_imprimir(GridControl1, GridView1, "Comissões Recebidas - Produtor: " & cProdutor.Text & wperiodo, True)

            Case 3
                botao_imprimir(GridControl1, GridView1, "Comissões a Receber e Recebidas - Produtor: " & cProdutor.Text & wperiodo, True)

        End Select

    End Sub

End Class
