''' <summary>
''' Lists endorsement types per ramo from server tables, opens a maintenance dialog to add or edit
''' one, and deletes the selected one after checks. On load it fetches three tables and binds them
''' to the grid's binding sources. The tables come through webservicelocal or through a SOAP client,
''' chosen by wc_tipoacesso. If any load fails, the form disposes itself. Add and edit pass their
''' request to the dialog through stVar.codigo and stVar.confirma. Deletion asks the server first
''' and removes the local row only when the reply's vf flag is true.
''' </summary>
Public Class frmTipoEndosso

    Public tbTipoEndosso As DataTable = New DataTable
    Public tbTrueFalse As DataTable = New DataTable
    Public tbRamos As DataTable = New DataTable

    Private Sub frmTipoEndosso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form inside its own Load event, so it is never shown.
        If Not carrega_dataset() Then
            Dispose()
        Else
            GridView1.CollapseAllGroups()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all three tables come back non-empty and have been bound. An empty
    ''' table or any exception shows an error and returns False. With no declared return type the
    ''' result is an Object.
    ''' </summary>
    Function carrega_dataset()
        tbTipoEndosso.Rows.Clear()
        tbTrueFalse.Rows.Clear()
        tbRamos.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" selects the webservicelocal object; any other value uses the SOAP client that
            ' criar_obj_web(0) returns, which replaces the freshly created instance.
            If wc_tipoacesso = "D" Then
                tbTipoEndosso = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_tipoendosso", "cod_ramo", "cancela")
                tbTrueFalse = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
                tbRamos = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
            Else
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                tbTipoEndosso = svc.carrega_cadastro_padrao(wc_wregcliente, "a_tipoendosso", "cod_ramo", "cancela")
                tbTrueFalse = svc.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
                tbRamos = svc.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbTipoEndosso) Or tb_Vazia(tbTrueFalse) Or tb_Vazia(tbRamos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
            Else
                AtipoendossoBindingSource.DataSource = tbTipoEndosso
                RamosBindingSource.DataSource = tbRamos
                AtruefalseBindingSource.DataSource = tbTrueFalse
                carrega_dataset = True
            End If

        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Include sets codigo to 0, whereas navAlterar sets the selected row's codigo. Both reset
        ' confirma before the modal dialog opens.
        stVar.codigo = 0
        stVar.confirma = False
        frmTipoEndossoManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub
        Dim wdr As DataRow
        ' The grid selection is turned into a tbTipoEndosso row index by wn_linhadev, so the table
        ' and the grid must stay in step.
        wdr = tbTipoEndosso.Rows(wn_linhadev(GridView1))

        stVar.codigo = wdr("codigo")

        wdr = Nothing
        stVar.confirma = False
        frmTipoEndossoManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub
        Dim i As Integer
        Dim wqte_semvg As Integer = 0
        Dim wqte_comvg As Integer = 0
        ' Counts every row sharing the selected row's cod_ramo, split by its cancela flag. The
        ' selected row is included in its own group's count.
        For i = 0 To tbTipoEndosso.Rows.Count - 1
            With tbTipoEndosso.Rows(i)
                If .Item("cod_ramo") = tbTipoEndosso.Rows(wn_linhadev(GridView1)).Item("cod_ramo") Then
                    If .Item("cancela") = True Then
                        wqte_comvg = wqte_comvg + 1
                    Else
                        wqte_semvg = wqte_semvg + 1
                    End If
                End If
            End With
        Next

        ' Example: a ramo with one non-cancel type (the selected one) gives wqte_semvg = 1 < 2, so
        ' deletion is refused; with two it goes on to confirmation. Cancel types follow the same
        ' rule through wqte_comvg.
        If wqte_semvg < 2 And tbTipoEndosso.Rows(wn_linhadev(GridView1)).Item("cancela") = False Then
            mensagem("Atenção!", "O Ramo deve ter pelo menos um Tipo de Endosso cadastrado. Cadastre um novo Tipo de Endosso antes de excluir este.")
        ElseIf wqte_comvg < 2 And tbTipoEndosso.Rows(wn_linhadev(GridView1)).Item("cancela") = True Then
            mensagem("Atenção!", "O Ramo deve ter pelo menos um Tipo de Cancelamento cadastrado. Cadastre um novo Tipo de Cancelamento antes de excluir este.")
        ElseIf confirma("Excluir", "Pode excluir " & tbTipoEndosso.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?", True) Then

            Dim wcod As Integer
            Dim wmen As String
            Dim wok As Boolean
            Dim wtbred As DataTable
            Dim wdr As DataRow

            wcod = tbTipoEndosso.Rows(wn_linhadev(GridView1)).Item("codigo")
            wok = True
            wtbred = New DataTable

            ' Any exception from either access path only clears wok, so the user sees one generic
            ' connection message.
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    wtbred = webservicelocal.web_excluir_registro(wc_wregcliente, "a_tipoendosso", "codigo", wcod)
                Catch ex As Exception
                    wok = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim svc As New webSyteLio.ServiceSoapClient
                    svc = criar_obj_web(0)
                    wtbred = svc.web_excluir_registro(wc_wregcliente, "a_tipoendosso", "codigo", wcod)
                Catch ex As Exception
                    wok = False
                Finally
                    fechar_aguardando()
                End Try
            End If
            If wok = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            ' The reply's first row carries vf for success and mensagem with the server's error
            ' text.
            wdr = wtbred.Rows(0)

            If wdr.Item("vf") = False Then
                erro_comum(wdr.Item("mensagem"))
                Exit Sub
            Else
                ' The local row is removed only after the server reports success. AcceptChanges
                ' drops it from the table instead of leaving it in the Deleted state.
                tbTipoEndosso.Rows(wn_linhadev(GridView1)).Delete()
                tbTipoEndosso.AcceptChanges()

            End If

        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form directly, without any prompt.
        Me.Dispose()
    End Sub

End Class
