''' <summary>
''' Lets the user pick one row of the seg_itens table held by frmSinistrosCliente and writes its
''' "chave" to stPasta.codigoitem, by button or double-click, while leaving sets it to 0; each path
''' then disposes the form.
''' </summary>
Public Class frmSinistrosSelecionaItem
    Private Sub frmSinistrosSelecionaItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SegitensBindingSource.DataSource = frmSinistrosCliente.dsItensSinistro.Tables("seg_itens")
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' With no valid grid row, nothing is set and the form stays open.
        If Not linha_valida(GridView1) Then Exit Sub
        With frmSinistrosCliente.dsItensSinistro.Tables("seg_itens").Rows(wn_linhadev(GridView1))
            stPasta.codigoitem = CInt(.Item("chave"))
        End With
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If Not linha_valida(GridView1) Then Exit Sub
        With frmSinistrosCliente.dsItensSinistro.Tables("seg_itens").Rows(wn_linhadev(GridView1))
            stPasta.codigoitem = CInt(.Item("chave"))
        End With
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Resetting to 0 keeps an earlier selection from carrying over when the user leaves.
        stPasta.codigoitem = 0
        Me.Dispose()
    End Sub
End Class
