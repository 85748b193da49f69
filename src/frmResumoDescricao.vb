''' <summary>
''' Shows the item summary of the current proposal in a grid. On load, carrega_dataset fetches the
''' table for wc_wregcliente and stProposta.chave, from webservicelocal when wc_tipoacesso is "D"
''' and otherwise from the web service client. It then binds the table to the grid, and only after
''' that restores the saved grid layout. The layout is saved, deleted and loaded under the form's
''' Name.
''' </summary>
Public Class frmResumoDescricao

    Private tbItens As New DataTable

    ' ***************************************************************
    ' * ROTINAS DO FORMULÁRIO
    ' ***************************************************************
    Private Sub frmResumoDescricao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' carregando dataset
        If Not carrega_dataset() Then
            ' Closing here keeps the layout from being applied to a form with no data.
            Me.Dispose()
            Exit Sub
        End If

        ' carregando layout
        Call carregar_layout_grid(GridView1, Name)

    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty table has been bound. An empty result or an exception
    ''' shows a message and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbItens.Rows.Clear()

        Try

            ' exibindo mensagem de aguarde
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' Either branch replaces tbItens with the returned table, so the Rows.Clear above
                ' only empties the previous instance.
                tbItens = webservicelocal.dsResumoDescricao(wc_wregcliente, stProposta.chave)
            Else
                ' instanciando classe via WS 
                Dim ws As New webSyteLio.ServiceSoapClient
                ' The client created on the line above is discarded in favour of the one from
                ' criar_obj_web.
                ws = criar_obj_web(0)

                tbItens = ws.dsResumoDescricao(wc_wregcliente, stProposta.chave)
            End If

            fechar_aguardando()

            ' An empty table counts as a load failure, the same as an exception.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            '  carregando dataset
            ResumodescricaoBindingSource.DataSource = tbItens
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ' ***************************************************************
    ' * ROTINAS DOS BOTÕES
    ' ***************************************************************
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The report title appends the proposal description.
        Call botao_imprimir(GridControl1, GridView1, "Relação de Itens - " & stProposta.descricao, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


    ' ***************************************************************
    ' * ROTINAS DO LAYOUT DO GRID
    ' ***************************************************************
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Uses the same Name key that carregar_layout_grid reads at load, so the saved layout
        ' comes back on the next opening.
        Call salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Name, True)
    End Sub


End Class
