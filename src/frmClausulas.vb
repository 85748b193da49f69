''' <summary>
''' Lists the clauses of the current stRamo and keeps them in sync with the server. Each load and
''' change goes through the local service when wc_tipoacesso is "D", and through a SOAP client from
''' criar_obj_web(0) otherwise. Add and edit open frmClausulasManutencao modally and pass the key
''' and the outcome through stVar.codigo and stVar.confirma, reloading only when confirmed. Status
''' toggles, moves up or down and alphabetical sorting call the server first and then refresh the
''' grid.
''' </summary>
Public Class frmClausulas

    ''' <summary>
    ''' Replaced on every load, so handlers read rows from it by the index wn_linhadev returns for
    ''' the focused row of GridView1.
    ''' </summary>
    Public tbClausulas As New DataTable

    Private Sub frmClausulas_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load disposes the form instead of showing an empty grid.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
        LabelControl1.Text = stRamo.descricao
    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty table came back and was bound. An empty result and any
    ''' exception both show an error and return False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbClausulas.Rows.Clear()
        Try
            exibir_aguardando()
            ' Both branches send the same client register and branch code, so they return the same
            ' clause table.
            If wc_tipoacesso = "D" Then
                tbClausulas = webservicelocal.dsSeguros_clausulas_ordem(wc_wregcliente, stRamo.codigo)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbClausulas = ws.dsSeguros_clausulas_ordem(wc_wregcliente, stRamo.codigo)
            End If
            fechar_aguardando()
            If tb_Vazia(tbClausulas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Rebinding to the new table object refreshes the grid, because tbClausulas was
            ' reassigned above.
            ClausulasBindingSource.DataSource = tbClausulas
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' A code of 0 asks the maintenance form for a new record. Confirma starts False so the
        ' list reloads only if the dialog sets it.
        stVar.codigo = 0
        stVar.confirma = False
        frmClausulasManutencao.ShowDialog()

        If stVar.confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim linha As DataRow = tbClausulas.Rows(wn_linhadev(GridView1))
        ' The edit dialog finds the record by its "chave" key, not by grid position.
        stVar.codigo = CInt(linha.Item("chave"))
        linha = Nothing
        stVar.confirma = False
        frmClausulasManutencao.ShowDialog()

        If stVar.confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' Deletion is left to excluir_registro, which takes the table name, the key column and the
        ' description column.
        excluir_registro(tbClausulas, wn_linhadev(GridView1), "clausulas", "chave", "descricao", GridView1, False)
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If Not confirma("Status", "Deseja alterar Status da Cláusula ?", True) Then
            Exit Sub
        End If
        ' Toggles "ativo": "S" becomes "N", and any other value, "N" included, becomes "S".
        Dim status As String = CStr(tbClausulas.Rows(wn_linhadev(GridView1)).Item("ativo"))
        If status = "S" Then
            status = "N"
        Else
            status = "S"
        End If
        stVar.codigo = CInt(tbClausulas.Rows(wn_linhadev(GridView1)).Item("chave"))
        ' vf records only connection failures. A rejection from the server is checked separately
        ' below.
        Dim vf As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmStatus_Coberturas_Clausulas(wc_wregcliente, "clausulas", stVar.codigo, status)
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
                tb = ws.frmStatus_Coberturas_Clausulas(wc_wregcliente, "clausulas", stVar.codigo, status)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a one-row table: "vf" tells whether it succeeded and "mensagem"
        ' gives the reason for a refusal.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(CStr(tb.Rows(0).Item("mensagem")))
            Exit Sub
        End If
        ' The local row is patched instead of reloaded. AcceptChanges leaves it unmarked as
        ' modified, since the server already holds the change.
        tbClausulas.Rows(wn_linhadev(GridView1)).Item("ativo") = status
        tbClausulas.Rows(wn_linhadev(GridView1)).AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Reordering is refused while any grid filter is active.
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim rg As Integer = wn_linhadev(GridView1)
        ' After a successful move up the list reloads and focus goes one position above
        ' wn_reg_move. For example, if wn_reg_move is 4, focus lands on the row at position 3.
        If move_para_cima_dev(tbClausulas, "chave", "ordem", "clausulas", rg) Then
            carrega_dataset()
            GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move - 1)
        End If
    End Sub

    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Repeats the valid-row checks inline: an empty grid or a negative FocusedRowHandle (no
        ' data row focused) stops here.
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
        Dim rg As Integer = wn_linhadev(GridView1)
        If move_para_baixo_dev(tbClausulas, "chave", "ordem", "clausulas", rg) Then
            carrega_dataset()
            ' Mirrors the move up. If wn_reg_move is 4, focus lands on position 5.
            GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move + 1)
        End If
    End Sub


    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' The alphabetical reorder applies to every clause of the branch, not just the focused
        ' one, so it asks for confirmation first.
        If Not confirma("Ordem Alfabética", "Deseja colocar em ordem alfabética ?", True) Then
            Exit Sub
        End If

        Dim vf As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmCoberturasClausulas_OrdemAlfa(wc_wregcliente, stRamo.codigo, "clausulas")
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
                tb = ws.frmCoberturasClausulas_OrdemAlfa(wc_wregcliente, stRamo.codigo, "clausulas")
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Uses the same one-row "vf"/"mensagem" reply as the status toggle.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(CStr(tb.Rows(0).Item("mensagem")))
            Exit Sub
        End If

        ' The new "ordem" values exist only on the server, so the whole list is reloaded rather
        ' than patched.
        carrega_dataset()

    End Sub

End Class
