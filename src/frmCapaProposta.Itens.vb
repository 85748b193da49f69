' Handles the item toolbar of the proposal form: editing, deleting, duplicating, extra fields and
' digital files for the item selected in GridView1, plus leaving the form and importing a
' proposal. The handlers share state through the stItem, stProposta, stExtras, stDigital and
' stImporta structures, filling them before opening a modal form with abrir_form and reading them
' back afterwards, as with the confirma flags. The selected item is found in dsCapa's SegItem
' table through wn_linhadev. The kind of insurance comes from codigo_tipo in the first Ramo row,
' which picks both the detail form and the child tables that deletion and duplication act on.
' After a confirmed change, acerto_alteracao_item is called with an operation letter: A, E or I.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Imaging
Partial Public Class frmCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the detail form that matches the insurance kind, in edit mode, for the selected item;
    ''' the proposal is refreshed only if that form sets stItem.confirma.
    ''' </summary>
    Private Sub cmdAlterarItem_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlterarItem.ItemClick
        ' Commits any pending edit on the proposal binding source before its values are read
        ' below.
        SegpropostaBindingSource.EndEdit()
        If Not linha_valida(Me.GridView1) Then Exit Sub
        ' The grid row index from wn_linhadev is used as the row index into SegItem, so the grid
        ' and that table must stay in the same order.
        stItem.chaveitem = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("chave")
        ' Reset before the form opens, so that a previous True cannot trigger the refresh below
        ' unless the form confirms again.
        stItem.confirma = False
        stItem.operacao = "A"
        stProposta.chave = dsCapa.Tables("SegProposta").Rows(0).Item("chave")
        ' Passes the seguradora_produto table, its codigo and cod_seguradora columns and the
        ' product chosen in the combo to find_dataset_int to fill the insurer code.
        stProposta.cod_seguradora = find_dataset_int(dsCapa.Tables("seguradora_produto"), "codigo", "cod_seguradora", cmbSeguradoraProduto.EditValue)
        ' codigo_tipo picks one of eight detail forms; any other value opens nothing, and
        ' stItem.confirma stays False.
        Select Case dsCapa.Tables("Ramo").Rows(0).Item("codigo_tipo")
            Case 1
                abrir_form(frmAuto, True)
            Case 2
                abrir_form(frmLocalRisco, True)
            Case 3
                abrir_form(frmREDescricao, True)
            Case 4
                abrir_form(frmPessoas, True)
            Case 5
                abrir_form(frmAluguel, True)
            Case 6
                abrir_form(frmViagem, True)
            Case 7
                abrir_form(frmConsorcio, True)
            Case 8
                abrir_form(frmPrevidencia, True)
        End Select
        ' abrir_form is called with True and the flag is read straight after it, so the form must
        ' have set stItem.confirma before control returns here.
        If stItem.confirma Then
            acerto_alteracao_item(True, "A")
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected item after confirmation by sending its key and the names of its child
    ''' tables to excluir_item.
    ''' </summary>
    Private Sub cmdExcluirItem_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirItem.ItemClick
        Dim wl_erro As Boolean
        SegpropostaBindingSource.EndEdit()
        If Not linha_valida(Me.GridView1) Then Exit Sub
        ' The prompt shows the item's descricaoseguro; a refusal leaves without touching any data.
        If Not confirma("Excluir", "Pode excluir item: " & dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("descricaoseguro") & " ?", True) Then
            Exit Sub
        End If
        wl_erro = False
        ' Read before the table list is built, so the key stays with the row that was confirmed.
        Dim wn_coditem As Integer = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("chave")

        ' One-column table whose rows name the child tables holding data for this item; it is
        ' passed to excluir_item below.
        Dim wtb_excluir As New DataTable("tabelas")
        wtb_excluir.Columns.Add("nome", GetType(System.String))
        ' The list depends on the insurance kind; every case but 7 also includes
        ' seg_itenscobertura and seg_itensclausula. For auto (1) six names are sent; an unknown
        ' kind sends an empty table.
        Select Case dsCapa.Tables("Ramo").Rows(0).Item("codigo_tipo")
            Case 1 'auto
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensauto"

                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscobertura"

                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensclausula"

                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscondutor"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensperfil"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensacessorios"
            Case 2 'local risco
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenslocal"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensclausula"
            Case 3 'RE
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensdescricao"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensclausula"
            Case 4 'pessoas
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenspessoas"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensclausula"

                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensdependente"

                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensbeneficiario"

                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensmovimento"

            Case 5 'aluguel
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensaluguel"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensclausula"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenslocador"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenslocatario"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensimobiliaria"


            Case 6 'viagem
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensviagem"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensclausula"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensacompanhante"
            Case 7 'Consorcio
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensconsorcio"

            Case 8 'Previdencia
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensprevidencia"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_excluir.Rows.Add()
                wtb_excluir.Rows(wtb_excluir.Rows.Count - 1).Item("nome") = "seg_itensclausula"
        End Select

        ' A True result from excluir_item is what leads to the refresh with operation E; a False
        ' result leaves the form unchanged.
        wl_erro = excluir_item(wn_coditem, wtb_excluir)

        If wl_erro Then
            acerto_alteracao_item(True, "E")
        End If

    End Sub

    ''' <summary>
    ''' Opens the extra-fields form for the selected item, describing where the field definitions
    ''' and the item's values are stored.
    ''' </summary>
    Private Sub cmdExtraItem_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExtraItem.ItemClick
        If Not linha_valida(Me.GridView1) Then Exit Sub
        ' Field definitions come from a_campositem, filtered by codramo equal to the proposal's
        ' ramo and sorted by ordem; the empty second filter and connector leave only that one
        ' condition.
        stExtras.tabelac = "a_campositem"
        stExtras.campowherec1 = "codramo"
        stExtras.valorwherec1 = stProposta.cod_ramo
        stExtras.campowherec2 = ""
        stExtras.valorwherec2 = 0
        stExtras.conector = ""
        stExtras.orderc = "ordem"
        ' The item's values are read from and written to item_campos, keyed by coditem set to the
        ' item's chave.
        stExtras.tabelav = "item_campos"
        stExtras.campowherev = "coditem"
        stExtras.valorwherev = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("chave")
        stExtras.tituloform = "Campos Extras Item da Proposta"
        stExtras.tituloframe = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("descricaoseguro")
        ' A blocked proposal hides the save option, so the fields can be viewed but not saved.
        stExtras.mostrar_salvar = Not stProposta.bloqueio
        ' Disposing the default instance first means the next reference builds a new form that
        ' reads the stExtras values set above.
        frmCamposExtras.Dispose()
        abrir_form(frmCamposExtras, True)

    End Sub

    ''' <summary>
    ''' Opens the digital-files form for the selected item; it runs only if
    ''' configura_pastas_digitais returns True.
    ''' </summary>
    Private Sub cmdDigitalItem_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDigitalItem.ItemClick
        If Not linha_valida(Me.GridView1) Then Exit Sub
        If Not configura_pastas_digitais() Then
            Exit Sub
        End If
        With stDigital
            .label1 = "ITEM PROPOSTA"
            .label2 = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("descricaoseguro")
            ' Origin 8 with codorigem set to the item key ties the files to this proposal item.
            .origem = 8
            .codorigem = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("chave")
        End With
        ' Files are view-only while the proposal is blocked.
        If stProposta.bloqueio Then
            stDigital.somentevisualizar = True
        Else
            stDigital.somentevisualizar = False
        End If
        abrir_form(frmDigital, True)

    End Sub
    ''' <summary>
    ''' Duplicates the selected item on the server, together with its child tables, under the next
    ''' free item number.
    ''' </summary>
    Private Sub cmdDuplicarItem_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDuplicarItem.ItemClick
        SegpropostaBindingSource.EndEdit()
        If Not linha_valida(Me.GridView1) Then Exit Sub
        If Not confirma("Duplicar Item", "Confirma duplicação do Item " + Trim(dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("descricaoseguro")) + " ?", True) Then
            Exit Sub
        End If
        ' Same table-name list as deletion, chosen by codigo_tipo; the server copies these tables
        ' for the new item.
        Dim wtb_duplicar As New DataTable("tabelas")
        wtb_duplicar.Columns.Add("nome", GetType(System.String))
        Select Case dsCapa.Tables("Ramo").Rows(0).Item("codigo_tipo")
            Case 1 'auto
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensauto"

                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscobertura"

                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensclausula"

                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscondutor"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensperfil"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensacessorios"

            Case 2 'local risco
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenslocal"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensclausula"
            Case 3 'RE
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensdescricao"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensclausula"
            Case 4 'pessoas
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenspessoas"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensclausula"

                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensdependente"

                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensbeneficiario"

                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensmovimento"
            Case 5 'aluguel
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensaluguel"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensclausula"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenslocador"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenslocatario"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensimobiliaria"


            Case 6 'viagem
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensviagem"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensclausula"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensacompanhante"
            Case 7 'Consorcio
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensconsorcio"
            Case 8 'Previdencia
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensprevidencia"

                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itenscobertura"
                wtb_duplicar.Rows.Add()
                wtb_duplicar.Rows(wtb_duplicar.Rows.Count - 1).Item("nome") = "seg_itensclausula"

        End Select

        ' The new item number is the largest nitem in SegItem plus one; for items numbered 1, 2
        ' and 5 the copy becomes item 6.
        stItem.ultimoitem = dsCapa.Tables("SegItem").Compute("max(nitem)", True)
        stItem.nitem = stItem.ultimoitem + 1
        stProposta.chave = dsCapa.Tables("SegProposta").Rows(0).Item("chave")
        ' The source item's key; it is replaced below by the key of the new copy once the server
        ' accepts.
        stItem.chaveitem = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("chave")


        Dim wscon As webSyteLio.ServiceSoapClient
        Dim wl_conseguiu As Boolean = True
        Dim wtb_retorno As New DataTable
        ' Access type D calls the local service object; any other type goes through the SOAP
        ' client from criar_obj_web(0). Both send the same arguments.
        If wc_tipoacesso = "D" Then
            ' The wait indicator is closed in Finally, so it also closes when the call throws.
            Try
                exibir_aguardando()
                wtb_retorno = webservicelocal.dsSeguros_DuplicaItem(wc_wregcliente, stProposta.chave, stItem.chaveitem _
                                     , stItem.nitem, wtb_duplicar)
            Catch ex As Exception
                ' Any exception, whatever its cause, is reported below as a failure to reach the
                ' server.
                wl_conseguiu = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                wscon = New webSyteLio.ServiceSoapClient
                wscon = criar_obj_web(0)
                wtb_retorno = wscon.dsSeguros_DuplicaItem(wc_wregcliente, stProposta.chave, stItem.chaveitem _
                                , stItem.nitem, wtb_duplicar)
            Catch ex As Exception
                wl_conseguiu = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_conseguiu Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply is read from its first row: vf tells success, mensagem holds the error
            ' text and codigo holds the new item's key.
            If wtb_retorno.Rows(0).Item("vf") = False Then
                erro_comum(wtb_retorno.Rows(0).Item("mensagem"))
            Else
                ' stItem is filled for the new item, keeping the source item's description, before
                ' the refresh with operation I.
                stItem.chaveitem = wtb_retorno.Rows(0).Item("codigo")
                stItem.descricaoseguro = dsCapa.Tables("SegItem").Rows(wn_linhadev(Me.GridView1)).Item("descricaoseguro")
                stItem.ativo = True
                acerto_alteracao_item(True, "I")
            End If
        End If

    End Sub


    ''' <summary>
    ''' Closes the form, asking for confirmation when the proposal header may hold unsaved data.
    ''' </summary>
    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        Dim wl_erro As Boolean = False
        ' Outside edit mode (operacao other than A) the header is treated as changed, so the user
        ' is always asked before the form closes.
        If stProposta.operacao <> "A" Then
            wl_erro = True
        Else
            ' In edit mode, SegProposta is compared with the snapshot in tbCapaCompara, and only a
            ' detected change leads to the prompt.
            wl_erro = verifica_alteracao_tb(dsCapa.Tables("SegProposta"), tbCapaCompara)
        End If

        If wl_erro Then
            If confirma("Atenção", "Deseja sair sem salvar a da CAPA DA PROPOSTA ?", True) Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Imports a proposal through frmImportaProposta and then saves the header and its items.
    ''' </summary>
    Private Sub cmdImportar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdImportar.ItemClick
        stImporta.local = "P"
        ' The in-memory import tables are emptied first, so rows from an earlier import cannot be
        ' saved again.
        dsImportaMemoria.seguro.Rows.Clear()
        dsImportaMemoria.coberturas.Rows.Clear()

        ' Reset so that only a confirmation from the import form leads to saving.
        stImporta.confirma = False
        abrir_form(frmImportaProposta, True)

        If stImporta.confirma Then
            ' Accepting the changes marks the imported rows as unchanged before the save routines
            ' read them.
            dsImportaMemoria.seguro.AcceptChanges()
            dsImportaMemoria.coberturas.AcceptChanges()


            ' The header is saved first; if that fails, the items are not saved at all.
            If Not salvar_capa_importacao() Then
                Exit Sub
            End If
            ' Items are saved under stProposta.chave after the header has been saved.
            If Not salvar_item_importacao(stProposta.chave) Then

            End If
        End If
    End Sub
End Class
