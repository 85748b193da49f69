' Shows the records of the current stRamo in GridView1, bound to tbCoberturas through
' CoberturasBindingSource, and lets the user add, edit, delete, toggle status and reorder them.
' Every server call picks its target from wc_tipoacesso: "D" uses webservicelocal, anything else
' builds a SOAP client with criar_obj_web(0). Add and edit talk to frmCoberturasManutencao only
' through the shared stVar, and reload the table when the dialog sets stVar.confirma. After status
' changes the row is patched locally, while moves and alphabetical ordering reload the whole table
' so the new "ordem" values show.
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Frames
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Registrator

Public Class frmCoberturas

    ''' <summary>
    ''' Rebound on each load: carrega_dataset replaces this reference with the table the server
    ''' returns, then points CoberturasBindingSource at it again.
    ''' </summary>
    Public tbCoberturas As New DataTable

    Private Sub frmCoberturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' carrega_dataset has already shown its own error message, so a failed first load just
        ' closes the form.
        If Not carrega_dataset() Then
            Dispose()
        End If

        LabelControl1.Text = stRamo.descricao

    End Sub


    ''' <summary>
    ''' Declared without a return type, so it returns a boxed Boolean. It gives False after showing
    ''' an error when the server returns an empty table or any call throws, and True once the grid
    ''' is rebound.
    ''' </summary>
    Public Function carrega_dataset()

        tbCoberturas.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbCoberturas = webservicelocal.dsSeguros_coberturas_ordem(wc_wregcliente, stRamo.codigo)

            Else

                Dim objservidor As New webSyteLio.ServiceSoapClient

                objservidor = criar_obj_web(0)

                tbCoberturas = objservidor.dsSeguros_coberturas_ordem(wc_wregcliente, stRamo.codigo)

            End If

            fechar_aguardando()

            ' An empty result counts as a load failure, so a stRamo with no rows yet cannot open
            ' this list.
            If tb_Vazia(tbCoberturas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CoberturasBindingSource.DataSource = tbCoberturas

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        ' A codigo of 0 tells the maintenance dialog to create a new record. Clearing confirma
        ' first means a reload only happens if the dialog sets it back to True.
        stVar.codigo = 0
        stVar.confirma = False
        frmCoberturasManutencao.ShowDialog()
        If stVar.confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' wn_linhadev turns the focused grid row into an index into tbCoberturas. The dialog
        ' receives that row's "chave".
        stVar.codigo = tbCoberturas.Rows(wn_linhadev(GridView1))("chave")

        stVar.confirma = False
        frmCoberturasManutencao.ShowDialog()
        If stVar.confirma Then
            carrega_dataset()
        End If

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        ' The table name "coberturas", the key column "chave" and the display column "descricao"
        ' are passed so excluir_registro can find and name the row.
        excluir_registro(tbCoberturas, wn_linhadev(GridView1), "coberturas", "chave", "descricao", GridView1, False)

    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If Not confirma("Status", "Deseja alterar Status da Cobertura ?", True) Then
            Exit Sub
        End If

        Dim vativo As String = tbCoberturas.Rows(wn_linhadev(GridView1))("ativo")

        ' Toggles the flag: "S" becomes "N", and any other value becomes "S".
        If vativo = "S" Then
            vativo = "N"
        Else
            vativo = "S"
        End If

        stVar.codigo = tbCoberturas.Rows(wn_linhadev(GridView1))("chave")

        ' bOK marks a failure to reach the server. A reply where "vf" is False instead means the
        ' server refused the change.
        Dim bOK As Boolean = True

        Dim tbResp As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                tbResp = webservicelocal.frmStatus_Coberturas_Clausulas(wc_wregcliente, "coberturas", stVar.codigo, vativo)

            Catch ex As Exception
                bOK = False

            Finally
                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim objservidor As New webSyteLio.ServiceSoapClient

                objservidor = criar_obj_web(0)

                tbResp = objservidor.frmStatus_Coberturas_Clausulas(wc_wregcliente, "coberturas", stVar.codigo, vativo)

            Catch ex As Exception
                bOK = False

            Finally
                fechar_aguardando()

            End Try

        End If

        If Not bOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries "vf" and "mensagem". On refusal the local row is left
        ' unchanged.
        If tbResp.Rows(0)("vf") = False Then
            erro_comum(tbResp.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Only the changed cell is updated, without a reload. AcceptChanges keeps the row from
        ' staying marked as modified.
        tbCoberturas.Rows(wn_linhadev(GridView1))("ativo") = vativo
        tbCoberturas.Rows(wn_linhadev(GridView1)).AcceptChanges()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Dispose()

    End Sub

    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Moves are refused while a filter is active.
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        Dim nlin As Integer = wn_linhadev(GridView1)

        If move_para_cima_dev(tbCoberturas, "chave", "ordem", "coberturas", nlin) Then
            carrega_dataset()
            ' After the reload, the focus goes to the grid position one before wn_reg_move; for
            ' example, 5 focuses visible index 4. GetRowHandle converts that index into a row
            ' handle.
            GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move - 1)
        End If

    End Sub

    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Same checks as linha_valida, written inline: an empty grid or a negative focused handle
        ' (no data row focused) ends the handler.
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

        Dim nlin As Integer = wn_linhadev(GridView1)

        If move_para_baixo_dev(tbCoberturas, "chave", "ordem", "coberturas", nlin) Then
            carrega_dataset()
            ' Mirrors the move up, but focuses the position after wn_reg_move, so 5 focuses
            ' visible index 6.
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

        ' The server sorts every record of stRamo.codigo alphabetically, not just the visible
        ' ones.
        If Not confirma("Ordem Alfabética", "Deseja colocar em ordem alfabética ?", True) Then
            Exit Sub
        End If

        Dim bOK As Boolean = True

        Dim tbResp As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                tbResp = webservicelocal.frmCoberturasClausulas_OrdemAlfa(wc_wregcliente, stRamo.codigo, "coberturas")

            Catch ex As Exception
                bOK = False

            Finally
                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim objservidor As New webSyteLio.ServiceSoapClient

                objservidor = criar_obj_web(0)

                tbResp = objservidor.frmCoberturasClausulas_OrdemAlfa(wc_wregcliente, stRamo.codigo, "coberturas")

            Catch ex As Exception
                bOK = False

            Finally
                fechar_aguardando()

            End Try

        End If

        If Not bOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tbResp.Rows(0)("vf") = False Then
            erro_comum(tbResp.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Reloads so the grid shows the order the server has just set.
        carrega_dataset()

    End Sub


End Class
