' Shows a panel of queued e-mail messages, lets the user filter them by date mode and status, and
' sends, marks, unmarks, cancels or deletes the checked ones. Every data access goes either
' through webservicelocal or through a SOAP client from criar_obj_web, selected by wc_tipoacesso.
' On load, carrega_dataset fills dsEnvioMail with lookup and configuration tables, and
' carrega_email then fills tbPainelEmail, which is bound to the grid. navEnviar reads both: it
' composes each checked message, sends it, and reports the resulting statuses back to the server
' in one batch. When stMail.cod_cliente is non-zero the form is restricted to viewing, and that
' client code is passed to the load query.
Imports DevExpress.Utils
Public Class frmPainelEnvio
    ''' <summary>
    ''' Holds every lookup and configuration table, keyed by the names given in carrega_dataset. It
    ''' is replaced wholesale by the service result on each load, so references to its tables must
    ''' be taken after carrega_dataset succeeds.
    ''' </summary>
    Public dsEnvioMail As New DataSet
    ''' <summary>
    ''' The grid's rows. Each carrega_email replaces this reference with a new table, and the grid
    ''' binding is re-pointed to it there.
    ''' </summary>
    Public tbPainelEmail As New DataTable
    ''' <summary>
    ''' The order matters. carrega_dataset must succeed first, because the status lookup's default
    ''' is row 0 of mail_status and carrega_email reads that lookup's value. On any load failure the
    ''' form disposes itself instead of opening.
    ''' </summary>
    Private Sub frmPainelEnvio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        lblFalha.Text = ""
        carregar_layout_grid(GridView1, Me.Name)
        ' Defaults the status filter to the first mail_status row; this throws if mail_status
        ' comes back empty.
        LookUpEdit1.EditValue = dsEnvioMail.Tables("mail_status").Rows(0).Item("codigo")
        fraPeriodo.Text = "Tudo"
        ' Date mode 3 means no date filter, so both date pickers start disabled; status mode 1
        ' enables filtering by the lookup's status.
        radioData.EditValue = 3
        dtInicio.DateTime = Today
        dtFinal.DateTime = Today
        dtInicio.Enabled = False
        dtFinal.Enabled = False
        radioStatus.EditValue = 1
        LookUpEdit1.Enabled = True
        ' A zero client code exposes every action; otherwise the action links, the layout frame
        ' and the "ok" check column are hidden, so no rows can be checked or acted on.
        If stMail.cod_cliente = 0 Then
            fraFiltros.Visible = True
            fraLayout.Visible = True
            navEnviar.Visible = True
            navMarcar.Visible = True
            navDesmarcar.Visible = True
            navExcluir.Visible = True
            navCancelar.Visible = True
        Else
            fraFiltros.Visible = True
            fraLayout.Visible = False
            navEnviar.Visible = False
            navMarcar.Visible = False
            navDesmarcar.Visible = False
            navExcluir.Visible = False
            navCancelar.Visible = False
            GridView1.Columns("ok").Visible = False
        End If
        If Not carrega_email() Then
            Me.Dispose()
            Exit Sub
        End If
        liberar_bloquear_botoes(NavBarControl1)
        ' The totalemail count is requested with cod_status and 3, the same code this form writes
        ' after a successful send. Above 1000 the user is only warned, and loading continues.
        If dsEnvioMail.Tables("totalemail").Rows(0).Item("total") > 1000 Then
            mensagem("Atenção!", "Você já tem " & dsEnvioMail.Tables("totalemail").Rows(0).Item("total") & " e-mails enviados em seu histórico. Sugerimos fazer a limpeza.")
        End If
    End Sub
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicio, dtFinal)
    End Sub
    ''' <summary>
    ''' Queues one select request per table, runs them in a single service call, and binds the
    ''' lookup tables to the grid's binding sources. Returns False, after showing an error, when
    ''' nothing comes back, when parametros_email has no row, or when the call throws.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tbselect As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbselect, "usuarios", "usuarios", "codigo,nome", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbselect, "mail_status", "mail_status", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbselect, "mail_tipo", "mail_tipo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbselect, "mail_texto", "mail_texto", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbselect, "parametros_email", "parametros_email", "*", "", 0, "", 0, "chave")
        ' Unlike the other requests, this one is an aggregate stored under the alias totalemail
        ' rather than the table's own name; the load handler reads its total column.
        inserir_pedido_select(tbselect, "mail_painel", "totalemail", "count(codigo) as total", "cod_status", 3, "", 0, "")
        inserir_pedido_select(tbselect, "produtores", "produtores", "codprod,nomeemail,email,fones,corretora,smtp,senha,porta,chkssl,logo_email,usuarioalternativo", "", 0, "", 0, "codprod")
        inserir_pedido_select(tbselect, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep,fones,email,website,logo_email", "", 0, "", 0, "chave")
        ' Cleared before the reload, although the assignment below then replaces the whole DataSet
        ' anyway.
        dsEnvioMail.Tables.Clear()
        Try
            exibir_aguardando()
            ' Mode "D" calls the local service object directly; any other mode builds a SOAP
            ' client through criar_obj_web(0). Both expose the same method signature.
            If wc_tipoacesso = "D" Then
                dsEnvioMail = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tbselect)
            Else
                Dim wcw As New webSyteLio.ServiceSoapClient
                wcw = criar_obj_web(0)
                dsEnvioMail = wcw.carrega_lista_tabelas(wc_wregcliente, tbselect)
            End If
            fechar_aguardando()
            If dsEnvioMail.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' navEnviar reads Rows(0) of parametros_email without checking, so an empty table is
            ' rejected here, before the panel can be used.
            If dsEnvioMail.Tables("parametros_email").Rows.Count = 0 Then
                erro_comum("Antes de utilizar a rotina de e-mail você deve configurar os parâmetros de envio.")
                Return False
            End If
            MailstatusBindingSource.DataSource = dsEnvioMail.Tables("mail_status")
            UsuariosBindingSource.DataSource = dsEnvioMail.Tables("usuarios")
            MailtipoBindingSource.DataSource = dsEnvioMail.Tables("mail_tipo")
            ProdutoresBindingSource.DataSource = dsEnvioMail.Tables("produtores")
            MailtextoBindingSource.DataSource = dsEnvioMail.Tables("mail_texto")
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reloads the grid from the server using the current filters. A status of 0 is sent when
    ''' status filtering is off (radioStatus not 1), and radioData's value (1, 2 or 3) is passed
    ''' through as the date mode. An empty result counts as a failure, and the previous binding is
    ''' kept.
    ''' </summary>
    Function carrega_email() As Boolean
        Dim wn_status As Integer = 0
        If radioStatus.EditValue = 1 Then
            wn_status = LookUpEdit1.EditValue
        End If
        ' These rows are cleared first, but the service result then replaces the table reference
        ' itself.
        tbPainelEmail.Rows.Clear()
        Dim wd_data1 As Date = Data12(dtInicio.DateTime)
        Dim wd_data2 As Date = Data12(dtFinal.DateTime)
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The client code is always sent; zero is what the load handler treats as the
                ' unrestricted view.
                tbPainelEmail = webservicelocal.frmPainelEnvio_carregar(wc_wregcliente, radioData.EditValue, wd_data1, wd_data2, wn_status, stMail.cod_cliente)
            Else
                Dim wcw As New webSyteLio.ServiceSoapClient
                wcw = criar_obj_web(0)
                tbPainelEmail = wcw.frmPainelEnvio_carregar(wc_wregcliente, radioData.EditValue, wd_data1, wd_data2, wn_status, stMail.cod_cliente)
            End If
            fechar_aguardando()
            If tb_Vazia(tbPainelEmail) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Re-pointing the binding is required because tbPainelEmail now references a different
            ' DataTable object than the grid was bound to.
            MailpainelcontroleBindingSource.DataSource = tbPainelEmail
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Refuses to reload with neither filter active: date mode 3 ("Tudo") together with status mode
    ''' 2 (status ignored) would return the whole history.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If radioData.EditValue = 3 And radioStatus.EditValue = 2 Then
            mensagem("Atenção!", "É necessário fazer pelo menos um dos filtros.")
            Exit Sub
        End If
        carrega_email()
    End Sub
    ''' <summary>
    ''' Maps the date mode to the frame caption: 1 filters by creation period, 2 by sending period,
    ''' and 3 ignores dates and disables the pickers.
    ''' </summary>
    Private Sub radioData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioData.SelectedIndexChanged
        Select Case radioData.EditValue
            Case 1
                fraPeriodo.Text = "Período de Criação"
                dtInicio.Enabled = True
                dtFinal.Enabled = True
            Case 2
                fraPeriodo.Text = "Período de Envio"
                dtInicio.Enabled = True
                dtFinal.Enabled = True
            Case 3
                fraPeriodo.Text = "Tudo"
                dtInicio.Enabled = False
                dtFinal.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' The status lookup only matters in mode 1, since carrega_email reads it only then.
    ''' </summary>
    Private Sub radioStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioStatus.SelectedIndexChanged
        If radioStatus.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Sends every checked row whose status is 1 or 2. It writes each row's new status locally (3
    ''' on success, 2 on failure) and collects a status row per attempt in tbstatus, which is sent
    ''' to the server in one call after the loop. Confirmation and options come from frmMailOpcoes
    ''' through the shared stMail structure.
    ''' </summary>
    Private Sub navEnviar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim _qtd As Integer = 0
        Dim wc_origemerro As String = ""
        _qtd = verifica_marcados_envio()
        If _qtd = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para envio. Apenas registros com status PENDENTE e FALHA pode ser enviados.")
            Exit Sub
        End If
        ' confirma is reset before the dialog so that closing it without confirming aborts the
        ' send.
        stMail.confirma = False
        stMail.textoquantidade = _qtd
        frmMailOpcoes.ShowDialog()
        If stMail.confirma = False Then Exit Sub
        Dim _logo As String = ""
        Try
            ' Writes the company logo from parametros to logo.jpg in the current directory,
            ' because the later steps work with a file path. A null or unreadable image falls into
            ' the Catch, leaving _logo empty so that no logo is sized or embedded.
            Dim mbytes() As Byte = dsEnvioMail.Tables("parametros").Rows(0)("logo_email")
            Dim ms As New System.IO.MemoryStream(mbytes)
            Dim mbitmap As System.Drawing.Bitmap = New System.Drawing.Bitmap(CType(ms, System.IO.Stream))
            mbitmap.Save(IO.Path.Combine(CurDir(), "logo.jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
            _logo = IO.Path.Combine(CurDir(), "logo.jpg")
        Catch ex As Exception
            _logo = ""
        End Try
        Dim i As Integer
        Dim ii As Integer
        ' Saves the logo of each producer that owns at least one panel row to Temp\lp plus the
        ' strzeron form of its code plus .jpg. The inner Exit For stops after the first match, so
        ' each producer's file is written once; image errors are swallowed and just leave no file.
        For i = 0 To dsEnvioMail.Tables("produtores").Rows.Count - 1
            With dsEnvioMail.Tables("produtores").Rows(i)
                For ii = 0 To tbPainelEmail.Rows.Count - 1
                    If .Item("codprod") = tbPainelEmail.Rows(ii).Item("cod_produtor") Then
                        If Not IsDBNull(.Item("logo_email")) Then
                            Try
                                Dim mbytes() As Byte = .Item("logo_email")
                                Dim ms As New System.IO.MemoryStream(mbytes)
                                Dim mbitmap As System.Drawing.Bitmap = New System.Drawing.Bitmap(CType(ms, System.IO.Stream))
                                ' The same path is rebuilt later for assinaturaprodutor, so both
                                ' places must produce identical names.
                                mbitmap.Save(IO.Path.Combine(CurDir(), "Temp", "lp" & strzeron(.Item("codprod"), 5) & ".jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
                            Catch ex As Exception
                            End Try
                        End If
                        Exit For
                    End If
                Next
            End With
        Next
        ' stparam, stmensagem and parametros_htm each hold a single row that is reused and
        ' overwritten for every message sent in the loop below.
        Dim stparam As New dsMail.parametrosDataTable
        stparam.Rows.Add()
        Dim stmensagem As New dsMail.emailDataTable
        stmensagem.Rows.Add()
        Dim wtb_anexos As New dsMail.mail_anexos_verDataTable
        Dim smtpservidor As String = ""
        Dim smtpusuario As String = ""
        Dim smtpsenha As String = ""
        Dim smtpporta As Integer = 587
        Dim smtpssl As Boolean = False
        ' Collects one row per send attempt, carrying the new status, date, hh:mm time and panel
        ' codigo, for the batch status update after the loop.
        Dim tbstatus As New DataTable("status")
        tbstatus.Columns.Add("cod_status", GetType(Integer))
        tbstatus.Columns.Add("dtevento", GetType(Date))
        tbstatus.Columns.Add("hrevento", GetType(String))
        tbstatus.Columns.Add("codigo", GetType(Integer))
        With dsEnvioMail.Tables("parametros_email").Rows(0)
            ' The SMTP login is usuarioalternativo when it is non-null and non-blank, and falls
            ' back to usuario otherwise. The same rule appears in retorna_usuario_email_produtor,
            ' which falls back to the producer's email.
            If IsDBNull(dsEnvioMail.Tables("parametros_email").Rows(0)("usuarioalternativo")) Then
                smtpusuario = dsEnvioMail.Tables("parametros_email").Rows(0)("usuario")
            Else
                If Trim(dsEnvioMail.Tables("parametros_email").Rows(0)("usuarioalternativo")) = "" Then
                    smtpusuario = dsEnvioMail.Tables("parametros_email").Rows(0)("usuario")
                Else
                    smtpusuario = dsEnvioMail.Tables("parametros_email").Rows(0)("usuarioalternativo")
                End If
            End If
            stparam.Rows(0)("usuario") = smtpusuario
            stparam.Rows(0)("senha") = .Item("senha")
            stparam.Rows(0)("smtp") = .Item("smtp")
            stparam.Rows(0)("porta") = .Item("porta")
            stparam.Rows(0)("contacopia") = .Item("contacopia")
            stparam.Rows(0)("chkssl") = .Item("chkssl")
            stparam.Rows(0)("chkconfirmacao") = .Item("chkconfirmacao")
            stparam.Rows(0)("chkcopia") = .Item("chkcopia")
            stparam.Rows(0)("arquivologo") = _logo
            stparam.Rows(0)("arquivobanner") = stMail.arquivobanner
            ' These company SMTP settings are kept in locals so they can be restored into stparam
            ' after a producer's own settings have overwritten it.
            smtpservidor = .Item("smtp")
            smtpsenha = .Item("senha")
            smtpporta = .Item("porta")
            smtpssl = .Item("chkssl")
        End With
        Dim _foco As Integer = 0
        Dim _exibiufalha As Boolean = False
        Dim lp_largura As Single = 0
        Dim lp_altura As Single = 0
        ' Limits the banner to 800 pixels wide while keeping its aspect ratio. For example,
        ' 1200x400 gives a height of 400*800/1200 = 266.67, rounded to 267, with a width of 800;
        ' smaller images keep their size.
        If stMail.arquivobanner <> "" Then
            Using lp_imagem As System.Drawing.Image = System.Drawing.Image.FromFile(stMail.arquivobanner)
                lp_largura = lp_imagem.Width
                lp_altura = lp_imagem.Height
            End Using
            If lp_largura > 800 Then
                lp_altura = lp_altura * 800 / lp_largura
                lp_largura = 800
            End If
            lp_largura = Math.Round(lp_largura, 0)
            lp_altura = Math.Round(lp_altura, 0)
        End If
        Dim l_largura As Single = 0
        Dim l_altura As Single = 0
        If _logo <> "" Then
            Using l_imagem As System.Drawing.Image = System.Drawing.Image.FromFile(_logo)
                l_largura = l_imagem.Width
                l_altura = l_imagem.Height
            End Using
            ' A logo more than twice as wide as it is tall is capped at 200 wide; any other logo
            ' is capped at 100 tall. For example, 600x200 becomes 200x67 (scale 1/3), and 150x300
            ' becomes 50x100.
            If (l_largura / 2) > l_altura Then
                If l_largura > 200 Then
                    Dim l_escala As Single = 200 / l_largura
                    l_largura = 200
                    l_altura = l_altura * l_escala
                End If
            Else
                If l_altura > 100 Then
                    Dim l_escala As Single = 100 / l_altura
                    l_altura = 100
                    l_largura = l_largura * l_escala
                End If
            End If
            l_largura = Math.Round(l_largura, 0)
            l_altura = Math.Round(l_altura, 0)
        End If
        ' Builds "tipologradouro logradouro, numero - complemento", leaving out any blank part.
        ' For example, Rua, Flores, 10 and Sala 2 give "Rua Flores, 10 - Sala 2". The complemento
        ' is appended only when there is a street part.
        Dim endereco_completo As String = ""
        With dsEnvioMail.Tables("parametros").Rows(0)
            If Trim(.Item("logradouro")) <> "" Then
                If Trim(.Item("numero")) <> "" Then
                    endereco_completo = Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & ", " & Trim(.Item("numero"))
                    endereco_completo = Trim(endereco_completo)
                Else
                    endereco_completo = Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro"))
                    endereco_completo = Trim(endereco_completo)
                End If
            End If
            If endereco_completo <> "" Then
                If Trim(.Item("complemento")) <> "" Then
                    endereco_completo = endereco_completo & " - " & Trim(.Item("complemento"))
                End If
            End If
        End With
        Dim parametros_htm As New dsMail.parametros_htmDataTable
        parametros_htm.Rows.Add()
        With parametros_htm.Rows(0)
            .Item("miolo") = ""
            .Item("arquivologo") = _logo
            ' Width and height are stored as text through Str, which puts a leading space before
            ' non-negative numbers.
            .Item("largura") = Str(l_largura)
            .Item("altura") = Str(l_altura)
            .Item("corretora") = dsEnvioMail.Tables("parametros").Rows(0)("nome")
            .Item("endereco") = endereco_completo
            .Item("cep") = dsEnvioMail.Tables("parametros").Rows(0)("cep")
            .Item("cidade") = dsEnvioMail.Tables("parametros").Rows(0)("cidade")
            .Item("estado") = dsEnvioMail.Tables("parametros").Rows(0)("estado")
            .Item("site") = dsEnvioMail.Tables("parametros").Rows(0)("website")
            .Item("arquivologo") = _logo
            .Item("largurabanner") = Str(lp_largura)
            .Item("alturabanner") = Str(lp_altura)
            .Item("arquivobanner") = stMail.arquivobanner
        End With
        Dim rotina_produtor_envia_seguro As Boolean = False
        ' Only checked rows with status 1 or 2 are sent, which is the same test
        ' verifica_marcados_envio used to count _qtd.
        For i = 0 To tbPainelEmail.Rows.Count - 1
            With tbPainelEmail.Rows(i)
                If .Item("ok") = True And (.Item("cod_status") = 1 Or .Item("cod_status") = 2) Then
                    ' The result of produtor_corretora decides the identity for the whole message.
                    ' When it is True, the sender, signature data and SMTP account come from the
                    ' company parametros and parametros_email; otherwise they come from the
                    ' producer's own row in produtores.
                    rotina_produtor_envia_seguro = produtor_corretora(.Item("cod_produtor"), dsEnvioMail.Tables("produtores"))
                    stmensagem.Rows(0)("assunto") = find_dataset(dsEnvioMail.Tables("mail_texto"), "codigo", "assunto", .Item("cod_texto"))
                    If rotina_produtor_envia_seguro Then
                        stmensagem.Rows(0)("remetente") = dsEnvioMail.Tables("parametros").Rows(0)("email")
                    Else
                        stmensagem.Rows(0)("remetente") = find_dataset(dsEnvioMail.Tables("produtores"), "codprod", "email", .Item("cod_produtor"))
                    End If
                    stmensagem.Rows(0)("destinatario") = .Item("destinatario")
                    stmensagem.Rows(0)("copia") = .Item("copia")
                    parametros_htm.Rows(0)("titulo") = find_dataset(dsEnvioMail.Tables("mail_texto"), "codigo", "titulo", .Item("cod_texto"))
                    parametros_htm.Rows(0)("miolo") = .Item("htm")
                    Dim _texto As String = find_dataset(dsEnvioMail.Tables("mail_texto"), "codigo", "texto", .Item("cod_texto"))
                    ' The template text passes through troca_br before it is placed in the HTML
                    ' parameters.
                    _texto = troca_br(_texto)
                    parametros_htm.Rows(0)("texto") = _texto
                    parametros_htm.Rows(0)("alinhamento") = find_dataset(dsEnvioMail.Tables("mail_texto"), "codigo", "alinhamento", .Item("cod_texto"))
                    If rotina_produtor_envia_seguro Then
                        parametros_htm.Rows(0)("nomecorretor") = dsEnvioMail.Tables("parametros").Rows(0)("nome")
                        parametros_htm.Rows(0)("telefonecorretor") = dsEnvioMail.Tables("parametros").Rows(0)("fones")
                        parametros_htm.Rows(0)("emailcorretor") = dsEnvioMail.Tables("parametros").Rows(0)("email")
                    Else
                        parametros_htm.Rows(0)("nomecorretor") = find_dataset(dsEnvioMail.Tables("produtores"), "codprod", "nomeemail", .Item("cod_produtor"))
                        parametros_htm.Rows(0)("telefonecorretor") = find_dataset(dsEnvioMail.Tables("produtores"), "codprod", "fones", .Item("cod_produtor"))
                        parametros_htm.Rows(0)("emailcorretor") = find_dataset(dsEnvioMail.Tables("produtores"), "codprod", "email", .Item("cod_produtor"))
                    End If
                    If stMail.exibirimagemassinatura Then
                        ' The signature image path is set only when the producer row has a
                        ' non-null logo_email. That is the same condition under which the earlier
                        ' loop tried to save the lp file.
                        If verifica_se_produtor_tem_logo_cadastrado(.Item("cod_produtor")) Then
                            parametros_htm.Rows(0)("assinaturaprodutor") = CurDir() & "\Temp\lp" & strzeron(.Item("cod_produtor"), 5) & ".jpg"
                        Else
                            parametros_htm.Rows(0)("assinaturaprodutor") = ""
                        End If
                    Else
                        parametros_htm.Rows(0)("assinaturaprodutor") = ""
                    End If
                    ' The row is committed before montar_htm_email_imagem reads it. The same
                    ' wtb_anexos table is passed to both the HTML builder and enviar_email.
                    parametros_htm.AcceptChanges()
                    stmensagem.Rows(0)("htm") = montar_htm_email_imagem(parametros_htm, wtb_anexos)
                    ' Both branches overwrite every SMTP field, so values left by a previous
                    ' producer's message never carry over into a company send.
                    If rotina_produtor_envia_seguro Then
                        stparam.Rows(0)("usuario") = smtpusuario
                        stparam.Rows(0)("senha") = smtpsenha
                        stparam.Rows(0)("smtp") = smtpservidor
                        stparam.Rows(0)("porta") = smtpporta
                        stparam.Rows(0)("chkssl") = smtpssl
                    Else
                        stparam.Rows(0)("usuario") = retorna_usuario_email_produtor(.Item("cod_produtor"))
                        stparam.Rows(0)("senha") = find_dataset(dsEnvioMail.Tables("produtores"), "codprod", "senha", .Item("cod_produtor"))
                        stparam.Rows(0)("smtp") = find_dataset(dsEnvioMail.Tables("produtores"), "codprod", "smtp", .Item("cod_produtor"))
                        stparam.Rows(0)("porta") = find_dataset_int(dsEnvioMail.Tables("produtores"), "codprod", "porta", .Item("cod_produtor"))
                        stparam.Rows(0)("chkssl") = find_dataset_boolean(dsEnvioMail.Tables("produtores"), "codprod", "chkssl", .Item("cod_produtor"))
                    End If
                    If stMail.exibirimagemassinatura Then
                        If verifica_se_produtor_tem_logo_cadastrado(.Item("cod_produtor")) Then
                            stparam.Rows(0)("assinaturaprodutor") = CurDir() & "\Temp\lp" & strzeron(.Item("cod_produtor"), 5) & ".jpg"
                        Else
                            stparam.Rows(0)("assinaturaprodutor") = ""
                        End If
                    Else
                        stparam.Rows(0)("assinaturaprodutor") = ""
                    End If
                    Dim eviado_com_sucesso As Boolean = enviar_email(stparam, stmensagem, wtb_anexos)
                    tbstatus.Rows.Add()
                    ' The status row records 3 on success and 2 on failure; the grid row below is
                    ' updated the same way.
                    tbstatus.Rows(tbstatus.Rows.Count - 1)("cod_status") = IIf(eviado_com_sucesso, 3, 2)
                    tbstatus.Rows(tbstatus.Rows.Count - 1)("dtevento") = Data12(Today)
                    tbstatus.Rows(tbstatus.Rows.Count - 1)("hrevento") = strzeron(Now.Hour, 2) & ":" & strzeron(Now.Minute, 2)
                    tbstatus.Rows(tbstatus.Rows.Count - 1)("codigo") = .Item("codigo")
                    If eviado_com_sucesso Then
                        .Item("cod_status") = 3
                    Else
                        .Item("cod_status") = 2
                        _foco = _foco + 1
                    End If
                    ' contafalha is a failure limit, where 0 means unlimited. For example, with a
                    ' limit of 3 the loop stops right after the third failure, and the rows
                    ' already attempted are still reported to the server below.
                    If stMail.contafalha <> 0 Then
                        If _foco >= stMail.contafalha Then
                            _exibiufalha = True
                            Exit For
                        End If
                    End If
                End If
            End With
        Next
        ' The status batch is sent even if the loop stopped early. A connection error or a False
        ' vf in row 0 of the reply exits before AcceptChanges, so the locally changed statuses
        ' stay pending in tbPainelEmail.
        Dim fimok As Boolean = True
        Dim tbretorno_script As New Data.DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno_script = webservicelocal.frmPainelEnvio_atualiza_status(wc_wregcliente, stUsuario.codigo, tbstatus)
            Catch ex As Exception
                fimok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wcw As New webSyteLio.ServiceSoapClient
                wcw = criar_obj_web(0)
                tbretorno_script = wcw.frmPainelEnvio_atualiza_status(wc_wregcliente, stUsuario.codigo, tbstatus)
            Catch ex As Exception
                fimok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not fimok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbretorno_script.Rows(0)("vf") = False Then
            erro_comum(tbretorno_script.Rows(0)("mensagem"))
            Exit Sub
        End If
        tbPainelEmail.AcceptChanges()
        ' The interruption notice is shown only after the status update has succeeded.
        If _exibiufalha Then
            mensagem("Atencão!", "Envio interrompido devido a " & stMail.contafalha & " falha(s).")
        End If
    End Sub
    ''' <summary>
    ''' Finds the producer by codprod and returns usuarioalternativo when it is non-null and
    ''' non-blank, and email otherwise. An unknown code returns an empty string.
    ''' </summary>
    Function retorna_usuario_email_produtor(ByVal wn_codprodutor As Integer) As String
        Dim i As Integer
        Dim retorno As String = ""
        For i = 0 To dsEnvioMail.Tables("produtores").Rows.Count - 1
            With dsEnvioMail.Tables("produtores").Rows(i)
                If .Item("codprod") = wn_codprodutor Then
                    If IsDBNull(.Item("usuarioalternativo")) Then
                        retorno = .Item("email")
                    Else
                        If Trim(.Item("usuarioalternativo")) = "" Then
                            retorno = .Item("email")
                        Else
                            retorno = .Item("usuarioalternativo")
                        End If
                    End If
                    Exit For
                End If
            End With
        Next
        Return retorno
    End Function
    ''' <summary>
    ''' True only when the producer with this code exists and its logo_email is not DBNull. The
    ''' first match ends the search.
    ''' </summary>
    Function verifica_se_produtor_tem_logo_cadastrado(ByVal wn_codprodutor As Integer) As Boolean
        Dim i As Integer
        Dim retorno As Boolean = False
        For i = 0 To dsEnvioMail.Tables("produtores").Rows.Count - 1
            With dsEnvioMail.Tables("produtores").Rows(i)
                If .Item("codprod") = wn_codprodutor Then
                    If Not IsDBNull(.Item("logo_email")) Then
                        retorno = True
                    End If
                    Exit For
                End If
            End With
        Next
        Return retorno
    End Function
    ''' <summary>
    ''' Marking and unmarking share one dialog; stMail.tipomarca tells it which to do (1 marks, 2
    ''' unmarks).
    ''' </summary>
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        stMail.tipomarca = 1
        frmMailMarcar.ShowDialog()
    End Sub
    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        stMail.tipomarca = 2
        frmMailMarcar.ShowDialog()
    End Sub
    ''' <summary>
    ''' Sends the codigo of every checked row, whatever its status, to the server for deletion. The
    ''' rows are removed locally only after the reply's vf is not False.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not verifica_marcados(0) Then
            mensagem("Atenção!", "Não existem registros marcados para excluir.")
            Exit Sub
        End If
        If Not confirma("Excluir", "Confirma exclusão dos registros marcados?", True) Then
            Exit Sub
        End If
        Dim tbenvio_excluir As New Data.DataTable("listaemail")
        tbenvio_excluir.Columns.Add("codigo", GetType(Integer))
        Dim i As Integer
        ' The list is built in grid order from the "ok" flag alone; verifica_marcados(0) above
        ' already ensured it is non-empty.
        For i = 0 To tbPainelEmail.Rows.Count - 1
            With tbPainelEmail.Rows(i)
                If .Item("ok") = True Then
                    tbenvio_excluir.Rows.Add()
                    tbenvio_excluir.Rows(tbenvio_excluir.Rows.Count - 1)("codigo") = .Item("codigo")
                End If
            End With
        Next
        tbenvio_excluir.AcceptChanges()
        Dim fimok As Boolean = True
        Dim tbretorno_script As New Data.DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno_script = webservicelocal.frmPainelEnvio_excluir(wc_wregcliente, tbenvio_excluir)
            Catch ex As Exception
                fimok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wcw As New webSyteLio.ServiceSoapClient
                wcw = criar_obj_web(0)
                tbretorno_script = wcw.frmPainelEnvio_excluir(wc_wregcliente, tbenvio_excluir)
            Catch ex As Exception
                fimok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not fimok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbretorno_script.Rows(0)("vf") = False Then
            erro_comum(tbretorno_script.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' Walking from the end keeps the indices of unvisited rows valid if Delete removes a row
        ' from the collection at once. AcceptChanges then drops rows that were only marked as
        ' deleted.
        For i = tbPainelEmail.Rows.Count - 1 To 0 Step -1
            With tbPainelEmail.Rows(i)
                If .Item("ok") = True Then
                    .Delete()
                End If
            End With
        Next
        tbPainelEmail.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Cancels checked rows. It proceeds only if some checked row is not already status 4, and it
    ''' sends only those rows to the server. After a successful reply, every checked row is set to 4
    ''' locally, including any that were already 4.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If Not verifica_marcados(4) Then
            mensagem("Atenção!", "Não existem registros marcados para cancelar.")
            Exit Sub
        End If
        If Not confirma("Cancelar", "Confirma cancelamento dos registros marcados?", True) Then
            Exit Sub
        End If
        Dim tbenvio_excluir As New Data.DataTable("listaemail")
        tbenvio_excluir.Columns.Add("codigo", GetType(Integer))
        Dim i As Integer
        For i = 0 To tbPainelEmail.Rows.Count - 1
            With tbPainelEmail.Rows(i)
                If .Item("ok") = True Then
                    If .Item("cod_status") <> 4 Then
                        tbenvio_excluir.Rows.Add()
                        tbenvio_excluir.Rows(tbenvio_excluir.Rows.Count - 1)("codigo") = .Item("codigo")
                    End If
                End If
            End With
        Next
        tbenvio_excluir.AcceptChanges()
        Dim fimok As Boolean = True
        Dim tbretorno_script As New Data.DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno_script = webservicelocal.frmPainelEnvio_cancelar(wc_wregcliente, tbenvio_excluir)
            Catch ex As Exception
                fimok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wcw As New webSyteLio.ServiceSoapClient
                wcw = criar_obj_web(0)
                tbretorno_script = wcw.frmPainelEnvio_cancelar(wc_wregcliente, tbenvio_excluir)
            Catch ex As Exception
                fimok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not fimok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tbretorno_script.Rows(0)("vf") = False Then
            erro_comum(tbretorno_script.Rows(0)("mensagem"))
            Exit Sub
        End If
        For i = 0 To tbPainelEmail.Rows.Count - 1
            With tbPainelEmail.Rows(i)
                If .Item("ok") = True Then
                    .Item("cod_status") = 4
                End If
            End With
        Next
        tbPainelEmail.AcceptChanges()
    End Sub
    ''' <summary>
    ''' linha_valida guards against opening the details dialog with no usable grid row.
    ''' </summary>
    Private Sub navDetalhe_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhe.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        frmMailDetalhes.ShowDialog()
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Listagem de Envio de E-mail", True)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Counts checked rows whose status is 1 or 2, the only ones navEnviar will send. Zero makes
    ''' navEnviar refuse to start, and the count is shown in the options dialog.
    ''' </summary>
    Function verifica_marcados_envio() As Integer
        Dim wn_marcados As Integer = 0
        Dim i As Integer
        For i = 0 To tbPainelEmail.Rows.Count - 1
            With tbPainelEmail.Rows(i)
                If .Item("ok") = True Then
                    If .Item("cod_status") = 1 Or .Item("cod_status") = 2 Then
                        wn_marcados = wn_marcados + 1
                    End If
                End If
            End With
        Next
        Return wn_marcados
    End Function
    ''' <summary>
    ''' Returns True as soon as one checked row qualifies. With 0, any checked row qualifies;
    ''' otherwise, only a checked row whose cod_status differs from the given code does. For
    ''' example, navCancelar passes 4 so that already-cancelled rows do not count.
    ''' </summary>
    Function verifica_marcados(wn_menosstatus As Integer) As Boolean
        Dim i As Integer
        Dim existem As Integer = 0
        For i = 0 To tbPainelEmail.Rows.Count - 1
            With tbPainelEmail.Rows(i)
                If .Item("ok") = True Then
                    If wn_menosstatus = 0 Then
                        existem = 1
                        Exit For
                    Else
                        If .Item("cod_status") <> wn_menosstatus Then
                            existem = 1
                            Exit For
                        End If
                    End If
                End If
            End With
        Next
        If existem = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Grid layouts are saved and deleted under the form's Name, the same key carregar_layout_grid
    ''' uses on load.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
