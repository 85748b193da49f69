''' <summary>
''' Edits one answer held in the shared stPerfil: on load it shows the question and puts the answer
''' in a text box when tipo is 1 or in a date editor when tipo is 2. Confirming writes the edited
''' value back, sets confirma and closes the form, while cancelling closes it without touching
''' stPerfil.
''' </summary>
Public Class frmPerfilRespostaTexto
    Private Sub frmPerfilRespostaTexto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LabelControl1.Text = stPerfil.pergunta

        Select Case stPerfil.tipo
            Case 1
                DateEdit3.Visible = False
                TextEdit1.Visible = True
                TextEdit1.Text = stPerfil.resposta
            Case 2
                DateEdit3.Visible = True
                TextEdit1.Visible = False

                ' A null or empty stored answer leaves the date blank, and any other value is
                ' converted to a date.
                If IsDBNull(stPerfil.resposta) Then
                    DateEdit3.EditValue = Nothing
                Else
                    If stPerfil.resposta = "" Then
                        DateEdit3.EditValue = Nothing
                    Else
                        DateEdit3.DateTime = stPerfil.resposta
                    End If
                End If
        End Select
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Select Case stPerfil.tipo
            Case 1
                stPerfil.resposta = TextEdit1.Text
            Case 2
                If DateEdit3.EditValue = Nothing Then
                    ' A cleared date is stored as an empty string, which the load step reads back
                    ' as blank.
                    stPerfil.resposta = ""
                Else
                    stPerfil.resposta = DateEdit3.EditValue
                End If
        End Select


        ' confirma is only set here, so the caller can tell a confirmed edit from a cancelled one.
        stPerfil.confirma = True
        Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Both editors are cleared whichever one is visible.
        TextEdit1.Text = ""
        DateEdit3.EditValue = Nothing
    End Sub
End Class
