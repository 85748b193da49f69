Public Class frmPerfilIncluirPergunta
    Private Sub frmPerfilIncluirPergunta_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The type list comes from the dataset of frmPerfilPerguntasRespostas, so that form must
        ' have loaded its "tipo" table first. Picking the first row's codigo as the default needs
        ' at least one row, and it fires EditValueChanged, which sets whether the grid is visible.
        PerfiltipoBindingSource.DataSource = frmPerfilPerguntasRespostas.ds.Tables("tipo")
        LookUpEdit1.EditValue = frmPerfilPerguntasRespostas.ds.Tables("tipo").Rows(0).Item("codigo")
        ' Clearing leftover answer rows stops an earlier question's alternatives from being
        ' counted or sent.
        DsPerfil.perfil_respostas.Rows.Clear()
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LookUpEdit1.EditValueChanged
        ' Types 2 and below take no alternatives, so the answer grid is hidden; type 3 and above
        ' show it.
        If LookUpEdit1.EditValue <= 2 Then
            GridControl2.Visible = False
        Else
            GridControl2.Visible = True
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdConfirma.Click
        TextEdit1.Text = Trim(TextEdit1.Text)
        ' Committing the grid's pending edit makes sure the last answer typed is in
        ' perfil_respostas before it is counted.
        PerfilrespostasBindingSource.EndEdit()
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a PERGUNTA.")
            TextEdit1.Focus()
        Else
            Dim i As Integer
            ' Rows that are null or only spaces are not counted. For example, answers "Sim", "   "
            ' and null give qtresp = 1, so the question is rejected.
            If LookUpEdit1.EditValue >= 3 Then
                Dim qtresp As Integer = 0
                For i = 0 To DsPerfil.perfil_respostas.Rows.Count - 1
                    With DsPerfil.perfil_respostas.Rows(i)
                        If Not IsDBNull(.Item("resposta")) Then
                            If Trim(.Item("resposta")) <> "" Then
                                qtresp += 1
                            End If
                        End If
                    End With
                Next
                If qtresp < 2 Then
                    mensagem("Atenção!", "Para este tipo de pergunta você deve informar pelo menos 2 alternativas possíveis.")
                    TextEdit1.Focus()
                    Exit Sub
                End If
            End If

            ' The user confirms only after validation passes. Declining leaves the form open and
            ' sends nothing.
            If confirma("Salvar", "Pode salvar pergunta ?", True) = False Then
                Exit Sub
            End If


            '============================================
            Dim dtrespostas As New DataTable("respostas")
            ' Only trimmed, non-blank answers are copied. For types below 3 the table is sent with
            ' no rows.
            dtrespostas.Columns.Add("resposta", GetType(String))

            If LookUpEdit1.EditValue >= 3 Then
                For i = 0 To DsPerfil.perfil_respostas.Rows.Count - 1
                    With DsPerfil.perfil_respostas.Rows(i)
                        If Not IsDBNull(.Item("resposta")) Then
                            If Trim(.Item("resposta")) <> "" Then
                                dtrespostas.Rows.Add()
                                dtrespostas.Rows(dtrespostas.Rows.Count - 1)("resposta") = Trim(.Item("resposta"))
                            End If
                        End If
                    End With
                Next
            End If
            dtrespostas.AcceptChanges()
            '=============================================

            Dim wvf As Boolean = True
            Dim dt As New DataTable
            ' Access type "D" calls webservicelocal; any other value uses the SOAP client that
            ' criar_obj_web returns. Both paths send the same arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Try
                    Call exibir_aguardando()
                    dt = webservicelocal.frmPerfilIncluirPergunta_Salvar(VariaveisPublicas.wc_wregcliente, LookUpEdit1.EditValue, TextEdit1.Text, dtrespostas)
                Catch ex As Exception
                    ' Any exception counts as a connection failure, and Finally closes the waiting
                    ' indicator either way.
                    wvf = False
                Finally
                    Call fechar_aguardando()
                End Try
            Else
                Try
                    Call exibir_aguardando()
                    Dim wcwebSyteLio As New webSyteLio.ServiceSoapClient
                    wcwebSyteLio = criar_obj_web(0)
                    dt = wcwebSyteLio.frmPerfilIncluirPergunta_Salvar(VariaveisPublicas.wc_wregcliente, LookUpEdit1.EditValue, TextEdit1.Text, dtrespostas)
                Catch ex As Exception
                    wvf = False
                Finally
                    Call fechar_aguardando()
                End Try
            End If
            If wvf = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            Else
                ' The server's first result row holds a vf success flag and, on failure, a
                ' mensagem that is shown to the user.
                If dt.Rows(0).Item("vf") = False Then
                    Call erro_comum(dt.Rows(0).Item("mensagem"))
                    Exit Sub
                Else
                    ' wl_confirma tells the caller the question was saved before the form is
                    ' disposed.
                    VariaveisPublicas.wl_confirma = True
                    Dispose()
                End If
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancela.Click
        ' Leaving saves nothing and does not set wl_confirma.
        If confirma("Sair", "Pode sair sem salvar ?", True) = True Then
            Dispose()
        End If
    End Sub
End Class
