' Sends HTML e-mail over SMTP, builds the HTML bodies, splits recipient lists, looks up postal
' codes and checks producer access through web services. The two HTML builders reference the
' images banner, logocorretora and logoprodutor by cid:, and enviar_email attaches files under
' those same content IDs, gated by the same stMail flags, so both sides must read identical stMail
' settings. Recipient fields go through separa_emails, and link markers in the body text go
' through alterar_texto_link. Remote calls use webservicelocal when wc_tipoacesso is "D" and
' otherwise a SOAP client from criar_obj_web(0).
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Security.Cryptography
Imports System.IO.Ports
Imports System.ServiceModel
Imports System.Net.Mail

Module RotinasWeb

    ''' <summary>
    ''' Asks the service for a number using the client registration, user code and
    ''' stChamado.avisochamadoinicial, then stores it in stUsuario.datachamado. Returns False on any
    ''' exception, and in that case acerta_cor_chamado is not run and datachamado keeps its old
    ''' value.
    ''' </summary>
    Public Function verificar_cores_chamados() As Boolean
        Dim  i As Integer = 0

        Try
            If wc_tipoacesso = "D" Then
                ' chama serviço local
                i = webservicelocal.frmCoresChamados(wc_wregcliente, stUsuario.codigo, stChamado.avisochamadoinicial)
            Else
                Dim servicoWeb As New webSyteLio.ServiceSoapClient
                servicoWeb = criar_obj_web(0)
                i = servicoWeb.frmCoresChamados(wc_wregcliente, stUsuario.codigo, stChamado.avisochamadoinicial)
            End If

            ' The value must be stored before acerta_cor_chamado runs, because that call comes
            ' right after the store.
            stUsuario.datachamado = i
            acerta_cor_chamado()
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Sends one message built from the first rows of tbParametros (SMTP account and options) and
    ''' tbEmail (sender, subject, recipients, HTML), plus one file per row of tbAnexos. Any failure,
    ''' including an empty tbParametros or tbEmail, is caught. The method then returns False and
    ''' shows Err.Description on frmPainelEnvio and frmMailDigital. The wait indicator is always
    ''' closed because the Catch swallows the exception and execution reaches fechar_aguardando.
    ''' </summary>
    Public Function enviar_email(tbParametros As DataTable, tbEmail As DataTable, tbAnexos As DataTable) As Boolean

        exibir_aguardando()

        Dim componenteEnviarSmtp As SmtpClient = Nothing
        Dim componenteEmail As MailMessage = Nothing

        Try

            componenteEnviarSmtp = New SmtpClient
            Dim componenteAnexo As System.Net.Mail.Attachment = Nothing
            componenteEmail = New MailMessage

            Dim wn_loadBalancing As Integer
            Dim wc_usuario, wc_senha As String

            wc_usuario = tbParametros.Rows(0)!usuario
            wc_senha = tbParametros.Rows(0)!senha

            componenteEnviarSmtp.Credentials = New System.Net.NetworkCredential(wc_usuario, wc_senha)

            componenteEnviarSmtp.Port = tbParametros.Rows(0)!porta
            componenteEnviarSmtp.Host = tbParametros.Rows(0)!smtp
            componenteEnviarSmtp.EnableSsl = tbParametros.Rows(0)!chkssl

            componenteEmail = New MailMessage

            Dim wv_email_principal As DataRow = tbEmail.Rows(0)

            ' When chkconfirmacao is set, a read-receipt header is added that points back to the
            ' sender address.
            If tbParametros.Rows(0)!chkconfirmacao Then
                componenteEmail.Headers.Add("Disposition-Notification-To", Trim(wv_email_principal!remetente))
            End If

            componenteEmail.Subject = Trim(wv_email_principal!assunto)
            componenteEmail.From = New System.Net.Mail.MailAddress(Trim(wv_email_principal!remetente))

            ' separa_emails returns zero rows for a blank field, so an empty destinatario adds no
            ' To address, and the send then fails inside the Try.
            Dim wt_remetentes As DataTable = separa_emails(wv_email_principal!destinatario)
            Dim wv_remetente As DataRow
            For wn_loadBalancing = 0 To wt_remetentes.Rows.Count - 1
                wv_remetente = wt_remetentes.Rows(wn_loadBalancing)
                componenteEmail.To.Add(wv_remetente!email)
            Next

            If Trim(wv_email_principal!copia) <> "" Then
                wt_remetentes = separa_emails(wv_email_principal!copia)

                For wn_loadBalancing = 0 To wt_remetentes.Rows.Count - 1
                    wv_remetente = wt_remetentes.Rows(wn_loadBalancing)
                    componenteEmail.CC.Add(wv_remetente!email)
                Next
            End If

            ' Blind copies are taken from the account settings (contacopia), not from the message
            ' row, and only when chkcopia is on.
            If tbParametros.Rows(0)!chkcopia Then
                If Trim(tbParametros.Rows(0)!contacopia) <> "" Then

                    wt_remetentes = separa_emails(tbParametros.Rows(0)!contacopia)

                    For wn_loadBalancing = 0 To wt_remetentes.Rows.Count - 1
                        wv_remetente = wt_remetentes.Rows(wn_loadBalancing)
                        componenteEmail.Bcc.Add(wv_remetente!email)
                    Next

                End If
            End If

            Dim componenteVisualEmail As AlternateView
            Dim wc_arquivo, wc_arquivo_htm As String
            wc_arquivo_htm = wv_email_principal!htm
            ' The body is sent only as an HTML alternate view, with no plain-text part. Images
            ' added below attach to this view so that the cid: references in the HTML resolve.
            componenteVisualEmail = System.Net.Mail.AlternateView.CreateAlternateViewFromString(wc_arquivo_htm, Nothing, System.Net.Mime.MediaTypeNames.Text.Html)

            componenteEmail.AlternateViews.Add(componenteVisualEmail)
            wv_email_principal = Nothing

            For wn_loadBalancing = 0 To tbAnexos.Rows.Count - 1
                Dim wv_anexo As DataRow = tbAnexos.Rows(wn_loadBalancing)

                ' Each file path is pasta and nomearquivo joined by a backslash. A missing file
                ' makes the Attachment constructor throw, which aborts the whole send.
                wc_arquivo = wv_anexo!pasta & "\" & Trim(wv_anexo!nomearquivo)
                componenteAnexo = New System.Net.Mail.Attachment(wc_arquivo)
                componenteEmail.Attachments.Add(componenteAnexo)

                wv_anexo = Nothing
            Next

            ' The content ID "banner" matches src='cid:banner' in the HTML builders. Unlike the
            ' logo and signature images, the banner path is not checked for an empty value.
            If stMail.exibirbanner = True Then
                Dim wc_path_banner As String
                wc_path_banner = tbParametros.Rows(0)!arquivobanner
                Dim wv_banner As LinkedResource = New LinkedResource(wc_path_banner)
                wv_banner.ContentId = "banner"

                componenteVisualEmail.LinkedResources.Add(wv_banner)
            End If

            If stMail.exibircabecalho = True Then
                Dim wc_path_logo As String
                wc_path_logo = tbParametros.Rows(0)!arquivologo
                If wc_path_logo <> "" Then
                    Dim wv_logo As LinkedResource = New LinkedResource(wc_path_logo)
                    ' "logocorretora" matches the logo img tag, which the builders emit only when
                    ' arquivologo is non-empty. The same condition is repeated here.
                    wv_logo.ContentId = "logocorretora"
                    componenteVisualEmail.LinkedResources.Add(wv_logo)
                End If
            End If

            If stMail.exibirimagemassinatura = True Then
                Dim wc_path_imagem_produtor As String
                wc_path_imagem_produtor = tbParametros.Rows(0)!assinaturaprodutor
                If wc_path_imagem_produtor <> "" Then
                    Dim wv_logo_produtor As LinkedResource = New LinkedResource(wc_path_imagem_produtor)
                    ' "logoprodutor" pairs with the fixed 200x100 signature image tag in the
                    ' builders.
                    wv_logo_produtor.ContentId = "logoprodutor"
                    componenteVisualEmail.LinkedResources.Add(wv_logo_produtor)
                End If
            End If

            componenteEnviarSmtp.Send(componenteEmail)

            enviar_email = True

        Catch ex As Exception
            enviar_email = False
            frmPainelEnvio.lblFalha.Text = Err.Description
            frmMailDigital.lblErro.Text = Err.Description
        Finally
            ' Disposing the MailMessage also releases the attachment and linked-resource file
            ' streams. This runs on success and on failure, so no file stays locked.
            If componenteEmail IsNot Nothing Then
                componenteEmail.Dispose()
            End If
            If componenteEnviarSmtp IsNot Nothing Then
                componenteEnviarSmtp.Dispose()
            End If
        End Try

        fechar_aguardando()

    End Function

    ''' <summary>
    ''' Returns a one-column table ("email") with one trimmed row per address in a ';'-separated
    ''' list. Blank input gives an empty table, and input without ';' gives a single row.
    ''' </summary>
    Public Function separa_emails(wc_email As String) As DataTable
        wc_email = Trim(wc_email)

        Dim wt_tabela As DataTable = New DataTable
        wt_tabela.Columns.Add("email", GetType(String))
        If wc_email = "" Then
            Return wt_tabela
        End If

        If verificar_texto_existe_string(wc_email, ";") = False Then
            wt_tabela.Rows.Add()
            wt_tabela.Rows(0)!email = Trim(wc_email)
            Return wt_tabela
        End If

        Dim wc_linha As String = ""

        ' For "a@x;b@y", the first pass adds "a@x". The two conteudo_linha_apostexto calls step
        ' past that piece and then past the ';', leaving "b@y". That remainder has no ';', so it
        ' is added as the last row and the loop ends.
        While True
            If wc_email = "" Then
                Exit While
            End If

            ' An empty remainder, as after a trailing ';', ends the loop at the check above
            ' without adding a blank row.
            If (verificar_texto_existe_string(wc_email, ";") = False) Then
                wt_tabela.Rows.Add()
                wt_tabela.Rows(wt_tabela.Rows.Count - 1)!email = Trim(wc_email)
                Exit While
            End If

            wc_linha = conteudo_linha_antestexto(wc_email, ";", False)
            wt_tabela.Rows.Add()
            wt_tabela.Rows(wt_tabela.Rows.Count - 1)!email = Trim(wc_linha)
            wc_email = conteudo_linha_apostexto(wc_email, wc_linha)
            wc_email = conteudo_linha_apostexto(wc_email, ";")
        End While

        Return wt_tabela

    End Function

    ''' <summary>
    ''' Builds a 600-pixel-wide single-cell HTML page from the first row of tbParametros_htm:
    ''' optional banner, optional header with logo and address, title, miolo, link-converted texto,
    ''' attachment list, and optional signature. stMail decides which parts appear. The image tags
    ''' here must match what enviar_email attaches.
    ''' </summary>
    Public Function montar_htm_email(tbParametros_htm As DataTable, tbAnexo As DataTable) As String
        Dim wc_html As String = ""
        Dim wn_loadBalancing As Integer
        Dim wc_texto_final As String
        wc_texto_final = ""

        Dim wv_registro As DataRow = tbParametros_htm.Rows(0)

        wc_html = wc_html & "<html><head><meta http-equiv='Content-Language' content='pt-br'>" & vbCrLf
        wc_html = wc_html & "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbCrLf
        wc_html = wc_html & "<title>" & vbCrLf
        wc_html = wc_html & wv_registro!titulo & vbCrLf
        wc_html = wc_html & "</title></head>" & vbCrLf
        wc_html = wc_html & "<body topmargin='0' leftmargin='0' rightmargin='0' bottommargin='0' bgcolor='#FFFFFF'>" & vbCrLf
        wc_html = wc_html & "<div align='center'>" & vbCrLf
        wc_html = wc_html & "<table border='0' width='600' cellpadding='15' " & vbCrLf
        wc_html = wc_html & "style='border-collapse: collapse' bordercolor='#000000' " & vbCrLf
        wc_html = wc_html & "bordercolorlight='#C0C0C0' bordercolordark='#C0C0C0'>" & vbCrLf
        wc_html = wc_html & "<tr>" & vbCrLf

        ' posicaobanner "T" puts the banner before the cell and "R" puts it after the signature.
        ' Any other value emits no banner tag, although enviar_email still attaches the image when
        ' exibirbanner is on.
        If stMail.exibirbanner = True Then
            If stMail.posicaobanner = "T" Then
                wc_html = wc_html & "<img border='0' src='cid:banner' width='" & wv_registro!largurabanner & "' height='" & wv_registro!alturabanner & "' align='center'>" & vbCrLf
            End If
        End If

        wc_html = wc_html & "<td>" & vbCrLf
        If stMail.exibircabecalho = True Then

            If wv_registro!arquivologo <> "" Then
                wc_html = wc_html & "<img border='0' src='cid:logocorretora' width='" & wv_registro!largura & "' height='" & wv_registro!altura & "' align='right'>" & vbCrLf
            End If

            wc_html = wc_html & "<font face='Tahoma,Arial' color='#000000' size='2'>" & vbCrLf
            wc_html = wc_html & "<br><b>" & wv_registro!corretora & "</b><br>" & vbCrLf
            wc_html = wc_html & wv_registro!endereco & "<br>" & vbCrLf
            wc_html = wc_html & wv_registro!cidade & " - " & wv_registro!estado & " - " & wv_registro!cep & "<br>" & vbCrLf
            wc_html = wc_html & "<a href='http://" & wv_registro!site & "'>" & wv_registro!site & " </a>" & vbCrLf
            wc_html = wc_html & "<br><br><br></font>" & vbCrLf
        End If

        wc_html = wc_html & "<hr size='1' color='#C0C0C0'>" & vbCrLf
        wc_html = wc_html & "<p><font face='Tahoma,Arial' color='#000000' size='3'><b>" & vbCrLf
        wc_html = wc_html & wv_registro!titulo & vbCrLf
        wc_html = wc_html & "</b></font></p>" & vbCrLf
        wc_html = wc_html & "<p>&nbsp;</p>" & vbCrLf
        wc_html = wc_html & "<p><font face='Tahoma,Arial' color='#000000' size='2'>" & vbCrLf
        ' miolo is inserted as raw HTML with no line break appended, so any markup in it passes
        ' through unchanged.
        wc_html = wc_html & wv_registro!miolo
        wc_html = wc_html & "</font></p>" & vbCrLf
        wc_html = wc_html & "<p>&nbsp;</p>" & vbCrLf
        wc_html = wc_html & "<p><font face='Tahoma,Arial' color='#000000' size='2'>" & vbCrLf
        ' texto goes through alterar_texto_link, so ¶description:link¶ pieces become anchors.
        wc_texto_final = alterar_texto_link(wv_registro!texto)
        wc_html = wc_html & wc_texto_final & vbCrLf

        ' Without attachments, the paragraph opened for texto is closed by the tag after this
        ' block. With attachments, it is closed here, and a new paragraph for the list is opened
        ' and closed by that same later tag.
        If tbAnexo.Rows.Count <> 0 Then
            wc_html = wc_html & "</font></p>" & vbCrLf
            wc_html = wc_html & "<p>&nbsp;</p>" & vbCrLf
            ' Exactly one attachment gives the singular heading "Documento Anexo"; two or more
            ' give "Documentos Anexos".
            If tbAnexo.Rows.Count = 1 Then
                wc_html = wc_html & "<p><font face='Tahoma,Arial' size='2'>Documento Anexo:<br><br>" & vbCrLf
            Else
                wc_html = wc_html & "<p><font face='Tahoma,Arial' size='2'>Documentos Anexos:<br><br>" & vbCrLf
            End If
            For wn_loadBalancing = 0 To tbAnexo.Rows.Count - 1
                Dim wv_anexo As DataRow = tbAnexo.Rows(wn_loadBalancing)
                wc_html = wc_html & "(Arq: " & Trim(wv_anexo!nomearquivo) & ") - " & Trim(wv_anexo!descricao) & "<br>" & vbCrLf
                wv_anexo = Nothing
            Next
        End If

        wc_html = wc_html & "</font></p>" & vbCrLf
        wc_html = wc_html & "<p>&nbsp;</p>" & vbCrLf

        If stMail.exibirimagemassinatura = True Then
            If wv_registro!assinaturaprodutor <> "" Then
                wc_html = wc_html & "<img border='0' src='cid:logoprodutor' width='200' height='100'>" & vbCrLf
            End If
        End If

        If stMail.exibirassinatura = True Then
            wc_html = wc_html & "<p><font face='Tahoma,Arial' size='2'>" & vbCrLf
            wc_html = wc_html & "<b>" & wv_registro!nomecorretor & "</b><br>" & vbCrLf
            wc_html = wc_html & wv_registro!telefonecorretor & "<br>" & vbCrLf
            wc_html = wc_html & "<a href='mailto:" & wv_registro!emailcorretor & "'>" & wv_registro!emailcorretor & "</a>" & vbCrLf
            wc_html = wc_html & "</font></p>" & vbCrLf
        End If

        If stMail.exibirbanner = True Then
            If stMail.posicaobanner = "R" Then
                wc_html = wc_html & "<img border='0' src='cid:banner' width='" & wv_registro!largurabanner & "' height='" & wv_registro!alturabanner & "' align='center'>" & vbCrLf
            End If
        End If

        wc_html = wc_html & "</td>" & vbCrLf
        wc_html = wc_html & "</tr>" & vbCrLf
        wc_html = wc_html & "</table></div></body></html>" & vbCrLf

        wv_registro = Nothing

        Return wc_html

    End Function

    ''' <summary>
    ''' Variant of montar_htm_email with three differences. The city, state and postal-code line
    ''' skips blank parts. The title, body, texto and attachment list appear only when
    ''' stMail.exibircarta is set, with texto alignment taken from alinhamento. The signature block
    ''' also carries the site link.
    ''' </summary>
    Public Function montar_htm_email_imagem(tbParametros_htm As DataTable, tbAnexo As DataTable) As String
        Dim wc_html As String = ""
        Dim wn_loadBalancing As Integer
        Dim wc_texto_final As String
        wc_texto_final = ""

        Dim wv_registro As DataRow = tbParametros_htm.Rows(0)

        wc_html = wc_html & "<html><head><meta http-equiv='Content-Language' content='pt-br'>" & vbCrLf
        wc_html = wc_html & "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbCrLf
        wc_html = wc_html & "<title>" & vbCrLf
        wc_html = wc_html & wv_registro!titulo & vbCrLf
        wc_html = wc_html & "</title></head>" & vbCrLf
        wc_html = wc_html & "<body topmargin='0' leftmargin='0' rightmargin='0' bottommargin='0' bgcolor='#FFFFFF'>" & vbCrLf
        wc_html = wc_html & "<div align='center'>" & vbCrLf
        wc_html = wc_html & "<table border='0' width='600' cellpadding='15' " & vbCrLf
        wc_html = wc_html & "style='border-collapse: collapse' bordercolor='#000000' " & vbCrLf
        wc_html = wc_html & "bordercolorlight='#C0C0C0' bordercolordark='#C0C0C0'>" & vbCrLf
        wc_html = wc_html & "<tr>" & vbCrLf

        If stMail.exibirbanner = True Then
            If stMail.posicaobanner = "T" Then
                wc_html = wc_html & "<img border='0' src='cid:banner' width='" & wv_registro!largurabanner & "' height='" & wv_registro!alturabanner & "' align='center'>" & vbCrLf
            End If
        End If

        wc_html = wc_html & "<td>" & vbCrLf

        Dim wc_linha_enderecos As String = ""

        ' Joins only the non-blank values with " - ". For example, cidade "A", estado "" and cep
        ' "B" give "A - B", with no empty segment.
        If Trim(wv_registro!cidade) <> "" Then
            wc_linha_enderecos = Trim(wv_registro!cidade)
        End If

        If Trim(wv_registro!estado) <> "" Then
            If wc_linha_enderecos <> "" Then
                wc_linha_enderecos = wc_linha_enderecos & " - " & Trim(wv_registro!estado)
            Else
                wc_linha_enderecos = Trim(wv_registro!estado)
            End If
        End If

        If Trim(wv_registro!cep) <> "" Then
            If wc_linha_enderecos <> "" Then
                wc_linha_enderecos = wc_linha_enderecos & " - " & Trim(wv_registro!cep)
            Else
                wc_linha_enderecos = Trim(wv_registro!cep)
            End If
        End If


        If stMail.exibircabecalho = True Then
            If wv_registro!arquivologo <> "" Then
                wc_html = wc_html & "<img border='0' src='cid:logocorretora' width='" & wv_registro!largura & "' height='" & wv_registro!altura & "' align='right'>" & vbCrLf
            End If

            wc_html = wc_html & "<font face='Tahoma,Arial' color='#000000' size='2'>" & vbCrLf
            wc_html = wc_html & "<br><b>" & wv_registro!corretora & "</b><br>" & vbCrLf
            wc_html = wc_html & wv_registro!endereco & "<br>" & vbCrLf
            wc_html = wc_html & wc_linha_enderecos & "<br>" & vbCrLf
            wc_html = wc_html & "<a href='http://" & wv_registro!site & "'>" & wv_registro!site & "</a>" & vbCrLf
            wc_html = wc_html & "<br><br><br></font>" & vbCrLf
        End If

        If stMail.exibircarta = True Then
            wc_html = wc_html & "<hr size='1' color='#C0C0C0'>" & vbCrLf
            wc_html = wc_html & "<p><font face='Tahoma,Arial' color='#000000' size='3'><b>" & vbCrLf
            wc_html = wc_html & wv_registro!titulo & vbCrLf
            wc_html = wc_html & "</b></font></p>" & vbCrLf
            wc_html = wc_html & "<p>&nbsp;</p>" & vbCrLf
            wc_html = wc_html & "<p><font face='Tahoma,Arial' color='#000000' size='2'>" & vbCrLf
            wc_html = wc_html & wv_registro!miolo
            wc_html = wc_html & "</font></p>" & vbCrLf
            wc_html = wc_html & "<p>&nbsp;</p>" & vbCrLf

            ' E, C, D and J map to left, center, right and justify. Any other code emits no
            ' opening paragraph or font tag before texto, while the closing tags are still
            ' written.
            Select Case wv_registro!alinhamento
                Case "E"
                    wc_html = wc_html & "<p><p align='left'><font face='Tahoma,Arial' color='#000000' size='2'>"
                Case "C"
                    wc_html = wc_html & "<p><p align='center'><font face='Tahoma,Arial' color='#000000' size='2'>"
                Case "D"
                    wc_html = wc_html & "<p><p align='right'><font face='Tahoma,Arial' color='#000000' size='2'>"
                Case "J"
                    wc_html = wc_html & "<p><p align='justify'><font face='Tahoma,Arial' color='#000000' size='2'>"
            End Select

            wc_texto_final = alterar_texto_link(wv_registro!texto)
            wc_html = wc_html & wc_texto_final & vbCrLf

            If tbAnexo.Rows.Count <> 0 Then
                wc_html = wc_html & "</font></p>" & vbCrLf
                wc_html = wc_html & "<p>&nbsp;</p>" & vbCrLf
                If tbAnexo.Rows.Count = 1 Then
                    wc_html = wc_html & "<p><font face='Tahoma,Arial' size='2'>Documento Anexo:<br><br>" & vbCrLf
                Else
                    wc_html = wc_html & "<p><font face='Tahoma,Arial' size='2'>Documentos Anexos:<br><br>" & vbCrLf
                End If
                For wn_loadBalancing = 0 To tbAnexo.Rows.Count - 1
                    Dim wv_anexo As DataRow = tbAnexo.Rows(wn_loadBalancing)
                    wc_html = wc_html & "(Arq: " & Trim(wv_anexo!nomearquivo) & ") - " & Trim(wv_anexo!descricao) & "<br>" & vbCrLf
                    wv_anexo = Nothing
                Next
            End If

            ' This closes either the texto paragraph or the attachment-list paragraph, following
            ' the same pattern as in montar_htm_email.
            wc_html = wc_html & "</font></p>" & vbCrLf
        End If

        If stMail.exibirimagemassinatura = True Then
            If wv_registro!assinaturaprodutor <> "" Then
                wc_html = wc_html & "<img border='0' src='cid:logoprodutor' width='200' height='100'>" & vbCrLf
            End If
        End If

        If stMail.exibirassinatura = True Then
            wc_html = wc_html & "<p><font face='Tahoma,Arial' size='2'>" & vbCrLf
            wc_html = wc_html & "<b>" & wv_registro!nomecorretor & "</b><br>" & vbCrLf
            wc_html = wc_html & wv_registro!telefonecorretor & "<br>" & vbCrLf
            wc_html = wc_html & "<a href='mailto:" & wv_registro!emailcorretor & "'>" & wv_registro!emailcorretor & "</a><br>" & vbCrLf
            wc_html = wc_html & "<a href='http://" & wv_registro!site & "'>" & wv_registro!site & "</a>" & vbCrLf
            wc_html = wc_html & "</font></p>" & vbCrLf
        End If

        If stMail.exibirbanner = True Then
            If stMail.posicaobanner = "R" Then
                wc_html = wc_html & "<img border='0' src='cid:banner' width='" & wv_registro!largurabanner & "' height='" & wv_registro!alturabanner & "' align='center'>" & vbCrLf
            End If
        End If

        wc_html = wc_html & "</td>" & vbCrLf
        wc_html = wc_html & "</tr>" & vbCrLf
        wc_html = wc_html & "</table></div></body></html>" & vbCrLf

        wv_registro = Nothing

        Return wc_html

    End Function

    ''' <summary>
    ''' Copies the text one character at a time and replaces each span between a pair of ¶ marks
    ''' with an anchor. The part before the first ':' in the span becomes the label, and the part
    ''' after it becomes the href. For example, "Veja ¶Manual:m.htm¶." becomes "Veja &lt;a
    ''' href='m.htm'&gt;Manual &lt;/a&gt;" followed by a line break and ".".
    ''' </summary>
    Function alterar_texto_link(wc_texto As String) As String
        Dim wc_linha, wc_link, wc_descricao As String
        Dim wn_loadBalancing, wn_tamanho, wn_primeiro_simbolo, wn_segundo_simbolo As Integer

        wn_tamanho = Len(wc_texto)
        Dim wl_mudar As Boolean = False
        Dim wc_retorno As String = ""
        wn_primeiro_simbolo = 0
        wn_segundo_simbolo = 0

        For wn_loadBalancing = 1 To wn_tamanho
            ' The ¶ marks themselves are never copied. While a first mark is open, ordinary
            ' characters are skipped, so an unpaired final ¶ drops all text after it.
            If Mid(wc_texto, wn_loadBalancing, 1) = "¶" Then
                If wn_primeiro_simbolo = 0 Then
                    wn_primeiro_simbolo = wn_loadBalancing
                Else
                    If wn_segundo_simbolo = 0 Then
                        wn_segundo_simbolo = wn_loadBalancing
                    End If
                End If
                If wn_primeiro_simbolo <> 0 And wn_segundo_simbolo <> 0 Then
                    wc_linha = Mid(wc_texto, wn_primeiro_simbolo + 1, wn_segundo_simbolo - wn_primeiro_simbolo - 1)
                    wc_descricao = conteudo_linha_antestexto(wc_linha, ":", False)
                    wc_link = conteudo_linha_apostexto(wc_linha, ":")
                    wc_linha = "<a href='" & wc_link & "'>" & wc_descricao & " </a>" & vbCrLf
                    wc_retorno = wc_retorno & wc_linha
                    wn_primeiro_simbolo = 0
                    wn_segundo_simbolo = 0
                End If
            Else
                ' This copies a character only when no span is open, because the characters inside
                ' a span are emitted through the anchor instead.
                If wn_primeiro_simbolo = 0 And wn_segundo_simbolo = 0 Then
                    wc_retorno = wc_retorno & Mid(wc_texto, wn_loadBalancing, 1)
                End If
            End If
        Next

        Return wc_retorno

    End Function

    ''' <summary>
    ''' Looks up a postal code written as 5 digits, a separator and 3 digits, then fills the single
    ''' row of tbCEP with uppercased street type, street, district and city, cut to 10, 60, 40 and
    ''' 40 characters, plus the state. Returns True on every path. When nothing is found, tbCEP is
    ''' left as it was; on any error, it is emptied. Callers must therefore inspect tbCEP rather
    ''' than the return value.
    ''' </summary>
    Public Function popular_tabela_cep(wc_cep As String, wn_origem As Integer, tbCEP As DataTable) As Boolean

        Try
            ' Character 6 (the separator) is skipped. "12345-678" gives "12345" & "678", which
            ' converts to the integer 12345678. Input that does not convert throws and ends in the
            ' Catch, leaving tbCEP empty.
            Dim wn_cep As Integer = Mid(wc_cep, 1, 5) & Mid(wc_cep, 7, 3)
            Dim dsCep As New DataSet
            Dim dadosCep As New webdne.ServiceSoapClient
            ' The endpoint is replaced with wc_cnWebDNE, so the configured address decides which
            ' server answers.
            dadosCep.Endpoint.Address = New EndpointAddress(wc_cnWebDNE)

            exibir_aguardando()
            dsCep = dadosCep.consulta_cep(5051, wn_origem, wn_cep)
            fechar_aguardando()

            If dsCep.Tables(0).Rows.Count = 0 Then
                Return True
            End If

            Dim wv_Row As DataRow

            wv_Row = dsCep.Tables(0).Rows(0)

            ' Existing rows are removed first, so tbCEP always holds at most one looked-up
            ' address. AcceptChanges then marks the new row as unchanged.
            tbCEP.Rows.Clear()
            tbCEP.Rows.Add()
            tbCEP.Rows(0)!tipologradouro = UCase(Mid(wv_Row!tipologradouro, 1, 10))
            tbCEP.Rows(0)!logradouro = UCase(Mid(wv_Row!logradouro, 1, 60))
            tbCEP.Rows(0)!bairro = UCase(Mid(wv_Row!bairro, 1, 40))
            tbCEP.Rows(0)!cidade = UCase(Mid(wv_Row!cidade, 1, 40))
            tbCEP.Rows(0)!estado = wv_Row!estado

            wv_Row = Nothing
            tbCEP.AcceptChanges()
        Catch ex As Exception
            ' The wait indicator is closed here as well, in case the exception happened between
            ' exibir_aguardando and fechar_aguardando.
            fechar_aguardando()
            tbCEP.Rows.Clear()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Checks whether producer wn_codprod may see client wn_codcli. Code 0 means no producer
    ''' restriction, so the method returns True without calling any service. A connection failure
    ''' shows a message and returns False. Otherwise the first returned row decides: vf False shows
    ''' its mensagem, and codigo 0 means access is denied.
    ''' </summary>
    Function acesso_produtor_cliente(wn_codcli As Integer, wn_codprod As Integer) As Boolean
        Dim wn_retorno As Boolean = True
        Dim wt_tabela As New DataTable

        If wn_codprod = 0 Then
            Return True
        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wt_tabela = webservicelocal.web_acesso_produtor_cliente(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                wn_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servicoWeb As New webSyteLio.ServiceSoapClient
                servicoWeb = criar_obj_web(0)
                wt_tabela = servicoWeb.web_acesso_produtor_cliente(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                wn_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wn_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' This assumes the service always returns at least one row. An empty table throws here,
        ' outside any Try.
        If wt_tabela.Rows(0)!vf = False Then
            erro_comum(wt_tabela.Rows(0)!mensagem)
            Return False
        Else
            If wt_tabela.Rows(0)!codigo = 0 Then
                mensagem("Atenção!", "Este produtor não tem acesso ao cliente.")
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Same flow as acesso_produtor_cliente but calls web_acesso_produtor_seguros, and its denial
    ''' message refers to the client's insurance policies.
    ''' </summary>
    Function acesso_produtor_seguros(wn_codcli As Integer, wn_codprod As Integer) As Boolean
        Dim wn_retorno As Boolean = True
        Dim wt_tabela As New DataTable

        If wn_codprod = 0 Then
            Return True
        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wt_tabela = webservicelocal.web_acesso_produtor_seguros(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                wn_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servicoWeb As New webSyteLio.ServiceSoapClient
                servicoWeb = criar_obj_web(0)
                wt_tabela = servicoWeb.web_acesso_produtor_seguros(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                wn_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wn_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If wt_tabela.Rows(0)!vf = False Then
            erro_comum(wt_tabela.Rows(0)!mensagem)
            Return False
        Else
            If wt_tabela.Rows(0)!codigo = 0 Then
                mensagem("Atenção!", "Este produtor não tem acesso aos seguros do cliente.")
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' A purely local check with no service call. Logged producer 0 sees every proposal; any other
    ''' producer sees only proposals carrying its own code.
    ''' </summary>
    Function acesso_produtor_proposta(wn_codprodlogado As Integer, wn_codprodproposta As Integer) As Boolean

        If wn_codprodlogado = 0 Then
            Return True
        End If

        If wn_codprodlogado <> wn_codprodproposta Then
            mensagem("Atenção!", "Este produtor não tem acesso a esta proposta.")
            Return False
        End If

        Return True

    End Function

End Module
