''' <summary>
''' Shows the active-deals list with optional filters for line (ramo), insurer, producer and group.
''' On load, carrega_dataset fetches the four lookup tables in one request and binds them to the
''' filter combos; if it fails the form disposes itself. Next, inicializa_combos unchecks every
''' filter and preselects each combo's first row. The button click calls carrega_propostas, which
''' sends the checked filter codes to the server and binds the returned table to the grid. When
''' wc_tipoacesso is "D", both loads call the local webservicelocal object; otherwise they call the
''' SOAP client built by criar_obj_web(0).
''' </summary>
Public Class frmNegociosAtivos
    Public dsTabelas As New DataSet
    Public tbPropostas As New DataTable

    Private Sub frmNegociosAtivos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If

        ' Marks every loaded row as unchanged, so any later change tracking starts from the server
        ' state.
        dsTabelas.AcceptChanges()

        inicializa_combos()
    End Sub

    Public Function carrega_dataset() As Boolean
        Dim tPedido As New dsApoio.TabelasSelectDataTable
        ' Each call adds one request row naming the table, its columns and its sort column. All
        ' four go to the server in a single call, which returns one DataSet.
        Call inserir_pedido_select(tPedido, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(tPedido, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(tPedido, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        Call inserir_pedido_select(tPedido, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")


        dsTabelas.Tables.Clear()
        tbPropostas.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tPedido)
            Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                dsTabelas = wc.carrega_lista_tabelas(wc_wregcliente, tPedido)
            End If

            fechar_aguardando()

            ' A DataSet with zero tables counts as failure, so Load disposes the form instead of
            ' binding nothing.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            'CARREGA AS TABELAS PARA O BINDINGSOURCE 
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function inicializa_combos() As Boolean
        rRamo.Checked = False
        cRamo.Enabled = False
        ' The combo is disabled while its checkbox is unchecked, but it still shows the first
        ' row's code as a ready default.
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows.Item(0).Item("codigo")
        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows.Item(0).Item("codigo")
        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows.Item(0).Item("codprod")
        rGrupo.Checked = False
        cGrupo.Enabled = False
        cGrupo.EditValue = dsTabelas.Tables("seg_grupo").Rows.Item(0).Item("codigo")
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        carrega_propostas()
    End Sub

    Public Function carrega_propostas() As Boolean

        Dim wcodramo As Integer = 0
        Dim wcodseg As Integer = 0
        Dim wcodprod As Integer = 0
        Dim wcodgrupo As Integer = 0

        ' An unchecked filter sends 0. For example, with only the insurer checked and code 5
        ' chosen, the server receives (0, 5, 0, 0).
        If rRamo.Checked Then wcodramo = cRamo.EditValue
        If rSeguradora.Checked Then wcodseg = cSeguradora.EditValue
        If rProdutor.Checked Then wcodprod = cProdutor.EditValue
        If rGrupo.Checked Then wcodgrupo = cGrupo.EditValue

        ' Clears the rows of the previous result before the fetch. The variable is then replaced
        ' by the table the server returns.
        tbPropostas.Rows.Clear()

        Try
            exibir_aguardando()


            If wc_tipoacesso = "D" Then
                tbPropostas = webservicelocal.dsProducaoNegociosAtivos(wc_wregcliente, wcodramo, wcodseg, wcodprod, wcodgrupo)
            Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                tbPropostas = wc.dsProducaoNegociosAtivos(wc_wregcliente, wcodramo, wcodseg, wcodprod, wcodgrupo)
            End If

            fechar_aguardando()

            ' An empty result shows the error and returns False. The grid's data source is then
            ' left as it was.
            If tb_Vazia(tbPropostas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            'CARREGA AS TABELAS PARA O BINDINGSOURCE 
            NegociosativosBindingSource.DataSource = tbPropostas

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        ' Each checkbox enables its own combo, so only a checked filter can be edited and sent.
        cRamo.Enabled = rRamo.Checked
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        cSeguradora.Enabled = rSeguradora.Checked
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        cProdutor.Enabled = rProdutor.Checked
    End Sub

    Private Sub rGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo.CheckedChanged
        cGrupo.Enabled = rGrupo.Checked
    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid's current view under the title "Negócios Ativos".
        botao_imprimir(GridControl1, GridView1, "Negócios Ativos", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
