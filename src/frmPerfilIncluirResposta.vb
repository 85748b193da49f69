' Creates or edits one answer for the question currently selected in the grid of
' frmPerfilPerguntasRespostas. stVar must be set before the form opens, because a zero codigo
' means a new answer and any other value means editing that answer. Confirm trims the text and
' rejects it if empty. It then saves through webservicelocal when wc_tipoacesso is "D", or through
' a SOAP client from criar_obj_web otherwise. On success it copies the change into the shared
' "respostas" table and disposes the form.
Imports DevExpress.XtraEditors

Public Class frmPerfilIncluirResposta

    ''' <summary>
    ''' Key of the parent question, read on load and sent with each new answer.
    ''' </summary>
    Dim wn_chave As Integer

    Private Sub frmPerfilIncluirResposta_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim wr As DataRow

        ' The question is taken from the grid's current row via wn_linhadev, so the parent form
        ' must still be open with a question selected.
        wr = frmPerfilPerguntasRespostas.ds.Tables("perguntas").Rows(wn_linhadev(frmPerfilPerguntasRespostas.GridView1))

        LabelControl1.Text = wr("pergunta")

        wn_chave = wr("chave")

        wr = Nothing

        ' When editing, descricao is expected to hold the existing answer text to prefill.
        If stVar.codigo = 0 Then

            TextEdit1.Text = ""

        Else

            TextEdit1.Text = stVar.descricao

        End If


    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' The trimmed text is written back to the box, so the text that is validated, saved and
        ' cached is identical.
        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then

            mensagem("Atenção!", "Informe a RESPOSTA.")
            TextEdit1.Focus()

        Else

            If stVar.codigo = 0 Then

                If incluir_resposta() Then

                    Me.Dispose()

                End If


            Else

                If alterar_resposta() Then

                    Me.Dispose()

                End If

            End If


        End If


    End Sub

    Function incluir_resposta() As Boolean

        Dim vl_erro As Boolean

        ' Despite its name, True here means the call succeeded; only an exception during the call
        ' sets it False, and Finally always closes the wait indicator.
        vl_erro = True

        Dim wt_saida As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                Try

                    exibir_aguardando()

                    wt_saida = webservicelocal.frmPerfilIncluirResposta_Salvar(wc_wregcliente, wn_chave, TextEdit1.Text)

                Catch ex As Exception

                    vl_erro = False

                End Try
            Finally

                fechar_aguardando()

            End Try

        Else

            Try

                Try
                    exibir_aguardando()

                    Dim ws_cliente = New webSyteLio.ServiceSoapClient

                    ws_cliente = criar_obj_web(0)

                    wt_saida = ws_cliente.frmPerfilIncluirResposta_Salvar(wc_wregcliente, wn_chave, TextEdit1.Text)

                Catch ex As Exception

                    vl_erro = False

                End Try

            Finally

                fechar_aguardando()


            End Try

        End If

        If vl_erro = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False


        Else

            ' The reply is read as a one-row table: vf flags success, mensagem holds the error
            ' text and codigo the new answer's key.
            If wt_saida.Rows(0)("vf") = False Then

                erro_comum(wt_saida.Rows(0)("mensagem"))
                Return False

            Else

                Dim wr As DataRow

                ' The newly added row is the last one, so it is fetched by Count - 1 and filled
                ' with the server's key.
                frmPerfilPerguntasRespostas.ds.Tables("respostas").Rows.Add()

                wr = frmPerfilPerguntasRespostas.ds.Tables("respostas").Rows(frmPerfilPerguntasRespostas.ds.Tables("respostas").Rows.Count - 1)

                wr("chave") = wt_saida.Rows(0)("codigo")
                wr("chave_pergunta") = wn_chave
                wr("resposta") = TextEdit1.Text

                wr = Nothing

                ' AcceptChanges marks the cached rows unchanged, so the local copy does not look
                ' like pending edits.
                frmPerfilPerguntasRespostas.ds.Tables("respostas").AcceptChanges()

                Return True


            End If

        End If


    End Function

    Function alterar_resposta() As Boolean

        Dim vl_erro As Boolean

        vl_erro = True

        Dim wt_saida As New DataTable
        Dim wn_j As Integer


        If wc_tipoacesso = "D" Then

            Try

                Try

                    exibir_aguardando()

                    wt_saida = webservicelocal.frmPerfilAlterarResposta_Salvar(wc_wregcliente, stVar.codigo, TextEdit1.Text)

                Catch ex As Exception

                    vl_erro = False

                End Try


            Finally

                fechar_aguardando()


            End Try

        Else

            Try

                Try

                    exibir_aguardando()

                    Dim ws_cliente = New webSyteLio.ServiceSoapClient

                    ws_cliente = criar_obj_web(0)

                    wt_saida = ws_cliente.frmPerfilAlterarResposta_Salvar(wc_wregcliente, stVar.codigo, TextEdit1.Text)

                Catch ex As Exception

                    vl_erro = False

                End Try


            Finally

                fechar_aguardando()


            End Try


        End If

        If vl_erro = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False


        Else

            If wt_saida.Rows(0)("vf") = False Then

                erro_comum(wt_saida.Rows(0)("mensagem"))
                Return False

            Else

                ' Linear search for the cached row with the edited key; if none matches, nothing
                ' changes locally but True is still returned.
                For wn_j = 0 To frmPerfilPerguntasRespostas.ds.Tables("respostas").Rows.Count - 1

                    With frmPerfilPerguntasRespostas.ds.Tables("respostas").Rows(wn_j)

                        If .Item("chave") = stVar.codigo Then

                            .Item("resposta") = TextEdit1.Text

                            Exit For

                        End If


                    End With

                Next

                frmPerfilPerguntasRespostas.ds.Tables("respostas").AcceptChanges()

                Return True


            End If


        End If

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Disposing without calling either save routine discards the typed text.
        Me.Dispose()
    End Sub
End Class
