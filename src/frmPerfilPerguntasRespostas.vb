' Maintains the profile questions and their answers: the whole set is loaded from a service into
' the shared dataset, shown as questions with nested answers, and changed through navigation
' links. Each server call goes to webservicelocal when wc_tipoacesso is "D" and otherwise to a
' client returned by criar_obj_web(0), between exibir_aguardando and fechar_aguardando. Deletes
' and status changes are sent to the server first and mirrored in the local tables only when the
' returned row's vf column is true; adding a question reloads everything instead. Handlers act on
' the row focused in GridView1 and, for answers, in GridView2, after linha_valida accepts it.
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmPerfilPerguntasRespostas

    ''' <summary>
    ''' Holds the questions, answers, status and type tables; carrega_dataset replaces it with the
    ''' service's dataset on every load, so references to its tables must be taken again after each
    ''' load.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmPerfilPerguntasRespostas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Builds the four empty tables that carrega_dataset clears before its first request;
        ' without them the Rows.Clear calls, which sit outside its Try, would hit a missing table.
        criar_tabela("perguntas", ds)
        criar_tabela("respostas", ds)
        criar_tabela("status", ds)
        criar_tabela("tipo", ds)

        ' A failed load disposes the form and skips group expansion.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        GridView1.ExpandAllGroups()
    End Sub

    ''' <summary>
    ''' Returns True once the service's dataset is in ds, the question-answer relation is added and
    ''' every binding source points at the new tables. Returns False, after showing an error, when
    ''' the call throws, no tables come back or the relation cannot be built.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        'limpar as tables antes de atualizar
        ds.Tables("respostas").Rows.Clear()
        ds.Tables("perguntas").Rows.Clear()
        ds.Tables("status").Rows.Clear()
        ds.Tables("tipo").Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls webservicelocal directly; any other value goes through a web
            ' service client.
            If wc_tipoacesso = "D" Then
                ds = webservicelocal.dsPerfil_perguntasrespostas(wc_wregcliente)
            Else
                Dim webservice As New webSyteLio.ServiceSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web
                ' returns.
                webservice = criar_obj_web(0)
                ds = webservice.dsPerfil_perguntasrespostas(wc_wregcliente)
            End If

            fechar_aguardando()

            ' An empty dataset counts as a failed load, not as a profile with no questions.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Dim wdr_pergrespostas As DataRelation
                ' Links each question's chave to the answers' chave_pergunta. Adding it also puts
                ' a unique constraint on perguntas.chave and a foreign key on respostas, so
                ' duplicate question keys or an answer pointing at a missing question throw here
                ' and the Catch returns False.
                wdr_pergrespostas = New DataRelation("PerguntasRespostas", ds.Tables("perguntas").Columns("chave"), ds.Tables("respostas").Columns("chave_pergunta"))
                ds.Relations.Add(wdr_pergrespostas)

                ' Each load replaces ds with the table set returned by the service, so every
                ' binding source is pointed again at the new tables. Under Mono the answers' source,
                ' chained to the questions' one, reads its current row while it is given a new list,
                ' before it has one ("list position"): it is chained again once the questions are in.
                PerguntasRespostasBindingSource.DataSource = Nothing
                PerfilperguntasBindingSource.DataSource = ds.Tables("perguntas")
                respostasBindingSource.DataSource = ds.Tables("respostas")
                PerfilstatusBindingSource.DataSource = ds.Tables("status")
                PerfiltipoBindingSource.DataSource = ds.Tables("tipo")
                PerguntasRespostasBindingSource.DataMember = "PerguntasRespostas"
                PerguntasRespostasBindingSource.DataSource = PerfilperguntasBindingSource

            End If

        Catch ex As Exception
            ' Reports the exception text and returns False so the Load handler can dispose the
            ' form.
            erro_comum(ex.Message)
            Return False

        End Try

        Return True
    End Function

    Private Sub navIncluir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' wl_confirma is reset before the dialog so only a confirmation given in this dialog
        ' triggers the reload; on confirmation the whole dataset is fetched again and the groups
        ' are expanded as on first load.
        wl_confirma = False

        frmPerfilIncluirPergunta.ShowDialog()

        If wl_confirma Then
            carrega_dataset()
            GridView1.ExpandAllGroups()
        End If


    End Sub

    Private Sub navAlterar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Only reached when linha_valida accepts the focused question row.
        frmPerfilAlteraPergunta.ShowDialog()


    End Sub

    Private Sub navExcluir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wl_emuso As Boolean = False

        Dim wn_chave As Integer = 0
        Dim wc_pergunta As String = ""

        ' Reads key and text from the table row whose index wn_linhadev gives for GridView1's
        ' focused row; the same index is used later to delete that row.
        With ds.Tables("perguntas").Rows(wn_linhadev(GridView1))
            wn_chave = .Item("chave")
            wc_pergunta = .Item("pergunta")
        End With

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Type "P" asks whether the question is in use; the answer handler passes "R" with
                ' an answer key.
                wl_emuso = webservicelocal.dsPerfil_PerguntaRespostaemuso(wc_wregcliente, "P", wn_chave)

            Else
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                wl_emuso = webservice.dsPerfil_PerguntaRespostaemuso(wc_wregcliente, "P", wn_chave)

            End If

            fechar_aguardando()

        Catch ex As Exception
            erro_comum(ex.Message)
            ' A failed usage check is reported and then treated as not in use, so only the plain
            ' deletion confirmation is asked.
            wl_emuso = False

        End Try


        If wl_emuso Then
            ' A question in use needs two confirmations: this warning and then the normal one.
            If confirma("Atenção!", "Pergunta está EM USO em seguros. Quer mesmo excluir ?", True) = False Then
                Exit Sub
            End If
        End If

        If confirma("Excluir", "Confirma exclusão da pergunta " & wc_pergunta & " ?", True) = False Then
            Exit Sub

        End If

        ' wl_ret stays True unless the service call throws; it separates a connection failure from
        ' a refusal reported in the returned row.
        Dim wl_ret As Boolean = True
        Dim dtb_ret As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtb_ret = webservicelocal.frmPerfilExcluirPergunta_Salvar(wc_wregcliente, wn_chave)

            Catch ex As Exception
                wl_ret = False

            Finally
                fechar_aguardando()

            End Try


        Else
            Try
                exibir_aguardando()

                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                dtb_ret = webservice.frmPerfilExcluirPergunta_Salvar(wc_wregcliente, wn_chave)

            Catch ex As Exception
                wl_ret = False

            Finally
                fechar_aguardando()

            End Try

        End If

        If wl_ret Then

            ' The first row's vf tells whether the server accepted the delete; when false its
            ' mensagem text is shown and the local tables are left as they are.
            If dtb_ret.Rows(0).Item("vf") = False Then
                erro_comum(dtb_ret.Rows(0).Item("mensagem"))

            Else

                'localizar e deletar as respostas referentes a pergunta
                Dim wn_cont As Integer
                ' Walks the answers from the end so that a Delete which removes a newly added row
                ' at once does not shift the rows still to be visited; with 3 rows it visits 2, 1,
                ' 0.
                For wn_cont = ds.Tables("respostas").Rows.Count - 1 To 0 Step -1
                    With ds.Tables("respostas").Rows(wn_cont)
                        If .Item("chave_pergunta") = wn_chave Then
                            .Delete()

                        End If
                    End With
                Next

                ' AcceptChanges removes the rows marked deleted from the table, so the answer grid
                ' stops showing them.
                ds.Tables("respostas").AcceptChanges()

                'deletar pergunta
                ds.Tables("perguntas").Rows(wn_linhadev(GridView1)).Delete()
                ' Committing removes the question row itself; its answers were removed first, so
                ' no child row is left pointing at it.
                ds.Tables("perguntas").AcceptChanges()

            End If

        Else
            ' Reached only when the delete call threw.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")

        End If
    End Sub


    Private Sub navStatus_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wchave_statusnovo As Integer = 0
        Dim wchave As Integer = 0

        With ds.Tables("perguntas").Rows(wn_linhadev(GridView1))
            ' Status 1 becomes 2 and every other value becomes 1: 2 becomes 1, and so would 3.
            If .Item("chave_status") = 1 Then
                wchave_statusnovo = 2

            Else
                wchave_statusnovo = 1

            End If

            wchave = .Item("chave")
        End With


        Dim wl_ret As Boolean = True
        Dim dtb_ret As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtb_ret = webservicelocal.frmPerfilAlterarStatus_Salvar(wc_wregcliente, wchave, wchave_statusnovo)

            Catch ex As Exception
                wl_ret = False

            Finally
                fechar_aguardando()

            End Try


        Else
            Try
                exibir_aguardando()

                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                dtb_ret = webservice.frmPerfilAlterarStatus_Salvar(wc_wregcliente, wchave, wchave_statusnovo)

            Catch ex As Exception
                wl_ret = False

            Finally
                fechar_aguardando()

            End Try

        End If

        If wl_ret Then

            ' Only on server acceptance is the new status written to the local row; AcceptChanges
            ' leaves the row unchanged so the edit is not kept as pending.
            If dtb_ret.Rows(0).Item("vf") = False Then
                erro_comum(dtb_ret.Rows(0).Item("mensagem"))

            Else
                With ds.Tables("perguntas").Rows(wn_linhadev(GridView1))
                    .Item("chave_status") = wchave_statusnovo
                    .AcceptChanges()
                End With


                GridView1.ExpandAllGroups()

            End If

        Else
            mensagem("Atenção!", "Não foi possível conectar Servidor.")

        End If

    End Sub

    Private Sub navIncluirReposta_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirReposta.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With ds.Tables("perguntas").Rows(wn_linhadev(GridView1))
            ' Types with key 1 or 2 have no predefined answers, so no answer can be added to them.
            If .Item("chave_tipo") <= 2 Then
                mensagem("Atenção!", "Para este Tipo de Pergunta não existem respostas pré determinadas.")
                Exit Sub

            End If

        End With

        'se chegar aqui pode incluir reposta na pergunta
        With stVar
            ' codigo 0 here, against the answer's key set in navAlterarReposta, is what differs
            ' between the two uses of frmPerfilIncluirResposta.
            .codigo = 0
        End With

        frmPerfilIncluirResposta.ShowDialog()


    End Sub

    Private Sub navAlterarReposta_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterarReposta.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Both a question and one of its answers must be focused before editing.
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        'armazenar varíaveis da resposta e gravar resposta alterada
        With stVar
            ' Values come from GridView2's focused row, which through the relation belongs to the
            ' focused question.
            .codigo = GridView2.GetFocusedRowCellValue("chave")
            .descricao = GridView2.GetFocusedRowCellValue("resposta")
        End With

        frmPerfilIncluirResposta.ShowDialog()

    End Sub

    Private Sub navExcluirResposta_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirResposta.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        Dim wl_emuso As Boolean = False

        Dim wn_chave As Integer = 0
        Dim wc_resposta As String = ""

        wn_chave = GridView2.GetFocusedRowCellValue("chave")
        wc_resposta = GridView2.GetFocusedRowCellValue("resposta")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                wl_emuso = webservicelocal.dsPerfil_PerguntaRespostaemuso(wc_wregcliente, "R", wn_chave)

            Else
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                wl_emuso = webservice.dsPerfil_PerguntaRespostaemuso(wc_wregcliente, "R", wn_chave)

            End If

            fechar_aguardando()

        Catch ex As Exception
            ' As for questions, a failed check is reported and counted as not in use.
            erro_comum(ex.Message)
            wl_emuso = False

        End Try


        If wl_emuso Then
            If confirma("Atenção!", "Resposta está EM USO em seguros. Quer mesmo excluir ?", True) = False Then
                Exit Sub
            End If
        End If

        If confirma("Excluir", "Confirma exclusão da resposta " & wc_resposta & " ?", True) = False Then
            Exit Sub

        End If

        Dim wl_ret As Boolean = True
        Dim dtb_ret As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtb_ret = webservicelocal.frmPerfilExcluirResposta_Salvar(wc_wregcliente, wn_chave)

            Catch ex As Exception
                wl_ret = False

            Finally
                fechar_aguardando()

            End Try

        Else
            Try
                exibir_aguardando()

                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                dtb_ret = webservice.frmPerfilExcluirResposta_Salvar(wc_wregcliente, wn_chave)

            Catch ex As Exception
                wl_ret = False

            Finally
                fechar_aguardando()

            End Try

        End If

        If wl_ret Then

            If dtb_ret.Rows(0).Item("vf") = False Then
                erro_comum(dtb_ret.Rows(0).Item("mensagem"))

            Else

                'deletar resposta
                Dim wn_cont As Integer
                ' Answer keys are taken as unique: the loop stops at the first row carrying the
                ' key.
                For wn_cont = ds.Tables("respostas").Rows.Count - 1 To 0 Step -1
                    With ds.Tables("respostas").Rows(wn_cont)
                        If .Item("chave") = wn_chave Then
                            .Delete()
                            Exit For
                        End If
                    End With
                Next

                ds.Tables("respostas").AcceptChanges()

            End If

        Else
            ' Shown only when the delete call threw.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")

        End If
    End Sub


    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it, as is also done after a failed load.
        Me.Dispose()

    End Sub

End Class
