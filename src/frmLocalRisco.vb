' Edits one insured risk location of a proposal: its address, its coverages and its clauses,
' loaded from and saved to a server as four related tables. On load, the form fetches the item's
' data and lookup lists into dsSeguro. For a new item it fills defaults, then copies the four item
' tables into dsCompara as a baseline. Saving or cancelling compares dsSeguro with that baseline,
' one flag per table in tbTrueFalse. Only the changed tables are copied into dsEnvio and sent, and
' the new key and description are written back to stItem for the caller. vet_tabelas and
' tbTrueFalse rows are matched by index, so their order must stay aligned.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports SyteLio.webSyteLio
Imports SyteLio.dsSegurosRE
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms.LinkLabel
Imports DevExpress.XtraGrid.Views.Base
Imports SyteLio.dsComunicacao

Public Class frmLocalRisco
    ''' <summary>
    ''' Working copy of everything the form shows; it is replaced wholesale by carrega_datasets and
    ''' all grids and bindings point into it.
    ''' </summary>
    Public dsSeguro As DataSet = New DataSet
    ''' <summary>
    ''' Baseline snapshot of the four item tables taken at the end of Load, used to decide which
    ''' tables the user changed.
    ''' </summary>
    Dim dsCompara As DataSet = New DataSet
    Dim dsEnvio As DataSet = New DataSet
    ''' <summary>
    ''' Four slots (indexes 0 to 3), one per item table; each index also selects the matching row in
    ''' tbTrueFalse.
    ''' </summary>
    Dim vet_tabelas(3) As String
    ''' <summary>
    ''' Holds one Boolean "valor" row per entry of vet_tabelas; a true row means that table is sent
    ''' on save.
    ''' </summary>
    Dim tbTrueFalse As DataTable = New DataTable("tbTrueFalse")

    ''' <summary>
    ''' Font size for RichTextBox1, kept between 8 and 22 by the two font buttons.
    ''' </summary>
    Dim wn_font As Int32 = 11

    Private Sub frmLocalRisco_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        txtCEP.Focus()
        wn_font = 11
    End Sub

    Private Sub frmLocalRisco_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wn_font = 11

        ' Region code 2 relabels the CI frame and, below, turns the postal-code box into free
        ' text.
        If stRegiao.codigo = 2 Then fraCI.Text = "Bonus/Agravamentos"

        texto_frameEstado(fraEstado)
        If stRegiao.codigo = 2 Then
            cmdBuscaCEP.Visible = False
            ' Without a mask the lookup button's 8-digit check would not fit, so the button is
            ' hidden as well; up to 9 characters are allowed.
            txtCEP.Properties.Mask.EditMask = ""
            txtCEP.Properties.Mask.MaskType = Mask.MaskType.None
            txtCEP.Properties.MaxLength = 9
            fraCEP.Text = "Cod.Postal"
        End If

        ' On a load failure the form closes itself; the caller never sees it.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        Else
            carregar_layout_grid(GridView1, Me.Name)
            carrega_combo_tipo_logradouro(cmbTipoLogradouro)

            ' Exactly four rows are added, matching vet_tabelas(0) to vet_tabelas(3); the save and
            ' cancel loops index both by the same counter.
            tbTrueFalse.Columns.Add("valor", GetType(System.Boolean))
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()


            cmdSalvar.Enabled = Not stProposta.bloqueio
            Dim wn_contador As Int32
            ' Key 0 marks a new item: blank rows are created, so every later Rows(0) access has a
            ' row to work on.
            If stItem.chaveitem = 0 Then
                Me.dsSeguro.Tables("seg_itens").Rows.Add()
                Me.dsSeguro.Tables("seg_itenslocal").Rows.Add()

                With Me.dsSeguro.Tables("seg_itenslocal").Rows(0)
                    .Item("cep") = ""
                    .Item("tipologradouro") = "RUA"
                    .Item("logradouro") = ""
                    .Item("numero") = ""
                    .Item("complemento") = ""
                    .Item("bairro") = ""
                    .Item("cidade") = ""
                    .Item("estado") = ""
                    ' Proposes the next item number after the last one used; for example, with
                    ' ultimoitem = 3 the new item is numbered 4.
                    .Item("nitem") = stItem.ultimoitem + 1
                    .Item("bonus") = 0
                    .Item("ci") = ""
                    .Item("observacoes") = ""

                End With
                ' Default coverages and clauses are added before the baseline is taken, so they do
                ' not count as user changes.
                incluir_coberturas_padrao_geral(Me.dsSeguro.Tables("coberturas"), Me.dsSeguro.Tables("seg_itenscobertura"))
                incluir_clausulas_padrao_geral(Me.dsSeguro.Tables("clausulas"), Me.dsSeguro.Tables("seg_itensclausula"))
            End If
            vet_tabelas(0) = "seg_itens"
            vet_tabelas(1) = "seg_itenslocal"
            vet_tabelas(2) = "seg_itenscobertura"
            vet_tabelas(3) = "seg_itensclausula"

            ' The snapshot is taken after the defaults are set, so only later edits differ from
            ' dsCompara.
            For wn_contador = 0 To vet_tabelas.Length - 1

                criar_tabela(vet_tabelas(wn_contador), dsCompara)
                transfere_dados_tb(Me.dsSeguro.Tables(vet_tabelas(wn_contador)), dsCompara.Tables(vet_tabelas(wn_contador)), True)
            Next
        End If

        ' Only rows whose Ativo is 'S' are offered in the coverage and clause pick lists.
        GridView2.Columns("ativo").FilterInfo = New ColumnFilterInfo("[Ativo] = 'S'")
        GridView4.Columns("ativo").FilterInfo = New ColumnFilterInfo("[Ativo] = 'S'")
    End Sub
    ''' <summary>
    ''' Builds eight select requests and fetches them in one server call, then binds each result
    ''' table to its BindingSource; returns False on an empty result or any exception.
    ''' </summary>
    Public Function carrega_datasets() As Boolean

        Dim dsCarrega As New dsApoio.TabelasSelectDataTable
        ' Coverage and clause catalogs are filtered by the proposal's line (cod_ramo); the four
        ' item tables are filtered by the item key, so a key of 0 normally returns them empty.
        inserir_pedido_select(dsCarrega, "coberturas", "coberturas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        inserir_pedido_select(dsCarrega, "clausulas", "clausulas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        inserir_pedido_select(dsCarrega, "seg_itens", "seg_itens", "*", "chave", stItem.chaveitem, "", 0, "nitem")
        inserir_pedido_select(dsCarrega, "seg_itenslocal", "seg_itenslocal", "*", "chaveitem", stItem.chaveitem, "", 0, "")
        inserir_pedido_select(dsCarrega, "seg_itenscobertura", "seg_itenscobertura", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(dsCarrega, "seg_itensclausula", "seg_itensclausula", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(dsCarrega, "a_estado", "a_estado", "sigla", "", 0, "", 0, "sigla")
        inserir_pedido_select(dsCarrega, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo")
        ' Existing tables are cleared before the call, so a failed reload leaves no stale data
        ' behind.
        Me.dsSeguro.Tables.Clear()
        Try

            exibir_aguardando()
            ' Access type "D" uses the in-process service object; every other value goes through a
            ' SOAP client.
            If wc_tipoacesso = "D" Then
                Me.dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsCarrega)
            Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                Me.dsSeguro = wc.carrega_lista_tabelas(wc_wregcliente, dsCarrega)
            End If
            fechar_aguardando()
            ' A result with no tables is treated as a server failure.
            If Me.dsSeguro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CoberturasBindingSource.DataSource = Me.dsSeguro.Tables("coberturas")
            ClausulasBindingSource.DataSource = Me.dsSeguro.Tables("clausulas")

            BindingSourceItensPai.DataSource = Me.dsSeguro.Tables("seg_itens")
            SegitensfilhoBindingSource.DataSource = Me.dsSeguro.Tables("seg_itenslocal")
            SegitenscoberturaBindingSource.DataSource = Me.dsSeguro.Tables("seg_itenscobertura")
            SegitensclausulaBindingSource.DataSource = Me.dsSeguro.Tables("seg_itensclausula")

            AestadoBindingSource.DataSource = Me.dsSeguro.Tables("a_estado")

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        Dim wn_contador As Int32
        Dim wvf As Boolean


        ' Pending edits in the bound controls are committed into the rows before validation and
        ' comparison read them.
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        If Not consiste_campos() Then Exit Sub
        If Not confirma("Salvar", "Pode salvar item ?", False) Then Exit Sub

        ' Fills the parent row from the proposal and from the location row; the item number is
        ' copied from seg_itenslocal.
        With Me.dsSeguro.Tables("seg_itens").Rows(0)
            .Item("chaveproposta") = stProposta.chave
            .Item("descricaoseguro") = retorna_descricao_item()
            .Item("nitem") = Trim(Me.dsSeguro.Tables("seg_itenslocal").Rows(0)("nitem"))
            .Item("ativo") = True
        End With
        Me.dsSeguro.Tables("seg_itens").AcceptChanges()

        ' Any operation other than "A" marks all four tables for sending; "A" starts all false and
        ' then sets each flag from the baseline comparison.
        For wn_contador = 0 To tbTrueFalse.Rows.Count - 1
            If stItem.operacao <> "A" Then
                tbTrueFalse.Rows(wn_contador)("valor") = True
            Else
                tbTrueFalse.Rows(wn_contador)("valor") = False
            End If
        Next
        If stItem.operacao = "A" Then
            For wn_contador = 0 To tbTrueFalse.Rows.Count - 1
                ' Index wn_contador selects both the table name and its flag row, relying on the
                ' shared order of vet_tabelas and tbTrueFalse.
                tbTrueFalse.Rows(wn_contador)("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(wn_contador)), Me.dsSeguro.Tables(vet_tabelas(wn_contador)))
            Next

        End If


        Dim wvf_sair As Boolean = True
        For wn_contador = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(wn_contador)("valor") = True Then
                wvf_sair = False
                Exit For
            End If
        Next
        ' If no table is flagged, the form closes without calling the server and without setting
        ' stItem.confirma.
        If wvf_sair Then
            Me.Dispose()
            Exit Sub
        End If


        For wn_contador = 0 To vet_tabelas.Count - 1

            ' Each of the four tables is created in dsEnvio, but rows are copied only into the
            ' flagged ones.
            criar_tabela(vet_tabelas(wn_contador), dsEnvio)

            If tbTrueFalse.Rows(wn_contador)("valor") = True Then

                transfere_dados_tb(Me.dsSeguro.Tables(vet_tabelas(wn_contador)), dsEnvio.Tables(vet_tabelas(wn_contador)), True)
            End If
        Next

        wvf = True
        Dim dtRet As DataTable = New DataTable
        ' The action comes from the key, not from stItem.operacao: key 0 sends "I", any other key
        ' sends "A".
        Dim wc_acao As String = IIf(stItem.chaveitem = 0, "I", "A")

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The flags table travels with the data, so the server can see which of the four
                ' tables carry content.
                dtRet = webservicelocal.frmItens_Salvar(wc_wregcliente, wc_acao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                dtRet = wc.frmItens_Salvar(wc_wregcliente, wc_acao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' A thrown exception means no reply; otherwise the first reply row's vf and mensagem
        ' report the server's verdict.
        If Not wvf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            If dtRet.Rows(0)("vf") = False Then
                erro_comum(dtRet.Rows(0)("mensagem"))
                Exit Sub
            End If
        End If


        ' The server's "codigo" becomes the item key, so a newly inserted item leaves here with
        ' its real key.
        stItem.chaveitem = dtRet.Rows(0)("codigo")
        stItem.nitem = Trim(Me.dsSeguro.Tables("seg_itenslocal").Rows(0)("nitem"))
        stItem.descricaoseguro = retorna_descricao_item()
        stItem.ativo = True
        ' confirma = True is set only on a successful save; the cancel and no-change paths leave
        ' it untouched.
        stItem.confirma = True

        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Joins type, street and number, then appends the complement after " - " when it is not blank;
    ''' for example "RUA", "X", "10" and "A" give "RUA  X 10 - A", with two spaces after the type.
    ''' </summary>
    Public Function retorna_descricao_item() As String
        Dim ws_retorno As String = ""
        With Me.dsSeguro.Tables("seg_itenslocal").Rows(0)

            ws_retorno = Trim(.Item("tipologradouro")) & "  " & Trim(.Item("logradouro")) & " " & Trim(.Item("numero"))
            If Trim(.Item("complemento")) <> "" Then ws_retorno = ws_retorno & " - " & Trim(.Item("complemento"))

        End With
        Return ws_retorno
    End Function
    ''' <summary>
    ''' Validates the single location row, then replaces null amounts in every coverage row with 0;
    ''' returns False at the first failed check, after showing its message.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        Dim wn_contador As Int32
        With Me.dsSeguro.Tables("seg_itenslocal").Rows(0)

            ' The street type is trimmed in place, so the stored value loses its padding even if a
            ' later check fails.
            .Item("tipologradouro") = Trim(.Item("tipologradouro"))

            If Trim(.Item("logradouro")) = "" Then
                mensagem("Atenção!", "Informe o logradouro do local de risco.")
                Return False
            End If
            If Trim(.Item("numero")) = "" Then
                mensagem("Atenção!", "Informe o número do logradouro do local de risco.")
                Return False
            End If
            ' A null item number is caught before the numeric comparison with 0 is made.
            If IsDBNull(.Item("nitem")) OrElse .Item("nitem") = 0 Then
                mensagem("Atenção!", "Informe o número do item.")
                Return False
            End If

        End With

        For wn_contador = 0 To Me.dsSeguro.Tables("seg_itenscobertura").Rows.Count - 1

            With Me.dsSeguro.Tables("seg_itenscobertura").Rows(wn_contador)
                If IsDBNull(.Item("valoris")) Then .Item("valoris") = 0
                If IsDBNull(.Item("premio")) Then .Item("premio") = 0
                If IsDBNull(.Item("franquia")) Then .Item("franquia") = 0
            End With
        Next
        ' Accepts the zero-filled coverage rows, so their RowState no longer shows them as
        ' modified.
        Me.dsSeguro.Tables("seg_itenscobertura").AcceptChanges()

        Return True
    End Function
    ''' <summary>
    ''' Compares all four tables with the baseline, whatever the operation is; with no changes the
    ''' form closes at once, otherwise the user must confirm leaving without saving.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dim wn_contador As Int32
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()

        For wn_contador = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(wn_contador)("valor") = False
        Next
        For wn_contador = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(wn_contador)("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(wn_contador)), Me.dsSeguro.Tables(vet_tabelas(wn_contador)))
        Next

        Dim wvf_sair As Boolean = True
        For wn_contador = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(wn_contador)("valor") = True Then
                wvf_sair = False
                Exit For
            End If
        Next
        If wvf_sair Then
            Me.Dispose()
            Exit Sub
        End If

        If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) Then
            Me.Dispose()
        End If
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        If linha_valida(GridView2) Then
            ' Adds the selected catalog coverage to the item; the double-click and the button
            ' below do the same thing.
            incluir_cobertura_geral(True, stItem.chaveitem, Me.dsSeguro.Tables("Coberturas"), Me.dsSeguro.Tables("seg_itenscobertura"), GridView2)

        End If
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        If linha_valida(GridView2) Then
            incluir_cobertura_geral(True, stItem.chaveitem, Me.dsSeguro.Tables("Coberturas"), Me.dsSeguro.Tables("seg_itenscobertura"), GridView2)

        End If

    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Removes the focused row of GridView1 from the item's coverages.
        excluir_linha_dataset_accept(GridView1, Me.dsSeguro.Tables("seg_itenscobertura"))

    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim wn_pos_acesso As Int32
        ' User type 1 skips the check; other users need the given code in their access table, and
        ' a returned position of 0 means it was not found.
        If stUsuario.cod_tipo <> 1 Then
            wn_pos_acesso = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If wn_pos_acesso = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        ' Adds a new coverage to the line's catalog, not directly to the item.
        incluir_nova_cobertura_item(stProposta.cod_ramo, CoberturasBindingSource, Me.dsSeguro.Tables("Coberturas"))


    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        If linha_valida(GridView4) Then
            ' Adds the selected catalog clause to the item; the grid double-click below does the
            ' same thing.
            incluir_clausulas_geral(True, stItem.chaveitem, Me.dsSeguro.Tables("clausulas"), Me.dsSeguro.Tables("seg_itensclausula"), GridView4)

        End If
    End Sub

    Private Sub GridControl4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl4.DoubleClick
        If linha_valida(GridView4) Then
            incluir_clausulas_geral(True, stItem.chaveitem, Me.dsSeguro.Tables("clausulas"), Me.dsSeguro.Tables("seg_itensclausula"), GridView4)

        End If
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        ' Removes the focused row of GridView3 from the item's clauses.
        excluir_linha_dataset_accept(GridView3, Me.dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        Dim wn_pos_acesso As Int32
        If stUsuario.cod_tipo <> 1 Then
            ' Same permission rule as the coverage button, checked against a different code.
            wn_pos_acesso = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If wn_pos_acesso = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        incluir_nova_clausula_item(stProposta.cod_ramo, ClausulasBindingSource, Me.dsSeguro.Tables("clausulas"))

    End Sub

    Private Sub cmdBuscaCEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaCEP.Click
        ' The mask gives "99999-999"; the hyphen is dropped and fewer than 8 digits means the
        ' code is incomplete.
        If Len(Trim(txtCEP.Text.Replace("-", ""))) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If

        ' The lookup table is cleared first, so a failed lookup cannot fill the fields from an
        ' earlier result.
        DsComunicacao.completa_cep.Rows.Clear()
        popular_tabela_cep(txtCEP.Text, 1, DsComunicacao.completa_cep)
        If DsComunicacao.completa_cep.Count = 0 Then
            mensagem("Atenção", "CEP não encotrado.")
            txtCEP.Focus()
            Exit Sub
        End If

        With DsComunicacao.completa_cep.Rows(0)
            ' Values are upper-cased and cut to 10, 60, 40 and 40 characters; the house number is
            ' left to the user, who gets the focus next.
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")

        End With
        txtNumero.Focus()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' Both flags are reset before the dialog opens, so only a confirmation made in this dialog
        ' copies an address.
        stEndereco.confirma = False
        stEndereco.centralimpressao = False
        frmSelecionarEndereco.ShowDialog()
        If stEndereco.confirma Then
            With Me.dsSeguro.Tables("seg_itenslocal").Rows(0)
                ' Copies the eight address fields from the chosen row; the item number, bonus and
                ' other fields stay as they were.
                .Item("estado") = stEnderecoLinha("estado")
                .Item("tipologradouro") = stEnderecoLinha("tipologradouro")
                .Item("cep") = stEnderecoLinha("cep")
                .Item("logradouro") = stEnderecoLinha("logradouro")
                .Item("numero") = stEnderecoLinha("numero")
                .Item("complemento") = stEnderecoLinha("complemento")
                .Item("bairro") = stEnderecoLinha("bairro")
                .Item("cidade") = stEnderecoLinha("cidade")

            End With
            ' Accepts the copied address into the location row at once.
            Me.dsSeguro.Tables("seg_itenslocal").AcceptChanges()
        End If
    End Sub

    Private Sub cmdFonteMais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFonteMais.Click
        ' Grows the font by one point, with a ceiling of 22; at 22 it stays 22.
        If wn_font < 22 Then wn_font = wn_font + 1
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub
    Private Sub cmdFonteMenos_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFonteMenos.Click
        ' Shrinks the font by one point, with a floor of 8.
        If wn_font > 8 Then wn_font = wn_font - 1
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub


    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' Saves GridView1's current layout under this form's name; the Load step restores it by
        ' the same key.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        ' Deletes the layout stored under this form's name.
        excluir_layout_grid(Me.Name, True)
    End Sub



    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Adds the Win32 class style CS_NOCLOSE, which disables the window's Close command and
            ' its title-bar button.
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

#Region " CONSTANTES"
    'Formulários do MDI não podem fechar com ALT+F4 
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
#End Region
End Class
