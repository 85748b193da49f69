' Lets the user pick a stored mail text from a grid bound to frmMailDigital's shared dataset,
' copying its fields and code back into that form.
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.XtraForm
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMailDigitalCartas
    Private Sub frmMailDigitalCartas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MailtextoBindingSource.DataSource = frmMailDigital.dsEnvioMail.Tables("mail_texto")
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub
        ' The row is taken from the shared table by the index wn_linhadev returns.
        Dim dtr As DataRow = frmMailDigital.dsEnvioMail.Tables("mail_texto").Rows(wn_linhadev(GridView1))

        frmMailDigital.txtAssunto.Text = dtr("assunto")
        frmMailDigital.txtTitulo.Text = dtr("titulo")
        frmMailDigital.txtTexto.Text = dtr("texto")
        frmMailDigital.wn_codigotextoexcolhido = dtr("codigo")

        dtr = Nothing
        ' Disposing closes the picker only after the values are copied; navSair closes it leaving
        ' frmMailDigital untouched.
        Me.Dispose()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
