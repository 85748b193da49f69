''' <summary>
''' Edits one description on behalf of a caller through the shared stFormulario structure. Load
''' takes the title, current description and maximum length from it. Confirm trims the text, rejects
''' it if empty, and passes it with the table and field names to incluir_registro. On success,
''' confirm writes the description back, sets confirmaexterno True and disposes the form. Cancel
''' sets confirmaexterno False and disposes the form.
''' </summary>
Public Class frmCadastroPadraoExterno

    Private Sub frmCadastroPadraoExterno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = stFormulario.titulo
        txtDescricao.Text = stFormulario.descricao
        txtDescricao.Properties.MaxLength = stFormulario.tamanho

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            Exit Sub
        End If
        If incluir_registro(txtDescricao.Text, stFormulario.tabela_sql, stFormulario.campodescricao, False) = True Then
            stFormulario.descricao = txtDescricao.Text
            stFormulario.confirmaexterno = True
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stFormulario.confirmaexterno = False
        Me.Dispose()
    End Sub

End Class
