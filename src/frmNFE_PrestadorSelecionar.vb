''' <summary>
''' Lets the user pick a provider row from the shared nfe_prestadores table and copies its key,
''' name, last receipt and series into stNFE, setting stNFE.confirma to True; leaving through
''' navSair disposes the form without touching stNFE.
''' </summary>
Public Class frmNFE_PrestadorSelecionar
    Private Sub frmNFE_PrestadorSelecionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NfeprestadoresBindingSource.DataSource = frmNFE_RPS.dsRPS.Tables("nfe_prestadores")
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' If no valid grid row is selected, stNFE stays unchanged and the form stays open.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The index from wn_linhadev(GridView1) is used directly as the table row index.
        stNFE.cod_prestador = frmNFE_RPS.dsRPS.Tables("nfe_prestadores").Rows(wn_linhadev(GridView1))("chave")
        stNFE.nome_prestador = frmNFE_RPS.dsRPS.Tables("nfe_prestadores").Rows(wn_linhadev(GridView1))("razao")

        stNFE.ultimo_recibo = frmNFE_RPS.dsRPS.Tables("nfe_prestadores").Rows(wn_linhadev(GridView1))("ultimo_recibo")
        stNFE.serie = frmNFE_RPS.dsRPS.Tables("nfe_prestadores").Rows(wn_linhadev(GridView1))("serie")

        stNFE.confirma = True

        Me.Dispose()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
