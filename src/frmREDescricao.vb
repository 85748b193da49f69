' Loads one item's description, coverages and clauses, together with the coverage and clause
' catalogs for the proposal's ramo, and lets the user edit them before sending changes to the
' server. carrega_datasets fetches six tables in one request into dsSeguro and binds them. Load
' then copies the four item tables into dsCompara as a baseline. Save and cancel compare the
' current tables with that baseline, using vet_tabelas and tbTrueFalse index by index. Save sends
' only the changed tables in dsEnvio and writes the returned key back into the shared stItem
' state.
Imports System.Resources
Imports DevExpress.XtraEditors

Public Class frmREDescricao
    ''' <summary>
    ''' Working copy of all six tables; carrega_datasets replaces the whole object, so bindings are
    ''' set only after each load.
    ''' </summary>
    Public dsSeguro As New DataSet
    ''' <summary>
    ''' Baseline copy of the four item tables, taken in Load after any defaults are added; save and
    ''' cancel compare against it.
    ''' </summary>
    Dim dsCompara As New DataSet
    ''' <summary>
    ''' Outgoing set: all four tables are created, but only tables flagged as changed receive rows.
    ''' </summary>
    Dim dsEnvio As New DataSet
    ''' <summary>
    ''' Upper bound 3 gives four names; position i pairs with row i of tbTrueFalse and with the
    ''' tables in dsCompara and dsEnvio.
    ''' </summary>
    Dim vet_tabelas(3) As String
    ''' <summary>
    ''' One Boolean column with four rows added in Load, one per vet_tabelas entry; it is sent to
    ''' the server as the per-table changed flags.
    ''' </summary>
    Dim tbTrueFalse As New DataTable("tbTrueFalse")
    ''' <summary>
    ''' Font size for RichTextBox1, kept between 8 and 22 by the font buttons.
    ''' </summary>
    Dim wn_font As Integer = 11
    ''' <summary>
    ''' 0x200 is the Win32 class style that disables the window's Close command, leaving save and
    ''' cancel as the ways out.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Int32 = &H200

    ''' <summary>
    ''' The style is OR'd in before the window handle is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim Params As CreateParams = MyBase.CreateParams
            Params.ClassStyle = Params.ClassStyle Or CP_NOCLOSE_BUTTON
            Return Params
        End Get
    End Property
    ''' <summary>
    ''' Resets the size to 11 without reapplying the font, so the next button press works from 11.
    ''' </summary>
    Private Sub frmREDescricao_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        MemoEdit1.Focus()
        wn_font = 11
    End Sub

    Private Sub frmREDescricao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wn_font = 11

        ' For region code 2 only, the frame caption changes.
        If stRegiao.codigo = 2 Then
            fraCI.Text = "Bonus/Agravamentos"
        End If

        Dim wi As Integer


        ' On a failed load the form disposes itself, and Exit Sub also skips the grid filters at
        ' the end.
        If carrega_datasets() = False Then
            Dispose()
            Exit Sub
        Else
            carregar_layout_grid(GridView1, Name)

            ' Four rows to match vet_tabelas; values stay DBNull until save or cancel fills them.
            tbTrueFalse.Columns.Add("valor", GetType(Boolean))
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()

            ' A locked proposal disables Save, while Cancel stays available.
            cmdSalvar.Enabled = stProposta.bloqueio = False

            ' Key 0 marks a new item: blank item and description rows are added with the next
            ' number, for example ultimoitem 5 gives nitem 6. Default coverages and clauses are
            ' added before the snapshot, so they are part of the baseline.
            If stItem.chaveitem = 0 Then
                dsSeguro.Tables("seg_itens").Rows.Add()
                dsSeguro.Tables("seg_itensdescricao").Rows.Add()
                With dsSeguro.Tables("seg_itensdescricao").Rows(0)
                    .Item("descricao") = ""
                    .Item("nitem") = stItem.ultimoitem + 1
                    .Item("bonus") = 0
                    .Item("ci") = ""
                    .Item("observacoes") = ""
                End With

                incluir_coberturas_padrao_geral(dsSeguro.Tables("coberturas"), dsSeguro.Tables("seg_itenscobertura"))
                Call incluir_clausulas_padrao_geral(dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"))
            End If

            vet_tabelas(0) = "seg_itens"
            vet_tabelas(1) = "seg_itensdescricao"
            vet_tabelas(2) = "seg_itenscobertura"
            vet_tabelas(3) = "seg_itensclausula"

            ' Copies each of the four tables into dsCompara in vet_tabelas order.
            For wi = 0 To vet_tabelas.Length - 1
                criar_tabela(vet_tabelas(wi), dsCompara)
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(wi)), dsCompara.Tables(vet_tabelas(wi)), True)
            Next
        End If

        ' Both catalog grids show only rows where Ativo is 'S'.
        GridView2.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
        GridView4.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
    End Sub

    Public Function carrega_datasets() As Boolean
        Dim tbPedido As New dsApoio.TabelasSelectDataTable

        ' Each request gives target table, source, columns, filter column and value, and sort
        ' column. Catalogs are filtered by ramo, and item tables by the item key.
        inserir_pedido_select(tbPedido, "coberturas", "coberturas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        inserir_pedido_select(tbPedido, "clausulas", "clausulas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        inserir_pedido_select(tbPedido, "seg_itens", "seg_itens", "*", "chave", stItem.chaveitem, "", 0, "nitem")
        inserir_pedido_select(tbPedido, "seg_itensdescricao", "seg_itensdescricao", "*", "chaveitem", stItem.chaveitem, "", 0, "")
        inserir_pedido_select(tbPedido, "seg_itenscobertura", "seg_itenscobertura", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(tbPedido, "seg_itensclausula", "seg_itensclausula", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")

        ' Cleared first, so if the call throws, dsSeguro is left with no tables.
        dsSeguro.Tables.Clear()

        Dim wobjwebSeg As webSyteLio.ServiceSoapClient

        Try
            exibir_aguardando()
            ' Access type "D" uses webservicelocal; any other value goes through the SOAP client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tbPedido)
            Else
                wobjwebSeg = New SyteLio.webSyteLio.ServiceSoapClient
                wobjwebSeg = criar_obj_web(0)
                dsSeguro = wobjwebSeg.carrega_lista_tabelas(wc_wregcliente, tbPedido)
            End If
            fechar_aguardando()

            ' An empty result is treated as a failed load.
            If dsSeguro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CoberturasBindingSource.DataSource = dsSeguro.Tables("coberturas")
            ClausulasBindingSource.DataSource = dsSeguro.Tables("clausulas")
            BindingSourceItensPai.DataSource = dsSeguro.Tables("seg_itens")
            SegitensfilhoBindingSource.DataSource = dsSeguro.Tables("seg_itensdescricao")
            SegitenscoberturaBindingSource.DataSource = dsSeguro.Tables("seg_itenscobertura")
            SegitensclausulaBindingSource.DataSource = dsSeguro.Tables("seg_itensclausula")

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' Pushes pending editor and grid edits into the rows before validation and comparison read
        ' them.
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()

        If consiste_campos() = False Then
            Exit Sub
        End If

        If confirma("Salvar", "Pode salvar item ?", False) <> True Then
            Exit Sub
        End If

        ' Copies the trimmed description and number into the single item row and ties it to the
        ' current proposal.
        With dsSeguro.Tables("seg_itens").Rows(0)
            .Item("chaveproposta") = stProposta.chave
            .Item("descricaoseguro") = Trim(dsSeguro.Tables("seg_itensdescricao").Rows(0)("descricao"))
            .Item("nitem") = Trim(dsSeguro.Tables("seg_itensdescricao").Rows(0)("nitem"))
            .Item("ativo") = True
        End With

        dsSeguro.Tables("seg_itens").AcceptChanges()

        Dim vn_ind As Integer

        'False -> Não existe alteração
        'True -> Existe Alteração

        For vn_ind = 0 To tbTrueFalse.Rows.Count - 1
            ' For any operation other than "A", every table is flagged as changed, so new items
            ' send all four tables.
            If stItem.operacao <> "A" Then
                tbTrueFalse.Rows(vn_ind).Item("valor") = True
            Else
                tbTrueFalse.Rows(vn_ind).Item("valor") = False
            End If
        Next

        ' For "A", each flag comes from comparing the baseline with the current table at the same
        ' index.
        If stItem.operacao = "A" Then
            For vn_ind = 0 To tbTrueFalse.Rows.Count - 1
                tbTrueFalse.Rows(vn_ind).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(vn_ind)), dsSeguro.Tables(vet_tabelas(vn_ind)))
            Next
        End If

        Dim wsair As Boolean = True

        ' If any flag is set the form must go to the server; otherwise it closes with nothing
        ' sent.
        For vn_ind = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(vn_ind).Item("valor") = True Then
                wsair = False
                Exit For
            End If
        Next

        If wsair = True Then
            Dispose()
            Exit Sub
        End If

        ' All four tables are created in dsEnvio whether or not their flag is set.
        For vn_ind = 0 To vet_tabelas.Count - 1
            criar_tabela(vet_tabelas(vn_ind), dsEnvio)
            If tbTrueFalse.Rows(vn_ind).Item("valor") = True Then
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(vn_ind)), dsEnvio.Tables(vet_tabelas(vn_ind)), True)
            End If
        Next

        Dim wbol As Boolean = True
        Dim tbret As New DataTable
        ' The server operation depends only on the key: "I" when it is 0, "A" otherwise,
        ' regardless of stItem.operacao.
        Dim wc_operacao As String = IIf(stItem.chaveitem = 0, "I", "A")

        ' Both paths make the same call; any exception becomes wbol False, and the wait indicator
        ' is closed in Finally.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbret = webservicelocal.frmItens_Salvar(wc_wregcliente, wc_operacao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                wbol = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wobjSegweb As webSyteLio.ServiceSoapClient
                wobjSegweb = New SyteLio.webSyteLio.ServiceSoapClient
                wobjSegweb = criar_obj_web(0)
                tbret = wobjSegweb.frmItens_Salvar(wc_wregcliente, wc_operacao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                wbol = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wbol = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' First returned row: vf is the success flag, mensagem the error text and codigo the item
        ' key.
        If tbret.Rows(0).Item("vf") = False Then
            erro_comum(tbret.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Stores the returned key and entered values in stItem and sets confirma True before
        ' closing.
        stItem.chaveitem = tbret.Rows(0).Item("codigo")
        stItem.nitem = Trim(dsSeguro.Tables("seg_itensdescricao").Rows(0)("nitem"))
        stItem.descricaoseguro = Trim(dsSeguro.Tables("seg_itensdescricao").Rows(0)("descricao"))
        stItem.ativo = True
        stItem.confirma = True
        Dispose()
    End Sub

    Public Function consiste_campos() As Boolean
        ' Requires a non-blank description and an nitem that is neither DBNull nor 0; the first
        ' failure shows a message and returns False.
        With dsSeguro.Tables("seg_itensdescricao").Rows(0)
            If Trim(.Item("descricao")) = "" Then
                mensagem("Atenção!", "Informe a descrição para o seguro.")
                Return False
            End If
            ' 0 or an empty value (DBNull) counts as not filled in.
            If IsDBNull(.Item("nitem")) OrElse .Item("nitem") = 0 Then
                mensagem("Atenção!", "Informe o número do item.")
                Return False
            End If
        End With


        ' Null amounts become 0; for example a coverage with premio DBNull is saved with premio 0.
        For I As Integer = 0 To dsSeguro.Tables("seg_itenscobertura").Rows.Count - 1
            With dsSeguro.Tables("seg_itenscobertura").Rows(I)
                If IsDBNull(.Item("valoris")) Then
                    .Item("valoris") = 0
                End If
                If IsDBNull(.Item("premio")) Then
                    .Item("premio") = 0
                End If
                If IsDBNull(.Item("franquia")) Then
                    .Item("franquia") = 0
                End If
            End With
        Next
        ' Marks the coverage rows unchanged after the null fill.
        dsSeguro.Tables("seg_itenscobertura").AcceptChanges()


        Return True
    End Function

    ''' <summary>
    ''' Unlike save, cancel always compares with the baseline. It closes silently when nothing
    ''' changed and asks before discarding otherwise; declining keeps the form open.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click


        ' Commits pending edits so the comparison sees them.
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()

        Dim vn_ind As Integer

        For vn_ind = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(vn_ind).Item("valor") = False
        Next

        For vn_ind = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(vn_ind).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(vn_ind)), dsSeguro.Tables(vet_tabelas(vn_ind)))
        Next

        Dim wsair As Boolean = True

        For vn_ind = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(vn_ind).Item("valor") = True Then
                wsair = False
                Exit For
            End If
        Next

        If wsair = True Then
            Dispose()
            Exit Sub
        End If

        If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) = True Then
            Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Adds the catalog coverage selected in GridView2 to the item's coverages. The "Coberturas"
    ''' lookup resolves case-insensitively to the "coberturas" table when no exact match exists.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)

    End Sub

    ''' <summary>
    ''' Button equivalent of the double-click on the coverage catalog.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Removes the row selected in GridView1 from the item's coverages.
        excluir_linha_dataset_accept(GridView1, dsSeguro.Tables("seg_itenscobertura"))
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Users whose cod_tipo is not 1 need code 500230 in their access table; a result of 0
        ' blocks them.
        If stUsuario.cod_tipo <> 1 Then
            Dim pos As Integer
            pos = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If pos = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If

        ' Adds a new coverage to the ramo's catalog through the catalog binding source.
        incluir_nova_cobertura_item(stProposta.cod_ramo, CoberturasBindingSource, dsSeguro.Tables("Coberturas"))

    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        ' Adds the clause selected in GridView4 to the item's clauses.
        If linha_valida(GridView4) = False Then
            Exit Sub
        End If

        incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)

    End Sub

    ''' <summary>
    ''' Double-click equivalent of the clause add button.
    ''' </summary>
    Private Sub GridControl4_DoubleClick(sender As Object, e As EventArgs) Handles GridControl4.DoubleClick
        If linha_valida(GridView4) = False Then
            Exit Sub
        End If

        incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Removes the row selected in GridView3 from the item's clauses.
        excluir_linha_dataset_accept(GridView3, dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Same permission check as for coverages, using code 500240.
        If stUsuario.cod_tipo <> 1 Then
            Dim pos As Integer
            pos = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If pos = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If

        incluir_nova_clausula_item(stProposta.cod_ramo, ClausulasBindingSource, dsSeguro.Tables("clausulas"))

    End Sub

    Private Sub cmdFonteMais_Click(sender As Object, e As EventArgs) Handles cmdFonteMais.Click
        ' Stops at 22; at the limit the same font is simply reapplied.
        If wn_font < 22 Then
            wn_font = wn_font + 1
        End If

        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    Private Sub cmdFonteMenos_Click(sender As Object, e As EventArgs) Handles cmdFonteMenos.Click
        ' Stops at 8.
        If wn_font > 8 Then
            wn_font = wn_font - 1
        End If

        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Saves GridView1's layout under the form's name; Load restores it with
        ' carregar_layout_grid.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' Deletes the stored layout for this form.
        excluir_layout_grid(Name, True)
    End Sub
End Class
