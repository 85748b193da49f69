' Lets the user build the ordered list of questions for one questionnaire, identified by
' stVar.codigo. On load it fetches a catalogue of questions and the questionnaire's current
' questions from the server. It uses webservicelocal when wc_tipoacesso is "D" and a SOAP client
' otherwise. Adding copies the focused catalogue row into tbQuestionario with the next order
' number, and the up/down buttons swap question key and text between neighbouring rows. Saving
' sends key and order per row and, on a successful reply, sets wl_confirma and disposes the form.
' Both tables are form-level fields that every handler reads or changes.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar

Public Class frmQuestionarioPerguntas
    ''' <summary>
    ''' Catalogue of questions fetched with chave_status 1; GridView1 shows it through
    ''' PerfilperguntasBindingSource.
    ''' </summary>
    Dim tbPerguntas As New DataTable
    ''' <summary>
    ''' Questions already in the questionnaire, with chave_pergunta, ordem and pergunta; GridView2
    ''' row handles are used directly as indexes into its Rows.
    ''' </summary>
    Dim tbQuestionario As New DataTable
    Private Sub frmQuestionarioPerguntas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails the form is disposed at once, so no other handler runs against empty
        ' tables.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns False on any exception or when either table comes back empty per tb_Vazia, after
    ''' showing the error; the binding sources are only set on success.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbPerguntas.Rows.Clear()
        tbQuestionario.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" selects the local service object; any other value builds a SOAP client through
            ' criar_obj_web(0), and both paths call the same two methods.
            If wc_tipoacesso = "D" Then
                tbPerguntas = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "perfil_perguntas", "pergunta", "chave_status", 1)
                tbQuestionario = webservicelocal.dsPerfil_PerguntasQuestionario(wc_wregcliente, stVar.codigo)
            Else
                Dim objCliente As New webSyteLio.ServiceSoapClient
                objCliente = criar_obj_web(0)
                tbPerguntas = objCliente.carrega_cadastro_padrao_int(wc_wregcliente, "perfil_perguntas", "pergunta", "chave_status", 1)
                tbQuestionario = objCliente.dsPerfil_PerguntasQuestionario(wc_wregcliente, stVar.codigo)
            End If
            fechar_aguardando()

            ' Or, unlike OrElse, evaluates both checks, and either table failing is enough to
            ' abort the load.
            If tb_Vazia(tbPerguntas) Or tb_Vazia(tbQuestionario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            PerfilperguntasBindingSource.DataSource = tbPerguntas
            QuestionarioperguntasBindingSource.DataSource = tbQuestionario

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Removes the focused GridView2 row from tbQuestionario through the shared helper.
        excluir_linha_dataset_accept(GridView2, tbQuestionario)
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        ' A valid focused catalogue row is required because incluir_pergunta reads it through
        ' wn_linhadev(GridView1).
        If Not linha_valida(GridView1) Then Exit Sub
        incluir_pergunta(True)
    End Sub

    ''' <summary>
    ''' Returns True even when a duplicate blocks the insert, so callers cannot tell the two
    ''' outcomes apart.
    ''' </summary>
    Function incluir_pergunta(wl_verificaduplicidade As Boolean) As Boolean
        Dim wl_continuar As Boolean = True
        If wl_verificaduplicidade Then
            ' Looks for the focused catalogue row's chave among the questionnaire's chave_pergunta
            ' values.
            If verificar_chave_existe_dataset("chave_pergunta", tbQuestionario, tbPerguntas.Rows(wn_linhadev(GridView1))("chave")) Then
                mensagem("Atenção!", "Esta pergunta já foi incluida no questionário.")
                wl_continuar = False
            End If
        End If
        If wl_continuar Then
            ' The order is computed before the new row exists, so its empty ordem never enters the
            ' scan in proxima_ordem.
            Dim wn_proxima_ordem = proxima_ordem()

            tbQuestionario.Rows.Add()
            With tbQuestionario.Rows(tbQuestionario.Rows.Count - 1)
                .Item("chave_pergunta") = tbPerguntas.Rows(wn_linhadev(GridView1))("chave")
                .Item("ordem") = wn_proxima_ordem
                .Item("pergunta") = tbPerguntas.Rows(wn_linhadev(GridView1))("pergunta")
            End With
            ' AcceptChanges leaves the table with no pending changes.
            tbQuestionario.AcceptChanges()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns the highest ordem plus one despite the variable's name; orders 1, 2, 5 give 6, and
    ''' an empty table gives 1.
    ''' </summary>
    Function proxima_ordem() As Integer
        Dim wn_menor As Integer = 0
        For wx = 0 To tbQuestionario.Rows.Count - 1
            If tbQuestionario.Rows(wx).Item("ordem") > wn_menor Then wn_menor = tbQuestionario.Rows(wx).Item("ordem")
        Next
        wn_menor += 1
        Return wn_menor
    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If Not linha_valida(GridView2) Then Exit Sub
        ' A filter would make the focused row handle differ from the table row index that
        ' move_cima and move_baixo use.
        If GridView2.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_reg = GridView2.FocusedRowHandle
        ' wn_reg_move holds the original index, so focus follows the moved question one row up.
        If move_cima(wn_reg) Then GridView2.FocusedRowHandle = wn_reg_move - 1
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If Not linha_valida(GridView2) Then Exit Sub
        If GridView2.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_reg = GridView2.FocusedRowHandle
        If move_baixo(wn_reg) Then GridView2.FocusedRowHandle = wn_reg_move + 1
    End Sub
    ''' <summary>
    ''' Swaps only chave_pergunta and pergunta with the row above and leaves each row's ordem where
    ''' it is. For example, rows with ordem 2/key 7 and ordem 3/key 10 become ordem 2/key 10 and
    ''' ordem 3/key 7.
    ''' </summary>
    Function move_cima(wn_linha As Integer) As Boolean
        If tbQuestionario.Rows.Count = 0 Then Return False
        ' Row 0 has nothing above it.
        If wn_linha <= 0 Then Return False

        Dim wn_anterior As Integer = wn_linha
        Dim wn_chave As Integer = tbQuestionario.Rows(wn_linha).Item("chave_pergunta")
        Dim wc_pergunta As String = tbQuestionario.Rows(wn_linha).Item("pergunta")
        Dim wn_chave_anterior As Integer = tbQuestionario.Rows(wn_linha - 1).Item("chave_pergunta")
        Dim wc_pergunta_anterior As String = tbQuestionario.Rows(wn_linha - 1).Item("pergunta")

        tbQuestionario.Rows(wn_linha).Item("chave_pergunta") = wn_chave_anterior
        tbQuestionario.Rows(wn_linha).Item("pergunta") = wc_pergunta_anterior
        tbQuestionario.Rows(wn_linha - 1).Item("chave_pergunta") = wn_chave
        tbQuestionario.Rows(wn_linha - 1).Item("pergunta") = wc_pergunta

        tbQuestionario.AcceptChanges()
        wn_reg_move = wn_anterior
        Return True
    End Function

    Function move_baixo(wn_linha As Integer) As Boolean
        If tbQuestionario.Rows.Count = 0 Then Return False
        ' The last row has nothing below it.
        If wn_linha >= tbQuestionario.Rows.Count - 1 Then Return False

        Dim wn_anterior As Integer = wn_linha
        Dim wn_chave As Integer = tbQuestionario.Rows(wn_linha).Item("chave_pergunta")
        Dim wc_pergunta As String = tbQuestionario.Rows(wn_linha).Item("pergunta")
        Dim wn_chave_anterior As Integer = tbQuestionario.Rows(wn_linha + 1).Item("chave_pergunta")
        Dim wc_pergunta_anterior As String = tbQuestionario.Rows(wn_linha + 1).Item("pergunta")

        tbQuestionario.Rows(wn_linha).Item("chave_pergunta") = wn_chave_anterior
        tbQuestionario.Rows(wn_linha).Item("pergunta") = wc_pergunta_anterior
        tbQuestionario.Rows(wn_linha + 1).Item("chave_pergunta") = wn_chave
        tbQuestionario.Rows(wn_linha + 1).Item("pergunta") = wc_pergunta

        tbQuestionario.AcceptChanges()
        ' The caller adds 1 to this value to put focus on the question's new position.
        wn_reg_move = wn_anterior
        Return True
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If Not confirma("Salvar", "Pode salvar perguntas ?", True) Then Exit Sub

        ' Only key and order are sent; question text stays on the client.
        Dim tbQuestionarioSalvar As New DataTable("perguntas")
        tbQuestionarioSalvar.Columns.Add("chave_pergunta", GetType(Integer))
        tbQuestionarioSalvar.Columns.Add("ordem", GetType(Integer))
        For wx = 0 To tbQuestionario.Rows.Count - 1
            With tbQuestionario.Rows(wx)
                tbQuestionarioSalvar.Rows.Add()
                ' Indexing by wx works because exactly one row is appended per iteration.
                tbQuestionarioSalvar.Rows(wx).Item("chave_pergunta") = .Item("chave_pergunta")
                tbQuestionarioSalvar.Rows(wx).Item("ordem") = .Item("ordem")
            End With
        Next
        tbQuestionarioSalvar.AcceptChanges()

        Dim wl_sucesso As Boolean = True

        Dim dtRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = webservicelocal.frmQuestionarioPerguntas_Salvar(wc_wregcliente, stVar.codigo, tbQuestionarioSalvar)
            Catch ex As Exception
                ' The exception itself is dropped, and any failure is reported below as a
                ' connection problem.
                wl_sucesso = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objcliente As New webSyteLio.ServiceSoapClient
                objcliente = criar_obj_web(0)
                dtRetorno = objcliente.frmQuestionarioPerguntas_Salvar(wc_wregcliente, stVar.codigo, tbQuestionarioSalvar)
            Catch ex As Exception
                wl_sucesso = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_sucesso Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply's first row carries a vf success flag and a mensagem shown when it is False.
        If dtRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' wl_confirma tells the opener that the save succeeded.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving after confirmation discards every unsaved addition, removal and reorder.
        If confirma("Sair", "Pode sair sem salvar ?", True) Then Me.Dispose()
    End Sub
End Class
