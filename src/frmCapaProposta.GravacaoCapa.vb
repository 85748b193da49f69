' Loads, checks and saves the cover of an insurance proposal and keeps its list of items in step
' with it. carrega_dataset fills dsCapa from one of two services, chosen by wc_tipoacesso, and
' binds its tables to the form; every other method reads those tables, so it must run first.
' stProposta.operacao ("N", "NA" or "A") decides which key is sent on load and save. Saving runs
' consiste_capa first, then sends a copy of SegProposta. After the first successful save of a new
' proposal, the form switches to "A" and takes a new tbCapaCompara snapshot, so later saves detect
' changes against the saved state.
Imports DevExpress.XtraBars

Partial Public Class frmCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each operation sends only one key and zeros the others: "N" sends cod_ramo, "NA" sends
    ''' chavepasta and "A" sends chave. Returns True once every binding source is assigned. Returns
    ''' False after showing the error when an exception occurs or when no tables come back.
    ''' </summary>
    Public Function carrega_dataset()
        dsCapa.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Select Case stProposta.operacao
                    Case "N"
                        dsCapa = webservicelocal.dsSeguros_capacompleta(wc_wregcliente, 0, 0, stProposta.cod_ramo, "N", stProposta.codcli)
                    Case "NA"
                        dsCapa = webservicelocal.dsSeguros_capacompleta(wc_wregcliente, 0, stProposta.chavepasta, 0, "NA", stProposta.codcli)
                    Case "A"
                        dsCapa = webservicelocal.dsSeguros_capacompleta(wc_wregcliente, stProposta.chave, 0, 0, "A", stProposta.codcli)

                End Select

            Else
                Dim websytelio As New webSyteLio.ServiceSoapClient
                websytelio = criar_obj_web(0)

                Select Case stProposta.operacao
                    Case "N"
                        dsCapa = websytelio.dsSeguros_capacompleta(wc_wregcliente, 0, 0, stProposta.cod_ramo, "N", stProposta.codcli)
                    Case "NA"
                        dsCapa = websytelio.dsSeguros_capacompleta(wc_wregcliente, 0, stProposta.chavepasta, 0, "NA", stProposta.codcli)
                    Case "A"
                        dsCapa = websytelio.dsSeguros_capacompleta(wc_wregcliente, stProposta.chave, 0, 0, "A", stProposta.codcli)
                End Select
            End If
            fechar_aguardando()
            ' Tables were cleared above, so this also catches an operacao outside the three
            ' handled cases, which leaves dsCapa empty.
            If dsCapa.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            ' Tables are looked up by name, so these names must match the ones the service
            ' returns.
            AtipopropostaBindingSource.DataSource = dsCapa.Tables("TipoProposta")
            ProdutoresBindingSource.DataSource = dsCapa.Tables("Produtores")
            SeguradorasBindingSource.DataSource = dsCapa.Tables("Seguradoras")
            SegpropostaBindingSource.DataSource = dsCapa.Tables("SegProposta")

            SegitensBindingSource.DataSource = dsCapa.Tables("SegItem")
            BindingSourcePasta.DataSource = dsCapa.Tables("SegPasta")
            RamosBindingSource.DataSource = dsCapa.Tables("Ramo")
            AtruefalseBindingSource.DataSource = dsCapa.Tables("a_truefalse")
            AstatuspropostaBindingSource.DataSource = dsCapa.Tables("a_statusproposta")
            SeggrupoBindingSource.DataSource = dsCapa.Tables("seg_grupo")
            SeguradoraprodutoBindingSource.DataSource = dsCapa.Tables("seguradora_produto")
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        'atencao LookUpEdit1.EditValue retorna o codigo do grid

        If wl_primeira Then
            Exit Sub

        End If

        ' ItemIndex is used as a row index into TipoProposta, so it relies on the lookup listing
        ' rows in table order; -1 means nothing is selected.
        If dsCapa.Tables("TipoProposta").Rows.Count = 0 Or LookUpEdit1.ItemIndex = -1 Then
            Exit Sub
        End If
        ' The row's "endosso" flag shows or hides the endorsement frame, and its "codigo" filters
        ' the endorsement types.
        fraEndosso.Visible = dsCapa.Tables("TipoProposta").Rows(LookUpEdit1.ItemIndex)("endosso")
        acertar_combo_endosso(dsCapa.Tables("TipoProposta").Rows(LookUpEdit1.ItemIndex)("codigo"))

    End Sub
    ''' <summary>
    ''' Works on a copy of "tipoendosso" so the deletions never touch dsCapa. Type 3 keeps only rows
    ''' with cancela False; every other type keeps only rows with cancela True. Example: for type 4
    ''' with cancela values True, False, True, two rows remain.
    ''' </summary>
    Function acertar_combo_endosso(wn_tipoproposta As Integer)
        tbTipoEndosso = dsCapa.Tables("tipoendosso").Copy
        ' Walking from the end keeps the remaining indexes valid even when Delete removes a row at
        ' once, as it does for rows still in the Added state.
        For n As Integer = tbTipoEndosso.Rows.Count - 1 To 0 Step -1

            If wn_tipoproposta = 3 Then
                If tbTipoEndosso.Rows(n)("cancela") = True Then
                    tbTipoEndosso.Rows(n).Delete()
                End If
            Else
                If tbTipoEndosso.Rows(n)("cancela") = False Then
                    tbTipoEndosso.Rows(n).Delete()
                End If
            End If

        Next
        ' AcceptChanges removes the rows marked deleted, so the binding source sees only the kept
        ' types.
        tbTipoEndosso.AcceptChanges()
        AtipoendossoBindingSource.DataSource = tbTipoEndosso
        Return True
    End Function

    ''' <summary>
    ''' Validates the single cover row (SegProposta row 0, which must exist). The first failing
    ''' check shows its message and returns False. The confirm prompts let the user accept a warning
    ''' and carry on.
    ''' </summary>
    Function consiste_capa() As Boolean
        Dim dw As DataRow

        dw = dsCapa.Tables("SegProposta").Rows(0)
        If Trim(dw("descricaoseguro")) = "" Then
            mensagem("Atenção!", "Descrição do seguro deve ser informada.")
            Return False
        End If

        If dw("dtiniciovig") > dw("dtfinalvig") Then
            mensagem("Atenção!", "Início de vigência não pode ser maior que o final da vigência.")
            Return False
        End If

        ' Types 3 and 4 both require a selection in LookUpEdit3 and differ only in the message
        ' shown.
        If dw("cod_tipoproposta") = 3 Then
            'seleciona endosso
            If LookUpEdit3.ItemIndex < 0 Then
                mensagem("Atenção!", "Informe o tipo de endosso.")
                Return False
            End If
        End If

        If dw("cod_tipoproposta") = 4 Then
            If LookUpEdit3.ItemIndex < 0 Then
                mensagem("Atenção!", "Informe o tipo de cancelamento.")
                Return False
            End If
        End If

        ' Ramo row 0 says whether this line of insurance expects renewal; a cover not marked for
        ' renewal needs user confirmation.
        If (Not dw("renovar")) And dsCapa.Tables("Ramo").Rows(0)("renovar") Then
            If Not confirma("Renovação", "Este Ramo de Seguro requer renovação e esta opção não foi selecionada. Deseja salvar assim mesmo ?", True) Then
                Return False
            End If
        End If
        If stProposta.avisovigencia Then
            If dw("renovar") Then
                Dim dtFim As Date
                Dim dtInicio As Date
                dtInicio = dw("dtiniciovig")
                dtFim = dw("dtfinalvig")
                ' One year is added to the start date: an end date even one day after that
                ' anniversary prompts, while an end exactly on it does not.
                dtInicio = dtInicio.AddYears(1)
                If dtInicio < dtFim Then
                    If Not confirma("Vigência", "Vigência superior a 1 ano. Deseja salvar assim mesmo ?", True) Then
                        Return False
                    End If
                End If
            End If
        End If
        If stProposta.avisovigencia10dias Then
            ' Skipped for "A", so only new covers are checked against today's date.
            If stProposta.operacao <> "A" Then
                Dim M_DATE1 As Date
                Dim M_DATE2 As Date
                Dim M_RESULT As Integer
                M_DATE1 = dw("dtiniciovig")
                M_DATE2 = Today
                M_RESULT = DateDiff(DateInterval.Day, M_DATE1, M_DATE2)
                ' Abs makes the check symmetric: a start 11 days before or after today prompts,
                ' and 10 days either way does not.
                M_RESULT = Math.Abs(M_RESULT)

                If M_RESULT > 10 Then
                    If Not confirma("Vigência", "Início de vigência com diferença superior a 10 dias. Deseja salvar assim mesmo ?", True) Then
                        Return False
                    End If
                End If
            End If

        End If


        ' The DBNull test must come before the numeric comparison below; a negative value also
        ' counts as no selection.
        If IsDBNull(cmbSeguradoraProduto.EditValue) Then
            mensagem("Atenção!", "Informe a Seguradora/Produto.")
            Return False
        End If

        If cmbSeguradoraProduto.EditValue < 0 Then
            mensagem("Atenção!", "Informe a Seguradora/Produto.")
            Return False
        End If


        dw = Nothing


        Return True

    End Function
    ''' <summary>
    ''' With wl_recarregar True, copies stItem into SegItem: "I" appends a row, "A" updates the row
    ''' at the index wn_linhadev returns for GridView1, and "E" deletes that row. Either way, it
    ''' then rebuilds descricaoseguro when gerarnome is set. The save handler calls it with False
    ''' only to rebuild the name.
    ''' </summary>
    Function acerto_alteracao_item(wl_recarregar As Boolean, wc_operacao As String) As Boolean
        If wl_recarregar Then
            Select Case wc_operacao
                Case "I"
                    dsCapa.Tables("SegItem").Rows.Add()
                    Dim dwI As DataRow
                    ' Rows.Add() appends, so the new row is the last one in the table.
                    dwI = dsCapa.Tables("SegItem").Rows(dsCapa.Tables("SegItem").Rows.Count - 1)
                    dwI("chave") = stItem.chaveitem
                    dwI("chaveproposta") = stProposta.chave
                    dwI("nitem") = stItem.nitem
                    dwI("descricaoseguro") = stItem.descricaoseguro
                    dwI("ativo") = stItem.ativo
                    dwI = Nothing
                Case "A"
                    Dim wf_dev As DataRow = dsCapa.Tables("SegItem").Rows(wn_linhadev(GridView1))
                    wf_dev("nitem") = stItem.nitem
                    wf_dev("descricaoseguro") = stItem.descricaoseguro
                    wf_dev("ativo") = stItem.ativo
                    wf_dev = Nothing

                Case "E"
                    dsCapa.Tables("SegItem").Rows(wn_linhadev(GridView1)).Delete()

            End Select
            ' Accepting the changes removes deleted rows, so the row count below reflects only the
            ' remaining items.
            dsCapa.Tables("SegItem").AcceptChanges()

        End If


        Dim dw As DataRow
        dw = dsCapa.Tables("SegProposta").Rows(0)

        If dw("gerarnome") = True Then
            ' Ramo type 4 gets an active/inactive summary from nome_seguro. Other types use the
            ' item count: 0 gives the placeholder, 1 copies that item's description, and 3 gives
            ' "3 ITENS".
            Select Case dsCapa.Tables("Ramo").Rows(0)("codigo_tipo")
                Case 4
                    dw("descricaoseguro") = nome_seguro(dsCapa.Tables("SegItem"))

                Case Else
                    Select Case dsCapa.Tables("SegItem").Rows.Count
                        Case 0
                            dw("descricaoseguro") = "ITEM(S) NÃO INFORMADO(S)"
                        Case 1
                            dw("descricaoseguro") = dsCapa.Tables("SegItem").Rows(0)("descricaoseguro")
                        Case Else
                            dw("descricaoseguro") = CStr(dsCapa.Tables("SegItem").Rows.Count) & " ITENS"
                    End Select
            End Select
        End If
        dw = Nothing

        Return True


    End Function
    ''' <summary>
    ''' Counts active and inactive rows and builds a label for each kind present. Example: 2 active
    ''' and 1 inactive gives "2 ITENS ATIVOS / 1 ITEM INATIVO". When only one kind exists and it has
    ''' one row, that row is the table's only row, so Rows(0) supplies its description. An empty
    ''' table gives the placeholder.
    ''' </summary>
    Function nome_seguro(tb As DataTable) As String
        Dim wn_ativo As Integer = 0
        Dim wn_inativo As Integer = 0

        For n As Integer = 0 To tb.Rows.Count - 1
            If tb.Rows(n)("ativo") Then
                wn_ativo = wn_ativo + 1
            Else
                wn_inativo = wn_inativo + 1
            End If
        Next

        Dim wc_nome1 As String = ""
        Dim wc_nome2 As String = ""
        Dim wc_nomefinal As String = ""

        If wn_ativo = 0 And wn_inativo = 0 Then
            wc_nomefinal = "ITEM(S) NÃO INFORMADO(S)"
        Else
            If wn_ativo <> 0 And wn_inativo <> 0 Then
                If wn_ativo = 1 Then
                    wc_nome1 = "1 ITEM ATIVO"
                Else
                    wc_nome1 = CStr(wn_ativo) & " ITENS ATIVOS"
                End If

                If wn_inativo = 1 Then
                    wc_nome2 = "1 ITEM INATIVO"
                Else
                    wc_nome2 = CStr(wn_inativo) & " ITENS INATIVOS"
                End If

            Else
                If wn_ativo <> 0 Then
                    If wn_ativo = 1 Then
                        wc_nome1 = tb.Rows(0)("descricaoseguro")
                    Else
                        wc_nome1 = CStr(wn_ativo) & " ITENS ATIVOS"

                    End If

                End If
                If wn_inativo <> 0 Then
                    If wn_inativo = 1 Then
                        wc_nome2 = tb.Rows(0)("descricaoseguro")
                    Else
                        wc_nome2 = CStr(wn_inativo) & " ITENS INATIVOS"
                    End If

                End If
            End If

            If wc_nome1 <> "" And wc_nome2 <> "" Then
                wc_nomefinal = wc_nome1 & " / " & wc_nome2
            Else
                If wc_nome1 <> "" Then
                    wc_nomefinal = wc_nome1
                Else
                    wc_nomefinal = wc_nome2
                End If

            End If

        End If


        Return wc_nomefinal
    End Function
    ''' <summary>
    ''' A blocked proposal always disables include and exclude whatever wl_enable says, and leaves
    ''' the alter button as it was.
    ''' </summary>
    Function botoes_item_enable(wl_enable As Boolean) As Boolean
        If stProposta.bloqueio Then
            cmdIncluirItem.Enabled = False
            cmdExcluirItem.Enabled = False

            Return True

        End If
        cmdIncluirItem.Enabled = wl_enable
        cmdAlterarItem.Enabled = wl_enable
        cmdExcluirItem.Enabled = wl_enable

        Return True

    End Function
    Private Sub cmdSalvarCapa_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvarCapa.ItemClick
        ' EndEdit pushes pending editor values into the row so the checks and comparisons below
        ' see them.
        SegpropostaBindingSource.EndEdit()

        If Not consiste_capa() Then
            Exit Sub
        End If


        Dim wl_salvanecessario As Boolean = False

        ' New covers are always sent. For "A", a save is needed only if SegProposta differs from
        ' tbCapaCompara or the observation text differs from wc_obsaltera; otherwise the form just
        ' closes.
        If stProposta.operacao <> "A" Then
            wl_salvanecessario = True
        Else
            wl_salvanecessario = verifica_alteracao_tb(dsCapa.Tables("SegProposta"), tbCapaCompara)
        End If


        If wl_salvanecessario = False Then
            If wc_obsaltera <> RichTextBox1.Text Then
                wl_salvanecessario = True
            End If
        End If

        If wl_salvanecessario Then

            ' For status 3 with no prospection date, the date is set to one month before the end
            ' of cover at "10:00". Example: a cover ending on the 20th gets the 20th of the
            ' previous month. AcceptChanges then marks the row unchanged.
            If dsCapa.Tables("SegProposta").Rows(0)("cod_status") = 3 Then
                Dim dtFinalVig As Date
                dtFinalVig = dsCapa.Tables("SegProposta").Rows(0)("dtfinalvig")
                If IsDBNull(dsCapa.Tables("SegProposta").Rows(0)("dtprospeccao")) Then
                    dsCapa.Tables("SegProposta").Rows(0)("dtprospeccao") = dtFinalVig.AddMonths(-1)
                    dsCapa.Tables("SegProposta").Rows(0)("hrprospeccao") = "10:00"
                    dsCapa.Tables("SegProposta").Rows(0).AcceptChanges()
                End If
            End If

            Dim wf_endosso As Boolean
            wf_endosso = find_dataset_boolean(dsCapa.Tables("TipoProposta"), "codigo", "endosso", dsCapa.Tables("SegProposta").Rows(0)("cod_tipoproposta"))
            ' Types that are not endorsements have their endorsement fields cleared before
            ' sending.
            If wf_endosso = False Then
                dsCapa.Tables("SegProposta").Rows(0)("cod_tipoendosso") = System.DBNull.Value
                dsCapa.Tables("SegProposta").Rows(0)("cmp_endosso") = ""
                dsCapa.Tables("SegProposta").Rows(0)("nendosso") = ""

            End If
            Dim tb As New DataTable("capa")
            ' The copy is the one altered and sent, so the column swap and the seguradora code
            ' below never change dsCapa.
            tb = dsCapa.Tables("SegProposta").Copy


            ' The insurer code comes from the seguradora_produto row whose codigo matches the
            ' selected combo value.
            tb.Rows(0)("cod_seguradora") = find_dataset_int(dsCapa.Tables("seguradora_produto"), "codigo", "cod_seguradora", cmbSeguradoraProduto.EditValue)


            ' Replacing the column drops whatever obs value the copy held and makes it a plain
            ' string column, filled from the trimmed RichTextBox text.
            tb.Columns.Remove("obs")
            tb.Columns.Add("obs", GetType(System.String))

            Dim wc_obs As String

            wc_obs = Trim(RichTextBox1.Text)
            tb.Rows(0)("obs") = Trim(wc_obs)

            tb = loop12(tb, "dtcadastro", "dtemissao", "dtiniciovig", "dtfinalvig", "dtprospeccao")

            Dim wn_chavepasta As Integer = 0
            ' New covers use the folder key held in stProposta; an existing cover uses the one
            ' stored on its row.
            If stProposta.operacao = "N" Or stProposta.operacao = "NA" Then
                wn_chavepasta = stProposta.chavepasta
            Else
                wn_chavepasta = dsCapa.Tables("SegProposta").Rows(0)("chavepasta")
            End If

            Dim wl_vf As Boolean
            wl_vf = True
            Dim tbretorno As New DataTable

            ' Uses the same two service paths as the load. Any exception only sets wl_vf False,
            ' which later shows a generic connection message.
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tbretorno = webservicelocal.dsSeguros_SalvarCapa(wc_wregcliente, stProposta.operacao, stProposta.cod_ramo, stProposta.codcli, wn_chavepasta, stProposta.chave, tb, stUsuario.codigo)


                Catch ex As Exception
                    wl_vf = False
                Finally
                    fechar_aguardando()
                End Try
            Else

                Try
                    exibir_aguardando()

                    Dim websytelio As New webSyteLio.ServiceSoapClient
                    websytelio = criar_obj_web(0)
                    tbretorno = websytelio.dsSeguros_SalvarCapa(wc_wregcliente, stProposta.operacao, stProposta.cod_ramo, stProposta.codcli, wn_chavepasta, stProposta.chave, tb, stUsuario.codigo)

                Catch ex As Exception
                    wl_vf = False
                Finally
                    fechar_aguardando()
                End Try
            End If
            If wl_vf = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Return
            End If

            ' The reply's row 0 carries vf and mensagem for failures, and codigo (proposal key)
            ' and codigo2 (folder key) on success.
            If tbretorno.Rows(0)("vf") = False Then
                erro_comum(tbretorno.Rows(0)("mensagem"))
                Return
            End If

            stProposta.chavepasta = tbretorno.Rows(0)("codigo2")
            dsCapa.Tables("SegProposta").Rows(0)("chavepasta") = stProposta.chavepasta

            stProposta.chave = tbretorno.Rows(0)("codigo")
            stProposta.confirma = True

            ' Passing False rebuilds the generated name without touching SegItem.
            acerto_alteracao_item(False, "X")

            Select Case stProposta.operacao
                ' A new cover stays open as "A": item buttons and extras are enabled, the key
                ' returned by the server is written to the row, and a fresh tbCapaCompara snapshot
                ' is taken for later change checks.
                Case "N", "NA"
                    botoes_item_enable(True)

                    cmdExtraCapa.Enabled = True

                    stProposta.operacao = "A"

                    dsCapa.Tables("SegProposta").Rows(0)("chave") = stProposta.chave
                    dsCapa.Tables("SegProposta").AcceptChanges()
                    tbCapaCompara = dsCapa.Tables("SegProposta").Copy()

                Case "A"
                    Me.Dispose()

            End Select

        Else
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Fills stExtras with where frmCamposExtras reads field definitions (a_camposcapa, filtered by
    ''' codramo and ordered by ordem) and where it reads values (capa_campos for this proposal's
    ''' key). Saving in that form is hidden when the proposal is blocked.
    ''' </summary>
    Private Sub cmdExtraCapa_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExtraCapa.ItemClick
        stExtras.tabelac = "a_camposcapa"
        stExtras.campowherec1 = "codramo"
        stExtras.valorwherec1 = stProposta.cod_ramo
        stExtras.campowherec2 = ""
        stExtras.valorwherec2 = 0
        stExtras.conector = ""
        stExtras.orderc = "ordem"


        stExtras.tabelav = "capa_campos"
        stExtras.campowherev = "codproposta"
        stExtras.valorwherev = dsCapa.Tables("SegProposta").Rows(0)("chave")
        stExtras.tituloform = "Campos Extras Capa da Proposta"
        stExtras.tituloframe = dsCapa.Tables("SegProposta").Rows(0)("descricaoseguro")
        stExtras.mostrar_salvar = Not stProposta.bloqueio


        ' Any previous instance is disposed before the form is opened with the values just set.
        frmCamposExtras.Dispose()
        abrir_form(frmCamposExtras, True)

    End Sub

    Private Sub cmdIncluirItem_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdIncluirItem.ItemClick
        SegpropostaBindingSource.EndEdit()
        ' chaveitem 0 and confirma False mark a fresh insert; the item form must set confirma for
        ' the row to be added below.
        stItem.chaveitem = 0
        stItem.confirma = False
        stItem.operacao = "I"

        If dsCapa.Tables("SegItem").Rows.Count = 0 Then
            stItem.ultimoitem = 0
            stItem.ultimochaveitem = 0
        Else
            ' Compute with the filter "True" matches every row, so this is the largest nitem.
            ' ultimochaveitem is instead taken from the last row's chave, not from the maximum.
            stItem.ultimoitem = dsCapa.Tables("SegItem").Compute("max(nitem)", CStr(True))
            stItem.ultimochaveitem = dsCapa.Tables("SegItem").Rows(dsCapa.Tables("SegItem").Rows.Count - 1)("chave")

        End If


        stProposta.chave = dsCapa.Tables("SegProposta").Rows(0)("chave")
        stProposta.cod_seguradora = find_dataset_int(dsCapa.Tables("seguradora_produto"), "codigo", "cod_seguradora", cmbSeguradoraProduto.EditValue)

        ' The Ramo's codigo_tipo selects the item form. A value outside 1 to 8 opens nothing, so
        ' confirma stays False and no row is added.
        Select Case dsCapa.Tables("Ramo").Rows(0)("codigo_tipo")
            Case 1 'Auto
                abrir_form(frmAuto, True)

            Case 2
                abrir_form(frmLocalRisco, True)
            Case 3 'RE
                abrir_form(frmREDescricao, True)

            Case 4 'VP
                abrir_form(frmPessoas, True)
            Case 5 'Aluguel
                abrir_form(frmAluguel, True)

            Case 6 'Viagem
                abrir_form(frmViagem, True)

            Case 7 'Consorcio, Fianca
                abrir_form(frmConsorcio, True)

            Case 8 'Previdencia

                abrir_form(frmPrevidencia, True)


        End Select

        ' Runs after abrir_form returns and adds the confirmed item from stItem to SegItem, which
        ' also rebuilds the generated name.
        If stItem.confirma Then
            acerto_alteracao_item(True, "I")
        End If


    End Sub
End Class
