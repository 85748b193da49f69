' Loads the nfe_prestadores table through a local or SOAP service, chosen by wc_tipoacesso, and
' binds it to the grid. The insert and alter links set the shared globals wc_operacao and
' stVar.descricao before opening frmEnderecoNFE modally. Deletion hands the grid row to a shared
' helper.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Public Class frmNFE_Prestadores
    Public tbPrestadores As New DataTable

    Private Sub frmNFE_Prestadores_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load disposes the form during Load, so it never shows.
        If carrega_dataset() = False Then Me.Dispose()
    End Sub
    Public Function carrega_dataset() As Boolean
        tbPrestadores.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" uses the in-process webservicelocal object; any other value goes through the
            ' client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbPrestadores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "nfe_prestadores", "razao", "")
            Else
                Dim webserv As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                webserv = criar_obj_web(0)
                tbPrestadores = webserv.carrega_cadastro_padrao(wc_wregcliente, "nfe_prestadores", "razao", "")
            End If
            fechar_aguardando()
            ' An empty result counts as a failure and is reported.
            If tb_Vazia(tbPrestadores) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            NfeprestadoresBindingSource.DataSource = tbPrestadores
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The globals are set before ShowDialog so they hold the mode: "I" here, "A" in
        ' navAlterar.
        wc_operacao = "I"
        stVar.descricao = "P"
        frmEnderecoNFE.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Unlike insert, alter needs a valid grid row.
        If linha_valida(GridView1) = False Then Exit Sub
        wc_operacao = "A"
        stVar.descricao = "P"
        frmEnderecoNFE.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbPrestadores, wn_linhadev(GridView1), "nfe_prestadores", "chave", "razao", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
