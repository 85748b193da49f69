' Loads an insurance item and its related tables into a dataset, binds them to the form's grids
' and editors, and records a snapshot so later edits can be detected. The Load handler calls
' carrega_datasets first, and runs the remaining setup only if that call succeeds. For a new item
' it adds blank rows with defaults plus the standard coverages and clauses. It then copies the
' five item tables from dsSeguro into dsCompara. dsSeguro, dsCompara, vet_tabelas, stItem and
' stProposta are shared with the form's other code.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Partial Public Class frmViagem
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Or keeps the existing class style bits and adds the CP_NOCLOSE_BUTTON flag to the
            ' window class style, so the window's own close button is not offered.
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Shown fires after Load has finished, so focus can be given to a control that is already
    ''' visible.
    ''' </summary>
    Private Sub frmViagem_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.TextEdit2.Focus()
        wn_font = 11
    End Sub

    Private Sub frmViagem_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        wn_font = 11
        Rotinas.mascara_cpf_cnpj(txtCPF)
        Rotinas.texto_frameCPF(fraCPF)
        ' On a failed load the form disposes itself and leaves at once, so the grid layout, blank
        ' rows, snapshot and filters below are never set up.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        Else
            Rotinas.carregar_layout_grid(GridView1, Me.Name)
            ' cria a tabela
            tbTrueFalse.Columns.Add("valor", GetType(Boolean))
            ' The table gets one Boolean column and five rows whose values stay DBNull until set
            ' elsewhere.
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            ' A locked proposal leaves the form viewable but disables saving.
            Me.cmdSalvar.Enabled = Not stProposta.bloqueio
            Dim k As Integer
            ' Reads the first row returned for the proposal's client, and shows cmdProprio only
            ' when its codpessoa equals 1.
            If dsSeguro.Tables("clientes").Rows(0)("codpessoa") = 1 Then
                cmdProprio.Visible = True
            Else
                cmdProprio.Visible = False
            End If
            ' A chaveitem of 0 marks a new item. The new viagem row gets empty strings and code 1
            ' defaults, and its item number follows the last one, so an ultimoitem of 3 gives
            ' nitem 4.
            If stItem.chaveitem = 0 Then
                dsSeguro.Tables("seg_itens").Rows.Add()
                dsSeguro.Tables("seg_itensviagem").Rows.Add()
                With dsSeguro.Tables("seg_itensviagem").Rows(0)
                    .Item("nome") = ""
                    .Item("cpf") = ""
                    .Item("codsexo") = 1
                    .Item("codecivil") = 1
                    .Item("nomemae") = ""
                    .Item("nitem") = stItem.ultimoitem + 1
                    .Item("observacoes") = ""
                    .Item("produto") = ""
                    .Item("rg_numero") = ""
                    .Item("rg_orgao") = ""
                End With
                ' copia as coberturas padrão
                Rotinas.incluir_coberturas_padrao_geral(dsSeguro.Tables("coberturas"), dsSeguro.Tables("seg_itenscobertura"))
                ' copia as cláusulas padrão
                Rotinas.incluir_clausulas_padrao_geral(dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"))
            End If
            Call Rotinas.carrega_combo_produto_item(cmbProdutoItem, dsSeguro.Tables("produtos_item"))
            ' ================================
            '  faz a carga das tabelas que serão copiadas
            '  serve para comparar as tabelas originais com as tabelas modificadas
            '  verificar se tem alterações para salvar
            ' ================================
            vet_tabelas(0) = "seg_itens"
            vet_tabelas(1) = "seg_itensviagem"
            vet_tabelas(2) = "seg_itenscobertura"
            vet_tabelas(3) = "seg_itensclausula"
            vet_tabelas(4) = "seg_itensacompanhante"
            ' The snapshot is taken after a new item's defaults are added, so those defaults count
            ' as the original state and are not treated as unsaved changes.
            For k = 0 To vet_tabelas.Count - 1
                Rotinas.criar_tabela(vet_tabelas(k), dsCompara)
                Rotinas.transfere_dados_tb(dsSeguro.Tables(vet_tabelas(k)), dsCompara.Tables(vet_tabelas(k)), True)
            Next
        End If
        ' ================================
        '  realiza filtros nas tabelas
        ' ================================
        GridView2.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
        GridView4.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
    End Sub
    ' =====================================================
    ' rotinas auxiliares
    ' =====================================================
    Function carrega_datasets() As Boolean
        ' ===============================================================================
        '  Carrega os datasets em memoria
        ' ===============================================================================
        Dim rsSelect As dsApoio.TabelasSelectDataTable = New dsApoio.TabelasSelectDataTable
        ' Each call queues one request with a name, table, column list, up to two field/value
        ' filters and a sort column. Lookup tables pass an empty field name, while item tables
        ' filter on the item key.
        Rotinas.inserir_pedido_select(rsSelect, "coberturas", "coberturas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem") ' tabela de coberturas
        Rotinas.inserir_pedido_select(rsSelect, "clausulas", "clausulas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem") ' tabela de clausulas
        ' The parent row is matched on its own chave, while the child tables below are matched on
        ' chaveitem. For a new item both requests use key 0.
        Rotinas.inserir_pedido_select(rsSelect, "seg_itens", "seg_itens", "*", "chave", stItem.chaveitem, "", 0, "nitem") '  tabela do pai
        Rotinas.inserir_pedido_select(rsSelect, "seg_itensviagem", "seg_itensviagem", "*", "chaveitem", stItem.chaveitem, "", 0, "") '  tabela do segurado
        Rotinas.inserir_pedido_select(rsSelect, "seg_itenscobertura", "seg_itenscobertura", "*", "chaveitem", stItem.chaveitem, "", 0, "chave") '  tabela de cobertura do Item
        Rotinas.inserir_pedido_select(rsSelect, "seg_itensclausula", "seg_itensclausula", "*", "chaveitem", stItem.chaveitem, "", 0, "chave") ' tabela de clausulas do item
        Rotinas.inserir_pedido_select(rsSelect, "seg_itensacompanhante", "seg_itensacompanhante", "*", "chaveitem", stItem.chaveitem, "", 0, "nome") ' tabela de acompanhantes do item
        Rotinas.inserir_pedido_select(rsSelect, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo") ' tabela apoio estado civil
        Rotinas.inserir_pedido_select(rsSelect, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo") ' tabela apoio sexo
        Rotinas.inserir_pedido_select(rsSelect, "clientes", "clientes", "nome,codpessoa,cpf,nascimento,codsexo,codecivil,rg_numero,rg_orgao,rg_data", "codcli", stProposta.codcli, "", 0, "") ' tabela relacionamento clientes
        Rotinas.inserir_pedido_select(rsSelect, "a_tiporelacao", "a_tiporelacao", "*", "", 0, "", 0, "codigo") ' tabela apoio tipo de relacao
        ' Products are filtered by both branch and insurer, and sorted by description.
        Rotinas.inserir_pedido_select(rsSelect, "produtos_item", "produtos_item", "*", "cod_ramo", stProposta.cod_ramo, "cod_seguradora", stProposta.cod_seguradora, "descricao")
        ' Old tables are cleared before dsSeguro is replaced wholesale by the dataset the service
        ' returns.
        dsSeguro.Tables.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls webservicelocal directly, and any other type goes through a
            ' SOAP client.
            If wc_tipoacesso = "D" Then
                dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, rsSelect)
            Else
                Dim wr As New webSyteLio.ServiceSoapClient
                ' The client created on the line above is replaced by the one returned from
                ' criar_obj_web(0).
                wr = Rotinas.criar_obj_web(0)
                dsSeguro = wr.carrega_lista_tabelas(wc_wregcliente, rsSelect)
            End If
            Rotinas.fechar_aguardando()
            ' A result with no tables is reported as a server load failure.
            If dsSeguro.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' DataTableCollection name lookup ignores case when the name is unambiguous, so
            ' "Coberturas" finds the table requested as "coberturas".
            CoberturasBindingSource.DataSource = dsSeguro.Tables("Coberturas")
            ClausulasBindingSource.DataSource = dsSeguro.Tables("Clausulas")
            BindingSourceItensPai.DataSource = dsSeguro.Tables("seg_itens")
            SegitensfilhoBindingSource.DataSource = dsSeguro.Tables("seg_itensviagem")
            SegitenscoberturaBindingSource.DataSource = dsSeguro.Tables("seg_itenscobertura")
            SegitensclausulaBindingSource.DataSource = dsSeguro.Tables("seg_itensclausula")
            SegitensacompanhanteBindingSource.DataSource = dsSeguro.Tables("seg_itensacompanhante")
            AecivilBindingSource.DataSource = dsSeguro.Tables("a_ecivil")
            AsexoBindingSource.DataSource = dsSeguro.Tables("a_sexo")
            AtiporelacaoBindingSource.DataSource = dsSeguro.Tables("a_tiporelacao")
            Return True
        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
End Class
