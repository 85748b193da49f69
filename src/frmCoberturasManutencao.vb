''' <summary>
''' Adds or edits one coverage of the current branch. On load the fields start empty when
''' VariaveisPublicas.stVar.codigo is 0; otherwise they are filled from the row selected on
''' frmCoberturas. Confirm validates the fields, asks the user, then sends them to
''' frmCoberturas_IncluirAlterar, either locally or through a SOAP client depending on the access
''' type. On success stVar.confirma is set to True and the form disposes itself, so whoever opened
''' it can tell a save happened.
''' </summary>
Public Class frmCoberturasManutencao
    Private Sub frmCoberturasManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = VariaveisPublicas.stRamo.descricao
        If VariaveisPublicas.stVar.codigo = 0 Then
            TextEdit1.Text = ""
            TextEdit2.Text = ""
            CheckEdit1.Checked = False
            CalcEdit1.Value = 0
            CalcEdit2.Value = 0
            CalcEdit3.Value = 0
        Else
            Dim row As DataRow
            ' Rotinas.wn_linhadev turns the grid's selected row into an index into
            ' frmCoberturas.tbCoberturas, so that table and selection must still be current when
            ' this form opens.
            row = frmCoberturas.tbCoberturas.Rows(Rotinas.wn_linhadev(frmCoberturas.GridView1))
            TextEdit1.Text = row.Item("descricao")
            TextEdit2.Text = row.Item("obs_padrao")
            CheckEdit1.Checked = row.Item("uso_padrao")
            CalcEdit1.Value = row.Item("is_padrao")
            CalcEdit2.Value = row.Item("premio_padrao")
            CalcEdit3.Value = row.Item("franquia_padrao")
            row = Nothing
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Either a failed validation or a declined prompt leaves the form open with nothing sent.
        If Not consiste_campos() Then Exit Sub
        If Not Rotinas.confirma("Salvar", "Pode salvar cobertura ?", False) Then Exit Sub

        ' Set to False by either Catch, so any exception during the call, not only a network one,
        ' is reported as a failed server connection.
        Dim wb_conectou As Boolean = True
        Dim tb As New DataTable

        ' Access type "D" calls webservicelocal directly; any other value goes through a SOAP
        ' client. Both paths pass the same arguments in the same order.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tb = webservicelocal.frmCoberturas_IncluirAlterar(VariaveisPublicas.wc_wregcliente, _
                                                                          VariaveisPublicas.stVar.codigo, _
                                                                          VariaveisPublicas.stRamo.codigo, _
                                                                          TextEdit1.Text, _
                                                                          CalcEdit1.Value, _
                                                                          CalcEdit2.Value, _
                                                                          CalcEdit3.Value, _
                                                                          TextEdit2.Text, _
                                                                          CheckEdit1.Checked)
            Catch ex As Exception
                wb_conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wc As New webSyteLio.ServiceSoapClient
                ' The client created on the line above is replaced by the one
                ' Rotinas.criar_obj_web returns.
                wc = Rotinas.criar_obj_web(0)
                tb = wc.frmCoberturas_IncluirAlterar(VariaveisPublicas.wc_wregcliente, _
                                                                          VariaveisPublicas.stVar.codigo, _
                                                                          VariaveisPublicas.stRamo.codigo, _
                                                                          TextEdit1.Text, _
                                                                          CalcEdit1.Value, _
                                                                          CalcEdit2.Value, _
                                                                          CalcEdit3.Value, _
                                                                          TextEdit2.Text, _
                                                                          CheckEdit1.Checked)
            Catch ex As Exception
                wb_conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not wb_conectou Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server answers with a table whose first row holds a success flag "vf" and a
            ' "mensagem" text. A False flag shows that message and keeps the form open for
            ' correction.
            If tb.Rows(0).Item("vf") = False Then
                Rotinas.erro_comum(tb.Rows(0).Item("mensagem"))
            Else
                VariaveisPublicas.stVar.confirma = True
                Me.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both text fields are trimmed in place, so the trimmed values are the ones saved. Only the
    ''' description is required: a blank or all-space entry returns False and moves focus there;
    ''' otherwise the True set first is returned.
    ''' </summary>
    Function consiste_campos() As Boolean
        consiste_campos = True

        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit2.Text = Trim(TextEdit2.Text)

        If TextEdit1.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe a descrição da cobertura.")
            TextEdit1.Focus()
            Return False
        End If

    End Function

    ''' <summary>
    ''' Closing without saving leaves stVar.confirma untouched.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If Rotinas.confirma("Sair", "Pode sair sem salvar ?", True) Then
            Me.Dispose()
        End If
    End Sub
End Class
