' Lists accounts-payable note entries fetched from a server and lets the user open, edit, delete,
' cancel and attach files to them. Every server call goes to webservicelocal when wc_tipoacesso is
' "D", and otherwise to the SOAP client returned by criar_obj_web(0). Calls are wrapped in
' exibir_aguardando and fechar_aguardando. tbCPNota is the shared table behind
' ConsultacnotaBindingSource and GridView1. The single-number lookup and the filtered search each
' replace that table. The row actions read the "codigo" of the focused row from it. Other dialogs
' get their input through the shared structures stFornecedor, stPagarNota, stDigital and
' stChamado, which are filled before ShowDialog and read back afterwards.
Partial Public Class frmNotas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Replaces tbGrupo with the server's cp_grupo table and binds it to CpgrupoBindingSource.
    ''' Returns False after showing an error if the call throws or if tb_Vazia reports the result
    ''' empty. Returns True only when rows arrived and were bound.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' If the server call throws, tbGrupo stays in this emptied state, because the assignment
        ' below never runs.
        tbGrupo.Rows.Clear()
        Try

            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
            Else
                Dim pxy_tb As New webSyteLio.ServiceSoapClient
                pxy_tb = criar_obj_web(0)
                tbGrupo = pxy_tb.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
            End If

            ' The wait indicator is closed before the emptiness check, so the error message is not
            ' shown behind it. The Catch closes it too, for the case where the call throws.
            Call fechar_aguardando()

            If tb_Vazia(tbGrupo) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            CpgrupoBindingSource.DataSource = tbGrupo

            carrega_dataset = True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    ''' <summary>
    ''' Builds the tbCPNota schema only when the table has no columns, so repeated calls just empty
    ''' the rows and rebind. Other code reads these column names, such as "codigo",
    ''' "fornecedor_descricao", "grupo_descricao", "subgrupo_descricao" and "vlliquido", so renaming
    ''' one breaks those readers.
    ''' </summary>
    Function criar_tabela_nota() As Boolean
        Try
            tbCPNota.Rows.Clear()

            If tbCPNota.Columns.Count = 0 Then
                tbCPNota.Columns.Add("codigo", GetType(Integer))
                tbCPNota.Columns.Add("nota", GetType(String))
                tbCPNota.Columns.Add("cod_ccusto", GetType(Integer))
                tbCPNota.Columns.Add("cod_fornecedor", GetType(Integer))
                tbCPNota.Columns.Add("cod_grupo", GetType(Integer))
                tbCPNota.Columns.Add("cod_subgrupo", GetType(Integer))
                tbCPNota.Columns.Add("dtemissao", GetType(DateTime))
                tbCPNota.Columns.Add("vlbruto", GetType(Single))
                tbCPNota.Columns.Add("vldesconto", GetType(Single))
                tbCPNota.Columns.Add("vlliquido", GetType(Single))
                tbCPNota.Columns.Add("cod_usuario", GetType(Integer))
                tbCPNota.Columns.Add("obs", GetType(String))
                tbCPNota.Columns.Add("ccusto_descricao", GetType(String))
                tbCPNota.Columns.Add("fornecedor_descricao", GetType(String))
                tbCPNota.Columns.Add("grupo_descricao", GetType(String))
                tbCPNota.Columns.Add("subgrupo_descricao", GetType(String))
                tbCPNota.Columns.Add("usuario_descricao", GetType(String))
                tbCPNota.Columns.Add("relacao_pedidos", GetType(String))
            End If

            ConsultacnotaBindingSource.DataSource = tbCPNota
        Catch ex As Exception
            Call erro_comum(ex.Message)
            criar_tabela_nota = False
            Exit Function
        End Try
        criar_tabela_nota = True
    End Function

    ''' <summary>
    ''' EditValue 1 turns the supplier filter on: it enables header button 0 of GroupControl9, which
    ''' opens the supplier picker, and shows the chosen name. Any other value hides both.
    ''' SimpleButton5 reads the same 1/2 values.
    ''' </summary>
    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged
        If radioFornecedor.EditValue = 1 Then
            GroupControl9.CustomHeaderButtons.Item(0).Properties.Enabled = True
            lblFornecedor.Visible = True
        Else
            GroupControl9.CustomHeaderButtons.Item(0).Properties.Enabled = False
            lblFornecedor.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' EditValue 1 enables the emission date range. Otherwise SimpleButton5 searches from
    ''' 01/01/1980 to 31/12/2050 and ignores these editors.
    ''' </summary>
    Private Sub radioEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioEmissao.SelectedIndexChanged
        If Me.radioEmissao.EditValue = 1 Then
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True
        Else
            dtEmissao1.Enabled = False
            dtEmissao2.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' EditValue 1 enables lookGrupo. SimpleButton5 then searches only the group in its EditValue.
    ''' </summary>
    Private Sub radioGrupo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioGrupo.SelectedIndexChanged
        If radioGrupo.EditValue = 1 Then
            lookGrupo.Enabled = True
        Else
            lookGrupo.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Looks up a single entry by the number in txtLancamento. Empty or non-numeric text stops with
    ''' a message. An empty table after loading is reported as "not found". When the load itself
    ''' failed, that message follows the load error.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        txtLancamento.Text = Trim(txtLancamento.Text)
        If txtLancamento.Text = "" Then
            Call mensagem("Atenção!", "Informe o número do lançamento.")
            Exit Sub
        End If

        If IsNumeric(txtLancamento.Text) = False Then
            Call mensagem("Atenção!", "Lançamento deve conter apenas números.")
            Exit Sub
        End If

        Dim wn_codigo As Integer
        ' Relies on VB's implicit String-to-Integer conversion, after IsNumeric has let the text
        ' through.
        wn_codigo = txtLancamento.Text
        Call carrega_lancamento(wn_codigo)

        If tbCPNota.Rows.Count = 0 Then
            Call mensagem("Atenção!", "Número de Lançamento não encontrado.")
            Exit Sub
        End If

        GridView1.Focus()
    End Sub

    Private Sub txtLancamento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLancamento.KeyPress
        ' so_numeros_dev decides whether this keystroke is suppressed. The Enter branch below runs
        ' either way.
        e.Handled = so_numeros_dev(e, txtLancamento)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' Column filters are cleared first, so an active grid filter cannot hide the row that
            ' is about to load. Unlike SimpleButton2, empty text here exits silently.
            GridView1.ClearColumnsFilter()
            txtLancamento.Text = Trim(txtLancamento.Text)
            If txtLancamento.Text = "" Then
                Exit Sub
            End If

            If IsNumeric(txtLancamento.Text) = False Then
                Call mensagem("Atenção!", "Lançamento deve conter apenas números.")
                Exit Sub
            End If

            Dim wn_codigo As Integer
            wn_codigo = txtLancamento.Text
            Call carrega_lancamento(wn_codigo)

            If tbCPNota.Rows.Count = 0 Then
                Call mensagem("Atenção!", "Número de Lançamento não encontrado.")
                Exit Sub
            End If

            GridView1.Focus()
        End If
    End Sub


    ' Supplier code used by the filter; set only by a confirmed pick in GroupControl9.
    Private wn_fornecedorfiltro As Integer = 0

    ''' <summary>
    ''' Only a confirmed pick updates the label and the code that SimpleButton5 filters on.
    ''' </summary>
    Private Sub GroupControl9_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl9.CustomButtonClick
        ' codigo and confirma are reset so a value left over from an earlier picker use is not
        ' read as a new confirmation.
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()

        If stFornecedor.confirma = True Then
            lblFornecedor.Text = stFornecedor.fantasia
            wn_fornecedorfiltro = stFornecedor.codigo
        End If
    End Sub


    ''' <summary>
    ''' Replaces tbCPNota with the server's rows for one code and rebinds the grid. Returns True
    ''' even when no row came back, so callers check Rows.Count. Returns False after an error
    ''' message when the call throws.
    ''' </summary>
    Function carrega_lancamento(ByVal wn_codigo As Integer) As Boolean
        tbCPNota.Rows.Clear()
        Try
            Call exibir_aguardando()

            If (wc_tipoacesso = "D") Then
                ' This assignment swaps in a new table object, so the binding source must be
                ' pointed at it again below. Without that, the grid would stay on the old, cleared
                ' table.
                tbCPNota = webservicelocal.dsPagar_consulta_cnota_codigo(wc_wregcliente, wn_codigo)
            Else
                Dim pxy_pnota As New webSyteLio.ServiceSoapClient
                pxy_pnota = criar_obj_web(0)
                tbCPNota = pxy_pnota.dsPagar_consulta_cnota_codigo(wc_wregcliente, wn_codigo)
            End If

            Call fechar_aguardando()

            ConsultacnotaBindingSource.DataSource = tbCPNota

            carrega_lancamento = True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            carrega_lancamento = False
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Creates a new entry. A supplier is picked first, then frmNotasLancar opens with codnota 0.
    ''' cmdEditarLancamento instead passes the focused row's code. Cancelling the picker stops here.
    ''' </summary>
    Private Sub cmdNovo1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo1.ItemClick
        ' stFornecedor is also used by the supplier filter picker. The filter keeps its own copy
        ' of the chosen code, so this reset and dialog do not change what SimpleButton5 reads.
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()

        If Not stFornecedor.confirma Then
            Exit Sub
        End If

        stPagarNota.codigofornecedor = stFornecedor.codigo

        stPagarNota.codnota = 0
        ' confirma gets 0 here but is compared with True afterwards; implicit conversion makes 0
        ' equal False until frmNotasLancar sets it.
        stPagarNota.confirma = 0
        stPagarNota.exibirsalvar = True
        stPagarNota.nomeform = Me.Name

        frmNotasLancar.ShowDialog()

        ' RefreshDataSource only redraws the grid from the current tbCPNota; nothing is reloaded
        ' from the server here.
        If stPagarNota.confirma = True Then
            GridControl1.RefreshDataSource()
            GridView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same supplier pick, then opens frmNotasLancarUnica. Only codigofornecedor is set in
    ''' stPagarNota, and the grid is not refreshed afterwards.
    ''' </summary>
    Private Sub cmdNovo2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo2.ItemClick
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()

        If stFornecedor.confirma Then
            stPagarNota.codigofornecedor = stFornecedor.codigo
            frmNotasLancarUnica.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as cmdNovo2, opening frmNotasLancarPaga.
    ''' </summary>
    Private Sub cmdNovo3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo3.ItemClick
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()

        If stFornecedor.confirma Then
            stPagarNota.codigofornecedor = stFornecedor.codigo
            frmNotasLancarPaga.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' The grid index from wn_linhadev is used directly as a row index into tbCPNota.Rows to read
    ''' the entry's code for frmNotasLancar.
    ''' </summary>
    Private Sub cmdEditarLancamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarLancamento.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        stPagarNota.codnota = tbCPNota.Rows(wn_linhadev(GridView1)).Item("codigo")

        stPagarNota.confirma = 0
        stPagarNota.exibirsalvar = True
        stPagarNota.nomeform = Me.Name

        frmNotasLancar.ShowDialog()

        If stPagarNota.confirma = True Then
            GridControl1.RefreshDataSource()
            GridView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Deletion runs in a fixed order: check for paid titles, ask the user, delete on the server,
    ''' then remove the local row. Each step exits on failure, so the local table changes only after
    ''' the server reports success.
    ''' </summary>
    Private Sub cmdExcluirLanca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLanca.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        stPagarNota.codnota = tbCPNota.Rows(wn_linhadev(GridView1)).Item("codigo")

        If Not verifica_titulos_pagos(stPagarNota.codnota) Then
            Exit Sub
        End If

        If Not confirma("Excluir", "Pode excluir o lançamento do fornecedor " & tbCPNota.Rows(wn_linhadev(GridView1)).Item("fornecedor_descricao") & " ?", True) Then
            Exit Sub
        End If

        If Not exclui_lancamento(stPagarNota.codnota) Then
            Exit Sub
        End If

        ' Delete only marks the row; AcceptChanges then removes it from the table, so the grid
        ' stops showing it without a reload.
        tbCPNota.Rows(wn_linhadev(GridView1)).Delete()
        tbCPNota.AcceptChanges()
    End Sub

    Private Sub cmdArquivoDigital_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdArquivoDigital.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The archive dialog opens only when configura_pastas_digitais succeeds.
        If Not configura_pastas_digitais() Then
            Exit Sub
        End If

        ' stDigital carries two display labels plus origem 7 and the entry code, which together
        ' identify what the archive belongs to.
        stDigital.label1 = "CONTAS À PAGAR"

        stDigital.label2 = tbCPNota.Rows.Item(wn_linhadev(GridView1)).Item("fornecedor_descricao")
        stDigital.origem = 7
        stDigital.codorigem = tbCPNota.Rows.Item(wn_linhadev(GridView1)).Item("codigo")
        frmDigital.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prefills a new FINANCEIRO call in frmChamadosIncluir with a text summary of the focused
    ''' entry.
    ''' </summary>
    Private Sub cmdConferidoRetaguarda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConferidoRetaguarda.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim wc_mensagem As String = ""
        Dim wrow As DataRow = tbCPNota.Rows(wn_linhadev(GridView1))

        wc_mensagem &= "Nº LANÇAMENTO: " & wrow.Item("codigo") & " - FORNECEDOR: " & wrow.Item("fornecedor_descricao") & vbNewLine
        wc_mensagem &= "GRUPO: " & wrow.Item("grupo_descricao") & " - SUBGRUPO: " & wrow.Item("subgrupo_descricao") & vbNewLine

        ' "n2" formats with the current culture's separators and two decimals. For example, 1234.5
        ' becomes "1,234.50" under an English culture.
        wc_mensagem &= "VALOR: " & Format(wrow.Item("vlliquido"), "n2")

        wrow = Nothing

        stChamado.descricao = wc_mensagem
        stChamado.confirma = False
        stChamado.nomeform = Me.Name
        stChamado.cod_tipo = 5 'financeiro
        stChamado.cod_cliente = 0
        stChamado.descricao_tipo = "FINANCEIRO"
        frmChamadosIncluir.ShowDialog()
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        Call botao_imprimir(Me.GridControl1, Me.GridView1, "Lançamento de Notas", True)
    End Sub

    ''' <summary>
    ''' Asks the server to cancel the open installments of the focused entry. No grid refresh
    ''' follows, so displayed values stay as loaded.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        stPagarNota.codnota = tbCPNota.Rows(wn_linhadev(GridView1)).Item("codigo")

        If Not confirma("Cancelar em Aberto", "Pode cancelar todas as parcelas em Aberto deste lançamento ?", True) Then
            Exit Sub
        End If

        ' wl_funcao becomes False only if the call throws. Finally closes the wait indicator in
        ' both outcomes.
        Dim wl_funcao As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                Call exibir_aguardando()
                dt = webservicelocal.frmTitulo_Pagar_Cancelar_em_Aberto(wc_wregcliente, stPagarNota.codnota)
            Catch ex As Exception
                wl_funcao = False
            Finally
                Call fechar_aguardando()
            End Try

        Else
            Try
                Call exibir_aguardando()
                Dim pxy_ln As New webSyteLio.ServiceSoapClient
                pxy_ln = criar_obj_web(0)
                dt = pxy_ln.frmTitulo_Pagar_Cancelar_em_Aberto(wc_wregcliente, stPagarNota.codnota)
            Catch ex As Exception
                wl_funcao = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        If Not wl_funcao Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else

            ' Reads row 0, so the server result is expected to hold at least one row. "vf" False
            ' means the server refused, and "mensagem" gives the reason.
            If dt.Rows(0).Item("vf") = False Then
                Call erro_comum(dt.Rows(0).Item("mensagem"))
            Else
                Call mensagem("Atenção!", "Cancelamento efetuado com sucesso!")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Returns True only when the call succeeds, "vf" is True and "codigo" in row 0 is 0. For
    ''' example, codigo 0 allows deletion, while codigo 37 shows the paid-titles message and returns
    ''' False. Connection failures and server refusals also return False after a message.
    ''' </summary>
    Function verifica_titulos_pagos(ByVal wn_codigonota As Integer) As Boolean
        Dim wl_funcao As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                Call exibir_aguardando()
                dt = webservicelocal.dsPagar_verifica_titulos_pagos(wc_wregcliente, wn_codigonota)
            Catch ex As Exception
                wl_funcao = False
            Finally
                Call fechar_aguardando()
            End Try

        Else
            Try
                Call exibir_aguardando()
                Dim pxy_ln As New webSyteLio.ServiceSoapClient
                pxy_ln = criar_obj_web(0)
                dt = pxy_ln.dsPagar_verifica_titulos_pagos(wc_wregcliente, wn_codigonota)
            Catch ex As Exception
                wl_funcao = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        If Not wl_funcao Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            verifica_titulos_pagos = False
            Exit Function
        Else

            If dt.Rows(0).Item("vf") = False Then
                Call erro_comum(dt.Rows(0).Item("mensagem"))
                verifica_titulos_pagos = False

                Exit Function
            Else


                If dt.Rows(0).Item("codigo") <> 0 Then
                    Call mensagem("Atenção!", "Este lançamento possui titulos pagos. Não pode ser excluído.")
                    verifica_titulos_pagos = False
                    Exit Function
                End If

            End If

        End If
        verifica_titulos_pagos = True
    End Function

    ''' <summary>
    ''' Deletes the entry on the server. Returns True only when the call succeeds and row 0's "vf"
    ''' is True; otherwise it shows the connection error or the server's "mensagem" and returns
    ''' False.
    ''' </summary>
    Function exclui_lancamento(ByVal wn_codigonota As Integer) As Boolean
        Dim wl_funcao As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                Call exibir_aguardando()
                dt = webservicelocal.frmNotas_Excluir(wc_wregcliente, wn_codigonota)
            Catch ex As Exception
                wl_funcao = False
            Finally
                Call fechar_aguardando()
            End Try

        Else
            Try
                Call exibir_aguardando()
                Dim pxy_ln As New webSyteLio.ServiceSoapClient
                pxy_ln = criar_obj_web(0)
                dt = pxy_ln.frmNotas_Excluir(wc_wregcliente, wn_codigonota)
            Catch ex As Exception
                wl_funcao = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        If Not wl_funcao Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            exclui_lancamento = False
            Exit Function
        Else

            If dt.Rows(0).Item("vf") = False Then
                Call erro_comum(dt.Rows(0).Item("mensagem"))
                exclui_lancamento = False

                Exit Function
            End If
        End If
        exclui_lancamento = True
    End Function


    ''' <summary>
    ''' Runs the filtered search. Each inactive criterion (radio value 2) becomes a range wide
    ''' enough to match everything, while an active one collapses its range to a single value. For
    ''' example, supplier 42 sends 42 to 42, and groups stay 0 to 999999.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The search is refused only when all three radios are at 2 and the note text is blank. A
        ' note number alone is enough.
        If Me.radioFornecedor.EditValue = 2 And Me.radioEmissao.EditValue = 2 And Me.radioGrupo.EditValue = 2 And Trim(txtNota.Text) = "" Then
            Call mensagem("Atenção!", "Você deve selecionar pelo menos um filtro.")
            Exit Sub
        End If

        Dim wc_nota As String = Trim(txtNota.Text)
        Dim wn_fornecedordei As Integer = 0
        Dim wn_fornecedorate As Integer = 999999

        Dim wn_grupodei As Integer = 0
        Dim wn_grupoate As Integer = 999999

        ' CDate parses these literals with the current culture's date settings.
        Dim wd_dtemissao1 As Date = CDate("01/01/1980")
        Dim wd_dtemissao2 As Date = CDate("31/12/2050")

        If Me.radioFornecedor.EditValue = 1 Then
            ' wn_fornecedorfiltro stays 0 until a pick in GroupControl9 is confirmed, so an active
            ' supplier filter without a pick searches supplier 0.
            wn_fornecedordei = wn_fornecedorfiltro
            wn_fornecedorate = wn_fornecedorfiltro
        End If

        If Me.radioGrupo.EditValue = 1 Then
            wn_grupodei = lookGrupo.EditValue
            wn_grupoate = lookGrupo.EditValue
        End If

        If Me.radioEmissao.EditValue = 1 Then
            wd_dtemissao1 = dtEmissao1.DateTime
            wd_dtemissao2 = dtEmissao2.DateTime
        End If

        ' data12 is applied to both bounds whether or not the date filter is active.
        wd_dtemissao1 = data12(wd_dtemissao1)
        wd_dtemissao2 = data12(wd_dtemissao2)

        tbCPNota.Rows.Clear()
        Try
            Call exibir_aguardando()

            If (wc_tipoacesso = "D") Then
                tbCPNota = webservicelocal.dsPagar_consulta_cnota_filtros(wc_wregcliente, wc_nota, wn_fornecedordei, wn_fornecedorate, wn_grupodei, wn_grupoate, wd_dtemissao1, wd_dtemissao2)
            Else
                Dim pxy_pnota As New webSyteLio.ServiceSoapClient
                pxy_pnota = criar_obj_web(0)
                tbCPNota = pxy_pnota.dsPagar_consulta_cnota_filtros(wc_wregcliente, wc_nota, wn_fornecedordei, wn_fornecedorate, wn_grupodei, wn_grupoate, wd_dtemissao1, wd_dtemissao2)
            End If

            Call fechar_aguardando()

            ' An empty result is handled like a load failure: the error message is shown and the
            ' binding source is not pointed at the new table.
            If tb_Vazia(tbCPNota) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ConsultacnotaBindingSource.DataSource = tbCPNota
            GridView1.Focus()
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The layout is stored under the form's Name, and cmdExcluiLayout2 removes it using the
        ' same key.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        Call excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Dispose closes the form and releases its controls.
        Dispose()
    End Sub
End Class
