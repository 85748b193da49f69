' Lets the user reorder the items of one custom menu, taking the menu's code from the row focused
' in frmCriarMenuPersonalizado's grid. carrega_dataset fetches that menu's
' acesso_personalizado_item rows, joined to acesso_principal for their description and sorted by
' cod_ordem, then binds them to the grid. Each up or down link passes the focused row to a move
' helper over tbOpcoes, keyed on codigo and ordered by cod_ordem. After a successful move the
' items are fetched again and focus is put back on the moved row.
Imports DevExpress
Imports DevExpress.XtraGrid.Columns
Imports System.Text.RegularExpressions
Public Class frmCriarMenuPersonalizadoOrdenar

    ''' <summary>
    ''' Menu code read once in Load; it is the only filter on the items query, so it must be set
    ''' before carrega_dataset runs.
    ''' </summary>
    Dim wn_codmenu As Integer
    ''' <summary>
    ''' Replaced by the returned table on each reload, so callers must not keep references to an
    ''' earlier instance.
    ''' </summary>
    Dim tbOpcoes As DataTable = New DataTable("opcoes")
    Private Sub frmCriarMenuPersonalizadoOrdenar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Pego o código
        Dim linhadev As DataRow = frmCriarMenuPersonalizado.tbMenu.Rows(wn_linhadev(frmCriarMenuPersonalizado.GridView1))
        ' The frmCriarMenuPersonalizado grid must still have a focused row when this form opens,
        ' or no valid menu code can be read here.
        wn_codmenu = linhadev("codigo")
        linhadev = Nothing

        ' A failed or empty load disposes the form at once, so it never shows with an empty list.
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub
    Function carrega_dataset() As Boolean
        '-------------------------------------------------------------------------------------------------------------------
        'Variáveis de transação
        Dim tabelas As DataTable = New DataTable("tabelas")
        Dim campos As DataTable = New DataTable("campos")
        Dim join As DataTable = New DataTable("join")
        Dim where As DataTable = New DataTable("where")
        Dim order As DataTable = New DataTable("order")
        Dim group As DataTable = New DataTable("group")
        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        Call tabelas_SELECT_inserirtabela(tabelas, "acesso_personalizado_item", "acesso_personalizado_item", 0)
        Call tabelas_SELECT_inserircampos(campos, "acesso_personalizado_item", "acesso_principal.descricao")
        Call tabelas_SELECT_inserircampos(campos, "acesso_personalizado_item", "acesso_personalizado_item.*")
        Call tabelas_SELECT_inserirjoin(join, "acesso_personalizado_item", "inner join acesso_principal on acesso_personalizado_item.cod_acessoprincipal=acesso_principal.codigo")
        Call tabelas_SELECT_inserirwhere(where, "acesso_personalizado_item", "cod_menu", "Int", wn_codmenu, Today, "", 0, False, "=")
        ' Rows arrive in cod_ordem order, so a row's position in tbOpcoes matches its stored
        ' order.
        Call tabelas_SELECT_inserirorder(order, "acesso_personalizado_item", "cod_ordem")


        ' Empties the table the grid is currently bound to before fetching, so old rows do not
        ' stay on screen while the new ones load.
        tbOpcoes.Rows.Clear()
        '-------------------------------------------------------------------------------------------------------------------
        Try
            Call exibir_aguardando()
            ' Access type "D" calls webservicelocal directly; any other value goes through a SOAP
            ' client from criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbOpcoes = webservicelocal.select_tabelas_padrao_unica(wc_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim op As New webSyteLio.ServiceSoapClient
                op = criar_obj_web(0)
                tbOpcoes = op.select_tabelas_padrao_unica(wc_wregcliente, tabelas, campos, where, join, order, group)
            End If
            Call fechar_aguardando()
            ' An empty result is treated as a failure, so a menu with no items cannot be opened
            ' for ordering.
            If tb_Vazia(tbOpcoes) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            AcessoprincipalBindingSource.DataSource = tbOpcoes
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, because an exception skips the call
            ' after the fetch.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navDescer_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDescer.LinkClicked
        Dim linhaatual As Integer
        ' Exits when the grid has no rows or no focused data row, since there would be nothing to
        ' move.
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' With a filter active, the rows shown next to the focused one are not its neighbours in
        ' tbOpcoes, the ones the move swaps it with.
        If GridView1.ActiveFilter.Count <> 0 Then
            Call mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        ' The move helper receives this value, not the grid handle, so it must identify the row's
        ' place in tbOpcoes.
        linhaatual = wn_linhadev(GridView1)
        If move_para_baixo_dev(tbOpcoes,
                               "codigo",
                               "cod_ordem",
                               "acesso_personalizado_item",
                               linhaatual) Then
            If carrega_dataset() Then
                ' The reload rebinds the grid, so focus is set again on the row one below wn_reg_move
                ' in tbOpcoes, wherever a sort shows it.
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move + 1)
            End If
        End If
    End Sub

    Private Sub navSubir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSubir.LinkClicked
        Dim linhaatual As Integer
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Same filter guard as the down move, for the same reason.
        If GridView1.ActiveFilter.Count <> 0 Then
            Call mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        linhaatual = wn_linhadev(GridView1)
        If move_para_cima_dev(tbOpcoes,
                              "codigo",
                              "cod_ordem",
                              "acesso_personalizado_item",
                              linhaatual) Then
            If carrega_dataset() Then
                ' Mirrors the down move: focus goes to the row one above wn_reg_move, so if it is
                ' 3, row 2 of tbOpcoes gets focus.
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move - 1)
            End If
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Nothing is saved here. The form keeps no pending order of its own, because tbOpcoes is
        ' reloaded from the server after every move.
        Me.Dispose()
    End Sub
End Class
