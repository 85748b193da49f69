''' <summary>
''' Adds or renames a questionnaire profile through a web service and mirrors the result in
''' frmQuestionarioPerfil.tbPerfil. The shared stVar decides the mode: codigo 0 means a new entry,
''' and any other code means the entry is being renamed. Confirming trims and checks the name, calls
''' the service, then updates the parent table and sets wl_confirma.
''' </summary>
Public Class frmQuestionarioPerfilManutencao

    Private Sub frmQuestionarioPerfilManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If stVar.codigo = 0 Then

            Me.TextEdit1.Text = ""

        Else

            Me.TextEdit1.Text = stVar.descricao

        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim retorno As Boolean

        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then

            Call Mensagem("Atenção!", "Informe o nome do questionário.")

            TextEdit1.Focus()

            Exit Sub

        End If

        ' An unchanged name closes the form without a service call and without setting
        ' wl_confirma.
        If stVar.descricao = TextEdit1.Text Then Me.Dispose() : Exit Sub

        retorno = True

        Dim resposta As New DataTable

        ' "D" uses webservicelocal, and any other value uses the SOAP client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then

            Try

                Call exibir_aguardando()

                resposta = webservicelocal.frmQuestionario_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text)

            Catch ex As Exception
                retorno = False

            Finally
                Call fechar_aguardando()


            End Try

        Else

            Try

                Call exibir_aguardando()

                Dim ws As New webSyteLio.ServiceSoapClient

                ws = criar_obj_web(0)

                resposta = ws.frmQuestionario_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text)

            Catch ex As Exception

                retorno = False

            Finally

                Call fechar_aguardando()

            End Try

        End If


        ' An exception in either branch stops here, before the parent table is touched.
        If retorno = False Then

            Call Mensagem("Atenção!", "Não foi possível conectar Servidor.")

            Exit Sub

        End If

        ' The service signals success in column vf of its first row and returns the error text in
        ' mensagem.
        If resposta.Rows(0)("vf") = False Then

            Call erro_comum(resposta.Rows(0)("mensagem"))

            Exit Sub

        End If

        ' A new entry gets its chave from the server's returned codigo. A rename edits the row
        ' index that Rotinas.wn_linhadev returns for GridView1.
        If stVar.codigo = 0 Then

            frmQuestionarioPerfil.tbPerfil.Rows.Add()

            With frmQuestionarioPerfil.tbPerfil.Rows(frmQuestionarioPerfil.tbPerfil.Rows.Count - 1)

                .Item("chave") = resposta.Rows(0)("codigo")
                .Item("descricao") = Me.TextEdit1.Text

            End With

        Else

            With frmQuestionarioPerfil.tbPerfil.Rows(Rotinas.wn_linhadev(frmQuestionarioPerfil.GridView1))

                .Item("descricao") = Me.TextEdit1.Text

            End With

        End If

        ' AcceptChanges keeps these edits from showing as pending changes in tbPerfil.
        frmQuestionarioPerfil.tbPerfil.AcceptChanges()
        wl_confirma = True

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        Me.Dispose()

    End Sub

End Class
