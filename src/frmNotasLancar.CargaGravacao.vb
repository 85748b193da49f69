' Loads a payable note with its installment titles, shows them for editing, and saves the edits
' back as a set of differences. On load, carrega_dataset fills the shared tables and binding
' sources from either the local web service or a SOAP client. The header editors are then filled
' with defaults or from the note's first row, and tbTitulo is copied into tbTituloCompara as the
' baseline. On save, the header and titles are split into header, include, alter and delete tables
' and sent in one call. On success the parent frmNotas table is updated in place and the form
' disposes itself, with stPagarNota, stFornecedor and stUsuario carrying the shared state.
Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order matters here: the grid layout is restored first, carrega_dataset must succeed before
    ''' any editor reads tbCPNota, and the baseline copy is taken only after every field is filled,
    ''' so the save diff starts from what was loaded.
    ''' </summary>
    Private Sub frmNotasLancar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call carregar_layout_grid(GridView1, Me.Name)


        ' These links follow exibirsalvar here, but the Select Case at the end of this method sets
        ' the same four links again from nomeform, so that later value is what the user sees.
        Me.navSalvar.Visible = stPagarNota.exibirsalvar
        Me.navIncluirParcelas.Visible = stPagarNota.exibirsalvar
        Me.navExcluirLinha.Visible = stPagarNota.exibirsalvar
        Me.navExcluirTodasLinhas.Visible = stPagarNota.exibirsalvar

        ' On failure the error was already shown inside carrega_dataset; the form disposes itself
        ' and returns before any code reads tbCPNota.Rows(0).
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' A codnota of 0 means a new note. The supplier label takes whatever stFornecedor last
        ' held, the emission date defaults to today, and the cost center falls back to the default
        ' code taken from tbCentroCusto.
        If stPagarNota.codnota = 0 Then
            LabelControl1.Text = "NOVO"
            LabelControl3.Text = stFornecedor.fantasia
            DateEdit1.DateTime = Today
            TextEdit1.Text = ""
            SearchLookUpEdit1.EditValue = 0
            LookUpEdit1.EditValue = retorna_codigo_padrao_pagar(tbCentroCusto)
            CalcEdit1.Value = 0.0
            CalcEdit2.Value = 0.0
            CalcEdit3.Value = 0.0
            RadioGroup1.EditValue = "N"
            MemoEdit1.Text = ""
        Else
            ' For an existing note only the first row is read. The supplier code is also copied
            ' into stPagarNota, so saving reuses it unless SimpleButton1 replaces it.
            With tbCPNota.Rows(0)
                LabelControl1.Text = .Item("codigo")
                LabelControl3.Text = .Item("fornecedor_descricao")
                DateEdit1.DateTime = .Item("dtemissao")
                TextEdit1.Text = .Item("nota")
                SearchLookUpEdit1.EditValue = .Item("cod_subgrupo")
                LookUpEdit1.EditValue = .Item("cod_ccusto")
                CalcEdit1.EditValue = .Item("vlbruto")
                CalcEdit2.EditValue = .Item("vldesconto")
                CalcEdit3.EditValue = .Item("vlliquido")
                stPagarNota.codigofornecedor = .Item("cod_fornecedor")
                RadioGroup1.EditValue = .Item("automatico")
                MemoEdit1.Text = .Item("obs")
            End With
        End If
        ' DataTable.Copy clones both structure and rows, so grid edits made to tbTitulo through
        ' CptituloBindingSource leave this baseline untouched; navSalvar compares against it to
        ' find altered and removed titles.
        tbTituloCompara = tbTitulo.Copy

        Me.GridView1.ExpandAllGroups()

        ' Only when opened from frmNotas are the editing links and fraLayout shown; any other
        ' value of nomeform hides them, leaving a view with no save path.
        Select Case stPagarNota.nomeform
            Case "frmNotas"
                Me.navSalvar.Visible = True
                Me.navIncluirParcelas.Visible = True
                Me.navExcluirLinha.Visible = True
                Me.navExcluirTodasLinhas.Visible = True

                Me.fraLayout.Visible = True

            Case Else


                Me.navSalvar.Visible = False
                Me.navIncluirParcelas.Visible = False
                Me.navExcluirLinha.Visible = False
                Me.navExcluirTodasLinhas.Visible = False

                Me.fraLayout.Visible = False

        End Select
    End Sub
    ''' <summary>
    ''' Returns True only when all lookups loaded and the binding sources were pointed at the new
    ''' tables. The fields are reassigned to the tables the service returns, which is why every
    ''' binding source is rebound below after each load.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbCPNota.Rows.Clear()
        tbFormapagto.Rows.Clear()
        tbContaCorrente.Rows.Clear()
        tbLocalTitulo.Rows.Clear()
        tbTitulo.Rows.Clear()
        tbSelecionaGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            exibir_aguardando()
            ' A wc_tipoacesso of "D" uses webservicelocal; any other value builds a SOAP client.
            ' Both branches make the same seven calls with the same arguments, so a change to one
            ' must be mirrored in the other.
            If wc_tipoacesso = "D" Then


                tbCPNota = webservicelocal.dsPagar_editar_cnota_codigo(wc_wregcliente, stPagarNota.codnota)
                tbFormapagto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
                tbContaCorrente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbLocalTitulo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
                tbTitulo = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "cp_titulo", "dtvencimento", "cod_nota", stPagarNota.codnota)
                tbSelecionaGrupo = webservicelocal.dsPagar_selecionagrupo(wc_wregcliente)
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            Else
                Dim vX As New webSyteLio.ServiceSoapClient
                vX = criar_obj_web(0)
                tbCPNota = vX.dsPagar_editar_cnota_codigo(wc_wregcliente, stPagarNota.codnota)
                tbFormapagto = vX.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
                tbContaCorrente = vX.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbLocalTitulo = vX.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
                tbTitulo = vX.carrega_cadastro_padrao_int(wc_wregcliente, "cp_titulo", "dtvencimento", "cod_nota", stPagarNota.codnota)
                tbSelecionaGrupo = vX.dsPagar_selecionagrupo(wc_wregcliente)
                tbCentroCusto = vX.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            End If
            fechar_aguardando()
            ' tbCPNota is not part of this check, so a note query returning no rows passes here.
            ' If tb_Vazia reports any one of the other six tables as empty, the load is rejected.
            If tb_Vazia(tbFormapagto) Or tb_Vazia(tbContaCorrente) Or tb_Vazia(tbLocalTitulo) Or tb_Vazia(tbTitulo) Or tb_Vazia(tbSelecionaGrupo) Or tb_Vazia(tbCentroCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpformapagtoBindingSource.DataSource = tbFormapagto
            CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            CplocaltituloBindingSource.DataSource = tbLocalTitulo
            CptituloBindingSource.DataSource = tbTitulo
            SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo
            CpccustoBindingSource.DataSource = tbCentroCusto
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' confirma is reset before the modal call, so closing frmFornecedor without choosing keeps the
    ''' current supplier code and label. The other flags are set beforehand so the dialog has them
    ''' when it opens.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()
        If stFornecedor.confirma Then
            stPagarNota.codigofornecedor = stFornecedor.codigo
            LabelControl3.Text = stFornecedor.fantasia
        End If
    End Sub
    ''' <summary>
    ''' When neither the header nor the titles changed, the form just closes without a server call.
    ''' Otherwise the edits are validated, packed into four tables and sent in a single
    ''' frmNotasLancar_Salvar call together with the vcabec and vtitulo flags.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim vcabec As Boolean = False
        Dim vtitulo As Boolean = False
        vcabec = verifica_altera_cabecalho()
        vtitulo = verifica_altera_titulo()

        If vcabec Or vtitulo Then
            ' A failed validation returns with the form still open and the user's edits intact.
            If consiste_campos() = False Then Exit Sub
            Dim l As Integer
            Dim c As Integer
            Dim vAlt As Boolean
            Dim vinc As Boolean

            ' These tables are the save payload. Column names and types must match what
            ' frmNotasLancar_Salvar reads. Amounts travel as Decimal.
            Dim cabecalho As New DataTable("cabecalho")
            cabecalho.Columns.Add("nota", GetType(String))
            cabecalho.Columns.Add("cod_ccusto", GetType(Integer))
            cabecalho.Columns.Add("cod_fornecedor", GetType(Integer))
            cabecalho.Columns.Add("cod_grupo", GetType(Integer))
            cabecalho.Columns.Add("cod_subgrupo", GetType(Integer))
            cabecalho.Columns.Add("dtemissao", GetType(Date))
            cabecalho.Columns.Add("vlbruto", GetType(Decimal))
            cabecalho.Columns.Add("vldesconto", GetType(Decimal))
            cabecalho.Columns.Add("vlliquido", GetType(Decimal))
            cabecalho.Columns.Add("cod_usuario", GetType(Integer))
            cabecalho.Columns.Add("automatico", GetType(String))
            cabecalho.Columns.Add("obs", GetType(String))
            Dim tituloincluir As New DataTable("tituloincluir")
            tituloincluir.Columns.Add("nparcela", GetType(Integer))
            tituloincluir.Columns.Add("titulo", GetType(String))
            tituloincluir.Columns.Add("cod_local", GetType(Integer))
            tituloincluir.Columns.Add("dtvencimento", GetType(Date))
            tituloincluir.Columns.Add("vloriginal", GetType(Decimal))
            tituloincluir.Columns.Add("vldesconto", GetType(Decimal))
            tituloincluir.Columns.Add("documento", GetType(String))
            tituloincluir.Columns.Add("cod_cc", GetType(Integer))
            tituloincluir.Columns.Add("cod_formapagto", GetType(Integer))
            tituloincluir.Columns.Add("dtpagamento", GetType(Date))
            Dim tituloalterar As New DataTable("tituloalterar")
            tituloalterar.Columns.Add("codigo", GetType(Integer))
            tituloalterar.Columns.Add("nparcela", GetType(Integer))
            tituloalterar.Columns.Add("titulo", GetType(String))
            tituloalterar.Columns.Add("cod_local", GetType(Integer))
            tituloalterar.Columns.Add("dtvencimento", GetType(Date))
            tituloalterar.Columns.Add("vloriginal", GetType(Decimal))
            tituloalterar.Columns.Add("vldesconto", GetType(Decimal))
            tituloalterar.Columns.Add("documento", GetType(String))
            Dim tituloexcluir As New DataTable("tituloexcluir")
            tituloexcluir.Columns.Add("codigo", GetType(Integer))


            'cabecalho
            If vcabec Then
                ' The header table keeps its columns but gets no row when only the titles changed;
                ' vcabec is passed to the save call alongside it.
                cabecalho.Rows.Add()
                With cabecalho.Rows(0)
                    .Item("nota") = Trim(TextEdit1.Text)
                    .Item("cod_ccusto") = LookUpEdit1.EditValue
                    .Item("cod_fornecedor") = stPagarNota.codigofornecedor
                    ' cod_grupo has no editor of its own; it is looked up in tbSelecionaGrupo by
                    ' the chosen subgroup code, so on this path the group always follows the
                    ' subgroup.
                    .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue)
                    .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
                    ' Dates in the payload pass through data12, while the copy written to
                    ' frmNotas.tbCPNota after a successful save uses the raw DateTime.
                    .Item("dtemissao") = data12(DateEdit1.DateTime)
                    .Item("vlbruto") = CalcEdit1.EditValue
                    .Item("vldesconto") = CalcEdit2.EditValue
                    .Item("vlliquido") = CalcEdit3.EditValue
                    .Item("cod_usuario") = stUsuario.codigo
                    .Item("automatico") = RadioGroup1.EditValue
                    .Item("obs") = Trim(MemoEdit1.Text)
                End With
            End If

            If vtitulo Then
                'verifica incluir titulos
                For l = 0 To tbTitulo.Rows.Count - 1
                    ' A codigo of 0 marks a title not yet stored, which is sent whole in
                    ' tituloincluir, including cod_cc and cod_formapagto; dtpagamento is not
                    ' filled here.
                    If tbTitulo.Rows(l).Item("codigo") = 0 Then 'novo registro incluir
                        tituloincluir.Rows.Add()
                        With tituloincluir.Rows(tituloincluir.Rows.Count - 1)
                            .Item("titulo") = tbTitulo.Rows(l).Item("titulo")
                            .Item("nparcela") = tbTitulo.Rows(l).Item("nparcela")
                            .Item("cod_local") = tbTitulo.Rows(l).Item("cod_local")
                            .Item("dtvencimento") = data12(tbTitulo.Rows(l).Item("dtvencimento"))
                            .Item("vloriginal") = tbTitulo.Rows(l).Item("vloriginal")
                            .Item("vldesconto") = tbTitulo.Rows(l).Item("vldesconto")
                            .Item("documento") = tbTitulo.Rows(l).Item("documento")
                            .Item("cod_cc") = tbTitulo.Rows(l).Item("cod_cc")
                            .Item("cod_formapagto") = tbTitulo.Rows(l).Item("cod_formapagto")
                        End With
                    End If
                Next

                'verificar que alterou
                For l = 0 To tbTituloCompara.Rows.Count - 1
                    ' Each baseline title is matched by codigo against the current rows, and a
                    ' match that differs in any of the seven fields becomes one tituloalterar row
                    ' carrying the current values. Example: the baseline holds codes 5 and 7, and
                    ' the current rows are 5, with vloriginal changed from 100 to 120, and a new
                    ' 0. The loop above puts the 0 row in tituloincluir, this loop puts 5 in
                    ' tituloalterar, and the next loop puts 7 in tituloexcluir.
                    vAlt = False
                    For c = 0 To tbTitulo.Rows.Count - 1
                        If tbTituloCompara.Rows(l).Item("codigo") = tbTitulo.Rows(c).Item("codigo") Then
                            With tbTitulo.Rows(c)
                                ' Only these seven fields count as a change: they are the grid's
                                ' editable columns. cod_cc and cod_formapagto are read-only there
                                ' (colcod_cc, colcod_formapagto), so tituloalterar has no columns
                                ' for them.
                                If .Item("nparcela") <> tbTituloCompara.Rows(l).Item("nparcela") Then vAlt = True
                                If .Item("titulo") <> tbTituloCompara.Rows(l).Item("titulo") Then vAlt = True
                                If .Item("dtvencimento") <> tbTituloCompara.Rows(l).Item("dtvencimento") Then vAlt = True
                                If .Item("vloriginal") <> tbTituloCompara.Rows(l).Item("vloriginal") Then vAlt = True
                                If .Item("vldesconto") <> tbTituloCompara.Rows(l).Item("vldesconto") Then vAlt = True
                                If .Item("cod_local") <> tbTituloCompara.Rows(l).Item("cod_local") Then vAlt = True
                                If .Item("documento") <> tbTituloCompara.Rows(l).Item("documento") Then vAlt = True


                            End With
                            If vAlt Then
                                tituloalterar.Rows.Add()
                                With tituloalterar.Rows(tituloalterar.Rows.Count - 1)
                                    .Item("codigo") = tbTitulo.Rows(c).Item("codigo")
                                    .Item("nparcela") = tbTitulo.Rows(c).Item("nparcela")
                                    .Item("titulo") = tbTitulo.Rows(c).Item("titulo")
                                    .Item("cod_local") = tbTitulo.Rows(c).Item("cod_local")
                                    .Item("dtvencimento") = data12(tbTitulo.Rows(c).Item("dtvencimento"))
                                    .Item("vloriginal") = tbTitulo.Rows(c).Item("vloriginal")
                                    .Item("vldesconto") = tbTitulo.Rows(c).Item("vldesconto")
                                    .Item("documento") = tbTitulo.Rows(c).Item("documento")
                                End With
                            End If
                        End If
                    Next
                Next
                ' A baseline title whose codigo no longer appears anywhere in tbTitulo was removed
                ' since load, so only its code is sent for deletion.
                For l = 0 To tbTituloCompara.Rows.Count - 1
                    vinc = True
                    For c = 0 To tbTitulo.Rows.Count - 1
                        If tbTituloCompara.Rows(l).Item("codigo") = tbTitulo.Rows(c).Item("codigo") Then
                            vinc = False
                            Exit For
                        End If
                    Next
                    If vinc Then
                        tituloexcluir.Rows.Add()
                        With tituloexcluir.Rows(tituloexcluir.Rows.Count - 1)
                            .Item("codigo") = tbTituloCompara.Rows(l).Item("codigo")
                        End With
                    End If
                Next
            End If


            ' vAltDados turns False only when the save call throws. The exception is then
            ' discarded and the user sees a generic connection message instead of its text.
            Dim vAltDados As Boolean = True
            Dim tbRet As New DataTable
            If wc_tipoacesso = "D" Then

                Try
                    exibir_aguardando()
                    tbRet = webservicelocal.frmNotasLancar_Salvar(wc_wregcliente, stPagarNota.codnota, vcabec, vtitulo, cabecalho, tituloincluir, tituloalterar, tituloexcluir, False)
                Catch ex As Exception
                    vAltDados = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim vX As New webSyteLio.ServiceSoapClient
                    vX = criar_obj_web(0)
                    tbRet = vX.frmNotasLancar_Salvar(wc_wregcliente, stPagarNota.codnota, vcabec, vtitulo, cabecalho, tituloincluir, tituloalterar, tituloexcluir, False)
                Catch ex As Exception
                    vAltDados = False
                Finally
                    fechar_aguardando()
                End Try
            End If

            If vAltDados = False Then
                Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The service answers in its first row: a vf of False comes with an error text in
                ' mensagem, and a vf of True comes with the stored note's codigo.
                If tbRet.Rows(0).Item("vf") = False Then
                    Call erro_comum(tbRet.Rows(0).Item("mensagem"))
                Else
                    Dim pos As Integer
                    ' The parent list is patched locally instead of reloaded. A new note appends a
                    ' row, while an edited note overwrites the row under the focused line of
                    ' frmNotas.GridView1, which must therefore still be the note that opened this
                    ' form.
                    If stPagarNota.codnota = 0 Then
                        frmNotas.tbCPNota.Rows.Add()
                        pos = frmNotas.tbCPNota.Rows.Count - 1
                    Else
                        pos = wn_linhadev(frmNotas.GridView1)
                    End If
                    With frmNotas.tbCPNota.Rows(pos)
                        ' codigo comes from the server, so a new note gets its real key here. The
                        ' description columns are filled from the lookups and labels, so the
                        ' parent grid can show names without another query.
                        .Item("codigo") = tbRet.Rows(0).Item("codigo")
                        .Item("nota") = Trim(TextEdit1.Text)
                        .Item("cod_ccusto") = LookUpEdit1.EditValue
                        .Item("cod_fornecedor") = stPagarNota.codigofornecedor
                        .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue)
                        .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
                        .Item("dtemissao") = DateEdit1.DateTime
                        .Item("vlbruto") = CalcEdit1.EditValue
                        .Item("vldesconto") = CalcEdit2.EditValue
                        .Item("vlliquido") = CalcEdit3.EditValue
                        .Item("cod_usuario") = stUsuario.codigo
                        .Item("obs") = Trim(MemoEdit1.Text)
                        .Item("ccusto_descricao") = LookUpEdit1.Text
                        .Item("fornecedor_descricao") = LabelControl3.Text
                        .Item("grupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_grupo", SearchLookUpEdit1.EditValue)
                        .Item("subgrupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_subgrupo", SearchLookUpEdit1.EditValue)
                        .Item("usuario_descricao") = stUsuario.descricao
                        ' AcceptChanges marks the parent rows unchanged, so these local edits do
                        ' not show up there as pending modifications.
                        frmNotas.tbCPNota.AcceptChanges()
                    End With

                    ' This handler sets confirma only after a successful save; a failed save or an
                    ' unchanged form never sets it.
                    stPagarNota.confirma = True
                    Me.Dispose()

                End If
            End If
        Else
            Me.Dispose()

        End If
    End Sub
    ''' <summary>
    ''' Opens the installment dialog modally; this handler does nothing further once the dialog
    ''' closes.
    ''' </summary>
    Private Sub navIncluirParcelas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirParcelas.LinkClicked
        frmNotasLancarParcelamento.ShowDialog()

    End Sub

End Class
