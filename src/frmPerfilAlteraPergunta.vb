''' <summary>
''' Lets the user edit the text of the question selected in frmPerfilPerguntasRespostas's grid. On
''' load it copies that row's text and key into form fields. On confirm it trims and checks the
''' text, then sends it to a local or remote web service, chosen by the access type. On success it
''' writes the text back to the same shared row and sets wl_confirma before closing.
''' </summary>
Public Class frmPerfilAlteraPergunta
    Dim wc_pergunta As String
    Dim wn_chave As Integer

    Private Sub frmPerfilAlteraPergunta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The same grid lookup runs again when saving, so the selection must stay on this row
        ' while the form is open.
        Dim dRow As DataRow = frmPerfilPerguntasRespostas.ds.Tables("perguntas").Rows(Rotinas.wn_linhadev(frmPerfilPerguntasRespostas.GridView1))

        ' The original text is kept so an unchanged edit can be detected; the key identifies the
        ' question to the service.
        wc_pergunta = dRow.Item("pergunta")
        wn_chave = dRow.Item("chave")

        TextEdit1.Text = wc_pergunta

        dRow = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then
            Call Rotinas.mensagem("Atenção!", "Informe a PERGUNTA.")
            TextEdit1.Focus()
            Exit Sub
        End If

        ' Unchanged text closes the form with no server call and leaves wl_confirma unset.
        If wc_pergunta = TextEdit1.Text Then
            Me.Dispose()
            Exit Sub
        End If

        Dim vl_sinal As Boolean = True

        Dim dt = New DataTable

        ' "D" uses the local service object; any other value builds a client through
        ' Rotinas.criar_obj_web(0).
        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try
                Call Rotinas.exibir_aguardando()

                dt = webservicelocal.frmPerfilAlterarPergunta_Salvar(VariaveisPublicas.wc_wregcliente, wn_chave, TextEdit1.Text)

            Catch ex As Exception
                ' Any exception only clears the flag; the error message is shown after the busy
                ' indicator closes.
                vl_sinal = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        Else

            Try

                Call Rotinas.exibir_aguardando()

                Dim webservice As New webSyteLio.ServiceSoapClient

                webservice = Rotinas.criar_obj_web(0)

                dt = webservice.frmPerfilAlterarPergunta_Salvar(VariaveisPublicas.wc_wregcliente, wn_chave, TextEdit1.Text)

            Catch ex As Exception
                vl_sinal = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try

        End If

        If vl_sinal = False Then
            Call Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a table whose first row holds vf (success) and mensagem (reason
        ' for failure).
        If dt.Rows(0).Item("vf") = False Then
            Call Rotinas.erro_comum(CStr(dt.Rows(0).Item("mensagem")))
            Exit Sub
        End If

        VariaveisPublicas.wl_confirma = True

        Dim dRow As DataRow = frmPerfilPerguntasRespostas.ds.Tables("perguntas").Rows(Rotinas.wn_linhadev(frmPerfilPerguntasRespostas.GridView1))

        dRow.Item("pergunta") = TextEdit1.Text

        ' AcceptChanges marks the row as unchanged, so this edit, already saved on the server, is
        ' not seen as pending.
        dRow.AcceptChanges()

        dRow = Nothing

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
