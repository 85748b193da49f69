''' <summary>
''' Where the client stCliente.codcli is used: the clients it is a relationship, driver, landlord,
''' tenant, real-estate agent or claim driver/workshop of, and those of its own policies
''' (dsCliente_vinculos). Read only; Ver Cadastro opens the summary card of the linked client.
''' </summary>
Public Class frmVerificarVinculosCliente

    Dim tbVinculos As New DataTable
    Dim tbTipoRelacao As New DataTable

    Private Sub frmVerificarVinculosCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblCliente.Text = stCliente.nome

        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If tbVinculos.Rows.Count = 0 Then
            mensagem("Atenção!", "Este cliente não possui vínculos.")
        End If

    End Sub

    Function carrega_dataset() As Boolean

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTipoRelacao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_tiporelacao", "descricao", "")
                tbVinculos = webservicelocal.dsCliente_vinculos(wc_wregcliente, stCliente.codcli)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbTipoRelacao = ws.carrega_cadastro_padrao(wc_wregcliente, "a_tiporelacao", "descricao", "")
                tbVinculos = ws.dsCliente_vinculos(wc_wregcliente, stCliente.codcli)
            End If
            fechar_aguardando()

            If tb_Vazia(tbTipoRelacao) Or tb_Vazia(tbVinculos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Links that carry no relationship type (landlord, tenant, workshop ...) have code 0
            ' and show no description.
            tbVinculos.Columns.Add("relacao", GetType(String))
            For Each dr As DataRow In tbVinculos.Rows
                dr("relacao") = find_dataset(tbTipoRelacao, "codigo", "descricao", CInt(dr("codtiporelacao")))
            Next
            tbVinculos.AcceptChanges()

            VinculosBindingSource.DataSource = tbVinculos
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdVerCadastro_Click(sender As Object, e As EventArgs) Handles cmdVerCadastro.Click
        If Not linha_valida(GridView1) Then Exit Sub
        Dim wn_codcliatual As Integer = stCliente.codcli
        stCliente.codcli = tbVinculos.Rows(wn_linhadev(GridView1))("codcli")
        frmClientesResumo.ShowDialog()
        stCliente.codcli = wn_codcliatual
    End Sub

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        Call botao_imprimir(GridControl1, GridView1, "Vínculos do Cliente: " & Trim(lblCliente.Text), True)
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub

End Class
