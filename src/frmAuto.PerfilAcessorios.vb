' Loads the profile questionnaire for the current vehicle item, shows its questions with their
' answers, and lets the user edit answers and the accessory list. carregar_perguntas_questionario
' fetches the question list and the auxiliary answer options for the profile key in row 0 of
' seg_itensauto. montar_exibicao_perfil then builds the perfil_exibir rows from those tables, so
' it must run after a successful load. The button handlers pass data to the dialogs through the
' shared stPerfil fields and write the results back into dsSeguro. The accessory handlers append
' rows to seg_itensacessorios or remove them, and the last handlers control the RichTextBox font
' size and the saved grid layout.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports system.Data.SqlClient
Partial Public Class frmAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads chave_perfil from row 0 of seg_itensauto, so that table needs at least one row. Both
    ''' target tables are cleared before the fetch, so after any failure they stay empty. Returns
    ''' False on an empty result, a failed copy or an exception, and True after the binding sources
    ''' are pointed at the refilled tables.
    ''' </summary>
    Public Function carregar_perguntas_questionario()
        Dim wn_perfil As Integer
        wn_perfil = dsSeguro.Tables("seg_itensauto").Rows(0).Item("chave_perfil")
        dsSeguro.Tables("Perfilqitens").Rows.Clear()
        dsSeguro.Tables("segitensperfilaux").Rows.Clear()

        Dim tb As New DataTable
        Dim tb3 As New DataTable

        Try
            Call exibir_aguardando()

            ' Access type "D" calls webservicelocal directly; any other value goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tb = webservicelocal.dsSeguros_Perfilqitens(wc_wregcliente, wn_perfil)
                tb3 = webservicelocal.dsSeguros_Segitensperfilaux(wc_wregcliente, wn_perfil)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.dsSeguros_Perfilqitens(wc_wregcliente, wn_perfil)
                tb3 = ws.dsSeguros_Segitensperfilaux(wc_wregcliente, wn_perfil)
            End If
            fechar_aguardando()
            ' VB's Or evaluates both tb_Vazia calls, and an empty result from either fetch fails
            ' the whole load.
            If tb_Vazia(tb) Or tb_Vazia(tb3) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            If Not transfere_dados_tb(tb, dsSeguro.Tables("Perfilqitens"), False) Then
                erro_comum("Não foi possível carregar tabela Origem/Destino.")
                Return False
            End If
            If Not transfere_dados_tb(tb3, dsSeguro.Tables("segitensperfilaux"), False) Then
                erro_comum("Não foi possível carregar tabela Origem/Destino.")
                Return False
            End If

            ' The binding sources are set only after both copies succeed, so the grids never bind
            ' to a half-loaded pair.
            PerfilqitensBindingSource.DataSource = dsSeguro.Tables("Perfilqitens")
            SegitensperfilauxBindingSource.DataSource = dsSeguro.Tables("segitensperfilaux")
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' First drops saved answers whose question is not in the current questionnaire, then builds
    ''' one display row per question.
    ''' </summary>
    Public Function montar_exibicao_perfil()
        Dim wn_x, wn_y As Integer
        Dim wc_resposta As String = ""
        Dim wobjrow As DataRow
        Dim wn_tipo As Integer
        Dim wl_ok As Boolean = True

        DsPerfil.perfil_exibir.Rows.Clear()

        ' Walks backwards so that deleting row wn_y never moves a row that is still waiting to be
        ' checked. AcceptChanges below then removes the deleted rows for good.
        For wn_y = dsSeguro.Tables("seg_itensperfil").Rows.Count - 1 To 0 Step -1

            wl_ok = True
            For wn_x = 0 To dsSeguro.Tables("Perfilqitens").Rows.Count - 1
                If dsSeguro.Tables("seg_itensperfil").Rows(wn_y)("chave_pergunta") = dsSeguro.Tables("Perfilqitens").Rows(wn_x)("chave_pergunta") Then
                    wl_ok = False
                    Exit For
                End If
            Next

            If wl_ok Then
                dsSeguro.Tables("seg_itensperfil").Rows(wn_y).Delete()
            End If
        Next
        dsSeguro.Tables("seg_itensperfil").AcceptChanges()

        ' Row wn_x of perfil_exibir lines up with row wn_x of Perfilqitens only because
        ' perfil_exibir was cleared above.
        For wn_x = 0 To dsSeguro.Tables("Perfilqitens").Rows.Count - 1
            Try
                wobjrow = dsSeguro.Tables("Perfilqitens").Rows(wn_x)
                DsPerfil.perfil_exibir.Rows.Add()
                DsPerfil.perfil_exibir.Rows(wn_x).Item("pergunta") = find_dataset(dsSeguro.Tables("Perfilperguntas"), "chave", "pergunta", wobjrow("chave_pergunta"))
                DsPerfil.perfil_exibir.Rows(wn_x).Item("chave_pergunta") = wobjrow("chave_pergunta")
                wn_tipo = find_dataset(dsSeguro.Tables("Perfilperguntas"), "chave", "chave_tipo", wobjrow("chave_pergunta"))
                wc_resposta = ""
                ' Scans the answers from the end, so for types 1, 2 and 3 the last matching row
                ' wins and the scan stops there. Type 4 collects every match, each followed by CR
                ' LF. For example, answers "A" at index 0 and "B" at index 1 give "B", CR LF, "A",
                ' CR LF.
                For wn_y = dsSeguro.Tables("seg_itensperfil").Rows.Count - 1 To 0 Step -1
                    If wobjrow("chave_pergunta") = dsSeguro.Tables("seg_itensperfil").Rows(wn_y)("chave_pergunta") Then
                        Select Case wn_tipo
                            Case 1, 2  'Resposta texto ou valor em R$
                                wc_resposta = wc_resposta & dsSeguro.Tables("seg_itensperfil").Rows(wn_y).Item("resposta_texto")
                                DsPerfil.perfil_exibir.Rows(wn_x).Item("resposta") = wc_resposta
                                Exit For
                            Case 3
                                wc_resposta = wc_resposta & find_dataset(dsSeguro.Tables("segitensperfilaux"), "chave_resposta", "resposta", dsSeguro.Tables("seg_itensperfil").Rows(wn_y).Item("chave_resposta"))
                                Exit For
                            Case 4
                                wc_resposta = wc_resposta & find_dataset(dsSeguro.Tables("Segitensperfilaux"), "chave_resposta", "resposta", dsSeguro.Tables("seg_itensperfil").Rows(wn_y).Item("chave_resposta"))
                                wc_resposta = wc_resposta & Chr(13) & Chr(10)
                        End Select
                    End If
                Next

                ' Writes the collected text, which is empty when the question has no saved answer.
                DsPerfil.perfil_exibir.Rows(wn_x).Item("resposta") = wc_resposta
                wobjrow = Nothing
            Catch ex As Exception

            End Try
        Next

        Return True
    End Function

    ''' <summary>
    ''' The questionnaire dialog returns the chosen profile key in stPerfil.qcabec. Choosing the
    ''' current key is rejected before confirma is checked.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        stPerfil.confirma = False
        stPerfil.nomeform = Me.Name
        frmQuestionarioPerfil.ShowDialog()
        If dsSeguro.Tables("seg_itensauto").Rows(0).Item("chave_perfil") = stPerfil.qcabec Then
            mensagem("Atenção!", "Para trocar o Perfil, deve ser selecionado um questionário diferente do atual.")
            Exit Sub
        End If
        If stPerfil.confirma Then
            Dim dr As DataRow
            dr = dsSeguro.Tables("seg_itensauto").Rows(0)
            ' Keeps the old key so it can be restored if loading the new questionnaire fails.
            Dim wo_perfilant As Object = dr.Item("chave_perfil")
            dr.Item("chave_perfil") = stPerfil.qcabec
            dr = Nothing
            ' The failed load has already emptied the tables, so the old key is put back and
            ' reloaded. The handler then exits without rebuilding the display.
            If Not carregar_perguntas_questionario() Then
                dsSeguro.Tables("seg_itensauto").Rows(0).Item("chave_perfil") = wo_perfilant
                Call carregar_perguntas_questionario()
                Exit Sub
            End If
            ' Rebuilding the display also removes answers that belong only to the old
            ' questionnaire.
            Call montar_exibicao_perfil()
        End If
    End Sub

    ''' <summary>
    ''' Opens the answer editor for the selected question. Types 1 and 2 (text and R$ value) are
    ''' saved here; types 3 and 4 are left to frmPerfilResposta, and the grid is then refreshed.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemButtonEdit1.Click
        If Not linha_valida(GridView7) Then Exit Sub
        Dim dr As DataRow

        dr = DsPerfil.perfil_exibir.Rows(wn_linhadev(GridView7))
        stPerfil.chave_pergunta = dr.Item("chave_pergunta")
        stPerfil.resposta = dr.Item("resposta")
        stPerfil.confirma = False

        stPerfil.tipo = find_dataset(dsSeguro.Tables("Perfilperguntas"), "chave", "chave_tipo", stPerfil.chave_pergunta)
        stPerfil.pergunta = dr.item("pergunta")
        dr = Nothing
        Select Case stPerfil.tipo
            Case 1, 2
                stPerfil.confirma = False
                frmPerfilRespostaTexto.ShowDialog()
                If stPerfil.confirma Then
                    DsPerfil.perfil_exibir.Rows(wn_linhadev(GridView7)).item("resposta") = stPerfil.resposta
                    ' A non-blank answer updates the first seg_itensperfil row with the same
                    ' chave_pergunta, or appends a new row when none exists.
                    If Trim(stPerfil.resposta) <> "" Then
                        Dim wl_existe As Boolean = False
                        For wn_x = 0 To dsSeguro.Tables("seg_itensperfil").Rows.Count - 1
                            If wn_x <= dsSeguro.Tables("seg_itensperfil").Rows.Count - 1 Then
                                dr = dsSeguro.Tables("seg_itensperfil").Rows(wn_x)
                                If dr("chave_pergunta") = stPerfil.chave_pergunta Then
                                    dr("resposta_texto") = stPerfil.resposta
                                    wl_existe = True
                                    Exit For
                                End If
                                dr = Nothing
                            End If
                        Next
                        If Not wl_existe Then
                            dsSeguro.Tables("seg_itensperfil").Rows.Add()
                            dsSeguro.Tables("seg_itensperfil").Rows(dsSeguro.Tables("seg_itensperfil").Rows.Count - 1).Item("chave_pergunta") = stPerfil.chave_pergunta
                            dsSeguro.Tables("seg_itensperfil").Rows(dsSeguro.Tables("seg_itensperfil").Rows.Count - 1).Item("resposta_texto") = stPerfil.resposta
                        End If
                    Else
                        For wn_x = 0 To dsSeguro.Tables("seg_itensperfil").Rows.Count - 1
                            If wn_x <= dsSeguro.Tables("seg_itensperfil").Rows.Count - 1 Then
                                dr = dsSeguro.Tables("seg_itensperfil").Rows(wn_x)
                                If dr("chave_pergunta") = stPerfil.chave_pergunta Then
                                    dr.Delete()
                                    dsSeguro.Tables("seg_itensperfil").AcceptChanges()
                                    Exit For
                                End If
                                dr = Nothing
                            End If
                        Next
                    End If
                End If
            Case 3, 4
                stPerfil.confirma = False
                frmPerfilResposta.ShowDialog()
                If stPerfil.confirma Then
                    GridControl7.RefreshDataSource()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' A double-click and SimpleButton13 run the same path: add the selected catalogue accessory
    ''' with the duplicate check on.
    ''' </summary>
    Private Sub GridControl8_DoubleClick(sender As Object, e As EventArgs) Handles GridControl8.DoubleClick
        If Not linha_valida(GridView8) Then Exit Sub
        incluir_acessorio(True)
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        If Not linha_valida(GridView8) Then Exit Sub
        incluir_acessorio(True)
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        ' Removes the selected row of GridView5 from seg_itensacessorios.
        excluir_linha_dataset_accept(GridView5, dsSeguro.Tables("seg_itensacessorios"))
    End Sub
    ''' <summary>
    ''' Uses the value from wn_linhadev(GridView8) as the row index into Acessorios. When asked, it
    ''' first rejects a chave already present in the chaveacessorio column. The new row gets
    ''' stItem.chaveitem and a valoris of 0. The function returns True even when the duplicate check
    ''' blocks the insert.
    ''' </summary>
    Public Function incluir_acessorio(wl_verificaduplicidade As Boolean) As Boolean

        Dim wobjrow As DataRow

        Dim wl_ok As Boolean = True
        If wl_verificaduplicidade Then
            Dim wn_chave As Integer = dsSeguro.Tables("Acessorios").Rows(wn_linhadev(GridView8))("chave")
            If verificar_chave_existe_dataset("chaveacessorio", dsSeguro.Tables("seg_itensacessorios"), wn_chave) Then
                mensagem("Atenção!", "Este acessório já foi incluído.")
                wl_ok = False
            End If
        End If

        If wl_ok Then
            dsSeguro.Tables("seg_itensacessorios").Rows.Add()
            wobjrow = dsSeguro.Tables("seg_itensacessorios").Rows(dsSeguro.Tables("seg_itensacessorios").Rows.Count - 1)
            wobjrow("chaveitem") = stItem.chaveitem
            wobjrow("chaveacessorio") = dsSeguro.Tables("Acessorios").Rows(wn_linhadev(GridView8))("chave")
            wobjrow("valoris") = 0
            wobjrow = Nothing
        End If

        Return True

    End Function

    ''' <summary>
    ''' Grows the font one point per click, up to 22. For example, 21 becomes 22, and the next click
    ''' stays at 22. The font is set again on every click.
    ''' </summary>
    Private Sub cmdFonteMais_Click(sender As Object, e As EventArgs) Handles cmdFonteMais.Click
        If wn_font < 22 Then
            wn_font = wn_font + 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    ''' <summary>
    ''' Shrinks the font one point per click, down to a minimum of 8.
    ''' </summary>
    Private Sub cmdFonteMenos_Click(sender As Object, e As EventArgs) Handles cmdFonteMenos.Click
        If wn_font > 8 Then
            wn_font = wn_font - 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    ''' <summary>
    ''' Saves the GridView1 layout under this form's name; the button below deletes the layout saved
    ''' under the same name.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
