' Edits one item record of stProposta: on load it fetches coverages, clauses, the item and its
' child rows, lookup tables, client data and products from a server in one batch. It then binds
' those tables to the editors and snapshots the four item tables into dsCompara. Save and cancel
' compare the edited tables against that snapshot, storing one Boolean flag per table in
' tbTrueFalse, and close without any server call when nothing changed. On save, only flagged
' tables are copied into dsEnvio and sent. The server's reply row decides whether stItem is
' updated and the form disposed.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmPrevidencia
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim baseParams As CreateParams = MyBase.CreateParams
            ' ORing CP_NOCLOSE_BUTTON into the class style removes the window's close box, so the
            ' user can only leave through cmdSalvar or cmdCancela, where the change checks run.
            baseParams.ClassStyle = baseParams.ClassStyle Or CP_NOCLOSE_BUTTON
            Return baseParams
        End Get
    End Property

    Private Sub frmPrevidencia_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set in Shown rather than Load because the control must be visible to accept
        ' focus.
        TextEdit2.Focus()
        wn_font = 11
    End Sub

    Private Sub frmPrevidencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim k As Integer

        wn_font = 11

        mascara_cpf_cnpj(txtCPF)
        texto_frameCPF(fraCPF)

        ' A failed load disposes the form at once, and Exit Sub also skips the grid filters set at
        ' the end of this handler.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        Else
            carregar_layout_grid(GridView1, Me.Name)

            ' One Boolean row per entry of vet_tabelas (four), where row k flags whether table
            ' vet_tabelas(k) changed; the same table is passed to the server on save.
            tbTrueFalse.Columns.Add("valor", GetType(Boolean))
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()
            tbTrueFalse.Rows.Add()

            cmdSalvar.Enabled = Not stProposta.bloqueio

            ' clientes is queried by codcli, so row 0 is the proposal's client; cmdProprio is
            ' shown only when its codpessoa is 1.
            If dsSeguro.Tables("clientes").Rows(0)("codpessoa") = 1 Then
                cmdProprio.Visible = True
            Else
                cmdProprio.Visible = False

            End If

            ' A chaveitem of 0 marks a new item, so blank parent and child rows are created here;
            ' filling the text fields with empty strings keeps the Trim checks in consiste_campos
            ' off DBNull.
            If stItem.chaveitem = 0 Then
                dsSeguro.Tables("seg_itens").Rows.Add()
                dsSeguro.Tables("seg_itensprevidencia").Rows.Add()
                With dsSeguro.Tables("seg_itensprevidencia").Rows(0)

                    .Item("nome") = ""
                    .Item("cpf") = ""
                    .Item("codsexo") = 1
                    .Item("codecivil") = 1
                    .Item("nomemae") = ""
                    ' The new item number follows the last one used, e.g. ultimoitem 3 gives nitem
                    ' 4.
                    .Item("nitem") = stItem.ultimoitem + 1
                    .Item("observacoes") = ""
                    .Item("produto") = ""
                    .Item("rg_numero") = ""
                    .Item("rg_orgao") = ""
                    .Item("indice") = ""
                End With

                incluir_coberturas_padrao_geral(dsSeguro.Tables("coberturas"), dsSeguro.Tables("seg_itenscobertura"))
                incluir_clausulas_padrao_geral(dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"))

            End If

            carrega_combo_produto_item(cmbProdutoItem, dsSeguro.Tables("produtos_item"))

            ' The order here must match the tbTrueFalse rows, because row k of the flags is always
            ' read against vet_tabelas(k).
            vet_tabelas(0) = "seg_itens"
            vet_tabelas(1) = "seg_itensprevidencia"
            vet_tabelas(2) = "seg_itenscobertura"
            vet_tabelas(3) = "seg_itensclausula"
            ' The snapshot is taken after the default rows are added, so a new item holding only
            ' defaults and no user edits is not counted as changed.
            For k = 0 To vet_tabelas.Count - 1
                criar_tabela(vet_tabelas(k), dsCompara)
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(k)), dsCompara.Tables(vet_tabelas(k)), True)
            Next
        End If


        ' Both grids start filtered to rows whose Ativo column is 'S'.
        GridView2.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
        GridView4.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")


    End Sub
    ''' <summary>
    ''' Queues one select request per table in dt, each with a result name, source table, columns,
    ''' up to two field/value filters and a sort field. All requests go in one call, through
    ''' webservicelocal when wc_tipoacesso is "D" and through the SOAP client otherwise. Returns
    ''' False, after showing the error, when the reply has no tables or the call throws.
    ''' </summary>
    Function carrega_datasets() As Boolean
        Dim dt As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(dt, "coberturas", "coberturas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        inserir_pedido_select(dt, "clausulas", "clausulas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        ' For a new item chaveitem is 0, and Load adds the blank rows itself.
        inserir_pedido_select(dt, "seg_itens", "seg_itens", "*", "chave", stItem.chaveitem, "", 0, "nitem")
        inserir_pedido_select(dt, "seg_itensprevidencia", "seg_itensprevidencia", "*", "chaveitem", stItem.chaveitem, "", 0, "")
        inserir_pedido_select(dt, "seg_itenscobertura", "seg_itenscobertura", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")
        inserir_pedido_select(dt, "seg_itensclausula", "seg_itensclausula", "*", "chaveitem", stItem.chaveitem, "", 0, "chave")

        inserir_pedido_select(dt, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dt, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dt, "clientes", "clientes", "nome,codpessoa,cpf,nascimento,codsexo,codecivil,rg_numero,rg_orgao,rg_data", "codcli", stProposta.codcli, "", 0, "")

        inserir_pedido_select(dt, "produtos_item", "produtos_item", "*", "cod_ramo", stProposta.cod_ramo, "cod_seguradora", stProposta.cod_seguradora, "descricao")

        dsSeguro.Tables.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dt)
            Else
                Dim clsrotinas As New webSyteLio.ServiceSoapClient
                clsrotinas = criar_obj_web(0)
                dsSeguro = clsrotinas.carrega_lista_tabelas(wc_wregcliente, dt)
            End If

            Rotinas.fechar_aguardando()

            If dsSeguro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datasets = False
                Exit Function
            End If

            ' DataSet table lookup falls back to a case-insensitive match, so "Coberturas" finds
            ' the table requested as "coberturas".
            CoberturasBindingSource.DataSource = dsSeguro.Tables("Coberturas")
            ClausulasBindingSource.DataSource = dsSeguro.Tables("Clausulas")
            BindingSourceItensPai.DataSource = dsSeguro.Tables("seg_itens")
            SegitensfilhoBindingSource.DataSource = dsSeguro.Tables("seg_itensprevidencia")
            SegitenscoberturaBindingSource.DataSource = dsSeguro.Tables("seg_itenscobertura")
            SegitensclausulaBindingSource.DataSource = dsSeguro.Tables("seg_itensclausula")
            AecivilBindingSource.DataSource = dsSeguro.Tables("a_ecivil")
            AsexoBindingSource.DataSource = dsSeguro.Tables("a_sexo")

            carrega_datasets = True

        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_datasets = False
        End Try
    End Function

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        Dim k As Integer
        Dim vf As Boolean, tabela As DataTable, ws_operacao As String

        ' EndEdit pushes pending edits from bound controls into the rows before validation and
        ' comparison read them.
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()


        If Not consiste_campos() Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode salvar item ?", False) Then Exit Sub

        ' The parent row takes its description and item number from the child row, so both tables
        ' carry the same nitem.
        With dsSeguro.Tables("seg_itens").Rows(0)
            .Item("chaveproposta") = stProposta.chave
            .Item("descricaoseguro") = Trim(dsSeguro.Tables("seg_itensprevidencia").Rows(0).Item("nome"))
            .Item("nitem") = Trim(dsSeguro.Tables("seg_itensprevidencia").Rows(0).Item("nitem"))
            .Item("ativo") = True
        End With
        dsSeguro.Tables("seg_itens").AcceptChanges()


        ' When operacao is not "A", all four flags start True so every table is sent; for "A" they
        ' start False and are set by comparison against the snapshot.
        For k = 0 To TbTrueFalse.Rows.Count - 1
            If stItem.operacao <> "A" Then
                TbTrueFalse.Rows(k).Item("valor") = True
            Else
                TbTrueFalse.Rows(k).Item("valor") = False
            End If
        Next

        If stItem.operacao = "A" Then
            For k = 0 To TbTrueFalse.Rows.Count - 1
                TbTrueFalse.Rows(k).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(k)), dsSeguro.Tables(vet_tabelas(k)))
            Next
        End If

        vf = True
        ' vf stays True only when every flag is False; the form then closes with nothing sent and
        ' stItem.confirma left unchanged.
        For k = 0 To TbTrueFalse.Rows.Count - 1
            If TbTrueFalse.Rows(k).Item("valor") = True Then
                vf = False
                Exit For
            End If
        Next

        If vf Then
            Me.Dispose()
            Exit Sub
        End If


        ' All four tables are created in dsEnvio but only flagged ones are filled; e.g. flags
        ' False, False, True, False send rows of seg_itenscobertura alone.
        For k = 0 To vet_tabelas.Count - 1
            criar_tabela(vet_tabelas(k), dsEnvio)
            If TbTrueFalse.Rows(k).Item("valor") = True Then
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(k)), dsEnvio.Tables(vet_tabelas(k)), True)
            End If
        Next

        vf = True
        tabela = New DataTable

        ' The operation code depends only on whether the item has a key yet, not on
        ' stItem.operacao.
        ws_operacao = IIf(stItem.chaveitem = 0, "I", "A")

        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tabela = webservicelocal.frmItens_Salvar(wc_wregcliente, ws_operacao, stItem.chaveitem, TbTrueFalse, dsEnvio)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim clsrotinas As New webSyteLio.ServiceSoapClient
                clsrotinas = criar_obj_web(0)
                tabela = clsrotinas.frmItens_Salvar(wc_wregcliente, ws_operacao, stItem.chaveitem, TbTrueFalse, dsEnvio)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        ' Any exception from either transport gives the same connection message and leaves the
        ' form open for another try.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries a success flag and either an error text or the saved
        ' item's key in codigo.
        If tabela.Rows(0)("vf") = False Then
            erro_comum(tabela.Rows(0)("mensagem"))
        Else
            stItem.chaveitem = tabela.Rows(0).Item("codigo")
            stItem.nitem = Trim(dsSeguro.Tables("seg_itensprevidencia").Rows(0).Item("nitem"))
            stItem.descricaoseguro = Trim(dsSeguro.Tables("seg_itensprevidencia").Rows(0).Item("nome"))
            stItem.ativo = True
            ' stItem.confirma is set True only on this successful path.
            stItem.confirma = True
            Me.Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Requires a non-blank nome and a nonzero nitem in the child row, showing a message and
    ''' returning False on the first that fails. Then replaces DBNull valoris, premio and franquia
    ''' with 0 in every coverage row before returning True.
    ''' </summary>
    Function consiste_campos() As Boolean
        Dim k As Integer

        With dsSeguro.Tables("seg_itensprevidencia").Rows(0)
            If Trim(.Item("nome")) = "" Then
                mensagem("Atenção!", "Informe nome do participante.")
                Return False
            End If

            If IsDBNull(.Item("nitem")) OrElse .Item("nitem") = 0 Then
                mensagem("Atenção!", "Informe o número do item.")
                Return False
            End If

        End With

        For k = 0 To dsSeguro.Tables("seg_itenscobertura").Rows.Count - 1
            With dsSeguro.Tables("seg_itenscobertura").Rows(k)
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
        Next k
        dsSeguro.Tables("seg_itenscobertura").AcceptChanges()

        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dim k As Integer, vf As Boolean

        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()

        ' Unlike save, cancel always compares all four tables against the snapshot, whatever the
        ' operation.
        For k = 0 To TbTrueFalse.Rows.Count - 1
            TbTrueFalse.Rows(k).Item("valor") = False
        Next
        For k = 0 To TbTrueFalse.Rows.Count - 1
            TbTrueFalse.Rows(k).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(k)), dsSeguro.Tables(vet_tabelas(k)))
        Next

        vf = True
        For k = 0 To TbTrueFalse.Rows.Count - 1
            If TbTrueFalse.Rows(k).Item("valor") = True Then
                vf = False
                Exit For
            End If
        Next

        ' With no changes the form closes silently; otherwise the user must confirm leaving, and
        ' answering no keeps the form open with edits intact.
        If vf Then
            Me.Dispose()
            Exit Sub
        End If

        If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) Then
            Me.Dispose()
        End If

    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        ' Double-clicking the coverage grid and SimpleButton2 both add the focused coverage of
        ' GridView2 to the item's coverage rows, only when linha_valida accepts the focused row.
        If Not linha_valida(GridView2) Then
            Exit Sub
        End If

        Call incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not linha_valida(GridView2) Then
            Exit Sub
        End If

        incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

End Class
