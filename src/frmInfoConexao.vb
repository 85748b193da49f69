''' <summary>
''' Shows how this copy is connected (direct, web service or local), to which server and
''' database, the program and database versions, the user and the computer.
''' </summary>
Public Class frmInfoConexao

    Private Sub frmInfoConexao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Select Case stUsuario.tipoconexao
            Case 0
                lblTipo.Text = "DIRETA"
            Case 1
                lblTipo.Text = "WEB"
            Case 2
                lblTipo.Text = "LOCAL EXPRESS"
            Case Else
                lblTipo.Text = ""
        End Select

        lblServidor.Text = stUsuario.localconexao
        lblBanco.Text = wc_nomebanco
        lblVersaoPrograma.Text = Trim(wc_versao & " " & wc_release)
        lblVersaoBanco.Text = ""
        Try
            lblVersaoBanco.Text = frmInicial.dsInicial.Tables("parametros").Rows(0).Item("versaoservidor")
        Catch ex As Exception
        End Try
        lblUsuario.Text = stUsuario.descricao
        lblComputador.Text = Environment.MachineName

    End Sub

    Private Sub cmdFechar_Click(sender As Object, e As EventArgs) Handles cmdFechar.Click
        Me.Dispose()
    End Sub

End Class
