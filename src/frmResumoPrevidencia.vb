''' <summary>
''' Form that fetches a summary table for the current proposal, binds it to the grid, and lets the
''' user print the grid or save and delete its layout under the form's name.
''' </summary>
Public Class frmResumoPrevidencia

    Dim tbItens As New DataTable


    Private Sub frmResumoPrevidencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        ' If loading fails, the form disposes itself during Load, so it is never shown and no
        ' saved layout is applied.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' The saved layout is applied only after data is bound, keyed by the form name.
        carregar_layout_grid(GridView1, Me.Name)

    End Sub

    Function carrega_dataset() As Boolean

        tbItens.Rows.Clear()

        Try


            exibir_aguardando()

            ' Access type "D" calls the local service object directly; any other value goes
            ' through the SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbItens = webservicelocal.dsResumoPrevidencia(wc_wregcliente, stProposta.chave)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbItens = ws.dsResumoPrevidencia(wc_wregcliente, stProposta.chave)
            End If

            fechar_aguardando()

            ' An empty result counts as failure, so the binding source is left unchanged.
            If tb_Vazia(tbItens) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ResumoprevidenciaBindingSource.DataSource = tbItens
            End If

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

        ' Uses the same form-name key that Load reads, so the saved layout is restored next time.
        salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click

        excluir_layout_grid(Me.Name, True)

    End Sub


End Class
