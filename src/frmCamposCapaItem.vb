' Shows a grid of extra fields for a proposal's cover or its items, filtered by branch, and lets
' the user add, edit, delete, force-delete and reorder them. The table is read through either the
' local web service or a SOAP client, depending on wc_tipoacesso. Each change made in a dialog or
' by a move is followed by a full reload through carrega_dataset, which rebinds both tables.
' Force-delete is the exception: it removes the row locally instead.
Imports DevExpress.XtraNavBar

Public Class frmCamposCapaItem

    Public tbTipoData As New DataTable
    Public tbCampos As New DataTable

    Private Sub frmCamposCapaItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If loading fails, the form is disposed before it is ever shown.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' A tipo other than "C" or "I" leaves the designer's title unchanged.
        Select Case stExtrasCadastro.tipo
            Case "C"
                Me.Text = "Campos Extras Capa da Proposta - Ramo " & stExtrasCadastro.descrramo
            Case "I"
                Me.Text = "Campos Extras Item da Proposta - Ramo " & stExtrasCadastro.descrramo
        End Select

    End Sub

    ''' <summary>
    ''' Returns False if either table comes back empty or the service call throws. The caller
    ''' decides whether that failure closes the form.
    ''' </summary>
    Function carrega_dataset() As Boolean

        ' The rows of the current tables are cleared first. The assignments below then replace
        ' both tables with the instances the service returns.
        tbTipoData.Rows.Clear()
        tbCampos.Rows.Clear()

        Try

            exibir_aguardando()

            ' "D" uses the local service object. Any other value builds a SOAP client through
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbTipoData = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_tipodata", "codigo", "")
                tbCampos = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, stExtrasCadastro.nometabela, "ordem", "codramo", stExtrasCadastro.codramo)
            Else
                Dim webCon As New webSyteLio.ServiceSoapClient
                webCon = criar_obj_web(0)
                tbTipoData = webCon.carrega_cadastro_padrao(wc_wregcliente, "a_tipodata", "codigo", "")
                tbCampos = webCon.carrega_cadastro_padrao_int(wc_wregcliente, stExtrasCadastro.nometabela, "ordem", "codramo", stExtrasCadastro.codramo)
            End If

            fechar_aguardando()

            ' Both tables must have rows. An empty type list or an empty field list for this
            ' branch counts as a load failure.
            If tb_Vazia(tbTipoData) Or tb_Vazia(tbCampos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rebinding here makes each reload, including those after dialogs and moves, refresh
            ' the grid.
            AtipodataBindingSource.DataSource = tbTipoData
            AcamposcapaBindingSource.DataSource = tbCampos

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 and a cleared flag are set before the dialog opens. The grid reloads only if the
        ' dialog sets confirma to True.
        stVar.codigo = 0
        stVar.confirma = False
        frmCamposCapaItemManutencao.ShowDialog()
        If stVar.confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The index from wn_linhadev is used directly as a row position in tbCampos to pick the
        ' code to edit.
        With tbCampos.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With

        stVar.confirma = False
        frmCamposCapaItemAlterar.ShowDialog()

        If stVar.confirma Then
            carrega_dataset()
        End If

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' This path has no linha_valida check. Deletion is passed to excluir_registro with the
        ' table name, key column and description column.
        excluir_registro(tbCampos, wn_linhadev(GridView1), stExtrasCadastro.nometabela, "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navExcluirADM_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluirADM.LinkClicked
        Dim tipo As Integer

        ' Only users whose adm flag is "S" may delete a field that may still be in use.
        If stUsuario.adm <> "S" Then
            mensagem("Atenção!", "Apenas o usuários ADMINISTRADOR tem acesso a esta opção.")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If Not confirma("Excluir", "Campo " & tbCampos.Rows(wn_linhadev(GridView1)).Item("descricao") & " será excluido mesmo que esteja sendo usado por algum seguro." & vbNewLine & "Deseja realmente excluir ?", True) Then
            Exit Sub
        End If

        Dim codigoexcluir As Integer = tbCampos.Rows(wn_linhadev(GridView1)).Item("codigo")
        '2 -> Capa / 3 -> Itens
        Select Case stExtrasCadastro.tipo
            Case "C"
                tipo = 2
            Case "I"
                tipo = 3
        End Select

        ' Any exception from either service path is reduced to this flag. The wait indicator is
        ' closed in Finally.
        Dim conectouservidor = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmCamposExtras_ExclusaoADM(wc_wregcliente, tipo, codigoexcluir)
            Catch ex As Exception
                conectouservidor = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webCon As New webSyteLio.ServiceSoapClient
                webCon = criar_obj_web(0)
                tb = webCon.frmCamposExtras_ExclusaoADM(wc_wregcliente, tipo, codigoexcluir)
            Catch ex As Exception
                conectouservidor = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not conectouservidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers with a one-row table. A false vf column means refusal, and its
        ' mensagem column is shown to the user.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' On success the row is removed locally, and AcceptChanges drops it from the table without
        ' a reload.
        tbCampos.Rows(wn_linhadev(GridView1)).Delete()
        tbCampos.AcceptChanges()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Moves are refused while a filter is active.
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        Dim rownumber As Integer = wn_linhadev(GridView1)

        ' On success the table is reloaded so the new ordem values appear.
        If Not move_para_cima_dev(tbCampos, "codigo", "ordem", stExtrasCadastro.nometabela, rownumber) Then
            Exit Sub
        End If

        carrega_dataset()

        ' Focus is placed on the row just above position wn_reg_move, following the moved field.
        GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move - 1)

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' Rejects an empty grid or a non-data focused row, which linha_valida handles in the
        ' move-up handler.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        Dim rownumber As Integer = wn_linhadev(GridView1)

        If Not move_para_baixo_dev(tbCampos, "codigo", "ordem", stExtrasCadastro.nometabela, rownumber) Then
            Exit Sub
        End If

        carrega_dataset()

        ' Focus is placed on the row just below position wn_reg_move.
        GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move + 1)

    End Sub

End Class
