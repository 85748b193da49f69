' Shows the product-item list and lets the user add, edit or delete items. The list and two lookup
' tables (ramos and seguradoras) are loaded from the server, bound to the form's binding sources
' and shown in GridView1. The server is reached through webservicelocal when wc_tipoacesso is "D",
' otherwise through a SOAP client. Add and edit pass the item code in stVar.codigo to
' frmProdutosItemManutencao. Delete calls the server first and removes the local row only if the
' server accepts it.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports SyteLio.webSyteLio

Public Class frmProdutosItem
    Public tbProdutos As New DataTable
    Public tbRamos As New DataTable
    Public tbSeguradoras As New DataTable
    '
    Private Sub frmProdutosItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If any table fails to load, the form is disposed instead of opening with empty grids.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub
    '
    Public Function carrega_dataset()
        tbProdutos.Rows.Clear()
        tbRamos.Rows.Clear()
        tbSeguradoras.Rows.Clear()
        Try

            exibir_aguardando()
            ' Access type "D" calls webservicelocal directly; any other value goes through the
            ' SOAP client.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbProdutos = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "produtos_item", "descricao", "")
                tbRamos = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "ramos", "descricao", "")
                tbSeguradoras = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "seguradoras", "descricao", "")
            Else
                Dim wc As New ServiceSoapClient()
                wc = criar_obj_web(0)
                tbProdutos = wc.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "produtos_item", "descricao", "")
                tbRamos = wc.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "ramos", "descricao", "")
                tbSeguradoras = wc.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "seguradoras", "descricao", "")
            End If
            fechar_aguardando()

            ' If any one of the three tables comes back empty, loading fails and the bindings are
            ' not set.
            If tb_Vazia(tbProdutos) Or tb_Vazia(tbRamos) Or tb_Vazia(tbSeguradoras) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            'Trazer somente ramos 4,6,7 e 8
            For i As Integer = (tbRamos.Rows.Count - 1) To 0 Step -1
                ' Rows are walked from last to first, so the remaining indexes stay valid if
                ' Delete removes a row at once. For example, a row with codigo_tipo 5 is deleted
                ' and a row with 7 is kept.
                With tbRamos.Rows(i)
                    If .Item("codigo_tipo") <> 4 And .Item("codigo_tipo") <> 6 And .Item("codigo_tipo") <> 7 And .Item("codigo_tipo") <> 8 Then
                        .Delete()
                    End If
                End With
            Next
            ' AcceptChanges drops the rows marked as deleted, so the binding source only sees
            ' ramos 4, 6, 7 and 8.
            tbRamos.AcceptChanges()
            '
            ProdutosBindingSource.DataSource = tbProdutos
            RamosBindingSource.DataSource = tbRamos
            SeguradorasBindingSource.DataSource = tbSeguradoras
            '
            carrega_dataset = True
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 marks a new item, while Alterar passes the selected row's code. confirma is reset
        ' before each dialog.
        stVar.codigo = 0
        stVar.confirma = False
        frmProdutosItemManutencao.ShowDialog()
    End Sub
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' wn_linhadev turns the grid's focused row into an index into tbProdutos. Exclusão uses
        ' the same index for the confirmation text, the code and the local delete.
        With tbProdutos.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With
        stVar.confirma = False
        frmProdutosItemManutencao.ShowDialog()
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Excluir", "Pode excluir " & tbProdutos.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?", True) Then Exit Sub
        Dim codigoseg As Integer = tbProdutos.Rows(wn_linhadev(GridView1)).Item("codigo")
        ' ok only records an exception from the call. A refusal by the server comes back in dd
        ' instead.
        Dim ok As Boolean = True
        Dim dd As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dd = webservicelocal.web_excluir_registro(VariaveisPublicas.wc_wregcliente, "produtos_item", "codigo", codigoseg)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wc As New ServiceSoapClient()
                wc = criar_obj_web(0)
                dd = wc.web_excluir_registro(VariaveisPublicas.wc_wregcliente, "produtos_item", "codigo", codigoseg)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        '
        If Not ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Only the first row of the server's reply is read. If vf is False, its mensagem is
            ' shown and the local row is kept.
            If dd.Rows(0).Item("vf") = False Then
                erro_comum(dd.Rows(0).Item("mensagem"))
            Else
                tbProdutos.Rows(wn_linhadev(GridView1)).Delete()
                ' AcceptChanges removes the row for good, so it does not stay pending as deleted.
                tbProdutos.AcceptChanges()
            End If
        End If
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form, so it is built again and reloaded the next time it opens.
        Me.Dispose()
    End Sub
End Class
