''' <summary>
''' Producers' balance (menu 200145): producers with their bank data and the balance of the last
''' entry of their statement (dsSaldoProdutores), by status or for one producer, with the total in
''' the grid footer.
''' </summary>
Public Class frmSaldoProdutores
    ''' <summary>
    ''' tbProdutores feeds the producer selector through ProdutoresBindingSource; tbSaldo holds the
    ''' grid rows and is replaced by each filter.
    ''' </summary>
    Public tbProdutores As DataTable = New DataTable()
    Public tbSaldo As DataTable = New DataTable()

    Private Sub frmSaldoProdutores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The saved layout is applied before the data arrives.
        carregar_layout_grid(GridView1, Me.Name)
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub
        optStatus.EditValue = 1
        rProdutor.Checked = False
        cProdutor.Enabled = False
        ' Defaults the selector to the first producer, so enabling it never starts with an empty
        ' choice.
        If tbProdutores.Rows.Count > 0 Then cProdutor.EditValue = tbProdutores.Rows(0).Item("codprod")
        ' Producer users (cod_tipo 3) only see their own balance.
        If stUsuario.cod_tipo = 3 Then
            rProdutor.Checked = True
            rProdutor.Enabled = False
            cProdutor.Enabled = False
            ' Locks the filter to the user's own producer code; the radio and the selector stay
            ' disabled.
            cProdutor.EditValue = stUsuario.cod_produtor
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tbProdutores.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbProdutores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
            Else
                Dim srv As New webSyteLio.ServiceSoapClient
                srv = criar_obj_web(0)
                tbProdutores = srv.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbProdutores) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ProdutoresBindingSource.DataSource = tbProdutores
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        ' Re-enables the selector only for users who are not producers (cod_tipo other than 3).
        cProdutor.Enabled = rProdutor.Checked And stUsuario.cod_tipo <> 3
    End Sub

    Private Sub cmdFiltrar_Click(sender As Object, e As EventArgs) Handles cmdFiltrar.Click
        ' 0 is sent when no producer is chosen, meaning every producer with the chosen status.
        Dim wn_codprodutor As Integer = 0
        If rProdutor.Checked Then
            ' Both Nothing and DBNull count as no choice.
            If cProdutor.EditValue Is Nothing OrElse IsDBNull(cProdutor.EditValue) Then
                mensagem("Atenção!", "Escolha o produtor.")
                Exit Sub
            End If
            wn_codprodutor = cProdutor.EditValue
        End If
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSaldo = webservicelocal.dsSaldoProdutores(wc_wregcliente, optStatus.EditValue, wn_codprodutor)
            Else
                Dim srv As New webSyteLio.ServiceSoapClient
                srv = criar_obj_web(0)
                tbSaldo = srv.dsSaldoProdutores(wc_wregcliente, optStatus.EditValue, wn_codprodutor)
            End If
            fechar_aguardando()
            ' An empty result shows the error and leaves the previous rows bound.
            If tb_Vazia(tbSaldo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            SaldoBindingSource.DataSource = tbSaldo
            GridView1.Focus()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        ' Printing is skipped while the grid has no rows.
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Saldo dos Produtores", False)
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
