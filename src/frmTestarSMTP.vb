' Sends a one-off HTML test email using the SMTP settings in the first row of
' frmConfiguracoes.tbParametrosEmail. On load, the form copies the server, account, port and SSL
' flag into fields and builds the message body from them. The confirm button checks the sender and
' recipient boxes, then sends through envia_email. A single MailMessage and SmtpClient are reused
' across attempts and released when the form is disposed.
Imports System.Net
Imports System.Net.Mail

Public Class frmTestarSMTP
    Private htm As String
    Private wc_smtp As String
    Private wc_usuario As String
    Private wc_senha As String
    Private wn_porta As Integer
    Private wl_ssl As Boolean
    ''' <summary>
    ''' Kept for the form's lifetime, so a failed send leaves its recipients and views behind until
    ''' envia_email clears them.
    ''' </summary>
    Dim mail As New MailMessage()
    Dim smtp As New SmtpClient()

    Private Sub frmTestarSMTP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(480, 218)
        txtDe.Text = ""
        txtPara.Text = ""

        With frmConfiguracoes.tbParametrosEmail.Rows(0)
            wc_smtp = .Item("smtp")
            ' The alternate user is used only when it is neither DBNull nor blank after trimming,
            ' otherwise the form falls back to "usuario".
            If IsDBNull(.Item("usuarioalternativo")) Then
                wc_usuario = .Item("usuario")
            Else
                If Trim(.Item("usuarioalternativo")) = "" Then
                    wc_usuario = .Item("usuario")
                Else
                    wc_usuario = .Item("usuarioalternativo")
                End If
            End If
            wc_senha = .Item("senha")
            wn_porta = .Item("porta")
            wl_ssl = .Item("chkssl")
        End With

        ' Must run after the settings are read, because the body embeds wc_smtp and wc_usuario.
        monta_htm()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        txtDe.Text = Trim(txtDe.Text)
        txtPara.Text = Trim(txtPara.Text)

        If txtDe.Text = "" Then
            mensagem("Atenção!", "Informe o e-mail do remetente.")
            txtDe.Focus()
        ElseIf txtPara.Text = "" Then
            mensagem("Atenção!", "Informe o e-mail do destinatário.")
            txtPara.Focus()
        Else

            ' On failure envia_email has already shown the error, so the form stays open for
            ' another try.
            If envia_email() Then
                mensagem("Teste SMTP", "Email enviado com sucesso! Verifique se o destinatário recebeu a mensagem.")
                Me.Dispose()
            End If

        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub frmTestarSMTP_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        mail.Dispose()
        smtp.Dispose()
    End Sub

    Function envia_email() As Boolean

        exibir_aguardando()

        Try

            ' Without these clears, a retry on the reused message would add a second recipient and
            ' a duplicate HTML view.
            mail.To.Clear()
            mail.CC.Clear()
            mail.Bcc.Clear()
            mail.Headers.Clear()
            mail.AlternateViews.Clear()

            mail.From = New MailAddress(txtDe.Text)
            mail.To.Add(txtPara.Text)
            mail.Subject = "Teste de Envio SyteLio"

            Dim htmlView As AlternateView = AlternateView.CreateAlternateViewFromString(htm, Nothing, "text/html")
            mail.AlternateViews.Add(htmlView)

            smtp.Host = Trim(wc_smtp)
            smtp.Credentials = New NetworkCredential(wc_usuario, wc_senha)
            smtp.Port = wn_porta
            smtp.EnableSsl = wl_ssl
            ' The value is in milliseconds, so 600000 is ten minutes, and the synchronous Send can
            ' block the form that long.
            smtp.Timeout = 600000

            smtp.Send(mail)

            fechar_aguardando()

            Return True

        Catch ex As Exception

            fechar_aguardando()

            ' Inside Catch, Err carries the caught exception, so this shows its message.
            erro_comum(Err.Description)

            Return False
        End Try


    End Function

    ''' <summary>
    ''' Rebuilds htm from scratch and always returns True, which the load handler ignores.
    ''' </summary>
    Function monta_htm()

        htm = ""
        htm = htm & "<html><head>" & vbCrLf
        htm = htm & "<meta http-equiv='Content-Language' content='pt-br'>" & vbCrLf
        htm = htm & "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbCrLf
        htm = htm & "<META http-equiv=Content-Type content='text/html; charset=utf-8'>" & vbCrLf

        htm = htm & "<body bgcolor='#FFFFFF'>" & vbCrLf
        htm = htm & "<div align='center'>" & vbCrLf
        htm = htm & "<table border='0' width='600' cellpadding='0' cellspacing='0'>" & vbCrLf
        htm = htm & "<tr>" & vbCrLf
        htm = htm & "<td width='550' height='110' valign='top'>" & vbCrLf
        htm = htm & "<font face='Arial' size='3'>" & vbCrLf
        htm = htm & "<b>TESTE DE ENVIO DE EMAIL SYTELIO</b>" & vbCrLf

        htm = htm & "<br>SMTP UTILIZADO: " & wc_smtp & vbCrLf
        htm = htm & "<br>Usuário da Conta: " & wc_usuario & " <br>" & vbCrLf

        htm = htm & "</td>" & vbCrLf
        htm = htm & "</tr>" & vbCrLf
        htm = htm & "</table>" & vbCrLf

        Return True


    End Function

End Class
