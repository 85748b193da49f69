Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors.Filtering.Templates
Imports System.Reflection
Imports File = System.IO.File
Imports System.IO
Imports SyteLio.webSyteLio
''' <summary>
''' Shared helpers that read process-wide state set elsewhere (wc_tipoacesso, wc_wregcliente,
''' stUsuario, stChamado, stMail). The two HTML builders and enviar_email depend on the same content
''' IDs: banner, logocorretora and logoprodutor. A cid: image in the HTML only shows when
''' enviar_email attaches a resource with that ID, and it decides to do so from the same stMail
''' flags and path columns.
''' </summary>
Module RotinasWeb
    ''' <summary>
    ''' Fills tbCEP with at most one address row from the ViaCEP JSON service. tbCEP needs the
    ''' columns tipologradouro, logradouro, bairro, cidade and estado. It returns False only when
    ''' the code is blank or does not reduce to exactly 8 digits; in every other case it returns
    ''' True. A caller therefore tells a found address from not-found or a network failure by
    ''' whether tbCEP has a row afterwards.
    ''' </summary>
    Public Function popular_tabela_cep(ByVal wc_cep As String, ByVal wn_origem As Integer, ByVal tbCEP As DataTable) As Boolean

        Dim wc_tipologradouro As String = ""
        Dim wc_logradouro As String = ""
        Try
            ' Verifica se o CEP é nulo ou vazio
            If String.IsNullOrWhiteSpace(wc_cep) Then Return False

            ' Remove caracteres não numéricos
            wc_cep = Regex.Replace(wc_cep, "\D", "")

            ' Verifica se o CEP tem tamanho correto
            If wc_cep.Length <> 8 Then Return False

            ' URL da API
            Dim url As String = If(System.Configuration.ConfigurationManager.AppSettings("servidor_cep"), "https://viacep.com.br/ws/") & wc_cep & "/json/"

            ' Cria a requisição
            Dim request = DirectCast(HttpWebRequest.Create(url), HttpWebRequest)
            request.Method = "GET"
            ' Timeout limits the wait for the response and ReadWriteTimeout limits reading the
            ' body. A stalled lookup fails after about 5 seconds at either stage, falls into the
            ' Catch and leaves the table empty.
            request.Timeout = 5000 ' 5 segundos
            request.ReadWriteTimeout = 5000
            request.Accept = "application/json"

            ' Faz a requisição e obtém resposta
            Using response = DirectCast(request.GetResponse(), HttpWebResponse)
                Using reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                    ' The whole body is read as UTF-8 text before parsing, so accented street and
                    ' city names come through intact.
                    Dim json As String = reader.ReadToEnd()

                    ' Verifica se o JSON contém erro
                    Dim dadosCep As JObject = JObject.Parse(json)
                    ' A payload carrying erro true clears the table. When the key is absent, the
                    ' nullable read yields Nothing and GetValueOrDefault turns it into False, so a
                    ' normal address takes the Else branch.
                    If dadosCep.Value(Of Boolean?)("erro").GetValueOrDefault() Then
                        tbCEP.Rows.Clear()
                    Else
                        ' Preenche os dados na tabela
                        SepararLogradouro(dadosCep("logradouro"), wc_tipologradouro, wc_logradouro)
                        ' Clearing and then adding one row means the address always lands in row
                        ' 0, and the table never holds more than one address.
                        tbCEP.Rows.Clear()
                        tbCEP.Rows.Add()

                        ' Mid keeps at most the first n characters so the values fit the column
                        ' widths, and UCase uppercases them. A 15-character type keeps its first
                        ' 10; shorter values pass through whole.
                        tbCEP.Rows(0).Item("tipologradouro") = UCase(Mid(wc_tipologradouro, 1, 10))
                        tbCEP.Rows(0).Item("logradouro") = UCase(Mid(wc_logradouro, 1, 60))
                        tbCEP.Rows(0).Item("bairro") = UCase(Mid(dadosCep("bairro"), 1, 40))
                        tbCEP.Rows(0).Item("cidade") = UCase(Mid(dadosCep("localidade"), 1, 40))
                        ' The state code is stored as returned, with no truncation or
                        ' upper-casing.
                        tbCEP.Rows(0).Item("estado") = dadosCep("uf")
                    End If
                End Using
            End Using
        Catch ex As Exception
            ' Any failure ends here with an empty table: timeout, HTTP error, malformed JSON or a
            ' missing tbCEP column. Execution still reaches Return True.
            tbCEP.Rows.Clear()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Splits a street line into an uppercase type and an uppercase name, returned through ByRef.
    ''' Both outputs are reset first, so an early exit on blank input leaves them empty.
    ''' </summary>
    Public Sub SepararLogradouro(ByVal texto As String, ByRef tipo As String, ByRef nome As String)
        tipo = ""
        nome = ""

        If String.IsNullOrWhiteSpace(texto) Then Exit Sub

        ' Runs of whitespace collapse to one space, so "AV.   PAULISTA" still matches the "AV."
        ' key followed by a single space.
        texto = Regex.Replace(texto.Trim(), "\s+", " ") ' Remove espaços duplos

        ' Dicionário de abreviações e tipos padrão
        Dim tiposPermitidos As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"RUA", "RUA"}, {"R.", "RUA"},
            {"AVENIDA", "AVENIDA"}, {"AV.", "AVENIDA"},
            {"ALAMEDA", "ALAMEDA"},
            {"TRAVESSA", "TRAVESSA"},
            {"PRAÇA", "PRAÇA"}, {"PRACA", "PRAÇA"},
            {"RODOVIA", "RODOVIA"},
            {"ESTRADA", "ESTRADA"},
            {"LARGO", "LARGO"},
            {"LADEIRA", "LADEIRA"},
            {"VIELA", "VIELA"},
            {"PASSAGEM", "PASSAGEM"},
            {"PASSARELA", "PASSARELA"},
            {"QUADRA", "QUADRA"},
            {"CONJUNTO", "CONJUNTO"},
            {"VIA", "VIA"},
            {"VILA", "VILA"},
            {"SERVIDÃO", "SERVIDÃO"},
            {"LOTEAMENTO", "LOTEAMENTO"},
            {"JARDIM", "JARDIM"},
            {"PARQUE", "PARQUE"},
            {"CHÁCARA", "CHÁCARA"},
            {"FAZENDA", "FAZENDA"},
            {"SÍTIO", "SÍTIO"},
            {"ACESSO", "ACESSO"}
        }

        ' Longer keys are tried first, so the most specific key wins when several could match. The
        ' key must be followed by a space: "VIADUTO X" does not match "VIA", and a text that is
        ' only "RUA" has no trailing space, so it falls to the no-type case.
        For Each par In tiposPermitidos.OrderByDescending(Function(x) x.Key.Length)
            If texto.StartsWith(par.Key & " ", StringComparison.OrdinalIgnoreCase) Then
                tipo = par.Value
                ' The name is cut after the key's own length and then trimmed. For example, "Praca
                ' da Se" gives tipo PRAÇA from the PRACA key and nome "DA SE".
                nome = texto.Substring(par.Key.Length).Trim().ToUpperInvariant()
                Exit Sub
            End If
        Next

        ' Se não separar, retorna só o nome em caixa alta
        nome = texto.ToUpperInvariant()
    End Sub
    ''' <summary>
    ''' Asks the server for a ticket colour code using the installation, the user code and
    ''' stChamado.avisochamadoinicial. The code is stored in stUsuario.datachamado, and only then is
    ''' acerta_cor_chamado called. An exception in the service call leaves datachamado unchanged,
    ''' skips acerta_cor_chamado and returns False.
    ''' </summary>
    Public Function verificar_cores_chamados() As Boolean
        Dim wn_cod As Integer = 0
        Try
            ' A wc_tipoacesso of "D" routes the call through webservicelocal. Any other value uses
            ' the SOAP client returned by Rotinas.criar_obj_web(0). The access checks below follow
            ' the same pattern.
            If wc_tipoacesso = "D" Then
                wn_cod = webservicelocal.frmCoresChamados(wc_wregcliente, stUsuario.codigo, stChamado.avisochamadoinicial)
            Else
                Dim wsegflexweb As New webSyteLio.ServiceSoapClient
                wsegflexweb = Rotinas.criar_obj_web(0)
                wn_cod = wsegflexweb.frmCoresChamados(wc_wregcliente, stUsuario.codigo, stChamado.avisochamadoinicial)
            End If
            stUsuario.datachamado = wn_cod
            Call acerta_cor_chamado()
            verificar_cores_chamados = True
        Catch ex As Exception
            verificar_cores_chamados = False
        End Try
    End Function
    ''' <summary>
    ''' Sends one message. SMTP settings and image paths come from the first row of tbParametros.
    ''' Sender, subject, recipients and HTML come from the first row of tbEmail. Each tbAnexos row
    ''' is attached as pasta\nomearquivo. The HTML should come from montar_htm_email or
    ''' montar_htm_email_imagem under the same stMail flags, because the images are linked by those
    ''' flags. Returns True once Send completes; otherwise False, with the error text shown on
    ''' frmPainelEnvio and frmMailDigital.
    ''' </summary>
    Public Function enviar_email(ByVal tbParametros As DataTable, ByVal tbEmail As DataTable, ByVal tbAnexos As DataTable) As Boolean

        ' The waiting indicator opens before the Try and closes after it, so both the success path
        ' and the Catch path close it.
        Call exibir_aguardando()

        Dim SmtpMail As SmtpClient = Nothing
        Dim mail As MailMessage = Nothing

        Try
            Dim attachment As System.Net.Mail.Attachment
            attachment = Nothing

            ' Only row 0 of the parameters table is read; further rows are ignored.
            Dim wc_usuario As String = tbParametros.Rows(0).Item("usuario")
            Dim wc_senha As String = tbParametros.Rows(0).Item("senha")

            SmtpMail = New SmtpClient

            Dim wc_arquivo As String
            Dim wc_htm As String
            Dim view As AlternateView

            ' Credentials, port, host and SSL flag all come from the first parameters row. The
            ' cells are converted implicitly, so porta must hold a number and chkssl a boolean, or
            ' the conversion throws into the Catch.
            SmtpMail.Credentials = New NetworkCredential(wc_usuario, wc_senha)
            SmtpMail.Port = tbParametros.Rows(0).Item("porta")
            SmtpMail.Host = tbParametros.Rows(0).Item("smtp")
            SmtpMail.EnableSsl = tbParametros.Rows(0).Item("chkssl")

            mail = New MailMessage

            With tbEmail.Rows(0)
                'pedir confirmação
                If tbParametros.Rows(0).Item("chkconfirmacao") = True Then
                    mail.Headers.Add("Disposition-Notification-To", Trim(.Item("remetente")))
                End If

                mail.Subject = Trim(.Item("assunto"))
                mail.From = New MailAddress(Trim(.Item("remetente")))

                'destinatário
                Dim tb_temp_email As DataTable = separa_emails(.Item("destinatario"))
                Dim i As Integer

                For i = 0 To tb_temp_email.Rows.Count - 1
                    With tb_temp_email.Rows(i)
                        mail.To.Add(.Item("email"))
                    End With
                Next
                'copia
                If Trim(.Item("copia")) <> "" Then
                    tb_temp_email = separa_emails(.Item("copia"))
                    For i = 0 To tb_temp_email.Rows.Count - 1
                        With tb_temp_email.Rows(i)
                            mail.CC.Add(.Item("email"))
                        End With
                    Next
                End If

                ' With chkcopia on, every address in contacopia is added as a blind copy to each
                ' message sent, hidden from the visible recipients.
                If tbParametros.Rows(0).Item("chkcopia") = True Then
                    If Trim(tbParametros.Rows(0).Item("contacopia")) <> "" Then
                        tb_temp_email = separa_emails(tbParametros.Rows(0).Item("contacopia"))
                        For i = 0 To tb_temp_email.Rows.Count - 1
                            With tb_temp_email.Rows(i)
                                mail.Bcc.Add(.Item("email"))
                            End With
                        Next
                    End If
                End If

                'htm
                wc_htm = .Item("htm")
                ' The HTML is added as an alternate view rather than as Body, so that images can
                ' be linked to this view further down. Passing Nothing for the encoding leaves the
                ' choice to the framework. The empty body goes first as a plain-text part: without
                ' a body Mono sends the HTML view alone, dropping its linked images, and writes the
                ' views before the attachments without their multipart header.
                mail.Body = ""
                view = AlternateView.CreateAlternateViewFromString(wc_htm, Nothing, System.Net.Mime.MediaTypeNames.Text.Html)
                mail.AlternateViews.Add(view)

            End With

            'anexos
            Dim j As Integer
            For j = 0 To tbAnexos.Rows.Count - 1
                With tbAnexos.Rows(j)
                    ' The path is the folder, a backslash and the trimmed file name. A missing
                    ' file makes the Attachment constructor throw, so no mail is sent.
                    wc_arquivo = .Item("pasta") & "\" & Trim(.Item("nomearquivo"))
                    attachment = New Attachment(wc_arquivo)
                    mail.Attachments.Add(attachment)

                End With
            Next j

            ' view was created inside the With block above, so it exists here. Each LinkedResource
            ' is loaded from a file path, and its ContentId must equal the cid: name used in the
            ' HTML.
            If stMail.exibirbanner = True Then
                Dim imageUrl As String = tbParametros.Rows(0).Item("arquivobanner")
                Dim im5 As LinkedResource = New LinkedResource(imageUrl)
                im5.ContentId = "banner"
                view.LinkedResources.Add(im5)
            End If

            If stMail.exibircabecalho = True Then
                Dim imageUrl As String = tbParametros.Rows(0).Item("arquivologo")
                ' The logo is linked only for a non-empty path, the same test the builders apply
                ' before emitting the logocorretora image tag.
                If imageUrl <> "" Then
                    Dim im5 As LinkedResource = New LinkedResource(imageUrl)
                    im5.ContentId = "logocorretora"
                    view.LinkedResources.Add(im5)
                End If
            End If

            If stMail.exibirimagemassinatura = True Then
                Dim imageUrl As String = tbParametros.Rows(0).Item("assinaturaprodutor")
                If imageUrl <> "" Then
                    Dim im5 As LinkedResource = New LinkedResource(imageUrl)
                    im5.ContentId = "logoprodutor"
                    view.LinkedResources.Add(im5)
                End If

            End If

            ' One Send per call. Any earlier failure, such as a bad address or a missing file,
            ' skips it.
            SmtpMail.Send(mail)
            enviar_email = True

        Catch ex As Exception

            enviar_email = False

            ' Err.Description carries the same message as ex. It is written to labels on both
            ' forms, whichever form started the send.
            frmPainelEnvio.lblFalha.Text = Err.Description()
            frmMailDigital.lblErro.Text = Err.Description()

        Finally
            If mail IsNot Nothing Then mail.Dispose()
            If SmtpMail IsNot Nothing Then SmtpMail.Dispose()
        End Try

        Call fechar_aguardando()

    End Function
    Public Function separa_emails(ByVal wc_email As String) As DataTable

        wc_email = Trim(wc_email)

        Dim tb As New DataTable
        tb.Columns.Add("email", GetType(String))

        If wc_email = "" Then
            separa_emails = tb
            Exit Function
        Else
            If verificar_texto_existe_string(wc_email, ";") = False Then
                tb.Rows.Add()
                tb.Rows(0).Item("email") = Trim(wc_email)
                separa_emails = tb
                Exit Function
            End If
        End If

        Dim wc_conteudo As String = ""

        ' Each pass adds the leading piece as a row, then cuts the string past that piece and
        ' again past the next ';'. Once no ';' remains, the rest becomes the last row and the loop
        ' ends.
        Do While wc_email <> ""
            If wc_email = "" Then
                Exit Do
            End If

            If verificar_texto_existe_string(wc_email, ";") = False Then
                tb.Rows.Add()
                tb.Rows(tb.Rows.Count - 1).Item("email") = Trim(wc_email)
                Exit Do
            End If

            'pega parte inicial
            wc_conteudo = conteudo_linha_antestexto(wc_email, ";", False)
            tb.Rows.Add()
            tb.Rows(tb.Rows.Count - 1).Item("email") = Trim(wc_conteudo)

            wc_email = conteudo_linha_apostexto(wc_email, wc_conteudo)
            wc_email = conteudo_linha_apostexto(wc_email, ";")
        Loop

        separa_emails = tb

    End Function
    ''' <summary>
    ''' Builds the whole HTML page as one string from the first row of tbParametros_htm and the
    ''' stMail flags. The page is a single-cell table 600 pixels wide. It holds an optional banner,
    ''' an optional broker header with logo, the title, the miolo body, the link-formatted texto, an
    ''' attachment list and the optional producer image and signature.
    ''' </summary>
    Public Function montar_htm_email(ByVal tbParametros_htm As DataTable, ByVal tbAnexo As DataTable) As String

        Dim wc_texto As String = ""
        Dim i As Integer
        Dim wc_texto_formatado As String = ""

        With tbParametros_htm.Rows(0)
            wc_texto += "<html><head><meta http-equiv='Content-Language' content='pt-br'>" & vbNewLine
            wc_texto += "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbNewLine
            wc_texto += "<title>" & vbNewLine
            wc_texto = wc_texto & .Item("titulo") & vbNewLine
            wc_texto += "</title></head>" & vbNewLine
            wc_texto += "<body topmargin='0' leftmargin='0' rightmargin='0' bottommargin='0' bgcolor='#FFFFFF'>" & vbNewLine
            wc_texto += "<div align='center'>" & vbNewLine
            wc_texto += "<table border='0' width='600' cellpadding='15' " & vbNewLine
            wc_texto += "style='border-collapse: collapse' bordercolor='#000000' " & vbNewLine
            wc_texto += "bordercolorlight='#C0C0C0' bordercolordark='#C0C0C0'>" & vbNewLine

            wc_texto += "<tr>" & vbNewLine

            ' A posicaobanner of "T" places the banner at the top, ahead of the cell; "R" places
            ' it at the end of the cell. Any other value shows no banner even when exibirbanner is
            ' set.
            If stMail.exibirbanner = True Then
                If stMail.posicaobanner = "T" Then
                    wc_texto = wc_texto & "<img border='0' src='cid:banner' width='" & .Item("largurabanner") & "' height='" & .Item("alturabanner") & "' align='center'>" & vbNewLine
                End If
            End If

            wc_texto += "<td>" & vbNewLine

            If stMail.exibircabecalho = True Then
                ' The logo tag is emitted only for a non-empty arquivologo. enviar_email applies
                ' the same check before linking logocorretora.
                If .Item("arquivologo") <> "" Then
                    wc_texto = wc_texto & "<img border='0' src='cid:logocorretora' width='" & .Item("largura") & "' height='" & .Item("altura") & "' align='right'>" & vbNewLine
                End If
                wc_texto += "<font face='Tahoma,Arial' color='#000000' size='2'>" & vbNewLine
                wc_texto = wc_texto & "<br><b>" & .Item("corretora") & "</b><br>" & vbNewLine
                wc_texto = wc_texto & .Item("endereco") & "<br>" & vbNewLine
                wc_texto = wc_texto & .Item("cidade") & " - " & .Item("estado") & " - " & .Item("cep") & "<br>" & vbNewLine
                wc_texto = wc_texto & "<a href='http://" & .Item("site") & "'>" & .Item("site") & " </a>" & vbNewLine
                wc_texto += "<br><br><br></font>" & vbNewLine
            End If
            wc_texto += "<hr size='1' color='#C0C0C0'>" & vbNewLine
            wc_texto += "<p><font face='Tahoma,Arial' color='#000000' size='3'><b>" & vbNewLine
            wc_texto = wc_texto & .Item("titulo") & vbNewLine
            wc_texto += "</b></font></p>" & vbNewLine
            wc_texto += "<p>&nbsp;</p>" & vbNewLine
            wc_texto += "<p><font face='Tahoma,Arial' color='#000000' size='2'>" & vbNewLine
            ' miolo is appended as-is, with no newline after it, so it can carry its own HTML
            ' markup.
            wc_texto = wc_texto & .Item("miolo")
            wc_texto += "</font></p>" & vbNewLine
            wc_texto += "<p>&nbsp;</p>" & vbNewLine
            wc_texto += "<p><font face='Tahoma,Arial' color='#000000' size='2'>" & vbNewLine
            ' texto passes through alterar_texto_link, which turns each ¶-delimited span into an
            ' anchor.
            wc_texto_formatado = alterar_texto_link(.Item("texto"))
            wc_texto += wc_texto_formatado + vbNewLine
            ' When attachments follow, the paragraph opened for texto is closed here. Otherwise
            ' the close after this block closes it. For example, two rows give the heading
            ' "Documentos Anexos:" followed by two lines of the form "(Arq: name) - description".
            If tbAnexo.Rows.Count <> 0 Then
                wc_texto += "</font></p>" & vbNewLine
                wc_texto += "<p>&nbsp;</p>" & vbNewLine
                If tbAnexo.Rows.Count = 1 Then
                    wc_texto += "<p><font face='Tahoma,Arial' size='2'>Documento Anexo:<br><br>" & vbNewLine
                Else
                    wc_texto += "<p><font face='Tahoma,Arial' size='2'>Documentos Anexos:<br><br>" & vbNewLine
                End If
                For i = 0 To tbAnexo.Rows.Count - 1
                    With tbAnexo.Rows(i)
                        wc_texto += "(Arq: " & Trim(.Item("nomearquivo")) & ")" & " - " & Trim(.Item("descricao")) & "<br>" & vbNewLine
                    End With
                Next
            End If
            wc_texto += "</font></p>" & vbNewLine
            wc_texto += "<p>&nbsp;</p>" & vbNewLine
            'se tiver imagem para o produtor coloca
            If stMail.exibirimagemassinatura = True Then
                If .Item("assinaturaprodutor") <> "" Then
                    ' The producer image has a fixed 200×100 size. It is emitted only for a
                    ' non-empty assinaturaprodutor, matching the logoprodutor check in
                    ' enviar_email.
                    wc_texto += "<img border='0' src='cid:logoprodutor' width='200' height='100'>" & vbNewLine
                End If
            End If
            If stMail.exibirassinatura = True Then
                wc_texto += "<p><font face='Tahoma,Arial' size='2'>" & vbNewLine
                wc_texto = wc_texto & "<b>" & .Item("nomecorretor") & "</b><br>" & vbNewLine
                wc_texto = wc_texto & .Item("telefonecorretor") & "<br>" & vbNewLine
                wc_texto = wc_texto & "<a href='mailto:" & .Item("emailcorretor") & "'>" & .Item("emailcorretor") & "</a>" & vbNewLine
                wc_texto += "</font></p>" & vbNewLine
            End If
            If stMail.exibirbanner = True Then
                If stMail.posicaobanner = "R" Then
                    wc_texto = wc_texto & "<img border='0' src='cid:banner' width='" & .Item("largurabanner") & "' height='" & .Item("alturabanner") & "' align='center'>" & vbNewLine
                End If
            End If
            wc_texto += "</td>" & vbNewLine
            wc_texto += "</tr>" & vbNewLine
            wc_texto += "</table></div></body></html>" & vbNewLine

        End With

        montar_htm_email = wc_texto

    End Function
    ''' <summary>
    ''' Shares montar_htm_email's frame, banner rules and producer image, with four differences. The
    ''' city line skips empty parts. The title, body, text and attachment section appear only when
    ''' stMail.exibircarta is set. The text paragraph takes its alignment from alinhamento. The
    ''' signature block also links the site.
    ''' </summary>
    Public Function montar_htm_email_imagem(ByVal tbParametros_htm As DataTable, ByVal tbAnexo As DataTable) As String

        Dim wc_texto As String = ""
        Dim i As Integer
        Dim wc_texto_formatado As String = ""

        With tbParametros_htm.Rows(0)
            wc_texto += "<html><head><meta http-equiv='Content-Language' content='pt-br'>" & vbNewLine
            wc_texto += "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbNewLine
            wc_texto += "<title>" & vbNewLine
            wc_texto = wc_texto & .Item("titulo") & vbNewLine
            wc_texto += "</title></head>" & vbNewLine
            wc_texto += "<body topmargin='0' leftmargin='0' rightmargin='0' bottommargin='0' bgcolor='#FFFFFF'>" & vbNewLine
            wc_texto += "<div align='center'>" & vbNewLine
            wc_texto += "<table border='0' width='600' cellpadding='15' " & vbNewLine
            wc_texto += "style='border-collapse: collapse' bordercolor='#000000' " & vbNewLine
            wc_texto += "bordercolorlight='#C0C0C0' bordercolordark='#C0C0C0'>" & vbNewLine

            wc_texto += "<tr>" & vbNewLine

            If stMail.exibirbanner = True Then
                If stMail.posicaobanner = "T" Then
                    wc_texto = wc_texto & "<img border='0' src='cid:banner' width='" & .Item("largurabanner") & "' height='" & .Item("alturabanner") & "' align='center'>" & vbNewLine
                End If
            End If


            wc_texto += "<td>" & vbNewLine

            ' cidade, estado and cep are joined with " - " only between non-empty parts. For
            ' example, "Campinas", "" and "13000-000" give "Campinas - 13000-000"; all three empty
            ' give an empty line.
            Dim wc_dados_cidade As String = ""

            If Trim(.Item("cidade")) <> "" Then
                wc_dados_cidade = Trim(.Item("cidade"))
            End If
            If Trim(.Item("estado")) <> "" Then
                If wc_dados_cidade <> "" Then
                    wc_dados_cidade = wc_dados_cidade + " - " & Trim(.Item("estado"))
                Else
                    wc_dados_cidade = Trim(.Item("estado"))
                End If
            End If
            If Trim(.Item("cep")) <> "" Then
                If wc_dados_cidade <> "" Then
                    wc_dados_cidade = wc_dados_cidade + " - " & Trim(.Item("cep"))
                Else
                    wc_dados_cidade = Trim(.Item("cep"))
                End If
            End If

            If stMail.exibircabecalho = True Then
                If .Item("arquivologo") <> "" Then
                    wc_texto = wc_texto & "<img border='0' src='cid:logocorretora' width='" & .Item("largura") & "' height='" & .Item("altura") & "' align='right'>" & vbNewLine
                End If
                wc_texto += "<font face='Tahoma,Arial' color='#000000' size='2'>" & vbNewLine
                wc_texto = wc_texto & "<br><b>" & .Item("corretora") & "</b><br>" & vbNewLine
                wc_texto = wc_texto & .Item("endereco") & "<br>" & vbNewLine
                wc_texto = wc_texto + wc_dados_cidade + "<br>" & vbNewLine
                wc_texto = wc_texto & "<a href='http://" & .Item("site") & "'>" & .Item("site") & "</a>" & vbNewLine
                wc_texto += "<br><br><br></font>" & vbNewLine
            End If
            If stMail.exibircarta = True Then
                wc_texto += "<hr size='1' color='#C0C0C0'>" & vbNewLine
                wc_texto += "<p><font face='Tahoma,Arial' color='#000000' size='3'><b>" & vbNewLine
                wc_texto = wc_texto & .Item("titulo") & vbNewLine
                wc_texto += "</b></font></p>" & vbNewLine
                wc_texto += "<p>&nbsp;</p>" & vbNewLine
                wc_texto += "<p><font face='Tahoma,Arial' color='#000000' size='2'>" & vbNewLine
                wc_texto = wc_texto & .Item("miolo")
                wc_texto += "</font></p>" & vbNewLine
                wc_texto += "<p>&nbsp;</p>" & vbNewLine
                ' E, C, D and J map to left, center, right and justify. Any other value opens no
                ' paragraph or font tag before the text.
                Select Case .Item("alinhamento")
                    Case "E"
                        wc_texto += "<p><p align='left'><font face='Tahoma,Arial' color='#000000' size='2'>"
                    Case "C"
                        wc_texto += "<p><p align='center'><font face='Tahoma,Arial' color='#000000' size='2'>"
                    Case "D"
                        wc_texto += "<p><p align='right'><font face='Tahoma,Arial' color='#000000' size='2'>"
                    Case "J"
                        wc_texto += "<p><p align='justify'><font face='Tahoma,Arial' color='#000000' size='2'>"
                End Select
                wc_texto_formatado = alterar_texto_link(.Item("texto"))
                wc_texto += wc_texto_formatado + vbNewLine
                If tbAnexo.Rows.Count <> 0 Then
                    wc_texto += "</font></p>" & vbNewLine
                    wc_texto += "<p>&nbsp;</p>" & vbNewLine
                    If tbAnexo.Rows.Count = 1 Then
                        wc_texto += "<p><font face='Tahoma,Arial' size='2'>Documento Anexo:<br><br>" & vbNewLine
                    Else
                        wc_texto += "<p><font face='Tahoma,Arial' size='2'>Documentos Anexos:<br><br>" & vbNewLine
                    End If
                    For i = 0 To tbAnexo.Rows.Count - 1
                        With tbAnexo.Rows(i)
                            wc_texto += "(Arq: " & Trim(.Item("nomearquivo")) & ")" & " - " & Trim(.Item("descricao")) & "<br>" & vbNewLine
                        End With
                    Next
                End If
                ' Closes the paragraph opened for the text, or the attachment list when one was
                ' written.
                wc_texto += "</font></p>" & vbNewLine
            End If
            'se tiver imagem para o produtor coloca
            If stMail.exibirimagemassinatura = True Then
                If .Item("assinaturaprodutor") <> "" Then
                    wc_texto += "<img border='0' src='cid:logoprodutor' width='200' height='100'>" & vbNewLine
                End If
            End If
            If stMail.exibirassinatura = True Then
                wc_texto += "<p><font face='Tahoma,Arial' size='2'>" & vbNewLine
                wc_texto = wc_texto & "<b>" & .Item("nomecorretor") & "</b><br>" & vbNewLine
                wc_texto = wc_texto & .Item("telefonecorretor") & "<br>" & vbNewLine
                wc_texto = wc_texto & "<a href='mailto:" & .Item("emailcorretor") & "'>" & .Item("emailcorretor") & "</a><br>" & vbNewLine
                ' Unlike montar_htm_email, the signature here ends with the site link as well.
                wc_texto = wc_texto & "<a href='http://" & .Item("site") & "'>" & .Item("site") & "</a>" & vbNewLine
                wc_texto += "</font></p>" & vbNewLine
            End If
            If stMail.exibirbanner = True Then
                If stMail.posicaobanner = "R" Then
                    wc_texto = wc_texto & "<img border='0' src='cid:banner' width='" & .Item("largurabanner") & "' height='" & .Item("alturabanner") & "' align='center'>" & vbNewLine
                End If
            End If
            wc_texto += "</td>" & vbNewLine
            wc_texto += "</tr>" & vbNewLine
            wc_texto += "</table></div></body></html>" & vbNewLine

        End With

        montar_htm_email_imagem = wc_texto

    End Function
    ''' <summary>
    ''' Copies the text one character at a time and turns each span between a pair of ¶ marks into
    ''' an anchor. The part before ':' becomes the link text and the part after becomes the href.
    ''' Text with no ¶ comes back unchanged.
    ''' </summary>
    Public Function alterar_texto_link(ByVal wc_texto As String) As String

        Dim wc_novo_texto As String = ""
        Dim wc_link As String = ""
        Dim wc_link_texto As String = ""

        Dim i As Integer
        Dim wc_tamanho As Integer

        wc_tamanho = Len(wc_texto)

        Dim wc_linha As String

        Dim wc_formatado As String = ""
        Dim eAchouLink As Boolean

        eAchouLink = False
        Dim wc_pos_inicial As Integer
        Dim wc_pos_final As Integer

        wc_formatado = ""
        wc_pos_inicial = 0
        wc_pos_final = 0

        For i = 1 To wc_tamanho
            wc_linha = Mid(wc_texto, i, 1)
            ' The first ¶ records the start position and the next ¶ records the end, which
            ' triggers the conversion. Both positions are then reset, so later pairs are handled
            ' the same way.
            If wc_linha = "¶" Then
                If wc_pos_inicial = 0 Then
                    wc_pos_inicial = i
                    eAchouLink = True
                Else
                    If wc_pos_final = 0 Then
                        wc_pos_final = i
                    End If
                End If
                If wc_pos_inicial <> 0 And wc_pos_final <> 0 Then
                    ' Mid is 1-based. With ¶ at positions 5 and 17 it takes 11 characters starting
                    ' at 6, which is exactly the text between the marks.
                    wc_novo_texto = Mid(wc_texto, wc_pos_inicial + 1, wc_pos_final - wc_pos_inicial - 1)
                    wc_link_texto = conteudo_linha_antestexto(wc_novo_texto, ":", False)
                    wc_link = conteudo_linha_apostexto(wc_novo_texto, ":")
                    ' Each anchor has a space before its closing tag and is followed by a line
                    ' break.
                    wc_novo_texto = "<a href='" & wc_link & "'>" & wc_link_texto & " </a>" & vbNewLine

                    wc_formatado = wc_formatado + wc_novo_texto

                    eAchouLink = False
                    wc_pos_inicial = 0
                    wc_pos_final = 0
                End If
            Else
                ' Characters are copied only while no span is open. The raw text between the marks
                ' never reaches the output, and the marks themselves are never copied.
                If wc_pos_inicial = 0 And wc_pos_final = 0 Then
                    wc_formatado = wc_formatado + Mid(wc_texto, i, 1)
                End If
            End If
        Next

        alterar_texto_link = wc_formatado
    End Function
    ''' <summary>
    ''' Checks whether salesperson wn_codprod may access client wn_codcli. A code of 0 means no
    ''' salesperson restriction and returns True without calling the server. Otherwise the first row
    ''' of the server reply decides: vf False shows its mensagem through erro_comum, codigo 0 shows
    ''' the no-access warning, and any other code grants access. A failed call shows a connection
    ''' message and returns False.
    ''' </summary>
    Public Function acesso_produtor_cliente(ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As Boolean

        If wn_codprod = 0 Then
            acesso_produtor_cliente = True
            Exit Function
        End If

        Dim eValida As Boolean = True
        Dim tb_temp_aux As New DataTable

        If wc_tipoacesso = "D" Then
            ' The waiting indicator closes in Finally, so it goes away even when the call throws.
            Try
                Call exibir_aguardando()
                tb_temp_aux = webservicelocal.web_acesso_produtor_cliente(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                eValida = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()

                Dim wsegflexweb As New webSyteLio.ServiceSoapClient
                wsegflexweb = Rotinas.criar_obj_web(0)
                tb_temp_aux = wsegflexweb.web_acesso_produtor_cliente(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                eValida = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        ' eValida is False only when the call threw; the reply table is not read in that case.
        If eValida = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            acesso_produtor_cliente = False
        Else
            ' The reply is expected to have at least one row with the columns vf, mensagem and
            ' codigo.
            If tb_temp_aux.Rows(0).Item("vf") = False Then
                Call erro_comum(tb_temp_aux.Rows(0).Item("mensagem"))
                acesso_produtor_cliente = False
            Else
                If tb_temp_aux.Rows(0).Item("codigo") = 0 Then
                    mensagem("Atenção!", "Este produtor não tem acesso ao cliente.")
                    acesso_produtor_cliente = False
                Else
                    acesso_produtor_cliente = True
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Follows the same flow and reply rules as acesso_produtor_cliente, but asks the server about
    ''' the client's policies and shows its own warning text.
    ''' </summary>
    Public Function acesso_produtor_seguros(ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As Boolean

        If wn_codprod = 0 Then
            acesso_produtor_seguros = True
            Exit Function
        End If

        Dim eValida As Boolean = True
        Dim tb_temp_aux As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tb_temp_aux = webservicelocal.web_acesso_produtor_seguros(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                eValida = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()

                Dim wsegflexweb As New webSyteLio.ServiceSoapClient
                wsegflexweb = Rotinas.criar_obj_web(0)
                tb_temp_aux = wsegflexweb.web_acesso_produtor_seguros(wc_wregcliente, wn_codcli, wn_codprod)
            Catch ex As Exception
                eValida = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If eValida = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            acesso_produtor_seguros = False
        Else
            If tb_temp_aux.Rows(0).Item("vf") = False Then
                Call erro_comum(tb_temp_aux.Rows(0).Item("mensagem"))
                acesso_produtor_seguros = False
            Else
                If tb_temp_aux.Rows(0).Item("codigo") = 0 Then
                    mensagem("Atenção!", "Este produtor não tem acesso aos seguros do cliente.")
                    acesso_produtor_seguros = False
                Else
                    acesso_produtor_seguros = True
                End If
            End If
        End If

    End Function
    ''' <summary>
    ''' A local check with no server call. A logged-in code of 0 may open any proposal. Otherwise
    ''' only a proposal with the same salesperson code is allowed: 12 and 12 pass, while 12 and 15
    ''' show a warning and return False.
    ''' </summary>
    Public Function acesso_produtor_proposta(ByVal wn_codprodlogado As Integer, ByVal wn_codprodproposta As Integer) As Boolean

        If wn_codprodlogado = 0 Then
            acesso_produtor_proposta = True
            Exit Function
        End If

        If wn_codprodlogado <> wn_codprodproposta Then
            mensagem("Atenção!", "Este produtor não tem acesso a esta proposta.")
            acesso_produtor_proposta = False
        Else
            acesso_produtor_proposta = True
        End If

    End Function

End Module
