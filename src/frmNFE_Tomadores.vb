''' <summary>
''' Form that lists the nfe_tomadores records, ordered by razao, in a grid and closes itself if they
''' cannot be loaded. The records come from the local service when wc_tipoacesso is "D", or from a
''' web service client otherwise. Include and alter set the shared wc_operacao and stVar.descricao
''' before opening frmEnderecoNFE modally. Delete passes the current grid row to excluir_registro.
''' </summary>
Public Class frmNFE_Tomadores
    Public tbTomadores As New DataTable

    Private Sub frmNFE_Tomadores_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim bResultado As Boolean = carrega_dataset()
        ' If loading fails, the form is disposed during Load, so it is never shown.
        If Not bResultado Then Me.Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean
        ' This only empties the old table; the assignments below replace tbTomadores with the
        ' returned table.
        tbTomadores.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTomadores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "nfe_tomadores", "razao", "")
            Else
                Dim xx As New webSyteLio.ServiceSoapClient
                xx = criar_obj_web(0)
                tbTomadores = xx.carrega_cadastro_padrao(wc_wregcliente, "nfe_tomadores", "razao", "")
            End If

            fechar_aguardando()

            ' A result without columns (a failed query) counts as a load failure; with no
            ' recipients yet the table keeps its columns and the form opens.
            If tb_Vazia(tbTomadores) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            NfetomadoresBindingSource.DataSource = tbTomadores

            Return True

        Catch ex As Exception
            ' A thrown error is reported and counted as a load failure, so Load disposes the form.
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The shared flags are set before ShowDialog, so they are in place when the modal dialog
        ' opens.
        wc_operacao = "I"
        stVar.descricao = "T"
        frmEnderecoNFE.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Without a valid selected row, nothing is altered.
        If Not linha_valida(Me.GridView1) Then Exit Sub
        wc_operacao = "A"
        stVar.descricao = "T"
        frmEnderecoNFE.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbTomadores, wn_linhadev(Me.GridView1), "nfe_tomadores", "chave", "razao", Me.GridView1, True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


End Class
