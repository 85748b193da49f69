''' <summary>
''' Dialog for answering one profile question described by stPerfil. On load it copies the dataset's
''' answer table, keeps only that question's answers and ticks the ones already stored in
''' seg_itensperfil. The user edits the ticks in a grid, and for type 3 the check handler keeps a
''' single tick. Confirm replaces the question's rows in seg_itensperfil with the ticked answers and
''' writes their joined text into frmAuto's selected perfil_exibir row.
''' </summary>
Public Class frmPerfilResposta

    ''' <summary>
    ''' Working copy of the answers, so ticking "ok" leaves frmAuto's dataset untouched until
    ''' confirm.
    ''' </summary>
    Dim tbRespostas As New DataTable


    Private Sub frmPerfilResposta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stPerfil.pergunta

        Select Case stPerfil.tipo
            Case 3
                LabelControl2.Text = "ESCOLHA ÚNICA"
            Case 4
                LabelControl2.Text = "MÚLTIPLA ESCOLHA"
        End Select

        tbRespostas = frmAuto.dsSeguro.Tables("Perfilrespostas").Copy

        ' Walking backwards keeps the indices valid when Delete removes a row at once (rows in the
        ' Added state). AcceptChanges then drops the rows marked as deleted.
        For iLinha = tbRespostas.Rows.Count - 1 To 0 Step -1
            With tbRespostas.Rows(iLinha)
                If .Item("chave_pergunta") <> stPerfil.chave_pergunta Then .Delete()
            End With
        Next
        tbRespostas.AcceptChanges()


        PerfilrespostasBindingSource.DataSource = tbRespostas


        ' Clear every tick before restoring the answers saved earlier.
        For iLinha = 0 To tbRespostas.Rows.Count - 1
            tbRespostas.Rows(iLinha).Item("ok") = False
        Next

        For iLinha = 0 To tbRespostas.Rows.Count - 1
            With tbRespostas.Rows(iLinha)
                ' An answer is ticked when seg_itensperfil holds a row whose question key and
                ' answer key both match it.
                For iLinhas = frmAuto.dsSeguro.Tables("seg_itensperfil").Rows.Count - 1 To 0 Step -1
                    If frmAuto.dsSeguro.Tables("seg_itensperfil").Rows(iLinhas).Item("chave_pergunta") = stPerfil.chave_pergunta Then
                        If frmAuto.dsSeguro.Tables("seg_itensperfil").Rows(iLinhas).Item("chave_resposta") = .Item("chave") Then
                            .Item("ok") = True
                        End If

                    End If
                Next
            End With
        Next
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim sResposta As String = ""


        ' Drop this question's earlier picks first, so confirming again does not duplicate rows.
        For iLinhas = frmAuto.dsSeguro.Tables("seg_itensperfil").Rows.Count - 1 To 0 Step -1
            With frmAuto.dsSeguro.Tables("seg_itensperfil").Rows(iLinhas)
                If .Item("chave_pergunta") = stPerfil.chave_pergunta Then
                    .Delete()
                End If
            End With
        Next

        frmAuto.dsSeguro.Tables("seg_itensperfil").AcceptChanges()
        For iLinha = 0 To tbRespostas.Rows.Count - 1
            If tbRespostas.Rows(iLinha).Item("ok") = True Then
                frmAuto.dsSeguro.Tables("seg_itensperfil").Rows.Add()
                ' The row just added is the last one in the collection.
                With frmAuto.dsSeguro.Tables("seg_itensperfil").Rows(frmAuto.dsSeguro.Tables("seg_itensperfil").Rows.Count - 1)
                    .Item("chave_pergunta") = stPerfil.chave_pergunta
                    .Item("chave_resposta") = tbRespostas.Rows(iLinha).Item("chave")
                    .Item("resposta_texto") = ""
                End With

                ' With ticked answers "A" and "B", the result is "A" & vbCrLf & "B".
                If sResposta = "" Then
                    sResposta = tbRespostas.Rows(iLinha).Item("resposta")
                Else
                    sResposta = sResposta & vbCrLf & tbRespostas.Rows(iLinha).Item("resposta")
                End If

            End If
        Next
        frmAuto.DsPerfil.perfil_exibir.Rows(wn_linhadev(frmAuto.GridView7)).Item("resposta") = sResposta
        frmAuto.dsSeguro.Tables("seg_itensperfil").AcceptChanges()
        ' Only confirm sets this flag; cancel leaves it unchanged.
        stPerfil.confirma = True
        Me.Dispose()
    End Sub

    Private Sub RepositoryItemCheckEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit1.EditValueChanged
        ' Single choice: after every flag is cleared, the current row's flag is False, so it
        ' becomes True and exactly one answer stays ticked.
        If stPerfil.tipo = 3 Then
            For iLinha = 0 To tbRespostas.Rows.Count - 1
                tbRespostas.Rows(iLinha).Item("ok") = False
            Next
            If tbRespostas.Rows(wn_linhadev(GridView1)).Item("ok") = False Then
                tbRespostas.Rows(wn_linhadev(GridView1)).Item("ok") = True
            Else
                tbRespostas.Rows(wn_linhadev(GridView1)).Item("ok") = False
            End If
        End If
    End Sub

End Class
