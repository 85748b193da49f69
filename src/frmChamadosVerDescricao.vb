''' <summary>
''' Shows the descricao value of the row selected in frmChamados.GridView1 when opened.
''' </summary>
Public Class frmChamadosVerDescricao
    Private Sub frmChamadosVerDescricao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = frmChamados.tbChamados.Rows(wn_linhadev(frmChamados.GridView1)).Item("descricao")
    End Sub
End Class
