' Queries commissions grouped by producer in one of three modes, chosen by stUsoGeral.numero and
' named by the window titles as open, received, or both. On load the form fetches lookup tables
' from the server, binds them to the filter editors, sets default filters and restores the grid
' layout saved for this form and mode. Each filter has a check box that enables its editor.
' carrega_comissoes turns the checked filters into flags and codes, calls the server and binds the
' returned table to the grid. The client filter depends on stPropostasGeral.codcli, which is
' filled by the client search dialog.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Public Class frmComissoesProdutorAgrupado
    ''' <summary>
    ''' Holds the lookup tables. carrega_dataset replaces it, and the binding sources and
    ''' inicializa_combos read its tables by name.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Holds the current query result. Each call to carrega_comissoes replaces it with the table
    ''' returned by the server.
    ''' </summary>
    Public tbPropostas As New DataTable
    ''' <summary>
    ''' The row-wrap state that quebrar_linhas applies on its next call. It is flipped after each
    ''' use.
    ''' </summary>
    Dim wl_quebra As Boolean

    Private Sub frmComissoesProdutorAgrupado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set to True before the quebrar_linhas call at the end of load, so the grid opens with
        ' auto row height and 25-pixel rows, and the next toggle switches wrapping off.
        wl_quebra = True

        ' If the lookup load fails, the form is disposed before any control is set up.
        ' inicializa_combos would otherwise read Rows(0) of tables that are not there.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' In mode 2 the period check boxes are disabled, and inicializa_combos then checks both.
        ' The user cannot clear them, so received queries always filter by both dates. A value
        ' other than 1 to 3 leaves the designer title unchanged.
        Select Case stUsoGeral.numero
            Case 1
                Me.Text = "Comissões Agrupado - Produtor em Aberto"
                fraPeriodo.Text = "Período Previsto para Recebimento"
                rData1.Enabled = True
                rData2.Enabled = True
            Case 2
                Me.Text = "Comissões Agrupado - Produtor Recebido"
                fraPeriodo.Text = "Período de Recebimento"
                rData1.Enabled = False
                rData2.Enabled = False
            Case 3
                Me.Text = "Comissões Agrupado - Produtor em Aberto/Recebido"
                fraPeriodo.Text = "Período Previsto para Recebimento"
                rData1.Enabled = True
                rData2.Enabled = True
        End Select

        ' The layout key is the form name plus the mode, so each mode keeps its own column layout.
        ' Saving and deleting the layout use the same key.
        Rotinas.carregar_layout_grid(GridView1, Me.Name & stUsoGeral.numero)

        ' Marks all loaded lookup rows as unchanged before the editors start using them.
        dsTabelas.AcceptChanges()
        inicializa_combos()
        quebrar_linhas()

    End Sub

    Public Function carrega_dataset() As Boolean

        ' Each inserir_pedido_select call adds one request naming a table, its columns and its
        ' ordering column. The returned tables are later read by the same names.
        Dim pedidos As New dsApoio.TabelasSelectDataTable

        '*--------------------------------------------------------------------------------------------------------
        Rotinas.inserir_pedido_select(pedidos, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        Rotinas.inserir_pedido_select(pedidos, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        Rotinas.inserir_pedido_select(pedidos, "produtores", "produtores", "codprod,nome,email,corretora,nomecompleto,docrecibo", "", 0, "", 0, "codprod")
        Rotinas.inserir_pedido_select(pedidos, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        Rotinas.inserir_pedido_select(pedidos, "com_tipolanca", "com_tipolanca", "codigo,descricao", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(pedidos, "com_status", "com_status", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(pedidos, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")

        ' The old tables are cleared before the request, so a call that throws leaves no stale
        ' lookups behind.
        dsTabelas.Tables.Clear()
        tbPropostas.Clear()
        '*------------------------------------------------------------------------------------------------------------

        Try
            '*--------------------------------------------------------------------------'
            exibir_aguardando()
            ' Access type "D" uses the in-process webservicelocal object. Any other value uses the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, pedidos)
            Else
                '-----------------------------------------------------------------------'
                Dim wsegservice As New webSyteLio.ServiceSoapClient
                wsegservice = criar_obj_web(0)

                dsTabelas = wsegservice.carrega_lista_tabelas(wc_wregcliente, pedidos)

            End If
            fechar_aguardando()
            '*--------------------------------------------------------------------------'

            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each binding source feeds the lookup editor for its filter. The first five names
            ' match the requests added above.
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
            ComtipolancaBindingSource.DataSource = dsTabelas.Tables("com_tipolanca")
            ComstatusBindingSource.DataSource = dsTabelas.Tables("com_status")
            AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Public Function inicializa_combos() As Boolean

        ' Defaults: both period bounds are on, covering Rotinas.primeiro_dia to Rotinas.ultimo_dia
        ' of today. Every optional filter starts off.
        rData1.Checked = True
        rData2.Checked = True
        dtInicioData.DateTime = Rotinas.primeiro_dia(Date.Today)
        dtFinalData.DateTime = Rotinas.ultimo_dia(Date.Today)

        dtInicioData.Enabled = True
        dtFinalData.Enabled = True

        rRamo.Checked = False
        cRamo.Enabled = False
        ' The editor is preset to the first row's codigo, so enabling the filter already has a
        ' value. The ramos table must have at least one row, or indexing Rows(0) throws.
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")

        rGrupo.Checked = False
        cGrupo.Enabled = False
        cGrupo.EditValue = dsTabelas.Tables("seg_grupo").Rows(0)("codigo")

        rCliente.Checked = False
        lblCliente.Text = ""
        ' Header button 0 of GroupControl5 opens the client search. It stays disabled, and codcli
        ' is reset, until rCliente is checked.
        GroupControl5.CustomHeaderButtons.Item(0).Properties.Enabled = False
        stPropostasGeral.codcli = 0

        rVigencia1.Checked = False
        rVigencia2.Checked = False
        dtVigencia1.DateTime = Rotinas.primeiro_dia(Date.Today)
        dtVigencia2.DateTime = Rotinas.ultimo_dia(Date.Today)
        dtVigencia1.Enabled = False
        dtVigencia2.Enabled = False

        rEmissao1.Checked = False
        rEmissao2.Checked = False
        dtEmissao1.DateTime = Rotinas.primeiro_dia(Date.Today)
        dtEmissao2.DateTime = Rotinas.ultimo_dia(Date.Today)
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False

        rStatus.Checked = False
        cStatus.Enabled = False
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0)("codigo")

        Return True

    End Function

    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        carrega_comissoes()
    End Sub

    ''' <summary>
    ''' Builds the query parameters with one convention. Date filters send a 1/0 flag together with
    ''' a date, and code filters send the selected code or 0 when off. For example, with rRamo
    ''' unchecked wc_codramo stays 0; with rRamo checked and cRamo on code 5 it becomes 5.
    ''' </summary>
    Public Function carrega_comissoes() As Boolean

        Dim wc_periodo1 As Integer = 0
        Dim wc_periodo2 As Integer = 0
        Dim wc_codramo As Integer = 0
        Dim wc_codseg As Integer = 0
        Dim wc_codgrupo As Integer = 0
        Dim wc_codcli As Integer = 0
        Dim wc_vigencia1 As Integer = 0
        Dim wc_vigencia2 As Integer = 0
        Dim wc_emissao1 As Integer = 0
        Dim wc_emissao2 As Integer = 0
        Dim wc_statusproposta As Integer = 0

        If rData1.Checked Then wc_periodo1 = 1
        If rData2.Checked Then wc_periodo2 = 1
        ' EditValue is converted implicitly to Integer.
        If rRamo.Checked Then wc_codramo = cRamo.EditValue
        If rSeguradora.Checked Then wc_codseg = cSeguradora.EditValue
        If rGrupo.Checked Then wc_codgrupo = cGrupo.EditValue
        ' A checked client filter with no client chosen stops the query with a warning instead of
        ' sending 0, which would mean no client filter.
        If rCliente.Checked Then
            If stPropostasGeral.codcli = 0 Then
                mensagem("Atenção!", "Selecione o cliente para consulta.")
                Return False
            End If
            wc_codcli = stPropostasGeral.codcli
        End If

        If rVigencia1.Checked Then wc_vigencia1 = 1
        If rVigencia2.Checked Then wc_vigencia2 = 1
        If rEmissao1.Checked Then wc_emissao1 = 1
        If rEmissao2.Checked Then wc_emissao2 = 1

        If rStatus.Checked Then wc_statusproposta = cStatus.EditValue

        ' Empties the table that is currently bound, so the grid shows no old rows while the new
        ' result is fetched.
        tbPropostas.Rows.Clear()

        Dim wd_inicio, wd_fim, wd_vigencia1, wd_vigencia2, wd_emissao1, wd_emissao2 As Date

        ' All six dates are converted and sent even when their flag is 0. The flags decide whether
        ' they apply.
        wd_inicio = Rotinas.data12(dtInicioData.DateTime)
        wd_fim = Rotinas.data12(dtFinalData.DateTime)
        wd_vigencia1 = Rotinas.data12(dtVigencia1.DateTime)
        wd_vigencia2 = Rotinas.data12(dtVigencia2.DateTime)
        wd_emissao1 = Rotinas.data12(dtEmissao1.DateTime)
        wd_emissao2 = Rotinas.data12(dtEmissao2.DateTime)


        Try
            exibir_aguardando()
            ' The mode number is passed along with the filters, so the server returns open,
            ' received or combined commissions. The same branch rule as in carrega_dataset picks
            ' the local or SOAP path.
            If wc_tipoacesso = "D" Then
                tbPropostas = webservicelocal.dsComissoesProdutorAgrupado(wc_wregcliente, wc_periodo1, wc_periodo2, wd_inicio, wd_fim, wc_codramo, wc_codseg, wc_codgrupo, wc_codcli, wc_vigencia1, wc_vigencia2,
                                                                          wd_vigencia1, wd_vigencia2, wc_emissao1, wc_emissao2, wd_emissao1, wd_emissao2, stUsoGeral.numero, wc_statusproposta)
            Else
                '*-----------------------------------------------------------------------------------------------*'
                Dim wsegservice As New webSyteLio.ServiceSoapClient
                wsegservice = criar_obj_web(0)

                tbPropostas = wsegservice.dsComissoesProdutorAgrupado(wc_wregcliente, wc_periodo1, wc_periodo2, wd_inicio, wd_fim, wc_codramo, wc_codseg, wc_codgrupo, wc_codcli, wc_vigencia1, wc_vigencia2,
                                                                      wd_vigencia1, wd_vigencia2, wc_emissao1, wc_emissao2, wd_emissao1, wd_emissao2, stUsoGeral.numero, wc_statusproposta)

                '*-----------------------------------------------------------------------------------------------*'
            End If
            fechar_aguardando()

            ' An empty result is reported as a load error. The binding source then still points at
            ' the table emptied above, so the grid shows no rows.
            If tb_Vazia(tbPropostas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The grid reads the new result through this binding source.
            ComissaoagruadoBindingSource.DataSource = tbPropostas

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each filter check box enables or disables its own editor. Whether the filter is sent is
    ''' decided by Checked in carrega_comissoes.
    ''' </summary>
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
    ''' Unchecking the client filter clears the label and codcli, so a later query cannot carry over
    ''' the previous client.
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

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        cStatus.Enabled = rStatus.Checked
    End Sub

    ''' <summary>
    ''' Communicates with frmBuscarCadastro through stClienteSeleciona. The search options are set
    ''' before the modal dialog opens, and confirma tells afterwards whether a client was chosen.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick

        stClienteSeleciona.confirma = False
        stClienteSeleciona.codtipo = 1
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.codclirelaciona = 0

        frmBuscarCadastro.ShowDialog()

        ' A cancelled search keeps any client chosen earlier.
        If Not stClienteSeleciona.confirma Then Exit Sub

        lblCliente.Text = stClienteSeleciona.nome
        ' The chosen code is stored where carrega_comissoes reads it.
        stPropostasGeral.codcli = stClienteSeleciona.codcli

    End Sub

    ''' <summary>
    ''' Prints the grid with a title that depends on the mode. Only mode 2 adds the period, because
    ''' that mode always filters by both dates.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Select Case stUsoGeral.numero
            Case 1
                ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Comissões a Receber Agrupado por Produtor", False)
            Case 2
                Dim op_periodo = "Período: " + format_data(dtInicioData.DateTime) + " até " + format_data(dtFinalData.DateTime)
                ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Comissões Recebidas Agrupado por Produtor - " + op_periodo, False)
            Case 3
                ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Comissões a Receber e Recebidas Agrupado por Produtor:", False)
        End Select
    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the current column layout under the same name-plus-mode key that load restores.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalvarLayout.Click
        Rotinas.salvar_layout_grid(GridView1, Me.Name & stUsoGeral.numero, True)
    End Sub

    ''' <summary>
    ''' Deletes the saved layout for this form and mode.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdExcluirLayout.Click
        Rotinas.excluir_layout_grid(Me.Name & stUsoGeral.numero, True)
    End Sub

    Private Sub navQuebraLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navQuebraLinha.LinkClicked
        quebrar_linhas()
    End Sub

    ''' <summary>
    ''' Applies wl_quebra and then inverts it. Starting from True, the first call turns auto height
    ''' on with 25-pixel rows. The second turns it off with 20-pixel rows, and the third turns it on
    ''' again.
    ''' </summary>
    Public Function quebrar_linhas() As Boolean

        GridView1.OptionsView.RowAutoHeight = wl_quebra
        GridView1.RowHeight = IIf(wl_quebra, 25, 20)
        ' Refreshes the data so the new row height and wrapping show at once.
        GridView1.RefreshData()
        wl_quebra = Not wl_quebra
        Return True

    End Function

    ''' <summary>
    ''' Each frame's header button calls Rotinas.aciona_data_completa on that frame's pair of date
    ''' editors. This one covers the period, and the two below cover validity and issue dates.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        Rotinas.aciona_data_completa(dtInicioData, dtFinalData)
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        Rotinas.aciona_data_completa(dtVigencia1, dtVigencia2)
    End Sub

    Private Sub GroupControl6_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl6.CustomButtonClick
        Rotinas.aciona_data_completa(dtEmissao1, dtEmissao2)
    End Sub

End Class
