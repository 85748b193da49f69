' Handles the toolbar commands of the prospecting grid. Each row-based command first checks the
' focused row of GridView1 through linha_valida, then passes that row's values to another dialog.
' It does so through shared structures (stCliente, stProposta, stDigital) that are filled before
' ShowDialog and read after it returns. The client and proposal commands write confirmed results
' back into tbProspect and call AcceptChanges, so the grid does not hold those edits as pending.
' The other commands print the grid with a title built from the active filters, save or delete its
' layout under the form's name, or dispose the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Partial Public Class frmProspeccao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the client dialog in change mode for the row's codcli, and copies the returned name
    ''' into the row only when the dialog sets stCliente.confirma.
    ''' </summary>
    Private Sub cmdCliente_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdCliente.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        stCliente.codcli = tbProspect.Rows(wn_linhadev(GridView1))("codcli")
        stCliente.codtipo = 1
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = True
        stCliente.sairdireto = True

        ' Disposing the default instance makes the next reference build a fresh form, so the
        ' dialog starts clean with the stCliente values set above.
        frmClientes.Dispose()
        frmClientes.ShowDialog()

        If stCliente.confirma Then
            tbProspect.Rows(wn_linhadev(GridView1))("clientes_nome") = stCliente.nome
            tbProspect.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Opens the proposal cover dialog for the row; after a confirmation it reloads that single
    ''' proposal from the server and refreshes the row in place.
    ''' </summary>
    Private Sub cmdProposta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdProposta.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        stProposta.chave = tbProspect.Rows(wn_linhadev(GridView1))("chave")
        stProposta.cod_ramo = tbProspect.Rows(wn_linhadev(GridView1))("codigo_ramo")
        stProposta.bloqueio = tbProspect.Rows(wn_linhadev(GridView1))("bloqueio")
        stProposta.chavepasta = 0
        stProposta.confirma = False
        stProposta.operacao = "A"
        stProposta.codcli = tbProspect.Rows(wn_linhadev(GridView1))("codcli")
        stProposta.excluiraosair = False
        stProposta.ativarchave = 0
        stProposta.nomecliente = tbProspect.Rows(wn_linhadev(GridView1))("clientes_nome")
        stProposta.nomeform = Me.Name
        frmCapaProposta.ShowDialog()

        If stProposta.confirma Then
            Dim tb As New DataTable
            Try
                exibir_aguardando()

                ' Access type "D" calls the webservicelocal object directly; any other value goes
                ' through a client obtained from criar_obj_web(0).
                If wc_tipoacesso = "D" Then
                    tb = webservicelocal.dsProspect_UnicaProposta(wc_wregcliente, stProposta.chave)
                Else
                    Dim datawebLoc As New webSyteLio.ServiceSoapClient

                    datawebLoc = criar_obj_web(0)

                    tb = datawebLoc.dsProspect_UnicaProposta(wc_wregcliente, stProposta.chave)
                End If

                fechar_aguardando()

                ' An empty result leaves the grid row unchanged and only reports the error.
                If tb_Vazia(tb) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Exit Sub
                End If

                Dim lin As Integer = wn_linhadev(GridView1)

                ' Copies by column position, so the returned table must have the same columns as
                ' tbProspect, in the same order and no more; only its first row is used.
                For i As Integer = 0 To tb.Columns.Count - 1
                    tbProspect.Rows(lin).Item(i) = tb.Rows(0).Item(i)
                Next i

                ' Recomputes prioridade by comparing dtprospeccao with today through data12: the
                ' same day gives 2, an earlier date gives 1 and a later one gives 3. For example,
                ' a prospect dated yesterday becomes 1.
                If data12(tbProspect.Rows(lin)("dtprospeccao")) = data12(Today) Then
                    tbProspect.Rows(lin)("prioridade") = 2
                Else
                    If data12(tbProspect.Rows(lin)("dtprospeccao")) < data12(Today) Then
                        tbProspect.Rows(lin)("prioridade") = 1
                    Else
                        tbProspect.Rows(lin)("prioridade") = 3
                    End If
                End If

                tbProspect.AcceptChanges()

            Catch ex As Exception
                erro_comum(ex.Message)
            End Try
        Else
            Exit Sub
        End If
    End Sub

    Private Sub cmdDigital_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDigital.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbProspect.Rows(wn_linhadev(GridView1))
            stProposta.chave = .Item("chave")
            stProposta.chavepasta = 0

            ' The client name and insurance description become the two captions shown by the
            ' digital folder dialog.
            stDigital.label1 = .Item("clientes_nome")
            stDigital.label2 = .Item("descricaoseguro")
        End With

        stDigital.origem = 31
        stDigital.codorigem = stProposta.chave

        ' When configura_pastas_digitais returns False, the viewer is not opened.
        If Not configura_pastas_digitais() Then
            Exit Sub
        End If

        stDigital.somentevisualizar = True

        frmDigital.ShowDialog()
    End Sub

    Private Sub cmdStatus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdStatus.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        frmProspeccaoAlteraStatus.ShowDialog()
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdImprimir.ItemClick
        Dim wsperiodo As String = ""
        Dim wsprodutor As String = ""
        Dim wstitulo As String = ""

        ' Builds the report title suffix from the active filters. With both date and producer
        ' filters it reads " - Período de <start> até <end> - Produtor: <name>"; with neither it
        ' stays empty.
        If radioData.EditValue = 1 Then
            wsperiodo = "Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        End If

        If radioProdutor.EditValue = 1 Then
            wsprodutor = "Produtor: " & LookUpEdit1.Text
        End If

        If wsperiodo <> "" And wsprodutor <> "" Then
            wstitulo = wsperiodo & " - " & wsprodutor
        Else
            If wsperiodo <> "" Then
                wstitulo = wsperiodo
            Else
                If wsprodutor <> "" Then
                    wstitulo = wsprodutor
                End If
            End If
        End If

        If wstitulo <> "" Then
            wstitulo = " - " & wstitulo
        End If

        botao_imprimir(GridControl1, GridView1, "Listagem de Prospecção" & wstitulo, True)
    End Sub


    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form also closes it.
        Me.Dispose()
    End Sub
End Class
