' Implements a detailed production screen that loads lookup tables from the server, lets the user
' combine filters and fetches matching proposals into GridView1. Control runs Load →
' carrega_dataset → saved grid layout and default sort → inicializa_combos → quebrar_linhas, after
' which the Filtrar link calls carrega_propostas. That method reads the checkbox filters and calls
' either the local service or a SOAP client, depending on wc_tipoacesso. The form shares state
' with other screens through stProducaoDetalhada, stProposta and stDigital. The opcoes-fatura
' dialog writes stProducaoDetalhada, and this form reads it to pick the service call and to style
' lblOpcoesFatura.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars

Partial Public Class frmProducaoDetalhada
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs once per opening. If carrega_dataset fails, the form disposes itself before any layout,
    ''' sort or combo setup, because inicializa_combos would otherwise read rows from tables that
    ''' were never bound.
    ''' </summary>
    Private Sub frmProducaoDetalhada_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only when stRegiao.codigo is 2 are the cpf and cnpj column captions replaced with the
        ' literals held in stRegiao; otherwise the designer captions stay.
        If stRegiao.codigo = 2 Then
            GridView1.Columns("cpf").Caption = stRegiao.literal_cpf
            GridView1.Columns("cnpj").Caption = stRegiao.literal_cnpj
        End If
        '--------------------------------------------
        wl_quebra = True
        '--------------------------------------------
        If carrega_dataset() = False Then
            ' Exit Sub is required after Dispose so that no later step touches the disposed grid
            ' or controls.
            Me.Dispose()
            Exit Sub
        End If
        '--------------------------------------------
        carregar_layout_grid(GridView1, Name)

        ' The sort is applied after carregar_layout_grid, so it replaces any sort stored in a
        ' saved layout. BeginSort/EndSort batch the changes into one re-sort, and the Finally
        ' ensures EndSort runs even if a column lookup throws.
        Me.GridView1.BeginSort()
        Try
            ' Sorting is cleared first, so dtproducao becomes the primary key and nome the
            ' secondary. Rows with the same production date are ordered by name.
            Me.GridView1.ClearSorting()
            GridView1.Columns("dtproducao").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            GridView1.Columns("nome").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        Finally
            Me.GridView1.EndSort()
        End Try
        '--------------------------------
        dsTabelas.AcceptChanges()
        ' inicializa_combos reads Rows(0) of several lookup tables, so it must run after
        ' carrega_dataset has filled dsTabelas.
        inicializa_combos()
        '---------------------------------------
        quebrar_linhas()
        '--------------------------------------------

    End Sub
    ''' <summary>
    ''' Builds a list of table requests in tb and fetches them all in one server round trip. It
    ''' binds each returned table to its BindingSource by the same name used in the request. It
    ''' returns False, after showing a message, when the server returns no tables or any exception
    ''' occurs.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tb As New dsApoio.TabelasSelectDataTable
        '------------------------------------------------------
        Call inserir_pedido_select(tb, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        ' Each request names the result table, the source, the columns and the ordering. The names
        ' given here are the keys used below in dsTabelas.Tables(...) and in inicializa_combos, so
        ' renaming one requires changing all three places.
        Call inserir_pedido_select(tb, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        ' For produtores the ordering and the key read later are codprod, not codigo.
        Call inserir_pedido_select(tb, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        Call inserir_pedido_select(tb, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(tb, "com_tipolanca", "com_tipolanca", "codigo,descricao", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(tb, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        ' a_truefalse is ordered descending, so its first row, used as the default for cEmitido,
        ' is the highest code.
        Call inserir_pedido_select(tb, "a_truefalse", "a_truefalse", "*", "", 0, "", 0, "codigo desc")
        Call inserir_pedido_select(tb, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(tb, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(tb, "clientes_intermedio", "clientes_intermedio", "*", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(tb, "a_tipoendosso", "a_tipoendosso", "*", "", 0, "", 0, "codigo")

        '------------------------------------------------------------
        dsTabelas.Tables.Clear()
        ' Both the lookup dataset and the proposal table are emptied before the call, so a failed
        ' load leaves the screen without stale data.
        tbPropostas.Clear()
        '------------------------------------------------------------
        Try
            exibir_aguardando()
            ' wc_tipoacesso "D" selects the in-process webservicelocal; any other value goes
            ' through the SOAP client returned by criar_obj_web(0). Both paths take the same
            ' arguments and return a dataset.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tb)
            Else
                Dim webSegFlex As New webSyteLio.ServiceSoapClient
                webSegFlex = criar_obj_web(0)
                dsTabelas = webSegFlex.carrega_lista_tabelas(wc_wregcliente, tb)
            End If
            fechar_aguardando()
            ' An empty dataset is treated as a load failure. Returning False here makes the Load
            ' handler dispose the form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
            ComtipolancaBindingSource.DataSource = dsTabelas.Tables("com_tipolanca")
            AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
            AtruefalseBindingSource.DataSource = dsTabelas.Tables("a_truefalse")
            ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
            AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")
            ClientesintermedioBindingSource.DataSource = dsTabelas.Tables("clientes_intermedio")
            AtipoendossoBindingSource.DataSource = dsTabelas.Tables("a_tipoendosso")
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
        '------------------------------------------------------------
        Return True
    End Function
    ''' <summary>
    ''' Sets every filter to its default state. Only the period dates and status start checked, so a
    ''' first click on Filtrar already has a filter and passes the "at least one filter" check in
    ''' carrega_propostas. Each combo defaults to the first row of its table, so an empty table
    ''' makes Rows(0) throw here.
    ''' </summary>
    Function inicializa_combos() As Boolean
        '-----------------------------------------
        rData1.Checked = True
        rData2.Checked = True
        ' Each date pair defaults to the current month, from primeiro_dia(Today) to
        ' ultimo_dia(Today).
        dtInicioData.DateTime = primeiro_dia(Today)
        dtFinalData.DateTime = ultimo_dia(Today)
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True
        rRamo.Checked = False
        ' The combo is disabled explicitly because setting Checked to False raises no
        ' CheckedChanged when the box was already unchecked.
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
        rStatus.Checked = True
        cStatus.Enabled = True
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0)("codigo")
        rUltimaProposta.Checked = False
        rUltimaProposta.Enabled = True

        rEmitido.Checked = False
        cEmitido.Enabled = False
        cEmitido.EditValue = dsTabelas.Tables("a_truefalse").Rows(0)("codigo")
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
        '-----------------------
        rFinalVig1.Checked = False
        rFinalVig2.Checked = False
        dtFinalVig1.DateTime = primeiro_dia(Today)
        dtFinalVig2.DateTime = ultimo_dia(Today)
        dtFinalVig1.Enabled = False
        dtFinalVig2.Enabled = False

        ' Selects option 1 for the address/phone choice. This value is passed as the last argument
        ' of both service calls.
        optEnderecoTelefone.EditValue = 1
        '------------------------------------------------
        If stUsuario.cod_tipo = 3 Then
            rProdutor.Checked = True
            rProdutor.Enabled = False
            cProdutor.Enabled = False
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            rProdutor.Enabled = True
        End If

        radioConsiderarData.EditValue = 1
        fraConsiderarData.Visible = False

        ' The invoice options are reset to their stored defaults each time the form loads.
        ' configurado is only raised here, never lowered. If both defaults are False, configurado
        ' keeps whatever value it already had.
        stProducaoDetalhada.datapessoas = stProducaoDetalhada.padrao_datapessoas
        stProducaoDetalhada.primeiraparcela = stProducaoDetalhada.padrao_primeiraparcela
        If stProducaoDetalhada.datapessoas Or stProducaoDetalhada.primeiraparcela Then
            stProducaoDetalhada.configurado = True
        End If
        ' Same label styling as in GroupControl5_CustomButtonClick. The two blocks must be kept
        ' identical, since either one can be the last to set the label.
        If stProducaoDetalhada.configurado Then
            lblOpcoesFatura.Text = "CONFIGURADO"
            lblOpcoesFatura.ForeColor = Color.Black
            lblOpcoesFatura.Font = New Font("Tahoma", 12, FontStyle.Regular)
            fraConsiderarData.Visible = True

        Else
            lblOpcoesFatura.Text = "NÃO CONFIGURADO"
            lblOpcoesFatura.ForeColor = Color.Gray
            lblOpcoesFatura.Font = New Font("Tahoma", 10, FontStyle.Regular)
            fraConsiderarData.Visible = False
        End If

        Return True
    End Function
    Private Sub navFiltrar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        carrega_propostas()
    End Sub
    ''' <summary>
    ''' Turns the checkbox filters into integer flags and values for the server. 0 means a filter is
    ''' off, a flag of 1 means the matching date is used, and combo filters carry the selected code.
    ''' It then replaces tbPropostas with the server result and rebinds the grid. It returns False
    ''' when no filter is checked, on an empty result or on an exception.
    ''' </summary>
    Function carrega_propostas() As Boolean
        Dim wl_data1 As Integer = 0
        Dim wl_data2 As Integer = 0
        Dim wl_ramo As Integer = 0
        Dim wl_seguradora As Integer = 0
        Dim wl_produtor As Integer = 0
        Dim wl_grupo As Integer = 0
        Dim wl_status As Integer = 0
        Dim wl_emitido As Integer = 0
        Dim wl_vigencia1 As Integer = 0
        Dim wl_vigencia2 As Integer = 0
        Dim wl_emissao1 As Integer = 0
        Dim wl_emissao2 As Integer = 0
        Dim wl_ultimaproposta As Integer = 0
        '----------------------------------------------
        Dim wl_finalvig1 As Integer = 0
        Dim wl_finalvig2 As Integer = 0
        '----------------------------------------------
        Dim wl_filtro As Boolean = False
        '----------------------------------------------
        If rData1.Checked Then
            wl_data1 = 1
            wl_filtro = True
        End If
        If rData2.Checked Then
            wl_data2 = 1
            wl_filtro = True
        End If
        If rRamo.Checked Then
            ' EditValue is converted implicitly to Integer, so a combo with no selection converts
            ' to 0, the same as the filter being off.
            wl_ramo = cRamo.EditValue
            wl_filtro = True
        End If
        If rSeguradora.Checked Then
            wl_seguradora = cSeguradora.EditValue
            wl_filtro = True
        End If
        If rProdutor.Checked Then
            wl_produtor = cProdutor.EditValue
            wl_filtro = True
        End If
        If rGrupo.Checked Then
            wl_grupo = cGrupo.EditValue
            wl_filtro = True
        End If
        If rStatus.Checked Then
            wl_status = cStatus.EditValue
            wl_filtro = True
        End If
        If rUltimaProposta.Checked Then
            wl_ultimaproposta = 1
            wl_filtro = True
        End If
        ' Emitido uses three states: 0 means no filter, 1 means the combo value is True, and 2
        ' means it is False. For example, checking rEmitido with cEmitido set to False sends 2.
        If rEmitido.Checked Then
            If cEmitido.EditValue = True Then
                wl_emitido = 1
            Else
                wl_emitido = 2
            End If
            wl_filtro = True
        End If
        If rVigencia1.Checked Then
            wl_vigencia1 = 1
            wl_filtro = True
        End If
        If rVigencia2.Checked Then
            wl_vigencia2 = 1
            wl_filtro = True
        End If
        If rEmissao1.Checked Then
            wl_emissao1 = 1
            wl_filtro = True
        End If
        If rEmissao2.Checked Then
            wl_emissao2 = 1
            wl_filtro = True
        End If
        '---------------------------------------
        If rFinalVig1.Checked Then
            wl_finalvig1 = 1
            wl_filtro = True
        End If
        If rFinalVig2.Checked Then
            wl_finalvig2 = 1
            wl_filtro = True
        End If
        '----------------------------------------------
        If wl_filtro = False Then
            mensagem("Atenção!", "Selecione pelo menos um filtro.")
            Return False
        End If
        '----------------------------------------------
        tbPropostas.Rows.Clear()
        '--------------------------------------------------
        Dim wl_datainicio As Date = data12(dtInicioData.DateTime)
        Dim wl_datafinal As Date = data12(dtFinalData.DateTime)
        Dim wl_datavigencia1 As Date = data12(dtVigencia1.DateTime)
        Dim wl_datavigencia2 As Date = data12(dtVigencia2.DateTime)
        Dim wl_dataemissao1 As Date = data12(dtEmissao1.DateTime)
        Dim wl_dataemissao2 As Date = data12(dtEmissao2.DateTime)
        '-----------------
        Dim wl_datafinalvig1 As Date = dtFinalVig1.DateTime
        Dim wl_datafinalvig2 As Date = dtFinalVig2.DateTime
        '--------------------------------------------------
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                ' stProducaoDetalhada.configurado chooses the service variant. The OpcoesFatura
                ' call adds datapessoas, primeiraparcela and the radioConsiderarData choice. All
                ' other arguments are identical in both calls and must stay in the same order.
                If stProducaoDetalhada.configurado Then
                    tbPropostas = webservicelocal.dsProducaoDetalhadaOpcoesFatura(wc_wregcliente, wl_data1, wl_data2, wl_datainicio, wl_datafinal, wl_ramo, wl_seguradora, wl_produtor, wl_grupo,
                                                                        wl_status, wl_emitido, wl_vigencia1, wl_vigencia2, wl_datavigencia1, wl_datavigencia2,
                                                                        wl_emissao1, wl_emissao2, wl_dataemissao1, wl_dataemissao2, stProducaoDetalhada.datapessoas, stProducaoDetalhada.primeiraparcela,
                                                                        radioConsiderarData.EditValue, wl_ultimaproposta,
                                                                                  wl_finalvig1, wl_finalvig2, wl_datafinalvig1, wl_datafinalvig2, optEnderecoTelefone.EditValue)
                Else
                    tbPropostas = webservicelocal.dsProducaoDetalhada(wc_wregcliente, wl_data1, wl_data2, wl_datainicio, wl_datafinal, wl_ramo, wl_seguradora, wl_produtor, wl_grupo,
                                                                        wl_status, wl_emitido, wl_vigencia1, wl_vigencia2, wl_datavigencia1, wl_datavigencia2,
                                                                        wl_emissao1, wl_emissao2, wl_dataemissao1, wl_dataemissao2, wl_ultimaproposta,
                                                                                  wl_finalvig1, wl_finalvig2, wl_datafinalvig1, wl_datafinalvig2, optEnderecoTelefone.EditValue)

                End If

            Else
                Dim webSegFlex As New webSyteLio.ServiceSoapClient
                webSegFlex = criar_obj_web(0)
                If stProducaoDetalhada.configurado Then
                    tbPropostas = webSegFlex.dsProducaoDetalhadaOpcoesFatura(wc_wregcliente, wl_data1, wl_data2, wl_datainicio, wl_datafinal, wl_ramo, wl_seguradora, wl_produtor, wl_grupo,
                                                                        wl_status, wl_emitido, wl_vigencia1, wl_vigencia2, wl_datavigencia1, wl_datavigencia2,
                                                                        wl_emissao1, wl_emissao2, wl_dataemissao1, wl_dataemissao2, stProducaoDetalhada.datapessoas, stProducaoDetalhada.primeiraparcela,
                                                                        radioConsiderarData.EditValue, wl_ultimaproposta,
                                                                                  wl_finalvig1, wl_finalvig2, wl_datafinalvig1, wl_datafinalvig2, optEnderecoTelefone.EditValue)
                Else

                    tbPropostas = webSegFlex.dsProducaoDetalhada(wc_wregcliente, wl_data1, wl_data2, wl_datainicio, wl_datafinal, wl_ramo, wl_seguradora, wl_produtor, wl_grupo,
                                                                        wl_status, wl_emitido, wl_vigencia1, wl_vigencia2, wl_datavigencia1, wl_datavigencia2,
                                                                        wl_emissao1, wl_emissao2, wl_dataemissao1, wl_dataemissao2, wl_ultimaproposta,
                                                                                  wl_finalvig1, wl_finalvig2, wl_datafinalvig1, wl_datafinalvig2, optEnderecoTelefone.EditValue)

                End If

            End If
            fechar_aguardando()
            ' An empty result is reported with the same message as a load failure and returns
            ' before the binding source is updated.
            If tb_Vazia(tbPropostas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '------------------------------
            ProducaoDetalhadaBindingSource.DataSource = tbPropostas
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Each CheckedChanged handler enables its editor only while its filter box is checked. The
    ''' disabled editors still keep their values, and carrega_propostas ignores them because it
    ''' checks the box, not the editor.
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

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        cProdutor.Enabled = rProdutor.Checked
    End Sub

    Private Sub rGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo.CheckedChanged
        cGrupo.Enabled = rGrupo.Checked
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

    Private Sub rFinalVig1_CheckedChanged(sender As Object, e As EventArgs) Handles rFinalVig1.CheckedChanged
        dtFinalVig1.Enabled = rFinalVig1.Checked
    End Sub

    Private Sub rFinalVig2_CheckedChanged(sender As Object, e As EventArgs) Handles rFinalVig2.CheckedChanged
        dtFinalVig2.Enabled = rFinalVig2.Checked
    End Sub
    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        cStatus.Enabled = rStatus.Checked
    End Sub

    Private Sub rEmitido_CheckedChanged(sender As Object, e As EventArgs) Handles rEmitido.CheckedChanged
        cEmitido.Enabled = rEmitido.Checked
    End Sub

    ''' <summary>
    ''' Opens the digital folder for the proposal in the focused grid row. It requires a valid row
    ''' and producer access first, and passes the row's name and insurance description as labels.
    ''' </summary>
    Private Sub navDigital_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDigital.LinkClicked
        Dim wl_grupo As String = ""
        Dim wl_subgrupo As String = ""
        ' Nothing happens when GridView1 has no valid focused row.
        If linha_valida(GridView1) = False Then Exit Sub
        '----------------------------------------------------------

        Dim dtRow As DataRow = tbPropostas.Rows(wn_linhadev(GridView1))

        stProposta.chave = dtRow("chaveproposta")
        ' The proposal key is set from the row and chavepasta is reset to 0 before
        ' configura_pastas_digitais runs.
        stProposta.chavepasta = 0
        wl_grupo = dtRow("nome")
        wl_subgrupo = dtRow("descricaoseguro")

        '--------------------------------------------------------
        If acesso_produtor_proposta(stUsuario.cod_produtor, dtRow("cod_produtor")) = False Then Exit Sub
        '----------------------------------------------------------
        dtRow = Nothing
        '----------------------------------------------------------
        If configura_pastas_digitais() = False Then Exit Sub
        '-------------------------------------------------
        stDigital.label1 = wl_grupo
        stDigital.label2 = wl_subgrupo
        ' origem 31 and codorigem together tell frmDigital which record the folder belongs to.
        ' somentevisualizar False opens it for editing.
        stDigital.origem = 31
        stDigital.codorigem = stProposta.chave
        stDigital.somentevisualizar = False
        frmDigital.ShowDialog()
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid with its current layout, sort and filters under the title shown.
        botao_imprimir(GridControl1, GridView1, "Produção Detalhada", True)
    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick

        ' confirma is cleared before the dialog opens, so the label is restyled only when
        ' frmProducaoDetalhadaFatura sets it to True. Cancelling leaves the current configuration
        ' and label unchanged.
        stProducaoDetalhada.confirma = False
        frmProducaoDetalhadaFatura.ShowDialog()
        If stProducaoDetalhada.confirma Then
            If stProducaoDetalhada.configurado Then
                lblOpcoesFatura.Text = "CONFIGURADO"
                lblOpcoesFatura.ForeColor = Color.Black
                lblOpcoesFatura.Font = New Font("Tahoma", 12, FontStyle.Regular)
                fraConsiderarData.Visible = True

            Else
                lblOpcoesFatura.Text = "NÃO CONFIGURADO"
                lblOpcoesFatura.ForeColor = Color.Gray
                lblOpcoesFatura.Font = New Font("Tahoma", 10, FontStyle.Regular)
                fraConsiderarData.Visible = False
            End If
        End If

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form directly, the same way the failed-load path does.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under the form's Name, the same key carregar_layout_grid reads at
        ' load. Renaming the form therefore orphans saved layouts.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the saved layout for this form's Name. The grid currently on screen is not
        ' reset.
        excluir_layout_grid(Name, True)
    End Sub

    Private Sub navQuebraLinha_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navQuebraLinha.LinkClicked
        ' Each click toggles line wrapping, because quebrar_linhas flips wl_quebra after applying
        ' it.
        quebrar_linhas()
        '-----------------------------------
    End Sub
    ''' <summary>
    ''' Applies the current wl_quebra value and then inverts it, so wl_quebra always holds the state
    ''' for the next call. Load sets it True first, so opening the form turns on auto row height
    ''' with row height 25 and leaves wl_quebra False. The first click then sets height 20 with auto
    ''' height off.
    ''' </summary>
    Function quebrar_linhas() As Boolean
        '-----------------------------------
        GridView1.OptionsView.RowAutoHeight = wl_quebra
        GridView1.RowHeight = IIf(wl_quebra, 25, 20)
        ' RefreshData makes the view redraw with the new row height settings.
        GridView1.RefreshData()
        wl_quebra = Not wl_quebra
        Return True
    End Function

    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        ' Each group button calls aciona_data_completa on its own pair of date editors: period,
        ' vigência, emissão and final vigência.
        aciona_data_completa(dtInicioData, dtFinalData)

    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(dtVigencia1, dtVigencia2)
    End Sub

    Private Sub GroupControl6_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl6.CustomButtonClick
        aciona_data_completa(dtEmissao1, dtEmissao2)
    End Sub

    Private Sub GroupControl10_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl10.CustomButtonClick
        aciona_data_completa(dtFinalVig1, dtFinalVig2)

    End Sub

End Class
