''' <summary>
''' Lists receipt records in a grid and lets the user add, edit or delete them. Load fetches the
''' "recibos" table, ordered by "nomerecibo", into tbPadrao, from the local service when
''' wc_tipoacesso is "D" and from the web service otherwise. If loading fails, the form disposes
''' itself. Adding and editing set wc_operacao and open the maintenance dialog.
''' </summary>
Public Class frmCadastroRecibos
    ''' <summary>
    ''' Grid data source; each load replaces this reference with the table the service returns.
    ''' </summary>
    Public tbPadrao As New DataTable
    Private Sub frmCadastroRecibos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean
        Dim x_where As String = ""
        tbPadrao.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPadrao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "recibos", "nomerecibo", "")
            Else
                Dim ws As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbPadrao = ws.carrega_cadastro_padrao(wc_wregcliente, "recibos", "nomerecibo", "")
            End If
            fechar_aguardando()
            ' An empty result counts as a load failure, so Load disposes the form.
            If tb_Vazia(tbPadrao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbPadrao

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        frmCadastroRecibosManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The mode flag is set before ShowDialog, which blocks until the maintenance form closes.
        wc_operacao = "A"
        frmCadastroRecibosManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Rows flagged "reciboparcela" cannot be deleted.
        If tbPadrao.Rows(wn_linhadev(GridView1)).Item("reciboparcela") = True Then
            mensagem("Atenção!", "Este recibo não pode ser excluído.")
            Exit Sub
        End If
        excluir_registro(tbPadrao, wn_linhadev(GridView1), "recibos", "chaverecibo", "nomerecibo", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Dispose()
    End Sub
End Class
