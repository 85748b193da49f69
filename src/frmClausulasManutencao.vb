''' <summary>
''' Edits one clause (description, default note and default-use flag) for the branch in stRamo, for
''' adding or changing it. On load, stVar.codigo of zero means a new clause with blank fields, and
''' any other value copies the row selected in frmClausulas' grid. Confirming validates, asks the
''' user, then sends the fields through the local service object or a freshly created web client,
''' chosen by wc_tipoacesso. Success sets stVar.confirma for the caller and disposes the form.
''' </summary>
Public Class frmClausulasManutencao
    Private Sub frmClausulasManutencao_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' load do form
        LabelControl1.Text = stRamo.descricao
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            TextEdit2.Text = ""
            CheckEdit1.Checked = False
        Else
            ' Depends on frmClausulas staying open with tbClausulas loaded and its grid selection
            ' unchanged.
            With frmClausulas.tbClausulas.Rows(wn_linhadev(frmClausulas.GridView1))
                TextEdit1.Text = .Item("descricao")
                TextEdit2.Text = .Item("obs_padrao")
                CheckEdit1.Checked = .Item("uso_padrao")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        ' confirma inclusão/alteração
        If consiste_campos() = False Then Exit Sub

        If confirma("Salvar", "Pode salvar cláusula ?", False) = False Then Exit Sub

        ' Stays True unless the service call throws, so any exception is reported as a connection
        ' failure.
        Dim Fim As Boolean = True
        Dim ret_tabela As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ret_tabela = webservicelocal.frmClausulas_IncluirAlterar(wc_wregcliente, stVar.codigo, stRamo.codigo, TextEdit1.Text, TextEdit2.Text, CheckEdit1.Checked)
            Catch ex As Exception
                Fim = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webSyteLio As New webSyteLio.ServiceSoapClient
                ' The client built with New is replaced by the one criar_obj_web(0) returns.
                webSyteLio = criar_obj_web(0)
                ret_tabela = webSyteLio.frmClausulas_IncluirAlterar(wc_wregcliente, stVar.codigo, stRamo.codigo, TextEdit1.Text, TextEdit2.Text, CheckEdit1.Checked)
            Catch ex As Exception
                Fim = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Fim = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Only the first returned row is read, so the service must return at least one row
            ' with vf and mensagem columns.
            If ret_tabela.Rows(0).Item("vf") = False Then
                erro_comum(ret_tabela.Rows(0).Item("mensagem"))
            Else
                stVar.confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    Function consiste_campos() As Boolean
        ' consiste campos antes de ser enviado para atualização 
        consiste_campos = False
        ' Trimmed text is written back, so a whitespace-only description fails the check below and
        ' the service gets trimmed values.
        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit2.Text = Trim(TextEdit2.Text)

        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da cláusula.")
            TextEdit1.Focus()
            Exit Function
        End If

        Return True
    End Function

    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        ' cancela inclusão/alteração
        If confirma("Sair", "Pode sair sem salvar ?", True) = True Then
            Me.Dispose()
        End If
    End Sub
End Class
