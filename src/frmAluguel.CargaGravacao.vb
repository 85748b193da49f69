' Drives the rental-item editor of a proposal: Load fetches every table the form needs from a web
' service into dsSeguro and binds it, seeds a blank item with default values when stItem.chaveitem
' is 0, and copies the seven item tables listed in vet_tabelas into dsCompara as a baseline. Save
' and Cancel both compare dsSeguro against that baseline through tbTrueFalse, whose row i flags
' whether table vet_tabelas(i) changed, so the row count and the array order must stay aligned.
' Save then sends only the flagged tables in dsEnvio and writes the server's key back into stItem.
' The button handlers edit the coverage, clause and party tables in place between those two
' points.
Partial Public Class frmAluguel
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' CreateParams is read when the window handle is created, so the extra class-style
            ' flag has to be combined with the base value here; changing the property after the
            ' form exists would not alter the open window.
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmAluguel_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        wn_font = 11
    End Sub

    Private Sub frmAluguel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The region check runs before the data load so that the postal-code field is already set
        ' up when the loaded row is bound to it.
        wn_font = 11

        texto_frameEstado(fraEstado)

        ' For region code 2 the lookup button is hidden and the input mask is removed, so a
        ' free-text code of up to 9 characters is accepted instead of the masked format.
        If stRegiao.codigo = 2 Then
            cmdBuscaCEP.Visible = False
            txtCEP.Properties.Mask.EditMask = ""
            txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            txtCEP.Properties.MaxLength = 9
            fraCEP.Text = "Cod.Postal"
        End If

        ' On a failed load the form disposes itself and leaves at once, so the grid filters at the
        ' end of this method are never set on a disposed form.
        If carrega_datasets() = False Then
            Me.Dispose()
            Exit Sub
        Else
            carregar_layout_grid(GridView1, Me.Name)

            ' One Boolean column and seven rows, one per entry of vet_tabelas (indices 0 to 6);
            ' Save and Cancel index both by the same counter, so adding a table means adding a row
            ' here too.
            tbTrueFalse.Columns.Add("valor", GetType(Boolean))
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            carrega_combo_tipo_logradouro(cmbTipoLogradouro)
            cmdSalvar.Enabled = Not stProposta.bloqueio
            ' A key of 0 means a new item: the queries filtered on that key come back empty, so
            ' the header row and the rental row are created here and filled with defaults.
            If stItem.chaveitem = 0 Then
                dsSeguro.Tables("seg_itens").Rows.Add()
                dsSeguro.Tables("seg_itensaluguel").Rows.Add()
                With dsSeguro.Tables("seg_itensaluguel").Rows(0)
                    .Item("cep") = ""
                    .Item("tipologradouro") = "RUA"
                    .Item("logradouro") = ""
                    .Item("numero") = ""
                    .Item("complemento") = ""
                    .Item("bairro") = ""
                    .Item("cidade") = ""
                    .Item("estado") = ""
                    ' The next item number follows the last one used in the proposal, e.g.
                    ' ultimoitem 3 gives 4.
                    .Item("nitem") = stItem.ultimoitem + 1
                    .Item("observacoes") = ""
                    .Item("residencial") = True
                    .Item("dtinicioloca") = Today
                    ' The default lease ends 30 months after today.
                    .Item("dtfinalloca") = Today.AddMonths(30)
                End With

                ' Standard coverages and clauses are added before the baseline copy below, so on a
                ' new item they are part of what counts as unchanged.
                incluir_coberturas_padrao_geral(dsSeguro.Tables("coberturas"), dsSeguro.Tables("seg_itenscobertura"))
                incluir_clausulas_padrao_geral(dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"))
            End If

            Dim indice As Integer
            vet_tabelas(0) = "seg_itens"
            vet_tabelas(1) = "seg_itensaluguel"
            vet_tabelas(2) = "seg_itenscobertura"
            vet_tabelas(3) = "seg_itensclausula"
            vet_tabelas(4) = "seg_itenslocador"
            vet_tabelas(5) = "seg_itenslocatario"
            vet_tabelas(6) = "seg_itensimobiliaria"
            ' Each table is recreated in dsCompara and filled with the current rows; this copy is
            ' the reference that verifica_alteracao_tb compares against on Save and Cancel.
            For indice = 0 To vet_tabelas.Length - 1
                criar_tabela(vet_tabelas(indice), dsCompara)
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(indice)), dsCompara.Tables(vet_tabelas(indice)), True)
            Next
        End If

        ' Both catalogue grids show only rows whose Ativo column is 'S'.
        GridView2.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
        GridView4.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
    End Sub

    ''' <summary>
    ''' Queues one select request per table in wp_select, runs them all in a single service call and
    ''' rebinds every BindingSource to the returned tables; returns False, after showing a message,
    ''' on an exception or when no table comes back.
    ''' </summary>
    Public Function carrega_datasets() As Boolean
        Dim wp_select As New dsApoio.TabelasSelectDataTable

        ' carregando as tabelas de padrões gerais do ramo de seguro
        inserir_pedido_select(wp_select, "coberturas", "coberturas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        ' Coverage and clause catalogues are filtered by the proposal's line of insurance; state
        ' and client-type lists are loaded whole.
        inserir_pedido_select(wp_select, "clausulas", "clausulas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        inserir_pedido_select(wp_select, "a_estado", "a_estado", "sigla", "", 0, "", 0, "sigla")
        inserir_pedido_select(wp_select, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")

        ' Every item table is filtered by stItem.chaveitem, which is 0 for a new item.
        inserir_pedido_select(wp_select, "seg_itens", "seg_itens", "*", "chave", stItem.chaveitem, "", 0, "nitem")

        inserir_pedido_select(wp_select, "seg_itensaluguel", "seg_itensaluguel", "*", "chaveitem", stItem.chaveitem, "", 0, "")
        inserir_pedido_select(wp_select, "seg_itenscobertura", "seg_itenscobertura", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(wp_select, "seg_itensclausula", "seg_itensclausula", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(wp_select, "seg_itenslocador", "seg_itenslocador", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(wp_select, "seg_itenslocatario", "seg_itenslocatario", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(wp_select, "seg_itensimobiliaria", "seg_itensimobiliaria", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")

        ' The three aux tables join the party tables with clientes to add nome and codtipo for
        ' display; they are what the party grids are bound to.
        inserir_pedido_select(wp_select, "seg_itenslocador inner join clientes on seg_itenslocador.codclirelacao=clientes.codcli", "seg_itenslocadoraux", "seg_itenslocador.*,clientes.nome,clientes.codtipo", "chaveitem", stItem.chaveitem, "", 0, "clientes.nome")
        inserir_pedido_select(wp_select, "seg_itenslocatario inner join clientes on seg_itenslocatario.codclirelacao=clientes.codcli", "seg_itenslocatarioaux", "seg_itenslocatario.*,clientes.nome,clientes.codtipo", "chaveitem", stItem.chaveitem, "", 0, "clientes.nome")
        inserir_pedido_select(wp_select, "seg_itensimobiliaria inner join clientes on seg_itensimobiliaria.codclirelacao=clientes.codcli", "seg_itensimobiliariaaux", "seg_itensimobiliaria.*,clientes.nome,clientes.codtipo", "chaveitem", stItem.chaveitem, "", 0, "clientes.nome")

        ' dsSeguro is replaced by the service's result, which is why every BindingSource is
        ' pointed at the new tables afterwards.
        dsSeguro.Tables.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" uses the local service object; any other value goes through the SOAP
            ' client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, wp_select)
            Else
                Dim WebService As New webSyteLio.ServiceSoapClient
                WebService = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsSeguro = WebService.carrega_lista_tabelas(wc_wregcliente, wp_select)
            End If
            fechar_aguardando()
            If dsSeguro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datasets = False
                Exit Function
            End If

            AtipoclienteBindingSource.DataSource = dsSeguro.Tables("a_tipocliente")
            CoberturasBindingSource.DataSource = dsSeguro.Tables("coberturas")
            ClausulasBindingSource.DataSource = dsSeguro.Tables("clausulas")
            BindingSourceItensPai.DataSource = dsSeguro.Tables("seg_itens")
            SegitensfilhoBindingSource.DataSource = dsSeguro.Tables("seg_itensaluguel")
            SegitenscoberturaBindingSource.DataSource = dsSeguro.Tables("seg_itenscobertura")
            SegitensclausulaBindingSource.DataSource = dsSeguro.Tables("seg_itensclausula")
            AestadoBindingSource.DataSource = dsSeguro.Tables("a_estado")
            SegitenslocadorauxBindingSource.DataSource = dsSeguro.Tables("seg_itenslocadoraux")
            SegitenslocatarioauxBindingSource.DataSource = dsSeguro.Tables("seg_itenslocatarioaux")
            SegitensimobiliariaauxBindingSource.DataSource = dsSeguro.Tables("seg_itensimobiliariaaux")

        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_datasets = False
            Exit Function
        End Try

        carrega_datasets = True

    End Function

    ''' <summary>
    ''' EndEdit first pushes any value still being edited in a bound control into its DataRow,
    ''' otherwise validation and change detection would see the old value.
    ''' </summary>
    Private Sub cmdSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitenslocadorauxBindingSource.EndEdit()
        SegitenslocatarioauxBindingSource.EndEdit()
        SegitensimobiliariaauxBindingSource.EndEdit()

        If consiste_campos() = False Then Exit Sub
        If confirma("Salvar", "Pode salvar item ?", False) = False Then Exit Sub

        Dim indice As Integer

        ' The header row takes the proposal key, the address summary and the item number from the
        ' rental row, so it always reflects the last edits.
        With dsSeguro.Tables("seg_itens").Rows(0)
            .Item("chaveproposta") = stProposta.chave
            .Item("descricaoseguro") = retorna_descricao_item()
            .Item("nitem") = Trim(dsSeguro.Tables("seg_itensaluguel").Rows(0).Item("nitem"))
            .Item("ativo") = True
        End With

        dsSeguro.Tables("seg_itens").AcceptChanges()

        For indice = 0 To tbTrueFalse.Rows.Count - 1
            ' For any operation other than "A" every flag is set, so all seven tables are sent;
            ' for "A" they start False and are replaced by the comparison below.
            If stItem.operacao <> "A" Then
                tbTrueFalse.Rows(indice).Item("valor") = True
            Else
                tbTrueFalse.Rows(indice).Item("valor") = False
            End If
        Next

        If stItem.operacao = "A" Then
            For indice = 0 To tbTrueFalse.Rows.Count - 1
                tbTrueFalse.Rows(indice).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(indice)), dsSeguro.Tables(vet_tabelas(indice)))
            Next
        End If

        Dim parar_salvamento As Boolean
        parar_salvamento = True
        For indice = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(indice).Item("valor") = True Then
                parar_salvamento = False
                Exit For
            End If
        Next

        ' When no table is flagged there is nothing to send: the form closes without calling the
        ' service and without setting stItem.confirma.
        If parar_salvamento = True Then
            Me.Dispose()
            Exit Sub
        End If

        ' All seven tables are created in dsEnvio so the server always receives the full set, but
        ' rows are copied only into the flagged ones; tbTrueFalse travels with it to say which
        ' tables to apply.
        For indice = 0 To vet_tabelas.Count - 1
            criar_tabela(vet_tabelas(indice), dsEnvio)
            If tbTrueFalse.Rows(indice).Item("valor") = True Then
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(indice)), dsEnvio.Tables(vet_tabelas(indice)), True)
            End If
        Next

        Dim sucesso As Boolean
        sucesso = True
        Dim dtRetorno As New DataTable
        Dim CodigoOperacao As String

        ' The server operation follows the key, not stItem.operacao: "I" while the item has no key
        ' yet, "A" once it has one.
        CodigoOperacao = IIf(stItem.chaveitem = 0, "I", "A")
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = webservicelocal.frmItens_Salvar(wc_wregcliente, CodigoOperacao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                sucesso = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WebService As New webSyteLio.ServiceSoapClient
                WebService = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dtRetorno = WebService.frmItens_Salvar(wc_wregcliente, CodigoOperacao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                sucesso = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A transport failure only shows a message and keeps the form open with its data, so the
        ' user can try again.
        If sucesso = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the reply carries the outcome: vf False shows the server's mensagem;
        ' otherwise codigo becomes the item key and stItem is refreshed before the form closes.
        If dtRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dtRetorno.Rows(0).Item("mensagem"))
        Else
            stItem.chaveitem = dtRetorno.Rows(0).Item("codigo")
            stItem.nitem = CInt(Trim(dsSeguro.Tables("seg_itensaluguel").Rows(0).Item("nitem")))
            stItem.descricaoseguro = retorna_descricao_item()
            stItem.ativo = True
            stItem.confirma = True
            Me.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Builds the item summary from the rental row, e.g. RUA, Flores, 10, apto 2 gives "RUA  Flores
    ''' 10 - apto 2"; there are two spaces after the street type, and the " - " part appears only
    ''' when complemento is not blank.
    ''' </summary>
    Public Function retorna_descricao_item() As String
        retorna_descricao_item = ""
        With dsSeguro.Tables("seg_itensaluguel").Rows(0)
            retorna_descricao_item = Trim(.Item("tipologradouro")) + "  " + Trim(.Item("logradouro")) + " " + Trim(.Item("numero"))
            If Trim(.Item("complemento")) <> "" Then
                retorna_descricao_item = retorna_descricao_item + " - " + Trim(.Item("complemento"))
            End If
        End With
    End Function


    ''' <summary>
    ''' Checks the required address fields and the item number in that order and stops at the first
    ''' gap with its own message; when all pass, null values on every coverage row are turned into
    ''' 0.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        With dsSeguro.Tables("seg_itensaluguel").Rows(0)
            If Trim(.Item("tipologradouro")) = "" Then
                mensagem("Atenção!", "Informe o tipo de logradouro do imóvel.")
                Return False
            End If
            If Trim(.Item("logradouro")) = "" Then
                mensagem("Atenção!", "Informe o logradouro do imóvel.")
                Return False
            End If
            If Trim(.Item("numero")) = "" Then
                mensagem("Atenção!", "Informe o número do logradouro do imóvel.")
                Return False
            End If
            ' OrElse keeps the zero test from running on a DBNull value.
            If IsDBNull(.Item("nitem")) OrElse .Item("nitem") = 0 Then
                mensagem("Atenção!", "Informe o número do item.")
                Return False
            End If
        End With


        Dim indice As Integer

        For indice = 0 To dsSeguro.Tables("seg_itenscobertura").Rows.Count - 1
            With dsSeguro.Tables("seg_itenscobertura").Rows(indice)
                If IsDBNull(.Item("valoris")) Then .Item("valoris") = 0
                If IsDBNull(.Item("premio")) Then .Item("premio") = 0
                If IsDBNull(.Item("franquia")) Then .Item("franquia") = 0
            End With
        Next
        ' AcceptChanges marks the coverage rows as unchanged after the null-to-zero fill.
        dsSeguro.Tables("seg_itenscobertura").AcceptChanges()

        Return True

    End Function

    ''' <summary>
    ''' Unlike Save, Cancel always compares all seven tables with the baseline, whatever the
    ''' operation.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitenslocadorauxBindingSource.EndEdit()
        SegitenslocatarioauxBindingSource.EndEdit()
        SegitensimobiliariaauxBindingSource.EndEdit()

        Dim indice As Integer
        Dim parar_saida As Boolean

        For indice = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(indice).Item("valor") = False
        Next

        For indice = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(indice).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(indice)), dsSeguro.Tables(vet_tabelas(indice)))
        Next

        parar_saida = True
        For indice = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(indice).Item("valor") = True Then
                parar_saida = False
                Exit For
            End If
        Next

        ' With no difference found the form closes without asking; otherwise the user must confirm
        ' leaving without saving.
        If parar_saida = True Then
            Me.Dispose()
            Exit Sub
        End If


        If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) = True Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Double-click and the button below do the same thing: they add the selected catalogue
    ''' coverage from GridView2 to the item's coverage table, if a valid row is selected. The
    ''' "Coberturas" lookup matches the lower-case table because the DataTable collection lookup
    ''' ignores case when only one table has that name.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        If linha_valida(GridView2) = False Then Exit Sub
        incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        If linha_valida(GridView2) = False Then Exit Sub
        incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Removal works on the item's coverage grid, GridView1, not on the catalogue grid.
        excluir_linha_dataset_accept(GridView1, dsSeguro.Tables("seg_itenscobertura"))
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click

        Dim wn_codprincipal As Integer

        ' Users of type 1 skip the check; anyone else needs the given code in
        ' acesso_usuario_principal, and a result of 0 is treated as no access.
        If stUsuario.cod_tipo <> 1 Then

            wn_codprincipal = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If wn_codprincipal = 0 Then
                Rotinas.mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If

        End If

        ' The new coverage is added to the catalogue table through its BindingSource, and from
        ' there it can be added to the item.
        RotinasDados.incluir_nova_cobertura_item(stProposta.cod_ramo, CoberturasBindingSource, dsSeguro.Tables("Coberturas"))
    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        If linha_valida(GridView4) = False Then Exit Sub
        ' Same pattern as coverages: the selected clause in GridView4 is added to the item's
        ' clause table, by button or by double-click.
        incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub GridControl4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl4.DoubleClick
        If linha_valida(GridView4) = False Then Exit Sub
        incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        ' Clause removal works on the item's clause grid, GridView3.
        excluir_linha_dataset_accept(GridView3, dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click

        Dim wn_codprincipal As Integer

        ' Same permission gate as for a new coverage, with its own code.
        If stUsuario.cod_tipo <> 1 Then

            wn_codprincipal = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If wn_codprincipal = 0 Then
                Rotinas.mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If

        End If

        RotinasDados.incluir_nova_clausula_item(stProposta.cod_ramo, ClausulasBindingSource, dsSeguro.Tables("clausulas"))
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' The locador buttons all work on the seg_itenslocador table through the shared party
        ' helpers, with GridView6 as the grid; the message is what incluir_pessoa shows for a
        ' duplicate party.
        incluir_pessoa("seg_itenslocador", "Este locador já foi incluído.", 5)
    End Sub

    Private Sub SimpleButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton17.Click
        excluir_pessoa("seg_itenslocador", GridView6)
    End Sub

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click
        ver_cadastro_pessoa("seg_itenslocador", GridView6)
    End Sub

    Private Sub SimpleButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton16.Click
        editar_cadastro_pessoa("seg_itenslocador", GridView6)
    End Sub

    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        ' Adds the proposal's own client as locador, using the same duplicate message.
        incluir_proprio_cliente("seg_itenslocador", "Este locador já foi incluído.")
    End Sub

    Private Sub SimpleButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        ' Same helper as for the locador, here aimed at the locatario table.
        incluir_pessoa("seg_itenslocatario", "Este locatário já foi incluído.", 5)
    End Sub

End Class
