Public Class frmResumoConsorcio
    Private Sub frmResumoConsorcio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is disposed before the saved grid layout is applied whenever loading fails, so
        ' a form that could not load never shows.
        If carrega_dataset() = False Then
            Me.Dispose()
            Return
        End If
        carregar_layout_grid(GridView1, Me.Name)
    End Sub
    Dim tbItens As New DataTable
    Public Function carrega_dataset() As Boolean
        Dim resp As Boolean
        tbItens.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" reads through webservicelocal, and any other value goes through a
            ' web service client; both are called with the same client and proposal key.
            If wc_tipoacesso = "D" Then
                tbItens = webservicelocal.dsResumoConsorcio(wc_wregcliente, stProposta.chave)
            Else

                Dim ws As New webSyteLio.ServiceSoapClient
                ' The client built on the line above is replaced by the one criar_obj_web returns.
                ws = criar_obj_web(0)
                tbItens = ws.dsResumoConsorcio(wc_wregcliente, stProposta.chave)
            End If
            fechar_aguardando()
            ' An empty result shows an error and jumps to sair with False, so the grid is never
            ' bound to it.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                resp = False
                GoTo sair
            End If

            ResumoconsorcioBindingSource.DataSource = tbItens

            resp = True
        Catch ex As Exception
            ' Any exception is shown to the user and reported as False.
            erro_comum(ex.Message)
            resp = False
        End Try
sair:
        Return resp
    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relação de Itens - " & stProposta.descricao, True)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are saved under the form's name, the same key that load and delete use.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
