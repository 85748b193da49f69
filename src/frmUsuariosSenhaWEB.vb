''' <summary>
''' Form for changing the web password of the user row selected in frmUsuarios' grid. On load it
''' reads that row's name and code. On confirm, consiste_senha checks the typed fields, then
''' gravar_u asks for confirmation and sends the new password to a web service. When the service
''' accepts it, gravar_u writes an encrypted copy into the grid's table and the click sets
''' stUsuario.confirmasenhaADM. The row is looked up again from the grid when saving, so the row
''' written is whichever one is selected at that moment.
''' </summary>
Public Class frmUsuariosSenhaWEB
    ''' <summary>
    ''' Code of the selected user, captured on load; it is sent to the service and also feeds the
    ''' encryption key.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmUsuariosSenhaWEB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Point(750, 220)
        Me.GroupControl1.Text = "Senha de " & stUsuario.descricao
        With frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
            Me.GroupControl2.Text = "Nova Senha WEB de " & .Item("nome")
            Me.GroupControl3.Text = "Confirmar Senha WEB de " & .Item("nome")
            wn_codigo = .Item("codigo")
        End With

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_senha() Then Exit Sub

        'gravar
        If gravar_u() = True Then
            ' Set only after the service accepted the change and the row was updated.
            stUsuario.confirmasenhaADM = True
            Me.Dispose()
        End If

    End Sub

    Function gravar_u() As Boolean
        If confirma("Salvar", "Confirma alteração da senha WEB do usuário ?", True) = False Then Return False

        txtNova.Text = Trim(txtNova.Text)
        Dim cc As Boolean = True

        Dim dt As New DataTable
        ' Access type "D" calls webservicelocal directly; any other value builds a SOAP client
        ' through criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = webservicelocal.frmUsuarioSenhaWEB_Gravar_U(VariaveisPublicas.wc_wregcliente, txtNova.Text, wn_codigo)
            Catch ex As Exception
                cc = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New SyteLio.webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dt = ws.frmUsuarioSenhaWEB_Gravar_U(wc_wregcliente, txtNova.Text, wn_codigo)
            Catch ex As Exception
                cc = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' An exception from either call leaves cc False, so a connection message is shown and the
        ' grid row stays untouched.
        If cc = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        'validar
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If

        ' The key is strzeron applied to the user code with width 4, so the same password gives
        ' different stored values for different users.
        Dim cSenha As String = criptografa(txtNova.Text, strzeron(wn_codigo, 4))
        wl_confirma = True

        With frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
            .Item("senhaweb") = cSenha
        End With
        ' Marks the edited row unchanged, so this local update does not show as a pending
        ' modification.
        frmUsuarios.tbusuario.AcceptChanges()

        Return True
    End Function

    Function consiste_senha() As Boolean
        Me.txtSenha.Text = Trim(Me.txtSenha.Text)
        Me.txtNova.Text = Trim(Me.txtNova.Text)
        Me.txtConfirma.Text = Trim(Me.txtConfirma.Text)

        ' The current password is required only when stUsuario.senhaweb is non-empty.
        If stUsuario.senhaweb <> "" Then
            If Me.txtSenha.Text = "" Then
                mensagem("Atenção!", "Informe a " & Me.GroupControl1.Text & ".")
                Me.txtSenha.Focus()
                Return False
            End If
        End If

        If Me.txtNova.Text = "" Then
            mensagem("Atenção!", "Informe a " & Me.GroupControl2.Text & ".")
            Me.txtNova.Focus()
            Return False
        End If

        If Me.txtConfirma.Text = "" Then
            mensagem("Atenção!", Me.GroupControl3.Text & ".")
            Me.txtConfirma.Focus()
            Return False
        End If

        ' The typed current password is compared with stUsuario.senha, not with the web password.
        If Me.txtSenha.Text <> stUsuario.senha Then
            mensagem("Atenção!", Me.GroupControl1.Text & " inválida.")
            Me.txtSenha.Focus()
            Return False
        End If

        ' When the rule check fails, LabelControl1's text is shown as the explanation.
        If Not ValidatePassword(Me.txtNova.Text, 8, 2, 2, 2) Then
            mensagem("Atenção!", Me.LabelControl1.Text)
            Me.txtNova.Focus()
            Return False
        End If

        If Me.txtNova.Text <> Me.txtConfirma.Text Then
            mensagem("Atenção!", "Confirmação de senha inválida.")
            Return False
        End If

        Return True
    End Function

End Class
