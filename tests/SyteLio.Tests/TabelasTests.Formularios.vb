' Checks that a profile question added through command 500380 appears in the list and can be
' changed from it. Handlers for the include dialog, the confirmation (answered yes) and the change
' dialog are registered with Dentro before any button is clicked, so each dialog is answered when
' it opens. After navIncluir the grid is scanned by its pergunta cell; a match focuses that row
' and sets listada, and navAlterar is clicked only then. The database must end with exactly one
' question that holds the changed text.
Partial Public Class TabelasTests

    ''' <summary>A question added to the profile questions (command 500380) is listed after its save and can be changed from the list.</summary>
    <Fact>
    Public Sub Profile_question_added_is_listed_and_changed_from_the_list()
        AtrasDaLicenca()
        Const Pergunta As String = "QUAL A COR DO CARRO DA TABELA?"
        Const Alterada As String = "QUAL A COR DO VEÍCULO DA TABELA?"
        Dim falhas As New List(Of String)
        Dim listada As Boolean
        Dentro("frmPerfilIncluirPergunta") = {Sub(f As frmPerfilIncluirPergunta)
                                                  f.TextEdit1.Text = Pergunta
                                                  f.cmdConfirma.PerformClick()
                                              End Sub}
        Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
        Dentro("frmPerfilAlteraPergunta") = {Sub(f As frmPerfilAlteraPergunta)
                                                 f.TextEdit1.Text = Alterada
                                                 f.cmdConfirma.PerformClick()
                                             End Sub}
        Passos(falhas, Function() Comando(Of frmPerfilPerguntasRespostas)("500380", Function() Formularios.frmPerfilPerguntasRespostas),
               Sub(f) Clique(f.navIncluir),
               Sub(f)
                   ' The user picks the new question in the list.
                   For h As Integer = 0 To f.GridView1.RowCount - 1
                       If Pergunta.Equals(f.GridView1.GetRowCellValue(h, "pergunta")) Then
                           f.GridView1.FocusedRowHandle = h
                           listada = True
                       End If
                   Next
                   If listada Then Clique(f.navAlterar)
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.True(listada)
        Using c As New SqlClient.SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlClient.SqlCommand("select count(*) from perfil_perguntas where pergunta=@ppergunta", c)
            cmd.Parameters.AddWithValue("ppergunta", Alterada)
            Assert.Equal(1, CInt(cmd.ExecuteScalar()))
        End Using
    End Sub

End Class
