' Shows the financial history of the current proposal in a grid and lets the user add, edit,
' delete, print and attach digital files to it. On load, carrega_dataset fills descriptor tables
' that describe three queries and sends them either to the local service or to a SOAP client,
' depending on wc_tipoacesso. It then binds the returned tables to the grid's binding sources, and
' the form is disposed if this fails. Every ribbon handler reads the shared ds, so each one
' depends on a successful load.
Imports DevExpress.XtraGrid.Columns
Public Class frmHistoricoFinanceiro
    ''' <summary>
    ''' ds is replaced entirely by the service result in carrega_dataset, so the binding sources are
    ''' reassigned after each load.
    ''' </summary>
    Public ds As New DataSet
    Private Sub frmHistoricoFinanceiro_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Disposing during Load closes the form instead of showing it with no data.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the service returns at least one table. Any exception shows its
    ''' message and returns False, which the Load handler turns into closing the form.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim wher As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' The six descriptor tables start empty, and each insert call below adds rows to them
        ' keyed by the logical table name.
        tabelas_SELECT_criar(tabelas, campos, join, wher, order, group)

        ' The proposal query joins folder and client to get the insurance description and client
        ' name for the current proposal key; ribDigital reads only row 0 of it.
        tabelas_SELECT_inserirtabela(tabelas, "seg_proposta", "seg_proposta", 0)
        tabelas_SELECT_inserircampos(campos, "seg_proposta", "seg_proposta.descricaoseguro")
        tabelas_SELECT_inserircampos(campos, "seg_proposta", "clientes.nome")
        tabelas_SELECT_inserirjoin(join, "seg_proposta", "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave")
        tabelas_SELECT_inserirjoin(join, "seg_proposta", "inner join clientes on clientes.codcli=seg_pasta.codcli")
        tabelas_SELECT_inserirwhere(wher, "seg_proposta", "seg_proposta.chave", "Int", stProposta.chave, Today, "", 0.0F, False, "=")

        tabelas_SELECT_inserirtabela(tabelas, "ch_historicofinanceiro", "ch_historicofinanceiro", 0)
        tabelas_SELECT_inserircampos(campos, "ch_historicofinanceiro", "*")
        ' History rows use the same proposal key and are ordered by registration date, then
        ' codigo, so entries with equal dates keep a fixed order.
        tabelas_SELECT_inserirwhere(wher, "ch_historicofinanceiro", "cod_proposta", "Int", stProposta.chave, Today, "", 0.0F, False, "=")
        tabelas_SELECT_inserirorder(order, "ch_historicofinanceiro", "dtcadastro")
        tabelas_SELECT_inserirorder(order, "ch_historicofinanceiro", "codigo")

        ' No where entry is added for usuarios, so its codigo and nome columns are requested
        ' without a filter.
        tabelas_SELECT_inserirtabela(tabelas, "usuarios", "usuarios", 0)
        tabelas_SELECT_inserircampos(campos, "usuarios", "codigo")
        tabelas_SELECT_inserircampos(campos, "usuarios", "nome")


        ds.Tables.Clear()

        Try
            exibir_aguardando()
            ' Only "D" selects the local service; any other value uses the web client.
            If wc_tipoacesso = "D" Then 'desktop
                ds = webservicelocal.select_tabelas_padrao(wc_wregcliente, tabelas, campos, wher, join, order, group)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                ds = ws.select_tabelas_padrao(wc_wregcliente, tabelas, campos, wher, join, order, group)
            End If
            fechar_aguardando()
            ' An empty result is treated as a server failure.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            ChhistoricofinanceiroBindingSource.DataSource = ds.Tables("ch_historicofinanceiro")
            UsuariosBindingSource.DataSource = ds.Tables("usuarios")
            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception can skip the earlier
            ' close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub ribIncluir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribIncluir.ItemClick
        frmHistoricoFinanceiroIncluir.ShowDialog()
    End Sub

    Private Sub ribAlterar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribAlterar.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The selected row's codigo and descricao are copied into stChamado before the modal
        ' dialog opens.
        With ds.Tables("ch_historicofinanceiro").Rows(wn_linhadev(GridView1))
            stChamado.codigo = .Item("codigo")
            stChamado.descricao = .Item("descricao")
        End With
        frmHistoricoFinanceiroAlterar.ShowDialog()

    End Sub

    Private Sub ribExcluirHistorico_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribExcluirHistorico.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim w_codigo As Integer = 0
        With ds.Tables("ch_historicofinanceiro").Rows(wn_linhadev(GridView1))
            ' The prompt shows the trimmed first 20 characters of the description, and declining
            ' exits before any server call.
            If confirma("Excluir", "Pode excluir histórico " & Trim(Mid(.Item("descricao"), 1, 20)) & "... ?", True) = False Then
                Exit Sub
            End If
            w_codigo = .Item("codigo")
        End With

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)
        ' A single delete descriptor targets ch_historicofinanceiro where codigo equals w_codigo.
        tabelas_IUD_inserirtabela(tabelas, "delete", "ch_historicofinanceiro", "codigo", w_codigo)

        Dim vf As Boolean = True
        Dim dtRetorno As New DataTable

        ' In both branches any exception sets vf to False, and Finally closes the wait indicator
        ' either way.
        If wc_tipoacesso = "D" Then 'desktop
            Try
                exibir_aguardando()
                dtRetorno = webservicelocal.atualizar_tabelas_padrao(wc_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dtRetorno = ws.atualizar_tabelas_padrao(wc_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports the outcome in the first row's vf and mensagem columns, and the local
        ' row is removed only when vf is true.
        If dtRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Delete followed by AcceptChanges removes the row at once, so the grid drops it and no
        ' pending change is left in ds.
        Me.ds.Tables("ch_historicofinanceiro").Rows(wn_linhadev(GridView1)).Delete()
        Me.ds.Tables("ch_historicofinanceiro").AcceptChanges()

    End Sub

    Private Sub ribDigital_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribDigital.ItemClick
        If configura_pastas_digitais() = False Then
            Exit Sub
        End If
        ' The labels come from the first proposal row, and origin 14 with the proposal key
        ' identifies the folder.
        stDigital.label1 = ds.Tables("seg_proposta").Rows(0).Item("nome")
        stDigital.label2 = ds.Tables("seg_proposta").Rows(0).Item("descricaoseguro")
        stDigital.origem = 14
        stDigital.somentevisualizar = False
        stDigital.codorigem = stProposta.chave
        frmDigital.ShowDialog()
    End Sub

    Private Sub ribImprimirHistorico_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribImprimirHistorico.ItemClick
        botao_imprimir(GridControl1, GridView1, "Histórico Financeiro", True)
    End Sub

    Private Sub ribSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribSair.ItemClick
        ' Disposing closes the form.
        Me.Dispose()
    End Sub
End Class
