''' <summary>
''' Fetches the trip summary rows for the current proposal, binds them to the grid and lets the user
''' print the grid or save or delete its layout. On load, the form disposes itself when the fetch
''' fails, so the saved grid layout is applied only after the data is bound.
''' </summary>
Public Class frmResumoViagem
    Private Sub frmResumoViagem_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Return
        End If

        carregar_layout_grid(Me.GridView1, Me.Name)

    End Sub

    Dim tbItens As New DataTable
    Function carrega_dataset() As Boolean
        tbItens.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls dsResumoViagem directly; any other type makes the same call
            ' through the web service client.
            If wc_tipoacesso = "D" Then
                tbItens = dsResumoViagem(wc_wregcliente, stProposta.chave)
            Else
                Dim ws = New webSyteLio.ServiceSoapClient

                ws = criar_obj_web(0)
                tbItens = ws.dsResumoViagem(wc_wregcliente, stProposta.chave)
            End If
            fechar_aguardando()

            ' An empty table counts as a failed load, so the user sees an error and the form
            ' closes.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ResumoviagemBindingSource.DataSource = tbItens
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title adds the proposal description.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Relação de Itens - " & stProposta.descricao, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click

        'gravar layout
        salvar_layout_grid(Me.GridView1, Me.Name, True)


    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
