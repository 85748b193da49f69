' Fetches the rental summary for the current proposal, choosing the local service or a SOAP client
' by access type, and binds it to the grid. If loading fails, the form disposes itself before any
' saved grid layout is applied. Links print the grid or close the form, and buttons save or delete
' the layout stored under the form's name.
Imports DevExpress.XtraEditors

Public Class frmResumoAluguel
    Dim tbItens As New DataTable


    Private Sub frmResumoAluguel_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load disposes the form, so the layout step runs only after data is bound.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        Else
            carregar_layout_grid(GridView1, Name)

        End If

    End Sub

    Function carrega_dataset() As Boolean
        tbItens.Rows.Clear()

        Try
            exibir_aguardando()


            ' "D" selects the local service; any other value uses the client built by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbItens = webservicelocal.dsResumoAluguel(wc_wregcliente, stProposta.chave)
            Else
                Dim objWsSegFlex As New webSyteLio.ServiceSoapClient
                objWsSegFlex = criar_obj_web(0)
                tbItens = objWsSegFlex.dsResumoAluguel(wc_wregcliente, stProposta.chave)
            End If

            fechar_aguardando()

            ' An empty result counts as failure, so Load closes the form.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ResumoaluguelBindingSource.DataSource = tbItens

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relação de Itens - " & stProposta.descricao, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Name, True)

    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)

    End Sub
End Class
