''' <summary>
''' Form that lists the current proposal's items in a grid. On load it fetches a DataTable of items
''' for the client and proposal key, binds it to the grid, and then restores the grid layout saved
''' under the form's name. If loading fails, the form disposes itself. The nav links print the grid
''' or close the form, and the buttons save or delete the layout under that same name key.
''' </summary>
Public Class frmResumoAuto
    Dim tbItens As New DataTable

    Private Sub frmResumoAuto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On a failed load, the saved layout is never applied.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If

        carregar_layout_grid(GridView1, Name)
    End Sub

    Function carrega_dataset() As Boolean
        tbItens.Rows.Clear()
        Try
            exibir_aguardando()

            ' Access type "D" calls webservicelocal. Any other value gets its client from
            ' criar_obj_web(0), which replaces the instance created just before.
            If wc_tipoacesso = "D" Then
                tbItens = webservicelocal.dsResumoAuto(wc_wregcliente, stProposta.chave)
            Else
                Dim ws = New SyteLio.webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbItens = ws.dsResumoAuto(wc_wregcliente, stProposta.chave)
            End If

            fechar_aguardando()

            ' An empty result counts as a failure, just as an exception does.
            If tb_Vazia(tbItens) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            ResumoautoBindingSource.DataSource = tbItens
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
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' This uses the same Name key that carregar_layout_grid reads on load.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub
End Class
