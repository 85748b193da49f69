''' <summary>
''' Edits one description value for whichever table the shared stFormulario settings describe,
''' taking the window title, starting text and length limit from them on load. On confirm, the
''' trimmed text is saved through incluir_registro or alterar_registro, depending on wc_operacao.
''' The same change is then copied into frmCadastroPadrao's tbPadrao table. Finally the code sets
''' wl_confirma and closes the form.
''' </summary>
Public Class frmCadastroPadraoManutencao

    Private Sub frmCadastroPadraoManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Text = stFormulario.titulo
        txtDescricao.Text = stFormulario.descricao
        txtDescricao.Properties.MaxLength = stFormulario.tamanho

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming first means text that is only spaces counts as empty and is rejected.
        txtDescricao.Text = Trim(txtDescricao.Text)

        If txtDescricao.Text = "" Then
            Call mensagem("Atenção!", "Informe a descrição.")
            Exit Sub
        End If

        ' Any value other than "I" takes the update path.
        If wc_operacao = "I" Then
            If incluir_registro(txtDescricao.Text, stFormulario.tabela_sql, stFormulario.campodescricao, False) Then
                wl_confirma = True
                With frmCadastroPadrao
                    .tbPadrao.Rows.Add()
                    With .tbPadrao.Rows(.tbPadrao.Rows.Count - 1)
                        .Item("codigo") = stFormulario.codigo
                        .Item(stFormulario.campodescricao) = txtDescricao.Text
                    End With
                    ' AcceptChanges keeps the copied row from showing as a pending edit.
                    .tbPadrao.AcceptChanges()
                End With
                Me.Dispose()
            End If
        Else
            If alterar_registro(txtDescricao.Text, stFormulario.tabela_sql, stFormulario.campocodigo, stFormulario.campodescricao, stFormulario.codigo) Then
                wl_confirma = True
                With frmCadastroPadrao
                    With .tbPadrao.Rows(wn_linhadev(.GridView1))
                        .Item(stFormulario.campodescricao) = txtDescricao.Text
                        .AcceptChanges()
                    End With
                End With
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling closes without setting wl_confirma or saving anything.
        Me.Dispose()
    End Sub

End Class
