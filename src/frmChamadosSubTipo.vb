''' <summary>
''' Lists ticket subtypes and lets the user add, edit or delete them. On load it fills tbSubtipo and
''' tbTipo from one of two service paths, chosen by wc_tipoacesso, and binds them to the grid's
''' binding sources. The selected row's code and description reach frmChamadosSubTipoManutencao
''' through the shared stVar, filled just before ShowDialog. Deletion is refused when the subtype is
''' the only one left for its type, and it goes through the same two service paths.
''' </summary>
Public Class frmChamadosSubTipo
    Public tbSubtipo As New DataTable
    Public tbTipo As New DataTable

    Private Sub frmChamadosSubTipo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form inside its own Load handler, so it never stays open with
        ' unbound, empty tables.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_dataset()
        tbSubtipo.Rows.Clear()
        tbTipo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Mode "D" calls webservicelocal directly. Any other value uses a SOAP client from
            ' criar_obj_web(0). Both paths ask for the same two tables with the same arguments.
            If wc_tipoacesso = "D" Then
                tbSubtipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ch_subtipo", "descricao", "")
                tbTipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ch_tipo", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbSubtipo = ws.carrega_cadastro_padrao(wc_wregcliente, "ch_subtipo", "descricao", "")
                tbTipo = ws.carrega_cadastro_padrao(wc_wregcliente, "ch_tipo", "descricao", "")
            End If
            fechar_aguardando()
            ' Or evaluates both checks. An empty table on either side counts as failure, and the
            ' False result makes Load dispose the form.
            If tb_Vazia(tbSubtipo) Or tb_Vazia(tbTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ChsubtipoBindingSource.DataSource = tbSubtipo
                ChtipoBindingSource.DataSource = tbTipo
                Return True
            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Resetting stVar keeps values from an earlier selection from reaching the maintenance
        ' dialog.
        stVar.codigo = 0 : stVar.descricao = ""
        frmChamadosSubTipoManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The index from wn_linhadev(GridView1) is used directly as a tbSubtipo row position, so
        ' the grid row and the table row must line up.
        stVar.codigo = tbSubtipo.Rows(wn_linhadev(GridView1)).Item("codigo")
        stVar.descricao = tbSubtipo.Rows(wn_linhadev(GridView1)).Item("descricao")
        frmChamadosSubTipoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        Dim n_cod_tipo As Integer = 0
        ' Counts the subtypes that share the selected row's cod_tipo, and the selected row is
        ' included. A type with two subtypes gives 2, so deletion goes ahead. A type with one
        ' subtype gives 1, so it is blocked.
        For i As Integer = 0 To tbSubtipo.Rows.Count - 1
            If tbSubtipo.Rows(i).Item("cod_tipo") = tbSubtipo.Rows(wn_linhadev(GridView1)).Item("cod_tipo") Then
                n_cod_tipo = n_cod_tipo + 1
            End If
        Next
        If n_cod_tipo < 2 Then
            mensagem("Atenção!", "O Tipo de Chamado deve ter pelo menos um Subtipo cadastrado. Cadastre um novo Subtipo antes de excluir este.")
        Else
            If Not confirma("Excluir", "Pode excluir " & tbSubtipo.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?", True) Then Exit Sub
            Dim wn_codigo As Integer = tbSubtipo.Rows(wn_linhadev(GridView1)).Item("codigo")
            ' wok records only exceptions from the call. A refusal from the server comes back
            ' inside tbRetorno instead.
            Dim wok As Boolean = True
            Dim tbRetorno As New DataTable
            If (wc_tipoacesso = "D") Then
                Try
                    exibir_aguardando()
                    tbRetorno = webservicelocal.web_excluir_registro(wc_wregcliente, "ch_subtipo", "codigo", wn_codigo)
                Catch ex As Exception
                    wok = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim ws As New webSyteLio.ServiceSoapClient
                    ws = criar_obj_web(0)
                    tbRetorno = ws.web_excluir_registro(wc_wregcliente, "ch_subtipo", "codigo", wn_codigo)
                Catch ex As Exception
                    wok = False
                Finally
                    fechar_aguardando()
                End Try
            End If
            If Not wok Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The first returned row carries the vf success flag and the mensagem text that is
                ' shown on failure.
                If tbRetorno.Rows(0).Item("vf") = False Then
                    erro_comum(tbRetorno.Rows(0).Item("mensagem"))
                Else
                    ' AcceptChanges right after Delete removes the row at once, so the grid and
                    ' the next count loop no longer see it.
                    tbSubtipo.Rows(wn_linhadev(GridView1)).Delete() : tbSubtipo.AcceptChanges()
                End If
            End If
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
