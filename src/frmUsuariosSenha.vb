' A password-change dialog that checks the current password and a new one, then saves the new one
' through a web service. The Load handler picks the target user from the caller named in
' wc_nomeform: the selected grid row of frmUsuarios, or the logged-in user for frmInicial. It also
' decides whether the stricter rules apply. Confirm runs consiste_senha and then gravar_u, and it
' sets stUsuario.confirmasenhaADM and disposes the form only when both return True.
Imports DevExpress.Utils.Svg

Public Class frmUsuariosSenha
    ''' <summary>
    ''' Code of the user whose password is being changed. It is set in Load and passed both to the
    ''' service and to criptografa.
    ''' </summary>
    Dim wn_codigo As Integer
    ''' <summary>
    ''' When True, consiste_senha requires 8 characters and the repeated or sequence prefix check.
    ''' Otherwise 6 characters are enough.
    ''' </summary>
    Dim wl_alterandoADM As Boolean
    Private Sub frmUsuariosSenha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_alterandoADM = False
        Me.Size = New Point(780, 163)
        ' If wc_nomeform matches neither case, wn_codigo stays 0 and the group captions keep their
        ' designer text.
        Select Case wc_nomeform
            Case "frmUsuarios"
                GroupControl1.Text = "Senha de " & stUsuario.descricao
                ' The row comes from the grid's current selection through wn_linhadev. gravar_u
                ' repeats this lookup, so the selection must not move while the dialog is open.
                Dim dr_USERADORA As DataRow = frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
                GroupControl2.Text = "Nova Senha de " & dr_USERADORA.Item("nome")
                GroupControl3.Text = "Confirmar Senha de " & dr_USERADORA.Item("nome")
                wn_codigo = dr_USERADORA.Item("codigo")
                ' An ADM value of "S" turns on the stricter rules for the selected user.
                If dr_USERADORA.Item("ADM") = "S" Then
                    wl_alterandoADM = True
                End If
                dr_USERADORA = Nothing
            Case "frmInicial"
                GroupControl1.Text = "Senha de " & stUsuario.descricao
                GroupControl2.Text = "Nova Senha de " & stUsuario.descricao
                GroupControl3.Text = "Confirmar Senha de " & stUsuario.descricao
                wn_codigo = stUsuario.codigo
                ' Changing one's own password from frmInicial always uses the stricter rules,
                ' whatever the user's ADM flag.
                wl_alterandoADM = True
        End Select
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes without setting stUsuario.confirmasenhaADM.
        MyBase.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If consiste_senha() Then
            If gravar_u() Then
                stUsuario.confirmasenhaADM = True
                MyBase.Dispose()
            End If
        End If
    End Sub
    Public Function gravar_u() As Boolean
        ' Declining the prompt returns False before any service call and leaves the dialog open.
        If confirma("Salvar", "Confirma alteração da senha do usuário ?", True) = False Then
            Return False
        End If

        txtNova.Text = Trim(txtNova.Text)
        Dim wl_vf As Boolean = True
        Dim wtb_SENHA As New DataTable
        ' An access type of "D" goes through webservicelocal. Any other value builds a SOAP client
        ' with criar_obj_web(0). Both paths send the client registration, the trimmed new password
        ' and wn_codigo.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtb_SENHA = webservicelocal.frmUsuarioSenha_Gravar_U(wc_wregcliente, txtNova.Text, wn_codigo)
            Catch ex As Exception
                ' Any exception turns into the generic connection message below. The Finally block
                ' closes the waiting indicator on both outcomes.
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WEB_SERVICE As New webSyteLio.ServiceSoapClient
                WEB_SERVICE = criar_obj_web(0)
                wtb_SENHA = WEB_SERVICE.frmUsuarioSenha_Gravar_U(wc_wregcliente, txtNova.Text, wn_codigo)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The service answers with a table whose first row holds a vf flag and a mensagem text.
        ' When vf is False, the message is shown and the dialog stays open.
        If wtb_SENHA.Rows(0).Item("vf") = False Then
            erro_comum(wtb_SENHA.Rows(0).Item("mensagem"))
            Return False
        End If
        ' The local copy is encrypted with criptografa, using strzeron(wn_codigo, 4) as its second
        ' argument.
        Dim wc_CODIGO_CR As String = criptografa(txtNova.Text, strzeron(wn_codigo, 4))
        wl_confirma = True
        If wc_nomeform = "frmUsuarios" Then
            Dim dr_USERADORA As DataRow = frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
            dr_USERADORA.Item("senha") = wc_CODIGO_CR
            ' AcceptChanges keeps the edited password from counting as a pending change in the
            ' grid's table.
            frmUsuarios.tbusuario.AcceptChanges()
            dr_USERADORA = Nothing
        End If
        ' The session keeps the plain password because consiste_senha compares the typed current
        ' password against stUsuario.senha.
        If stUsuario.codigo = wn_codigo Then
            stUsuario.senha = txtNova.Text
        End If
        Return True
    End Function
    Public Function consiste_senha() As Boolean
        txtSenha.Text = Trim(txtSenha.Text)
        txtNova.Text = Trim(txtNova.Text)
        txtConfirma.Text = Trim(txtConfirma.Text)
        If txtSenha.Text = "" Then
            mensagem("Atenção!", "Informe a " & GroupControl1.Text & ".")
            txtSenha.Focus()
            Return False
        End If
        If txtNova.Text = "" Then
            mensagem("Atenção!", "Informe a " & GroupControl2.Text & ".")
            txtNova.Focus()
            Return False
        End If
        If txtConfirma.Text = "" Then
            mensagem("Atenção!", GroupControl3.Text & ".")
            txtConfirma.Focus()
            Return False
        End If
        ' The current password is checked against the logged-in user's password, not the target
        ' user's. An administrator changing someone else's password therefore types their own.
        If txtSenha.Text <> stUsuario.senha Then
            mensagem("Atenção!", GroupControl1.Text & " inválida.")
            txtSenha.Focus()
            Return False
        End If

        ' The pattern check runs before the length check. For example, "1111abcd" has 8 characters
        ' but is rejected by the pattern, while "abc12" fails on length.
        If wl_alterandoADM Then
            If senha_dentro_padrao(txtNova.Text) = False Then
                txtNova.Focus()
                Return False
            End If
            If Len(txtNova.Text) < 8 Then
                mensagem("Atenção!", GroupControl2.Text & " deve ter pelo menos 8 caracteres.")
                txtNova.Focus()
                Return False
            End If
        Else
            If Len(txtNova.Text) < 6 Then
                mensagem("Atenção!", GroupControl2.Text & " deve ter pelo menos 6 caracteres.")
                txtNova.Focus()
                Return False
            End If
        End If

        ' The match check comes last, after every rule has been applied to the new password alone.
        If txtNova.Text <> txtConfirma.Text Then
            mensagem("Atenção!", "Confirmação de senha inválida.")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Only the start of the text is tested: four equal digits or one of the listed six-character
    ''' runs. "12345678" is rejected because it begins with "123456", while "a123456" passes. On
    ''' rejection the function shows its own message and returns False.
    ''' </summary>
    Public Function senha_dentro_padrao(wc_senhainformada As String) As Boolean
        senha_dentro_padrao = True
        If Mid(wc_senhainformada, 1, 4) = "1111" Or Mid(wc_senhainformada, 1, 4) = "2222" Or Mid(wc_senhainformada, 1, 4) = "3333" Or Mid(wc_senhainformada, 1, 4) = "4444" Or
           Mid(wc_senhainformada, 1, 4) = "5555" Or Mid(wc_senhainformada, 1, 4) = "6666" Or Mid(wc_senhainformada, 1, 4) = "7777" Or Mid(wc_senhainformada, 1, 4) = "8888" Or
           Mid(wc_senhainformada, 1, 4) = "9999" Or Mid(wc_senhainformada, 1, 4) = "0000" Or
           Mid(wc_senhainformada, 1, 6) = "111222" Or Mid(wc_senhainformada, 1, 6) = "222333" Or Mid(wc_senhainformada, 1, 6) = "444555" Or Mid(wc_senhainformada, 1, 6) = "666777" Or
           Mid(wc_senhainformada, 1, 6) = "333444" Or Mid(wc_senhainformada, 1, 6) = "555666" Or Mid(wc_senhainformada, 1, 6) = "556677" Or Mid(wc_senhainformada, 1, 6) = "889900" Or
           Mid(wc_senhainformada, 1, 6) = "777888" Or Mid(wc_senhainformada, 1, 6) = "888999" Or Mid(wc_senhainformada, 1, 6) = "999000" Or Mid(wc_senhainformada, 1, 6) = "000111" Or
           Mid(wc_senhainformada, 1, 6) = "112233" Or Mid(wc_senhainformada, 1, 6) = "223344" Or Mid(wc_senhainformada, 1, 6) = "334455" Or Mid(wc_senhainformada, 1, 6) = "445566" Or
           Mid(wc_senhainformada, 1, 6) = "667788" Or Mid(wc_senhainformada, 1, 6) = "778899" Or Mid(wc_senhainformada, 1, 6) = "990011" Or Mid(wc_senhainformada, 1, 6) = "001122" Or
           Mid(wc_senhainformada, 1, 6) = "123456" Or Mid(wc_senhainformada, 1, 6) = "234567" Or Mid(wc_senhainformada, 1, 6) = "345678" Or Mid(wc_senhainformada, 1, 6) = "456789" Or
           Mid(wc_senhainformada, 1, 6) = "567890" Or Mid(wc_senhainformada, 1, 6) = "678901" Or Mid(wc_senhainformada, 1, 6) = "789012" Or Mid(wc_senhainformada, 1, 6) = "890123" Or
           Mid(wc_senhainformada, 1, 6) = "901234" Or Mid(wc_senhainformada, 1, 6) = "012345" Then
            mensagem("Atenção!", "Senha fora do padrão. Não use sequências ou números repetidos")
            senha_dentro_padrao = False : Exit Function
        End If
    End Function

    Private Sub txtSenha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSenha.KeyPress

    End Sub

    Private Sub txtNova_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNova.KeyPress

    End Sub

    Private Sub txtConfirma_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConfirma.KeyPress

    End Sub
End Class
