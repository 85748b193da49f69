' Lets the user e-mail digital documents listed on frmDigital, wrapped in an HTML letter built
' from a stored template. Load calls carrega_dataset to fill dsEnvioMail with sender settings,
' firm data, active letter templates, the producer logo and the recipient row for
' stDigital.origem. It then copies frmDigital's document rows into DsDigital.digital_email with a
' check flag. estado_inicial_config_email moves SMTP and firm contact values into the public
' fields, so it must run after the dataset is loaded. Sending validates the input, writes logo
' images to disk and sizes them, builds parameter tables, calls montar_htm_email and enviar_email,
' and for known origins records the message through gravar_na_central.
Imports System.IO

Public Class frmMailDigital

    ''' <summary>
    ''' Holds every table returned by the server in carrega_dataset. Rows(0) of "parametros_email",
    ''' "parametros", "mail_texto", "produtores" and, when present, "email" are read throughout the
    ''' form.
    ''' </summary>
    Public dsEnvioMail As New DataSet
    Public wc_usuarioemail As String
    Public wc_senhaemail As String
    Public wc_smtpemail As String
    Public wn_portaemail As Integer
    Public wl_chksslemail As Boolean
    Public wl_confirmatrocaremetente As Boolean
    Public wn_produtoremail As Integer
    Public wc_nomecorretoremail As String
    Public wc_telefonecorretoremail As String
    Public wc_emailcorretoremail As String
    ''' <summary>
    ''' Declared as Object because it receives either a byte array or DBNull from
    ''' produtores.logo_email. The send handler checks IsDBNull before casting it to Byte().
    ''' </summary>
    Public wc_logoprodutor As Object
    Dim wc_nomecorretoracabecalho As String
    ''' <summary>
    ''' Starts as the codigo of the first active letter. It is sent as cod_texto when the message is
    ''' recorded in gravar_na_central.
    ''' </summary>
    Public wn_codigotextoexcolhido As Integer
    ''' <summary>
    ''' Order matters here. The dataset must load first, because every later step reads Rows(0) of
    ''' its tables.
    ''' </summary>
    Private Sub frmMailDigital_Load(sender As Object, e As EventArgs) Handles Me.Load
        DsDigital.digital_email.Rows.Clear()
        lblErro.Text = ""
        ' On failure carrega_dataset has already shown the error, so the form simply disposes
        ' itself and stops.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' carrega_dataset returns True only when at least one active letter remains, so Rows(0) of
        ' mail_texto exists here.
        wn_codigotextoexcolhido = dsEnvioMail.Tables("mail_texto").Rows(0)("codigo")
        LabelControl1.Text = frmDigital.LabelControl1.Text
        LabelControl2.Text = frmDigital.LabelControl2.Text
        If dsEnvioMail.Tables("email").Rows.Count <> 0 Then
            txtPara.Text = Trim(dsEnvioMail.Tables("email").Rows(0)("email_para"))
        End If
        txtCopia.Text = ""
        txtAssunto.Text = dsEnvioMail.Tables("mail_texto").Rows(0)("assunto")
        txtTitulo.Text = dsEnvioMail.Tables("mail_texto").Rows(0)("titulo")
        txtTexto.Text = dsEnvioMail.Tables("mail_texto").Rows(0)("texto")
        'carregar tabela digital_email
        For i = 0 To frmDigital.tbDigital.Rows.Count - 1
            Dim row = frmDigital.tbDigital.Rows(i)
            DsDigital.digital_email.Rows.Add()
            ' Builds one digital_email row per frmDigital.tbDigital row, at the same index. Only
            ' the row whose index equals wn_linhadev(frmDigital.GridView1) starts checked, so by
            ' default the user sends the document selected in the caller's grid.
            If i = wn_linhadev(frmDigital.GridView1) Then
                DsDigital.digital_email.Rows(i)("ok") = True
            Else
                DsDigital.digital_email.Rows(i)("ok") = False
            End If
            DsDigital.digital_email.Rows(i)("coddoc") = row("coddoc")
            DsDigital.digital_email.Rows(i)("nomearquivo") = row("nomearquivo")
            DsDigital.digital_email.Rows(i)("data") = row("data")
            DsDigital.digital_email.Rows(i)("descricao") = row("descricao")
            row = Nothing
        Next
        DigitaldocBindingSource.DataSource = frmDigital.tbDigitalDoc
        radioCabecalho.EditValue = True
        radioAssinatura.EditValue = True
        radioBanner.EditValue = False
        radioAssinaturaImagem.EditValue = False
        lblBanner.Text = ""
        fraBanner.Enabled = False
        radioPosicao.EditValue = "T"
        estado_inicial_config_email()
        ' The "email" table can be empty when the origin's lookup finds nothing. The client code
        ' then falls back to 0, and the header button that opens frmMailDigitalEmails is hidden.
        If dsEnvioMail.Tables("email").Rows.Count <> 0 Then
            stDigital.codigocliente = dsEnvioMail.Tables("email").Rows(0)("codcli")
            GroupControl4.CustomHeaderButtons(0).Properties.Visible = True
        Else
            stDigital.codigocliente = 0
            GroupControl4.CustomHeaderButtons(0).Properties.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Resets the sender to the firm's own settings. It is called on load and again when the user
    ''' reverts from a producer sender, and it always returns True.
    ''' </summary>
    Function estado_inicial_config_email() As Boolean
        GroupControl2.CustomHeaderButtons(0).Properties.Caption = "Remetente Produtor"
        txtDE.Enabled = True
        txtDE.Text = dsEnvioMail.Tables("parametros").Rows(0)("email")
        ' The alternative user wins only when it is neither DBNull nor blank. Otherwise the
        ' regular "usuario" column is used.
        If IsDBNull(dsEnvioMail.Tables("parametros_email").Rows(0)("usuarioalternativo")) = True Then
            wc_usuarioemail = dsEnvioMail.Tables("parametros_email").Rows(0)("usuario")
        Else
            If Trim(dsEnvioMail.Tables("parametros_email").Rows(0)("usuarioalternativo")) = "" Then
                wc_usuarioemail = dsEnvioMail.Tables("parametros_email").Rows(0)("usuario")
            Else
                wc_usuarioemail = dsEnvioMail.Tables("parametros_email").Rows(0)("usuarioalternativo")
            End If
        End If
        wc_senhaemail = dsEnvioMail.Tables("parametros_email").Rows(0)("senha")
        wc_smtpemail = dsEnvioMail.Tables("parametros_email").Rows(0)("smtp")
        wn_portaemail = dsEnvioMail.Tables("parametros_email").Rows(0)("porta")
        wl_chksslemail = dsEnvioMail.Tables("parametros_email").Rows(0)("chkssl")
        wn_produtoremail = dsEnvioMail.Tables("produtores").Rows(0)("codprod")
        wc_nomecorretoremail = dsEnvioMail.Tables("parametros").Rows(0)("nome")
        wc_nomecorretoracabecalho = dsEnvioMail.Tables("parametros").Rows(0)("nome")
        wc_telefonecorretoremail = dsEnvioMail.Tables("parametros").Rows(0)("fones")
        wc_emailcorretoremail = dsEnvioMail.Tables("parametros").Rows(0)("email")
        wc_logoprodutor = dsEnvioMail.Tables("produtores").Rows(0)("logo_email")
        Return True
    End Function

    ''' <summary>
    ''' Builds a list of select requests, sends it in one call to the server, then validates the
    ''' result. It returns False after showing an error for any missing prerequisite or exception.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim dsPedido As New dsApoio.TabelasSelectDataTable

        ' Each inserir_pedido_select call adds one request. Its third argument is the name of the
        ' result table that the rest of the form reads back.
        Call inserir_pedido_select(dsPedido, "parametros_email", "parametros_email", "*", "", 0, "", 0, "chave")
        Call inserir_pedido_select(dsPedido, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep,fones,email,website,logo_email", "", 0, "", 0, "chave")
        Call inserir_pedido_select(dsPedido, "mail_texto", "mail_texto", "*", "cod_tipo", 1, "", 0, "codigo")
        Call inserir_pedido_select(dsPedido, "produtores", "produtores", "codprod,logo_email", "corretora", 1, "", 0, "codprod")
        ' The recipient lookup differs by origin, but each case returns a table named "email" with
        ' email_para and codcli. Proposals add chave_proposta, and policies and claims also add
        ' chave_item. gravar_na_central relies on exactly these columns.
        Select Case stDigital.origem
            Case 30, 99 '30-Clientes/99-Cliente novo
                Call inserir_pedido_select(dsPedido, "clientes", "email", "isnull(clientes.email,'') as email_para,clientes.codcli", "codcli", stDigital.codorigem, "", 0, "codcli")
            Case 31 '31-Propostas
                Call inserir_pedido_select(dsPedido, "seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli", "email", "isnull(clientes.email,'') as email_para,clientes.codcli,seg_proposta.chave as chave_proposta", "seg_proposta.chave", stDigital.codorigem, "", 0, "seg_proposta.chave")
            Case 8 '8-Apólices
                Call inserir_pedido_select(dsPedido, "seg_itens inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli", "email", "isnull(clientes.email,'') as email_para,clientes.codcli,seg_proposta.chave as chave_proposta,seg_itens.chave as chave_item", "seg_itens.chave", stDigital.codorigem, "", 0, "seg_itens.chave")
            Case 5 '5-Sinistro
                Call inserir_pedido_select(dsPedido, "sinistro_processo inner join seg_itens on sinistro_processo.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli", "email", "isnull(clientes.email,'') as email_para,clientes.codcli,seg_proposta.chave as chave_proposta,seg_itens.chave as chave_item", "sinistro_processo.codigo", stDigital.codorigem, "", 0, "sinistro_processo.codigo")
            ' Other origins request only clients.email filtered by 0.
            Case Else
                Call inserir_pedido_select(dsPedido, "clientes", "email", "clientes.email", "clientes.codcli", 0, "", 0, "clientes.codcli")
        End Select

        ' The old tables are dropped before the whole dataset is replaced by the server's result.
        dsEnvioMail.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses the local service object; any other value goes through a SOAP
            ' client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsEnvioMail = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsPedido)
            Else
                Dim objWS As New webSyteLio.ServiceSoapClient
                objWS = criar_obj_web(0)
                dsEnvioMail = objWS.carrega_lista_tabelas(wc_wregcliente, dsPedido)
            End If
            fechar_aguardando()
            If dsEnvioMail.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Without a parameters_email row there are no SMTP settings, so sending is impossible
            ' and the form closes.
            If dsEnvioMail.Tables("parametros_email").Rows.Count = 0 Then
                erro_comum("Antes de utilizar a rotina de e-mail você deve configurar os parâmetros de envio.")
                Return False
            End If
            ' Inactive letters are deleted. The loop runs backward so deleting does not shift rows
            ' that have not been checked yet.
            For i = dsEnvioMail.Tables("mail_texto").Rows.Count - 1 To 0 Step -1
                Dim row = dsEnvioMail.Tables("mail_texto").Rows(i)
                If row("ativo") = False Then
                    row.Delete()
                End If
                row = Nothing
            Next
            ' AcceptChanges physically removes the deleted rows, so the Count below and later
            ' Rows(0) reads see only active letters.
            dsEnvioMail.Tables("mail_texto").AcceptChanges()
            If dsEnvioMail.Tables("mail_texto").Rows.Count = 0 Then
                erro_comum("Não existem cartas ativas para DOCUMENTOS DIGITAIS cadastradas.")
                Return False
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Validates the selection and fields, confirms with the user, prepares images and parameter
    ''' tables, builds the HTML, sends it, and closes the form on success.
    ''' </summary>
    Private Sub navEnviar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim wn_qtdmarcados As Integer = 0
        Dim wc_assuntoarquivo As String = ""
        wn_qtdmarcados = verifica_marcados_envio()
        If wn_qtdmarcados = 0 Then
            mensagem("Atenção!", "Não existem arquivos selecionados para envio.")
            Exit Sub
        End If
        ' The fields are trimmed before the checks, so whitespace-only entries count as empty. The
        ' trimmed values are also what gets sent.
        txtDE.Text = Trim(txtDE.Text)
        txtPara.Text = Trim(txtPara.Text)
        txtAssunto.Text = Trim(txtAssunto.Text)
        If txtDE.Text = "" Then
            mensagem("Atenção!", "Informe o remetente do e-mail.")
            txtDE.Focus()
            Exit Sub
        End If
        If txtPara.Text = "" Then
            mensagem("Atenção!", "Informe o destinatário do e-mail.")
            txtPara.Focus()
            Exit Sub
        End If
        If txtAssunto.Text = "" Then
            mensagem("Atenção!", "Informe o assunto do e-mail.")
            txtAssunto.Focus()
            Exit Sub
        End If
        ' When a banner is enabled, a file must have been chosen. lblBanner holds the chosen path.
        If radioBanner.EditValue = True Then
            If lblBanner.Text = "" Then
                mensagem("Atenção!", "Selecione a Imagem para ser inserida no e-mail.")
                Exit Sub
            End If
        End If
        ' verifica_marcados_envio's count feeds both the zero check above and this confirmation
        ' text, for example "Confirma o envio de 3 arquivo(s)?".
        If confirma("Envio de Arquivos", "Confirma o envio de " & wn_qtdmarcados & " arquivo(s)?", True) = False Then
            Exit Sub
        End If
        ' stMail carries the layout choices. arquivobanner stays "" when no banner is used,
        ' because the radio handler clears lblBanner.
        stMail.exibircabecalho = radioCabecalho.EditValue
        stMail.exibirassinatura = radioAssinatura.EditValue
        stMail.exibirimagemassinatura = radioAssinaturaImagem.EditValue
        stMail.exibirbanner = radioBanner.EditValue
        stMail.arquivobanner = lblBanner.Text
        stMail.posicaobanner = radioPosicao.EditValue

        Dim wc_arqlogo As String = ""
        ' The firm logo bytes are written as logo.jpg in the current directory. Any failure, such
        ' as DBNull or bytes that are not an image, leaves wc_arqlogo empty, and the logo sizing
        ' below is then skipped.
        Try
            Dim xImgLogo As Byte() = dsEnvioMail.Tables("parametros").Rows(0)("logo_email")
            Dim xImgArq As MemoryStream = New MemoryStream(xImgLogo)
            Dim xImagem As Bitmap = New Bitmap(xImgArq)
            xImagem.Save(Path.Combine(CurDir(), "logo.jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
            wc_arqlogo = Path.Combine(CurDir(), "logo.jpg")
        Catch ex As Exception
            wc_arqlogo = ""
        End Try

        ' The producer signature image is written to Temp only when the signature-image option is
        ' on and a logo exists. If anything fails, wc_lp stays "".
        Dim wc_lp As String = ""
        If stMail.exibirimagemassinatura = True Then
            If IsDBNull(wc_logoprodutor) = False Then
                Try
                    Dim xImgLogoProd As Byte() = wc_logoprodutor
                    Dim xImgArqProd As MemoryStream = New MemoryStream(xImgLogoProd)
                    Dim xImagemProd As Bitmap = New Bitmap(xImgArqProd)
                    xImagemProd.Save(Path.Combine(CurDir(), "Temp", "lp" & strzeron(wn_produtoremail, 5) & ".jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
                    wc_lp = CurDir() & "\Temp\lp" & strzeron(wn_produtoremail, 5) & ".jpg"
                Catch ex As Exception

                End Try
            End If
        End If

        'Preenche dataset de e-mail
        Dim stparametros As New dsMail.parametrosDataTable
        ' Each dsMail table gets one blank row up front, so the Rows(0) assignments below have a
        ' target.
        stparametros.Rows.Add()
        Dim stemail As New dsMail.emailDataTable
        stemail.Rows.Add()
        Dim stanexo As New dsMail.mail_anexos_verDataTable
        Dim dtStatus As New DataTable("status")
        dtStatus.Columns.Add("cod_status", GetType(Int32))
        dtStatus.Columns.Add("dtevento", GetType(Date))
        dtStatus.Columns.Add("hrevento", GetType(String))
        dtStatus.Columns.Add("codigo", GetType(Int32))

        ' The credentials come from the form fields, which hold either the firm's or a producer's
        ' settings. The copy, confirmation and copy-account flags always come from
        ' parameters_email.
        With dsEnvioMail.Tables("parametros_email").Rows(0)
            stparametros.Rows(0)("usuario") = wc_usuarioemail
            stparametros.Rows(0)("senha") = wc_senhaemail
            stparametros.Rows(0)("smtp") = wc_smtpemail
            stparametros.Rows(0)("porta") = wn_portaemail
            stparametros.Rows(0)("contacopia") = .Item("contacopia")
            stparametros.Rows(0)("chkssl") = wl_chksslemail
            stparametros.Rows(0)("chkconfirmacao") = .Item("chkconfirmacao")
            stparametros.Rows(0)("chkcopia") = .Item("chkcopia")
            stparametros.Rows(0)("arquivologo") = wc_arqlogo
            stparametros.Rows(0)("assinaturaprodutor") = wc_lp
            stparametros.Rows(0)("arquivobanner") = stMail.arquivobanner
        End With

        Dim wn_largurabanner As Single = 0
        Dim wn_alturabanner As Single = 0
        ' The banner keeps its aspect ratio but is capped at 800 px wide. For example, 1600x400
        ' becomes height 400*800/1600 = 200 and width 800, while 600x300 is left unchanged.
        If stMail.arquivobanner <> "" Then
            Using xImgBanner As System.Drawing.Image = System.Drawing.Image.FromFile(stMail.arquivobanner)
                wn_largurabanner = xImgBanner.Width
                wn_alturabanner = xImgBanner.Height
            End Using
            ' Only width is capped, so a narrow but very tall banner keeps its full height.
            If wn_largurabanner > 800 Then
                wn_alturabanner = (wn_alturabanner * 800) / wn_largurabanner
                wn_largurabanner = 800
            End If
            wn_largurabanner = Math.Round(wn_largurabanner, 0)
            wn_alturabanner = Math.Round(wn_alturabanner, 0)
        End If

        Dim wn_largura As Single = 0
        Dim wn_altura As Single = 0
        ' The logo is fitted by its dominant side. A logo counts as wide when its width is more
        ' than twice its height; it is then capped at 200 px wide, otherwise at 100 px high.
        If wc_arqlogo <> "" Then
            Using xImgLogoArq As System.Drawing.Image = System.Drawing.Image.FromFile(wc_arqlogo)
                wn_largura = xImgLogoArq.Width
                wn_altura = xImgLogoArq.Height
            End Using
            Dim wn_relaccao As Single
            ' Wide example: 600x150 has 300 > 150, so the ratio 200/600 gives 200x50. Tall
            ' example: 300x200 has 150 < 200, so the ratio 100/200 gives 150x100. Sizes already
            ' under the cap are kept.
            If (wn_largura / 2) > wn_altura Then
                If wn_largura > 200 Then
                    wn_relaccao = 200 / wn_largura
                    wn_largura = 200
                    wn_altura = wn_altura * wn_relaccao
                End If
            Else
                If wn_altura > 100 Then
                    wn_relaccao = 100 / wn_altura
                    wn_altura = 100
                    wn_largura = wn_largura * wn_relaccao
                End If
            End If
            wn_largura = Math.Round(wn_largura, 0)
            wn_altura = Math.Round(wn_altura, 0)
        End If

        ' Builds a single address line, such as "Rua X, 10 - sala 2". The " - complemento" part is
        ' added only when that column is not blank.
        Dim wc_endereco As String = ""
        With dsEnvioMail.Tables("parametros").Rows(0)
            wc_endereco = Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & ", " & Trim(.Item("numero"))
            If Trim(.Item("complemento")) <> "" Then
                wc_endereco = wc_endereco & " - " & Trim(.Item("complemento"))
            End If
        End With
        ' parametros_htm carries everything montar_htm_email needs for the header, banner and
        ' signature.
        Dim strparametroshtm As New dsMail.parametros_htmDataTable
        strparametroshtm.Rows.Add()
        With strparametroshtm.Rows(0)
            .Item("miolo") = ""
            .Item("arquivologo") = wc_arqlogo
            ' Str writes positive numbers with a leading space, so 200 is stored as " 200".
            .Item("largura") = Str(wn_largura)
            .Item("altura") = Str(wn_altura)
            .Item("corretora") = wc_nomecorretoracabecalho
            .Item("endereco") = wc_endereco
            .Item("cep") = dsEnvioMail.Tables("parametros").Rows(0)("cep")
            .Item("cidade") = dsEnvioMail.Tables("parametros").Rows(0)("cidade")
            .Item("estado") = dsEnvioMail.Tables("parametros").Rows(0)("estado")
            .Item("site") = dsEnvioMail.Tables("parametros").Rows(0)("website")
            .Item("assinaturaprodutor") = wc_lp
            .Item("largurabanner") = Str(wn_largurabanner)
            .Item("alturabanner") = Str(wn_alturabanner)
            .Item("arquivobanner") = stMail.arquivobanner
        End With

        With stemail.Rows(0)
            .Item("assunto") = txtAssunto.Text
            .Item("remetente") = txtDE.Text
            .Item("destinatario") = txtPara.Text
            .Item("copia") = txtCopia.Text

            ' Inside this With block, .Item targets the single stemail row. The HTML text is
            ' attached to it after the attachments are built.
            Dim wc_texto As String = txtTexto.Text
            wc_texto = troca_br(wc_texto)
            strparametroshtm.Rows(0).Item("titulo") = txtTitulo.Text
            strparametroshtm.Rows(0).Item("miolo") = monta_campos_selecionados()
            strparametroshtm.Rows(0).Item("texto") = wc_texto
            strparametroshtm.Rows(0).Item("nomecorretor") = wc_nomecorretoremail
            strparametroshtm.Rows(0).Item("telefonecorretor") = wc_telefonecorretoremail
            strparametroshtm.Rows(0).Item("emailcorretor") = wc_emailcorretoremail
            strparametroshtm.AcceptChanges()
            wc_assuntoarquivo = ""
            Dim wc_arquivoenvio As String = ""
            If stDigital.arquivosonline = True Then
                exibir_aguardando()
            End If
            ' Adds one attachment row per checked document. Its description is the document type's
            ' description, looked up in tbDigitalDoc by coddoc, followed by " - " and the row's
            ' own description when that is not blank. For example, "Contrato" and "assinado" give
            ' "Contrato - assinado".
            For i = 0 To DsDigital.digital_email.Rows.Count - 1
                Dim row = DsDigital.digital_email.Rows(i)
                If row("ok") = True Then
                    stanexo.Rows.Add()
                    ' Looks up the document type's description in tbDigitalDoc by matching chave
                    ' against this row's coddoc.
                    wc_assuntoarquivo = find_dataset(frmDigital.tbDigitalDoc, "chave", "descricao", CInt(row("coddoc")))
                    If Trim(Trim(row("descricao"))) <> "" Then
                        wc_assuntoarquivo = wc_assuntoarquivo & " - " & Trim(Trim(row("descricao")))
                    End If
                    stanexo.Rows(stanexo.Rows.Count - 1).Item("descricao") = wc_assuntoarquivo
                    ' Online files are first downloaded into the tempdigital folder under a new
                    ' name. Local files are attached straight from stDigital.pastadigital.
                    If stDigital.arquivosonline = True Then
                        wc_arquivoenvio = downloadarquivoprovisorio(Trim(row("nomearquivo")))
                        ' When the download returns "ERRO", the attachment row keeps its
                        ' description but gets no file name or folder.
                        If wc_arquivoenvio <> "ERRO" Then
                            stanexo.Rows(stanexo.Rows.Count - 1).Item("nomearquivo") = wc_arquivoenvio
                            stanexo.Rows(stanexo.Rows.Count - 1).Item("pasta") = CurDir() & "\tempdigital"
                        End If
                    Else
                        stanexo.Rows(stanexo.Rows.Count - 1).Item("nomearquivo") = Trim(row("nomearquivo"))
                        stanexo.Rows(stanexo.Rows.Count - 1).Item("pasta") = stDigital.pastadigital
                    End If
                End If
                row = Nothing
            Next
            If stDigital.arquivosonline = True Then
                fechar_aguardando()
            End If
            ' The HTML is built from the template parameters and the attachment list, stored on
            ' the e-mail row and sent. The same HTML is later passed to gravar_na_central.
            Dim wc_miolo As String = montar_htm_email(strparametroshtm, stanexo)
            .Item("htm") = wc_miolo
            Dim wl_retorno As Boolean = enviar_email(stparametros, stemail, stanexo)
            ' On a failed send, the form stays open with the user's entries so they can retry.
            If wl_retorno = False Then
                mensagem("Falha", "Não foi possível enviar o arquivo.")
                Exit Sub
            End If
            ' Only these origins are recorded in the central log. The form is disposed in every
            ' case once the e-mail has gone out.
            Select Case stDigital.origem
                Case 5, 8, 30, 31, 99 '5-sinistro/8-apólice/30Cliente/31-proposta/99-Cliente novo
                    gravar_na_central(wc_miolo)
                    Me.Dispose()
                Case Else
                    Me.Dispose()
            End Select

        End With
    End Sub
    ''' <summary>
    ''' Returns only the new file name, never a path; the caller sets the folder. "ERRO" signals
    ''' either a failed authentication or a failed download.
    ''' </summary>
    Function downloadarquivoprovisorio(wc_nomearquivo As String) As String
        If AutenticarGoogleDrive(True) = False Then
            Return "ERRO"
        End If
        Dim wc_extensaoarquivo As String = ""
        ' The local name is "Digital", then the random number formatted by strzeron, then the
        ' original extension taken after the "." by conteudo_linha_apostexto.
        Dim wn_rand As Integer = GetRandom()
        Dim wc_randonico As String = strzeron(wn_rand, 5)
        wc_extensaoarquivo = conteudo_linha_apostexto(wc_nomearquivo, ".")
        ' The full path joins tempdigital under the current directory with the same name that the
        ' function returns.
        Dim nomearquivocompleto As String = CurDir() & "\tempdigital\" & "Digital" & wc_randonico & "." & wc_extensaoarquivo
        Dim arquivonovo = "Digital" & wc_randonico & "." & wc_extensaoarquivo
        Dim fileName As FileInfo = New FileInfo(nomearquivocompleto)
        If DownloadGoogleDrive(wc_nomearquivo, nomearquivocompleto) = True Then
            Return arquivonovo
        Else
            Return "ERRO"
        End If
    End Function
    ''' <summary>
    ''' Returns a value from 1 to 9999, because the upper bound of Random.Next is exclusive.
    ''' </summary>
    Function GetRandom() As Integer
        ' Static keeps one generator across calls, so calls made in quick succession do not repeat
        ' the same seed.
        Static generator As System.Random = New System.Random()
        Return generator.Next(1, 10000)
    End Function

    ''' <summary>
    ''' Turning the banner off also clears the chosen file. The send handler then skips both the
    ''' banner check and the banner sizing.
    ''' </summary>
    Private Sub radioBanner_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioBanner.SelectedIndexChanged
        If CBool(radioBanner.EditValue) Then
            fraBanner.Enabled = True
        Else
            fraBanner.Enabled = False
            lblBanner.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick the banner image. Its path is stored in lblBanner, which the send handler
    ''' reads as stMail.arquivobanner.
    ''' </summary>
    Private Sub fraBanner1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraBanner1.CustomButtonClick
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.PNG;*.JPEG;*.bmp;*.jpg;*.gif;*.png;*.jpeg)"
        OpenFileDialog1.FilterIndex = 2
        ' FileName is cleared before the dialog opens, so a cancel is seen as "" and the previous
        ' choice is kept.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub
        lblBanner.Text = OpenFileDialog1.FileName
    End Sub
    ''' <summary>
    ''' Records the sent message on the server with the letter code, the origin's keys, the
    ''' recipients, the producer and the HTML. It returns False after showing a message on any
    ''' failure.
    ''' </summary>
    Function gravar_na_central(wc_htm As String) As Boolean

        Dim strenvio As New DataTable("envio")
        strenvio.Columns.Add("cod_tipo", GetType(Integer))
        strenvio.Columns.Add("cod_texto", GetType(Integer))
        strenvio.Columns.Add("cod_cliente", GetType(Integer))
        strenvio.Columns.Add("cod_proposta", GetType(Integer))
        strenvio.Columns.Add("cod_item", GetType(Integer))
        strenvio.Columns.Add("destinatario", GetType(String))
        strenvio.Columns.Add("copia", GetType(String))
        strenvio.Columns.Add("cod_produtor", GetType(Integer))
        strenvio.Columns.Add("htm", GetType(String))

        ' Rows.Add() leaves every column DBNull. The key columns therefore stay DBNull when the
        ' "email" table is empty or the origin has no matching case.
        strenvio.Rows.Add()
        With strenvio.Rows(0)
            .Item("cod_tipo") = 1 'texto customizado/Tabela mail_texto
            .Item("cod_texto") = wn_codigotextoexcolhido
            ' Each origin fills only the keys its lookup returned: clients get just the client,
            ' proposals add the proposal, and policies and claims add the item too.
            If dsEnvioMail.Tables("email").Rows.Count <> 0 Then
                Select Case stDigital.origem
                    Case 30, 99 '30-Clientes/99-Cliente novo
                        .Item("cod_cliente") = dsEnvioMail.Tables("email").Rows(0)("codcli")
                        .Item("cod_proposta") = 0
                        .Item("cod_item") = 0
                    Case 31 '31-Proposta
                        .Item("cod_cliente") = dsEnvioMail.Tables("email").Rows(0)("codcli")
                        .Item("cod_proposta") = dsEnvioMail.Tables("email").Rows(0)("chave_proposta")
                        .Item("cod_item") = 0
                    Case 8 '8-Apólice
                        .Item("cod_cliente") = dsEnvioMail.Tables("email").Rows(0)("codcli")
                        .Item("cod_proposta") = dsEnvioMail.Tables("email").Rows(0)("chave_proposta")
                        .Item("cod_item") = dsEnvioMail.Tables("email").Rows(0)("chave_item")
                    Case 5  '5-Sinistro
                        .Item("cod_cliente") = dsEnvioMail.Tables("email").Rows(0)("codcli")
                        .Item("cod_proposta") = dsEnvioMail.Tables("email").Rows(0)("chave_proposta")
                        .Item("cod_item") = dsEnvioMail.Tables("email").Rows(0)("chave_item")
                End Select
            End If
            .Item("destinatario") = txtPara.Text
            .Item("copia") = txtCopia.Text
            .Item("cod_produtor") = wn_produtoremail
            .Item("htm") = wc_htm


        End With
        strenvio.AcceptChanges()

        Dim wl_retorno As Boolean = True
        Dim tbRetorno As New DataTable

        ' The inner Try records a connection failure, and the outer Finally closes the wait
        ' indicator whether or not the call throws.
        If wc_tipoacesso = "D" Then
            Try
                ' The local service is called when access type is "D", mirroring the branch in
                ' carrega_dataset.
                Try
                    exibir_aguardando()
                    tbRetorno = webservicelocal.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, stUsuario.codigo, strenvio)
                Catch ex As Exception
                    wl_retorno = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim objWS As New webSyteLio.ServiceSoapClient
                    objWS = criar_obj_web(0)
                    tbRetorno = objWS.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, stUsuario.codigo, strenvio)
                Catch ex As Exception
                    wl_retorno = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_retorno = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The server replies with a row whose "vf" flag reports success. When it is False, its
            ' "mensagem" text is shown to the user.
            If tbRetorno.Rows(0)("vf") = False Then
                erro_comum(tbRetorno.Rows(0)("mensagem"))
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Counts the rows whose "ok" flag is set; zero means nothing is marked for sending.
    ''' </summary>
    Function verifica_marcados_envio() As Integer
        Dim wn_qtdmarcados As Integer = 0
        For i = 0 To DsDigital.digital_email.Rows.Count - 1
            Dim row = DsDigital.digital_email.Rows(i)
            If row("ok") = True Then
                wn_qtdmarcados = wn_qtdmarcados + 1
            End If
            row = Nothing
        Next
        Return wn_qtdmarcados
    End Function
    ''' <summary>
    ''' Builds the HTML fragment that names the documents: the first caption in bold, then the
    ''' second caption on its own line only when it is not blank.
    ''' </summary>
    Function monta_campos_selecionados() As String
        Dim wc_saida As String = ""
        wc_saida = wc_saida & "<b>" & Trim(LabelControl1.Text) & "</b><br>" & vbNewLine
        If Trim(LabelControl2.Text) <> "" Then
            wc_saida = wc_saida & Trim(LabelControl2.Text) & "<br>"
        End If
        Return wc_saida
    End Function
    ''' <summary>
    ''' Closes the form without sending anything.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Offers the letter picker only when more than one active letter exists, since with a single
    ''' letter there is nothing to switch to.
    ''' </summary>
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        If dsEnvioMail.Tables("mail_texto").Rows.Count = 1 Then
            mensagem("Atenção!", "Não existem outras cartas para DOCUMENTOS DIGITAIS cadastradas.")
            Exit Sub
        End If
        frmMailDigitalCartas.ShowDialog()
    End Sub

    ''' <summary>
    ''' This button is visible only when a recipient row was loaded, as set in Load.
    ''' </summary>
    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        frmMailDigitalEmails.ShowDialog()
    End Sub

    ''' <summary>
    ''' Works as a toggle on the caption. "Remetente Produtor" opens the producer picker, and the
    ''' caption flips only when wl_confirmatrocaremetente is True afterwards. The other caption
    ''' restores the firm sender through estado_inicial_config_email.
    ''' </summary>
    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        If GroupControl2.CustomHeaderButtons(0).Properties.Caption = "Remetente Produtor" Then
            frmMailDigialProdutores.ShowDialog()
            If wl_confirmatrocaremetente = True Then
                GroupControl2.CustomHeaderButtons(0).Properties.Caption = "Remetente Corretora"
                txtDE.Enabled = False
            End If
        Else
            estado_inicial_config_email()
        End If
    End Sub

End Class
