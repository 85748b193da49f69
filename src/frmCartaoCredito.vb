''' <summary>
''' A credit card of the client: opened by frmClientes with stCartaoLinha (a new detached row when
''' wc_operacao is "I", the focused card row otherwise). Confirma writes the fields to that row
''' and sets wl_confirma; the caller adds a new row to tbCartao only then.
''' </summary>
Public Class frmCartaoCredito

    Private Sub frmCartaoCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        AbandeiracartaoBindingSource.DataSource = frmClientes.dsClienteWeb.Tables("a_bandeiracartao")

        If wc_operacao = "I" Then
            If frmClientes.dsClienteWeb.Tables("a_bandeiracartao").Rows.Count > 0 Then
                LookUpEdit1.EditValue = frmClientes.dsClienteWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
            End If
            txtNumero.Text = ""
            txtValidade.Text = ""
            txtNome.Text = ""
            txtObs.Text = ""
        Else
            With frmClientes.stCartaoLinha
                LookUpEdit1.EditValue = .Item("codbandeira")
                txtNumero.Text = stValido(.Item("ncartao"))
                txtValidade.Text = stValido(.Item("validade"))
                txtNome.Text = stValido(.Item("nomeimpresso"))
                txtObs.Text = stValido(.Item("obs"))
            End With
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then
            Call mensagem("Atenção!", "Informe a bandeira do cartão.")
            LookUpEdit1.Focus()
            Exit Sub
        End If

        If Trim(txtNumero.Text) = "" Then
            Call mensagem("Atenção!", "Informe o número do cartão.")
            txtNumero.Focus()
            Exit Sub
        End If

        With frmClientes.stCartaoLinha
            .BeginEdit()
            .Item("codbandeira") = LookUpEdit1.EditValue
            .Item("ncartao") = Trim(txtNumero.Text)
            .Item("validade") = Trim(txtValidade.Text)
            .Item("nomeimpresso") = Trim(txtNome.Text)
            .Item("obs") = txtObs.Text
            .EndEdit()
        End With

        wl_confirma = True
        Me.Dispose()

    End Sub

End Class
