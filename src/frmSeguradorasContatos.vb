''' <summary>
''' Edits one contact row in frmSeguradorasManutencao's tbContatos table, chosen by the shared
''' wc_operacao flag. With "I" the fields start empty and confirming appends a row; any other value
''' loads and later overwrites the row index that wn_linhadev gives for GridView2. Confirming trims
''' the fields, requires a name, writes all five columns, accepts the table's changes and disposes
''' the form; cancelling disposes it without touching the table.
''' </summary>
Public Class frmSeguradorasContatos
    Private Sub frmSeguradorasContatos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If wc_operacao = "I" Then
            txtNome.Text = ""
            txtDepto.Text = ""
            txtFones.Text = ""
            txtEmail.Text = ""
            txtObs.Text = ""
        Else
            With frmSeguradorasManutencao.tbContatos.Rows(wn_linhadev(frmSeguradorasManutencao.GridView2))
                txtNome.Text = .Item("nome")
                txtDepto.Text = .Item("depto")
                txtFones.Text = .Item("fones")
                txtEmail.Text = .Item("email")
                txtObs.Text = .Item("obs")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming comes before the check below, so a name made only of spaces is rejected.
        txtNome.Text = Trim(txtNome.Text)
        txtDepto.Text = Trim(txtDepto.Text)
        txtFones.Text = Trim(txtFones.Text)
        txtEmail.Text = Trim(txtEmail.Text)
        txtObs.Text = Trim(txtObs.Text)

        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do contato.")
            Exit Sub
        End If

        Dim wln As Integer
        If wc_operacao = "I" Then
            frmSeguradorasManutencao.tbContatos.Rows.Add()
            ' The added row is last: with 3 rows before Add, Count is 4 and wln is 3.
            wln = frmSeguradorasManutencao.tbContatos.Rows.Count - 1
        Else
            wln = wn_linhadev(frmSeguradorasManutencao.GridView2)
        End If

        With frmSeguradorasManutencao.tbContatos.Rows(wln)
            .Item("nome") = txtNome.Text
            .Item("depto") = txtDepto.Text
            .Item("fones") = txtFones.Text
            .Item("email") = txtEmail.Text
            .Item("obs") = txtObs.Text
        End With

        frmSeguradorasManutencao.tbContatos.AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
