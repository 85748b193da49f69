''' <summary>
''' Copies the access configuration (main routines and options) of another user to the user
''' selected in frmControleAcesso's grid, through frmControleAcessoCopiar_salvar.
''' </summary>
Public Class frmControleAcessoCopiar
    ''' <summary>
    ''' wn_codigodestino is the code of the user who receives the copy; tbOrigem lists the users it
    ''' can be copied from.
    ''' </summary>
    Dim wn_codigodestino As Integer
    Dim tbOrigem As New DataTable

    Private Sub frmControleAcessoCopiar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The destination is the row selected in frmControleAcesso's grid, as in
        ' frmControleAcessoPrincipal.
        With frmControleAcesso.tbusuario.Rows(wn_linhadev(frmControleAcesso.GridView1))
            wn_codigodestino = .Item("codigo")
            lblDestino.Text = .Item("nome")
        End With
        ' The list is copied, so removing the destination does not alter frmControleAcesso's own
        ' table.
        tbOrigem = frmControleAcesso.tbusuario.Copy
        ' The loop walks backwards so removing a row does not shift the rows still to be checked.
        ' AcceptChanges then drops any row only marked deleted, which leaves the destination out
        ' of the lookup.
        For i As Integer = tbOrigem.Rows.Count - 1 To 0 Step -1
            If tbOrigem.Rows(i)("codigo") = wn_codigodestino Then tbOrigem.Rows(i).Delete()
        Next
        tbOrigem.AcceptChanges()
        UsuarioBindingSource.DataSource = tbOrigem
        ' No origin is preselected, so the user must pick one.
        lookOrigem.EditValue = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If lookOrigem.EditValue Is Nothing OrElse IsDBNull(lookOrigem.EditValue) Then
            mensagem("Atenção!", "Escolha o usuário de onde o acesso será copiado.")
            lookOrigem.Focus()
            Exit Sub
        End If
        ' Nothing is sent unless the user answers yes in confirma.
        If confirma("Copiar", "Confirma copiar o acesso de " & lookOrigem.Text & " para " & lblDestino.Text & " ?", True) = False Then Exit Sub

        Dim tb As DataTable = New DataTable
        Dim wlvalido As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmControleAcessoCopiar_salvar(wc_wregcliente, lookOrigem.EditValue, wn_codigodestino)
            Catch ex As Exception
                wlvalido = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webservice = New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                tb = webservice.frmControleAcessoCopiar_salvar(wc_wregcliente, lookOrigem.EditValue, wn_codigodestino)
            Catch ex As Exception
                wlvalido = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A failed call and a server refusal (vf False, reason in mensagem) are reported
        ' separately. The form stays open in both cases so the choice can be changed.
        If wlvalido = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
