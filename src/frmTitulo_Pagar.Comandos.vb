' Event handlers for a form that lists open titles to pay from the server and acts on the rows
' chosen in GridView1. The load handler fills tbTitulo through one of two web service clients and
' binds it to the grid. The other commands read the focused or selected rows of tbTitulo and put
' values in shared structures (stPagarNota, stDigital, stChamado, wc_nomeform) before they open
' modal dialogs. After a confirmed payment or a cancellation the server accepts, the affected rows
' are deleted from tbTitulo and AcceptChanges commits the removal so the grid drops them.
Partial Public Class frmTitulo_Pagar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' A radio value of 1 turns its filter on, so when both are 2 the query would have no
        ' filter and is refused.
        If radioFornecedor.EditValue = 2 And radioVence.EditValue = 2 Then
            mensagem("Atenção!", "Você deve selecionar pelo menos um filtro.")
            Exit Sub
        End If
        Dim codigofornecedor1 As Integer
        Dim codigofornecedor2 As Integer

        ' Filtro de fornecedor
        codigofornecedor1 = 0
        ' With the supplier filter off, the range 0 to 999999 lets the query cover every supplier
        ' code in it. With the filter on, both ends hold the chosen code, for example 42 to 42.
        codigofornecedor2 = 999999
        If radioFornecedor.EditValue = 1 Then
            codigofornecedor1 = stFornecedor.codigo
            codigofornecedor2 = stFornecedor.codigo
        End If

        ' Filtro de data
        Dim dt1 As Date
        Dim dt2 As Date

        dt1 = CDate("01/01/1980")
        dt2 = CDate("31/12/2050")
        ' With the due-date filter off, the wide default dates stand in so only the supplier
        ' filter restricts the query.
        If radioVence.EditValue = 1 Then
            dt1 = dtVence1.DateTime
            dt2 = dtVence2.DateTime
        End If

        dt1 = data12(dt1)
        dt2 = data12(dt2)

        ' Clearing the table that is still bound empties the grid at once, so a failed load does
        ' not leave old results showing.
        tbTitulo.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" uses the local service object, and any other value builds a SOAP
            ' client. Both call the same method with the same arguments.
            If wc_tipoacesso = "D" Then
                tbTitulo = webservicelocal.dsPagar_titulos_aberto(wc_wregcliente, dt1, dt2, codigofornecedor1, codigofornecedor2)
            Else
                Dim conectaWS As New webSyteLio.ServiceSoapClient
                conectaWS = criar_obj_web(0)
                tbTitulo = conectaWS.dsPagar_titulos_aberto(wc_wregcliente, dt1, dt2, codigofornecedor1, codigofornecedor2)
            End If
            ' The wait indicator is closed here and in the Catch, so it closes whether the call
            ' succeeds or throws.
            fechar_aguardando()
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ' The service returns a new table object, so the binding source must be pointed at it
            ' again.
            TitulosabertoBindingSource.DataSource = tbTitulo
            GridView1.Focus()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub cmdBaixar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBaixar.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        If GridView1.SelectedRowsCount = 0 Then Exit Sub
        ' Reset before either dialog so that rows are removed only when the dialog sets confirma
        ' to True.
        stPagarNota.confirma = False
        Dim i, y As Integer
        Dim achou As Boolean = False

        If GridView1.SelectedRowsCount = 1 Then
            frmTitulo_Pagar_Unico.ShowDialog()
            If stPagarNota.confirma Then
                Dim p As Integer = wn_linhadev(GridView1)
                tbTitulo.Rows(p).Delete()
                tbTitulo.AcceptChanges()
            End If
        Else
            Dim dt As New DataTable
            dt.Columns.Add("codigo", GetType(System.Int32))

            For i = 0 To GridView1.RowCount - 1
                If GridView1.IsRowSelected(i) Then
                    ' GetDataSourceRowIndex turns the visible grid row into its tbTitulo index,
                    ' which can differ once the grid is sorted or filtered.
                    With tbTitulo.Rows(GridView1.GetDataSourceRowIndex(i))
                        dt.Rows.Add()
                        dt.Rows(dt.Rows.Count - 1)("codigo") = .Item("codigo")
                    End With
                End If
            Next
            frmTitulo_Pagar_Multiplo.ShowDialog()
            If stPagarNota.confirma Then
                ' Walking backward keeps the remaining indexes valid even where Delete removes a
                ' row at once, as it does for rows in the Added state. Each row's codigo is looked
                ' up in the collected list with a nested loop.
                For i = tbTitulo.Rows.Count - 1 To 0 Step -1
                    With tbTitulo.Rows(i)
                        achou = False
                        For y = 0 To dt.Rows.Count - 1
                            If .Item("codigo") = dt.Rows(y)("codigo") Then
                                achou = True
                                Exit For
                            End If
                        Next
                        If achou Then .Delete()
                    End With
                Next
                ' AcceptChanges removes the rows marked as deleted for good, so they leave both
                ' the grid and the Rows collection.
                tbTitulo.AcceptChanges()
            End If
        End If
        GridView1.ClearSelection()
        GridView1.Focus()
    End Sub

    Private Sub cmdEditarTitulo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarTitulo.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        frmTitulo_Editar.ShowDialog()
    End Sub

    Private Sub cmdVerLancamento_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerLancamento.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        ' The note code and display settings are set on the shared structure before the modal
        ' dialog opens.
        With tbTitulo.Rows(wn_linhadev(GridView1))
            stPagarNota.codnota = .Item("cod_nota")
            stPagarNota.exibirsalvar = False
            stPagarNota.nomeform = Name
            frmNotasLancar.ShowDialog()
        End With
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        botao_imprimir(GridControl1, GridView1, "Contas à Pagar", True)
    End Sub

    Private Sub cmdDigital_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigital.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        If configura_pastas_digitais() = False Then Exit Sub
        stDigital.label1 = "CONTAS À PAGAR"
        ' Both the label and the source code are read from the same focused row returned by
        ' wn_linhadev.
        stDigital.label2 = tbTitulo.Rows(wn_linhadev(GridView1))("fornecedor_descricao")
        stDigital.origem = 7
        stDigital.codorigem = tbTitulo.Rows(wn_linhadev(GridView1))("cod_nota")
        frmDigital.ShowDialog()
    End Sub

    Private Sub cmdChamado_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdChamado.ItemClick
        Dim b As String

        If linha_valida(GridView1) = False Then Exit Sub

        ' Builds a three-line description from supplier, group and subgroup, due date and original
        ' value. The value is formatted as n2, so 1234.5 shows with two decimals under the current
        ' culture.
        b = ""
        With tbTitulo.Rows(wn_linhadev(GridView1))
            b = b & "FORNECEDOR: " & .Item("fornecedor_descricao") & vbCrLf
            b = b & "GRUPO: " & .Item("grupo_descricao") & " - SUBGRUPO: " & .Item("subgrupo_descricao") & vbCrLf
            b = b & "VENCIMENTO: " & format_data(.Item("dtvencimento")) & " - VALOR: " & Format(.Item("vloriginal"), "n2")
        End With
        stChamado.descricao = b
        stChamado.confirma = False
        stChamado.nomeform = Name
        stChamado.cod_tipo = 5
        stChamado.cod_cliente = 0
        stChamado.descricao_tipo = "FINANCEIRO"
        frmChamadosIncluir.ShowDialog()
    End Sub

    Private Sub cmdRecibo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRecibo.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        wc_nomeform = Name
        frmCP_ReciboPagamento.ShowDialog()
    End Sub

    Private Sub cmdAlterarLocal_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarLocal.ItemClick
        Dim i As Integer
        Dim qtd As Integer = 0
        ' The loop only checks whether any row is selected and stops at the first one, so qtd ends
        ' as 0 or 1.
        For i = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(i) Then
                With tbTitulo.Rows(GridView1.GetDataSourceRowIndex(i))
                    qtd += 1
                    Exit For
                End With
            End If
        Next
        If qtd = 0 Then
            mensagem("Atenção!", "Selecione os titulos que você deseja Alterar Local.")
            Exit Sub
        End If
        frmCP_LocalTituloSelecionar.ShowDialog()
    End Sub

    Private Sub cmdCanelar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCanelar.ItemClick
        Dim codigotitulo As Integer
        Dim conecta As Boolean
        Dim tbRetorno As DataTable

        If linha_valida(GridView1) = False Then Exit Sub
        If GridView1.SelectedRowsCount = 0 Then Exit Sub
        ' Cancellation works on the single focused row, so a multiple selection is rejected before
        ' the server is called.
        If GridView1.SelectedRowsCount > 1 Then
            mensagem("Atenção!", "Apenas um lançamento deve estar selecionado para cancelamento.")
            Exit Sub
        End If
        codigotitulo = 0
        With tbTitulo.Rows(wn_linhadev(GridView1))
            ' Region code 2 shows that region's currency literal in the confirmation text, and
            ' every other region shows "R$".
            If stRegiao.codigo = 2 Then
                If confirma("Cancelar Título", "Pode cancelar título do fornecedor: " & .Item("fornecedor_descricao") & ", valor " & Format(.Item("vloriginal"), "n2") & " " & stRegiao.literal_moeda & " ?", True) = False Then Exit Sub
            Else
                If confirma("Cancelar Título", "Pode cancelar título do fornecedor: " & .Item("fornecedor_descricao") & ", valor R$ " & Format(.Item("vloriginal"), "n2") & " ?", True) = False Then Exit Sub
            End If
            codigotitulo = .Item("codigo")
        End With
        ' conecta becomes False when either service call throws. The Finally blocks close the wait
        ' indicator on both paths.
        conecta = True
        tbRetorno = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = webservicelocal.frmTitulo_Pagar_Cancelar(wc_wregcliente, codigotitulo)
            Catch ex As Exception
                conecta = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim conectaWS As New webSyteLio.ServiceSoapClient
                conectaWS = criar_obj_web(0)
                tbRetorno = conectaWS.frmTitulo_Pagar_Cancelar(wc_wregcliente, codigotitulo)
            Catch ex As Exception
                conecta = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not conecta Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a table whose first row carries the vf flag and a mensagem. When
        ' vf is False the message is shown and the local row is kept.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The row is removed locally only after the server confirms the cancellation.
        tbTitulo.Rows(wn_linhadev(GridView1)).Delete()
        tbTitulo.AcceptChanges()
    End Sub


    Private Sub cmdSair1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        If linha_valida(GridView1) = False Then Exit Sub
        ' Double-click opens the same dialog as cmdAlterarLocal, but needs only a valid focused
        ' row instead of a selection.
        frmCP_LocalTituloSelecionar.ShowDialog()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is saved under the form's Name, the same key that cmdExcluiLayout2
        ' deletes by.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Name, True)
    End Sub

End Class
