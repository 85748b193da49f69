' Loads and prepares the form for editing one insured person item of a proposal. On load,
' carrega_datasets queues select requests, fetches every table in one call through either the
' local service or the web service, and binds the results to the form's binding sources. For a new
' item, the load handler then adds blank item and person rows and fills coverages and clauses,
' either from the branch defaults or by copying the previous item's. It then copies each item
' table into dsCompara as a snapshot of the starting state. The form is shared with other partial
' files through fields such as dsSeguro, wl_primeira and vet_tabelas.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPessoas
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The base parameters are kept, and the CP_NOCLOSE_BUTTON bits are ORed into the class
            ' style, so the styles already set stay in effect when the window is created.
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams

            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON

            Return cp ' Return the modified CreateParams
        End Get
    End Property

    Private Sub frmPessoas_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' This runs after Load, so the person's data is already bound when focus lands on the
        ' first editor.
        TextEdit2.Focus()

        ' verificar o tamanho da fonte
        wn_font = 11
    End Sub

    Private Sub frmPessoas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wn_font = 11

        ' wl_primeira stays True while the tables are built and the snapshot is taken, and is
        ' cleared at the end of the success path.
        wl_primeira = True
        Rotinas.mascara_cpf_cnpj(txtCPF)
        Rotinas.texto_frameCPF(fraCPF)

        If carrega_datasets() = False Then
            ' A failed load disposes the form here, and the rest of this handler does not run.
            MyBase.Dispose()
            Exit Sub
        Else
            Rotinas.carregar_layout_grid(GridView1, MyBase.Name)

            ' tbTrueFalse gets a single Boolean column and seven empty rows, whose values are all
            ' DBNull until something else sets them.
            tbTrueFalse.Columns.Add("valor", GetType(Boolean))
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()

            cmdSalvar.Enabled = Not stProposta.bloqueio

            ' The first client row must exist, because Rows(0) is read directly; the button is
            ' shown only when that client's codpessoa is exactly 1.
            If dsSeguro.Tables("clientes").Rows(0)("codpessoa") = 1 Then
                cmdProprio.Visible = True
            Else
                cmdProprio.Visible = False
            End If

            ' A chaveitem of 0 marks a new item: the person row is created here with defaults, and
            ' nitem continues the numbering, so an ultimoitem of 3 gives item 4.
            If stItem.chaveitem = 0 Then
                dsSeguro.Tables("seg_itens").Rows.Add()
                dsSeguro.Tables("seg_itenspessoas").Rows.Add()
                With dsSeguro.Tables("seg_itenspessoas").Rows(0)
                    .Item("nome") = ""
                    .Item("cpf") = ""
                    .Item("codsexo") = 1
                    .Item("codecivil") = 1
                    .Item("nomemae") = ""
                    .Item("ativo") = True
                    .Item("dtinclusao") = Today
                    .Item("dtiniciovig") = Today
                    .Item("valormensal") = 0
                    .Item("nitem") = CInt(stItem.ultimoitem + 1)
                    .Item("observacoes") = ""
                    .Item("produto") = ""
                    .Item("cartao") = ""
                End With

                ' With no previous item (ultimochaveitem = 0), coverages come from the branch's
                ' default catalog; otherwise the previous item's coverages are copied into the new
                ' one.
                If stItem.ultimochaveitem = 0 Then
                    Rotinas.incluir_coberturas_padrao_geral(dsSeguro.Tables("coberturas"), dsSeguro.Tables("seg_itenscobertura"))
                Else
                    Me.incluir_coberturas_cadastradas(dsSeguro.Tables("coberturas_cadastradas"), dsSeguro.Tables("seg_itenscobertura"))
                End If

                If stItem.ultimochaveitem = 0 Then
                    Rotinas.incluir_clausulas_padrao_geral(dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"))
                Else
                    incluir_clausulas_cadastradas(dsSeguro.Tables("clausulas_cadastradas"), dsSeguro.Tables("seg_itensclausula"))
                End If
            End If

            Rotinas.carrega_combo_produto_item(Me.cmbProdutoItem, dsSeguro.Tables("produtos_item"))

            ' The table names are written into indexes 0 to 6, and the loop below walks every slot
            ' of vet_tabelas, so its size and this list must match.
            vet_tabelas(0) = "seg_itens"
            vet_tabelas(1) = "seg_itenspessoas"
            vet_tabelas(2) = "seg_itenscobertura"
            vet_tabelas(3) = "seg_itensclausula"
            vet_tabelas(4) = "seg_itensdependente"
            vet_tabelas(5) = "seg_itensbeneficiario"
            vet_tabelas(6) = "seg_itensmovimento"

            Dim I As Integer

            For I = 0 To vet_tabelas.Count - 1
                ' Each table is recreated in dsCompara and filled with the current rows, after the
                ' new-item rows and the copied coverages and clauses were added, giving a baseline
                ' of the form's starting state.
                Rotinas.criar_tabela(vet_tabelas(I), dsCompara)
                Rotinas.transfere_dados_tb(dsSeguro.Tables(vet_tabelas(I)), dsCompara.Tables(vet_tabelas(I)), True)
            Next
            wl_primeira = False

            ' The date fields are positioned from the person's ativo flag, which is True for a new
            ' item and the stored value for an existing one.
            posicionar_datas_exclusao(dsSeguro.Tables("seg_itenspessoas").Rows(0)("ativo"))
        End If

        ' Both grids start filtered to rows whose Ativo value is 'S'. The filters are set after
        ' the If block, so they also run on the failure path unless Dispose has already exited.
        GridView2.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
        GridView4.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")

    End Sub

    ''' <summary>
    ''' Each inserir_pedido_select call queues one request: the source table, the name to use in the
    ''' returned dataset, the columns, up to two field and value filters (an empty field name means
    ''' no filter), and a sort column. Returns False when nothing or an error comes back.
    ''' </summary>
    Public Function carrega_datasets() As Boolean

        ' carregar tabelas do banco local
        Dim dsPrincipal As New dsApoio.TabelasSelectDataTable

        ' codigo 0 - TABELAS DE APOIO
        Rotinas.inserir_pedido_select(dsPrincipal, "coberturas", "coberturas", "*",
                                          "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        Rotinas.inserir_pedido_select(dsPrincipal, "clausulas", "clausulas", "*",
                                          "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")

        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itens", "seg_itens", "*",
                                      "chave", stItem.chaveitem, "", 0, "nitem")

        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itenspessoas", "seg_itenspessoas", "*",
                                      "chaveitem", stItem.chaveitem, "", 0, "")

        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itenscobertura", "seg_itenscobertura", "*",
                                      "chaveitem", stItem.chaveitem, "", 0, "chave")

        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itensclausula", "seg_itensclausula", "*",
                                      "chaveitem", stItem.chaveitem, "", 0, "chave")

        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itensdependente", "seg_itensdependente", "*",
                                      "chaveitem", stItem.chaveitem, "", 0, "nome")

        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itensbeneficiario", "seg_itensbeneficiario", "*",
                                      "chaveitem", stItem.chaveitem, "", 0, "nome")

        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itensmovimento", "seg_itensmovimento", "*",
                                      "chaveitem", stItem.chaveitem, "", 0, "data")

        Rotinas.inserir_pedido_select(dsPrincipal, "a_truefalse", "a_truefalse", "*",
                                      "", 0, "", 0, "")

        Rotinas.inserir_pedido_select(dsPrincipal, "a_ecivil", "a_ecivil", "*",
                                      "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(dsPrincipal, "a_sexo", "a_sexo", "*",
                                     "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(dsPrincipal, "clientes", "clientes", "nome,codpessoa,cpf,nascimento,codsexo,codecivil",
                                          "codcli", stProposta.codcli, "", 0, "")


        Rotinas.inserir_pedido_select(dsPrincipal, "a_tiporelacao", "a_tiporelacao", "*",
                                    "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(dsPrincipal, "produtos_item", "produtos_item", "*",
                                    "cod_ramo", stProposta.cod_ramo, "cod_seguradora", stProposta.cod_seguradora, "descricao")

        ' The same source table is requested a second time under a different name, filtered by the
        ' previous item's key, so the previous item's coverages arrive next to the current item's
        ' rows without a name clash.
        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itenscobertura", "coberturas_cadastradas", "*",
                                           "chaveitem", stItem.ultimochaveitem, "", 0, "chave")


        Rotinas.inserir_pedido_select(dsPrincipal, "seg_itensclausula", "clausulas_cadastradas", "*",
                                           "chaveitem", stItem.ultimochaveitem, "", 0, "chave")

        ' The old tables are dropped before the fetch, because the call below replaces dsSeguro
        ' with the dataset that the service returns.
        dsSeguro.Tables.Clear()


        Try
            exibir_aguardando()

            ' An access type of "D" reads through the local service object; any other value goes
            ' through the SOAP client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsPrincipal)
            Else

                Dim wsSyteLio As New webSyteLio.ServiceSoapClient

                wsSyteLio = criar_obj_web(0)
                dsSeguro = wsSyteLio.carrega_lista_tabelas(wc_wregcliente, dsPrincipal)
            End If

            fechar_aguardando()

            ' An empty result means the server returned nothing, so the binding sources are left
            ' as they were and the caller disposes the form.
            If dsSeguro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            CoberturasBindingSource.DataSource = dsSeguro.Tables("coberturas")
            ClausulasBindingSource.DataSource = dsSeguro.Tables("clausulas")

            BindingSourceItensPai.DataSource = dsSeguro.Tables("seg_itens")

            SegitensfilhoBindingSource.DataSource = dsSeguro.Tables("seg_itenspessoas")
            SegitenscoberturaBindingSource.DataSource = dsSeguro.Tables("seg_itenscobertura")
            SegitensclausulaBindingSource.DataSource = dsSeguro.Tables("seg_itensclausula")
            SegitensdependenteBindingSource.DataSource = dsSeguro.Tables("seg_itensdependente")
            SegitensbeneficiarioBindingSource.DataSource = dsSeguro.Tables("seg_itensbeneficiario")

            AecivilBindingSource.DataSource = dsSeguro.Tables("a_ecivil")
            AsexoBindingSource.DataSource = dsSeguro.Tables("a_sexo")
            AtruefalseBindingSource.DataSource = dsSeguro.Tables("a_truefalse")
            AtiporelacaoBindingSource.DataSource = dsSeguro.Tables("a_tiporelacao")

            SegitensmovimentoBindingSource.DataSource = dsSeguro.Tables("seg_itensmovimento")


            Return True

        Catch ex As Exception

            ' Any exception from the fetch or the binding is shown to the user and reported as a
            ' failed load.
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Appends one coverage row per row of the previous item, copying the coverage key, insured
    ''' amount, premium, deductible and notes. An error on a row is ignored and the loop goes on to
    ''' the next row.
    ''' </summary>
    Function incluir_coberturas_cadastradas(ByVal tbCoberturaCadastrada As DataTable, ByVal tbCoberturaItem As DataTable) As Boolean

        Dim I As Integer

        For I = 0 To tbCoberturaCadastrada.Rows.Count - 1

            Try

                tbCoberturaItem.Rows.Add()
                With tbCoberturaItem.Rows(tbCoberturaItem.Rows.Count - 1)
                    .Item("chavecobertura") = tbCoberturaCadastrada.Rows(I).Item("chavecobertura")
                    .Item("valoris") = tbCoberturaCadastrada.Rows(I).Item("valoris")
                    .Item("premio") = tbCoberturaCadastrada.Rows(I).Item("premio")
                    .Item("franquia") = tbCoberturaCadastrada.Rows(I).Item("franquia")
                    .Item("obs") = tbCoberturaCadastrada.Rows(I).Item("obs")
                End With
            Catch ex As Exception

            End Try


        Next

        ' AcceptChanges marks the copied rows as Unchanged, so they count as part of the starting
        ' state rather than as pending edits.
        tbCoberturaItem.AcceptChanges()

        Return True

    End Function

    ''' <summary>
    ''' Copies the previous item's clause keys and notes into new rows of the item's clause table,
    ''' one per source row, ignoring per-row errors. It always returns True.
    ''' </summary>
    Function incluir_clausulas_cadastradas(ByVal tbClausulaCadastrada As DataTable, ByVal tbClausulaItem As DataTable) As Boolean

        Dim I As Integer

        For I = 0 To tbClausulaCadastrada.Rows.Count - 1

            Try

                tbClausulaItem.Rows.Add()
                With tbClausulaItem.Rows(tbClausulaItem.Rows.Count - 1)
                    .Item("chaveclausula") = tbClausulaCadastrada.Rows(I).Item("chaveclausula")
                    .Item("obs") = tbClausulaCadastrada.Rows(I).Item("obs")
                End With
            Catch ex As Exception

            End Try


        Next

        ' Accepting the changes here means the copied clauses are treated as unmodified rows, in
        ' the same way as the coverages.
        tbClausulaItem.AcceptChanges()
        Return True

    End Function

End Class
