' Shows the digital files attached to one record, or to every record of a client when
' stDigital.origem is 99, in a grid, with an optional side preview. Settings come in through the
' shared stDigital structure: origin, folder, preview and online flags, and view-only mode. On
' load, the lookup tables are fetched before the file list, either from webservicelocal or from a
' SOAP client, depending on wc_tipoacesso. Focusing a row drives the PDF or image preview. The nav
' links open, add, edit, delete, e-mail, print and reorder files; edits and deletes go to the
' server first and only then touch the local table.
Imports DevExpress.Pdf
Imports DevExpress.XtraReports.UI
Imports System.IO

Public Class frmDigital
    ''' <summary>
    ''' Holds the file list bound to the grid; rows carry chave, coddoc, nomearquivo and descricao,
    ''' and grid row indexes are used directly as indexes into this table.
    ''' </summary>
    Public tbDigital As New DataTable
    Public tbExtensao As New DataTable
    Public tbOrigem As New DataTable
    ''' <summary>
    ''' Document-type lookup, searched by chave to turn a row's coddoc into the description shown
    ''' when deleting.
    ''' </summary>
    Public tbDigitalDoc As New DataTable
    ''' <summary>
    ''' Gate for GridView1_FocusedRowChanged; while False, focus changes made by code during loads,
    ''' inserts and deletes do not trigger a preview.
    ''' </summary>
    Public wl_atualizalinha As Boolean
    ''' <summary>
    ''' True while a freshly loaded image should keep Squeeze sizing on the next zoom change;
    ''' ZoomTrackBarControl1_EditValueChanged clears it.
    ''' </summary>
    Dim wl_Squeeze As Boolean = True


    Private Sub frmDigital_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wl_falta_dataset As Boolean = False

        If stDigital.arquivosonline Then
            Me.Text = "Arquivo Digital - Online"
        Else
            Me.Text = "Arquivo Digital"
        End If

        ' Turned off so the grid binding below cannot fire previews before the tables are ready;
        ' it is turned back on at the end of this method.
        wl_atualizalinha = False

        carregar_layout_grid(GridView1, MyBase.Name)
        tipo_visualizacao()

        ' Lookup tables load first, because the file list and the delete confirmation depend on
        ' tbDigitalDoc; if either load fails the form is disposed.
        If Not carrega_dataset() Then
            MyBase.Dispose()
        Else
            If stDigital.origem = 99 Then
                ' wl_falta_dataset receives the loader's result, so True here means the list
                ' loaded and had rows.
                wl_falta_dataset = carrega_digital_geral()
            Else
                wl_falta_dataset = carrega_digital()
            End If

            If Not wl_falta_dataset Then
                MyBase.Dispose()
            Else
                selecionar_linha_grid(0)
                exibir_preview(0)
            End If
        End If

        wl_atualizalinha = True

        ' Everything is enabled first so that liberar_bloquear_botoes and then view-only mode can
        ' narrow it; this order lets somentevisualizar have the last word.
        navIncluir.Enabled = True
        navAlterar.Enabled = True
        navExcluir.Enabled = True
        navIncluirLote.Enabled = True
        fraOrdem.Enabled = True

        liberar_bloquear_botoes(NavBarControl1)

        If stDigital.somentevisualizar Then
            navIncluir.Enabled = False
            navAlterar.Enabled = False
            navExcluir.Enabled = False
            navIncluirLote.Enabled = False
            fraOrdem.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Picks the layout: the preview pane appears only when preview is on and files are local, and
    ''' in that case the window is maximized and label1 is cut to 35 characters. Returns True in
    ''' every case.
    ''' </summary>
    Function tipo_visualizacao() As Boolean
        ' defienir layout de exibição
        If stDigital.preview And Not stDigital.arquivosonline Then
            LabelControl1.Text = Mid(stDigital.label1, 1, 35)
            LabelControl2.Text = stDigital.label2
            fraPreview.Visible = True
            fraDados.Dock = DockStyle.Left
            Me.WindowState = FormWindowState.Maximized
        Else
            LabelControl1.Text = stDigital.label1
            LabelControl2.Text = stDigital.label2
            Me.WindowState = FormWindowState.Normal
            fraPreview.Visible = False
            fraDados.Dock = DockStyle.Fill
            MyBase.CenterToParent()
        End If

        Return True
    End Function

    ''' <summary>
    ''' Focuses and selects only row wn_linha; returns False without touching the grid when
    ''' tbDigital is empty.
    ''' </summary>
    Function selecionar_linha_grid(wn_linha As Integer) As Boolean
        ' selecionar a linha da grid que foi passada no parâmetro wn_linha
        If tbDigital.Rows.Count = 0 Then Return False

        GridView1.FocusedRowHandle = wn_linha
        GridView1.ClearSelection()
        GridView1.SelectRow(wn_linha)
        GridView1.Focus()

        Return True
    End Function

    ''' <summary>
    ''' Fetches the extension, origin and document lookups for the client, restricting the documents
    ''' to stDigital.origem. It returns True only when all three tables have rows.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' carrega os dataset extensao, origem e digitaldoc
        tbExtensao.Rows.Clear()
        tbOrigem.Rows.Clear()
        tbDigitalDoc.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbExtensao = webservicelocal.dsDigital_digital_extensao(wc_wregcliente)
                tbOrigem = webservicelocal.dsDigital_digital_origem(wc_wregcliente)
                tbDigitalDoc = webservicelocal.dsDigital_digital_doc_chaveorigem(wc_wregcliente, stDigital.origem)
            Else
                Dim lkJS As New webSyteLio.ServiceSoapClient
                lkJS = criar_obj_web(0)
                tbExtensao = lkJS.dsDigital_digital_extensao(wc_wregcliente)
                tbOrigem = lkJS.dsDigital_digital_origem(wc_wregcliente)
                tbDigitalDoc = lkJS.dsDigital_digital_doc_chaveorigem(wc_wregcliente, stDigital.origem)
            End If
            ' The wait indicator is closed on both the success path and the Catch path, so it is
            ' never left open.
            fechar_aguardando()

            ' If any one of the three tables is empty, the whole load fails, and the binding
            ' sources keep their previous data sources.
            If tb_Vazia(tbExtensao) Or tb_Vazia(tbOrigem) Or tb_Vazia(tbDigitalDoc) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            DigitalextensaoBindingSource.DataSource = tbExtensao
            DigitalorigemBindingSource.DataSource = tbOrigem
            DigitaldocBindingSource.DataSource = tbDigitalDoc

            Return True
        Catch err As Exception
            fechar_aguardando()
            erro_comum(err.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the files for a single record (origin plus codorigem) and binds them. It returns False
    ''' on an exception or an empty result; the declared return type is Object, but the value is
    ''' always a Boolean.
    ''' </summary>
    Function carrega_digital()
        tbDigital.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDigital = webservicelocal.dsDigital_digital_por_origem(wc_wregcliente, stDigital.origem, stDigital.codorigem)
            Else
                Dim lkJS As New webSyteLio.ServiceSoapClient
                lkJS = criar_obj_web(0)
                tbDigital = lkJS.dsDigital_digital_por_origem(wc_wregcliente, stDigital.origem, stDigital.codorigem)
            End If

            fechar_aguardando()

            If tb_Vazia(tbDigital) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            DigitalBindingSource.DataSource = tbDigital

            Return True
        Catch err As Exception
            fechar_aguardando()
            erro_comum(err.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Same pattern as carrega_digital, but it lists every file of the client for codorigem without
    ''' filtering by origin; it is used when origem is 99.
    ''' </summary>
    Function carrega_digital_geral()
        tbDigital.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDigital = webservicelocal.dsDigital_digital_geral_cliente(wc_wregcliente, stDigital.codorigem)
            Else
                Dim lkJS As New webSyteLio.ServiceSoapClient
                lkJS = criar_obj_web(0)
                tbDigital = lkJS.dsDigital_digital_geral_cliente(wc_wregcliente, stDigital.codorigem)
            End If

            fechar_aguardando()

            If tb_Vazia(tbDigital) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            DigitalBindingSource.DataSource = tbDigital

            Return True
        Catch err As Exception
            fechar_aguardando()
            erro_comum(err.Message)
            Return False
        End Try
    End Function

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Dim wn_linha As Integer

        ' Skipped while code is repositioning the grid, and skipped on invalid rows such as group
        ' or filter rows.
        If Not wl_atualizalinha Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub

        wn_linha = wn_linhadev(GridView1)
        exibir_preview(wn_linha)
    End Sub

    ''' <summary>
    ''' Fills the name and description labels and shows the file at tbDigital row wn_linha in either
    ''' PdfViewer1 or pctDigital. It returns False when preview is off, files are online, the table
    ''' is empty, the file is missing, or loading fails.
    ''' </summary>
    Public Function exibir_preview(wn_linha As Integer) As Boolean
        Dim wc_origempasta, wc_arquivopdf, wc_extensao As String

        If Not stDigital.preview Then Return False

        If stDigital.arquivosonline Then Return False

        ' With no rows, both viewers are hidden and the labels are cleared, so nothing from the
        ' previous file stays on screen.
        If tbDigital.Rows.Count = 0 Then
            PdfViewer1.Visible = False
            pctDigital.Visible = False
            lblNome.Text = ""
            lblObs.Text = ""
            Return False
        End If


        lblNome.Text = tbDigital.Rows(wn_linha)("nomearquivo")
        lblObs.Text = tbDigital.Rows(wn_linha)("descricao")

        wc_origempasta = stDigital.pastadigital
        ' The path is the configured folder, a backslash, and the trimmed file name, so trailing
        ' blanks stored in nomearquivo do not break the lookup.
        wc_arquivopdf = wc_origempasta & "\" & Trim(tbDigital.Rows(wn_linha)("nomearquivo"))

        Dim wd_file As New FileInfo(wc_arquivopdf)

        ' When the file is missing, both viewers are hidden, but the labels above still show that
        ' row's name and description.
        If Not wd_file.Exists Then
            PdfViewer1.Visible = False
            pctDigital.Visible = False

            Return False
        End If

        ' The extension is uppercased so that "pdf" and "PDF" reach the same Case; whatever
        ' conteudo_linha_apostexto returns after "." decides the branch.
        wc_extensao = pegar_extensao(wc_arquivopdf)
        wc_extensao = UCase(wc_extensao)

        Select Case wc_extensao
            Case "PDF"
                Try
                    PdfViewer1.LoadDocument(wc_arquivopdf)
                    PdfViewer1.ZoomMode = CType(2, DevExpress.XtraPdfViewer.PdfZoomMode)
                    ' After the zoom mode is set, the slider is aligned with the zoom factor the
                    ' viewer chose, so later slider moves start from the displayed zoom.
                    ZoomTrackBarControl1.Value = CInt(PdfViewer1.ZoomFactor)
                    PdfViewer1.Visible = True
                    pctDigital.Visible = False
                Catch ex As Exception
                    PdfViewer1.Visible = False
                    pctDigital.Visible = False
                    Return False
                End Try


            Case "JPG", "BMP", "GIF", "PNG", "TIF", "JPEG"
                Try
                    ' The bytes are read into memory first, so the image is built from a copy and
                    ' does not keep the file on disk open.
                    pctDigital.Image = Image.FromStream(New MemoryStream(IO.File.ReadAllBytes(wc_arquivopdf)))

                    ' Re-arms the Squeeze exception in ZoomTrackBarControl1_EditValueChanged for
                    ' this image. The slider reset can itself raise EditValueChanged when it
                    ' changes the value while pctDigital is already visible, so it runs first.
                    ZoomTrackBarControl1.Value = 100
                    wl_Squeeze = True
                    pctDigital.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
                    PdfViewer1.Visible = False
                    pctDigital.Visible = True

                Catch ex As Exception
                    ' Clearing and refreshing the picture removes any previous image that would
                    ' otherwise remain after a failed load.
                    pctDigital.Image = Nothing
                    pctDigital.Refresh()

                    PdfViewer1.Visible = False
                    pctDigital.Visible = False
                    Return False
                End Try
            ' Other extensions hide both viewers but still return True, since showing nothing is
            ' the expected result for them.
            Case Else
                PdfViewer1.Visible = False
                pctDigital.Visible = False

        End Select

        Return True
    End Function


    ''' <summary>
    ''' Returns the embedded resource with that exact name from this assembly, or Nothing if no such
    ''' resource exists.
    ''' </summary>
    Private Shared Function GetResourceStream(ByVal resourceName As String) As Stream
        ' Constrói Fluxo de dados para exibição do PDF conforme nome do arquivo
        ' Parameters:
        '   resourceName - Nome do arquivo PDF
        ' Returns:
        '   Fluxo de dados
        Return System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
    End Function

    ''' <summary>
    ''' Returns whatever conteudo_linha_apostexto yields for the name with "." as the separator,
    ''' with no change of case.
    ''' </summary>
    Function pegar_extensao(wc_nomearquivo As String) As String
        ' retorna a extensao do arquivo
        Dim wc_extensao As String = ""

        wc_extensao = conteudo_linha_apostexto(wc_nomearquivo, ".")

        Return wc_extensao
    End Function

    ''' <summary>
    ''' Opens the selected file in the program that Windows associates with it. Online files are
    ''' first downloaded to a temporary copy; local files are opened straight from the digital
    ''' folder.
    ''' </summary>
    Private Sub navVisualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVisualizar.LinkClicked
        Dim wc_origempasta, wc_arquivopdf As String   ' endereco completo fonte

        If tbDigital.Rows.Count = 0 Then Exit Sub

        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Selecione um arquivo.")
            Exit Sub
        End If

        Dim dr As DataRow = tbDigital.Rows(wn_linhadev(GridView1))

        wc_arquivopdf = ""

        If stDigital.arquivosonline Then
            Dim wc_nomedocumento As String

            wc_nomedocumento = Trim(dr("nomearquivo"))
            ' Returns the path of the temporary copy, or the sentinel "ERRO" when authentication
            ' or download fails.
            wc_arquivopdf = downloadarquivoprovisorio(wc_nomedocumento)

            If wc_arquivopdf = "ERRO" Then Exit Sub

            Dim wfs_file As New FileInfo(wc_arquivopdf)

            If Not wfs_file.Exists Then
                mensagem("Atenção", "Não foi possível encontrar o arquivo " & wc_arquivopdf)
            Else
                Try
                    Process.Start(wc_arquivopdf)
                Catch ex As Exception
                    erro_comum(ex.Message)
                End Try
            End If

        Else
            wc_origempasta = stDigital.pastadigital
            wc_arquivopdf = wc_origempasta & "\" & Trim(dr("nomearquivo"))

            Dim wd_file As New FileInfo(wc_arquivopdf)

            If Not wd_file.Exists Then
                mensagem("Atenção!", "Arquivo não encontrado.")
                Exit Sub
            End If

            Try
                Process.Start(wc_arquivopdf)
            Catch ex As Exception
                mensagem("Atenção!", "Não foi possivel abrir o arquivo.")
            End Try

        End If

        dr = Nothing

    End Sub

    ''' <summary>
    ''' Only available with the server folder. The include form reports its result through
    ''' stDigital.confirma, and row events stay suppressed while it is open.
    ''' </summary>
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        If stDigital.local Then
            mensagem("Atenção!", "Você só pode INCLUIR novos arquivos quando está usando a Pasta Digital do Servidor.")
            Exit Sub
        End If

        wl_atualizalinha = False

        stDigital.confirma = False
        stDigital.operacao = "I"

        abrir_form(frmDigitalIncluir, True)

        If Not stDigital.confirma Then
            wl_atualizalinha = True
            Exit Sub
        End If

        ' After a confirmed insert, the last row of tbDigital is focused and previewed.
        selecionar_linha_grid(tbDigital.Rows.Count - 1)
        exibir_preview(tbDigital.Rows.Count - 1)


        wl_atualizalinha = True
    End Sub

    ''' <summary>
    ''' Passes coddoc and the description to the edit form through stDigital, then saves the
    ''' confirmed values on the server using the row's chave. The grid row is updated only after the
    ''' server accepts the change.
    ''' </summary>
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        Dim wn_chaveregatualizar As Integer
        Dim wl_alterar_ok As Boolean = True

        If tbDigital.Rows.Count = 0 Then Exit Sub

        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Selecione um arquivo.")
            Exit Sub
        End If

        ' posiciona os servicos
        stDigital.confirma = False
        stDigital.operacao = "A"
        stDigital.coddoc = CInt(tbDigital.Rows(wn_linhadev(GridView1))("coddoc"))
        stDigital.obs = tbDigital.Rows(wn_linhadev(GridView1))("descricao")


        abrir_form(frmDigitalAlterar, True)

        If Not stDigital.confirma Then Exit Sub

        ' The chave is read after the modal form closes, which relies on the focused row being
        ' unchanged.
        wn_chaveregatualizar = tbDigital.Rows(wn_linhadev(GridView1))("chave")

        Dim dt_ultimo As New DataTable
        wl_alterar_ok = True

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_ultimo = webservicelocal.frmDigital_alterar(wc_wregcliente, wn_chaveregatualizar, stDigital.coddoc, stDigital.obs)
            Catch ex As Exception
                wl_alterar_ok = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim objwebSyteLio As New webSyteLio.ServiceSoapClient
                objwebSyteLio = criar_obj_web(0)
                dt_ultimo = objwebSyteLio.frmDigital_alterar(wc_wregcliente, wn_chaveregatualizar, stDigital.coddoc, stDigital.obs)
            Catch ex As Exception
                wl_alterar_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A transport failure is reported separately from a rejection by the server, which comes
        ' back as vf = False together with a message.
        If Not wl_alterar_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If dt_ultimo.Rows(0)("vf") = False Then
            erro_comum(dt_ultimo.Rows(0)("mensagem"))
            Exit Sub
        End If

        Dim dr As DataRow = tbDigital.Rows(wn_linhadev(GridView1))
        dr("coddoc") = stDigital.coddoc
        dr("descricao") = stDigital.obs
        ' AcceptChanges keeps the locally edited row from being marked as modified, because the
        ' server already holds these values.
        dr.AcceptChanges()
        dr = Nothing

        lblObs.Text = stDigital.obs
    End Sub


    ''' <summary>
    ''' Deletes the record on the server, then deletes the file from online storage or the local
    ''' folder, and finally removes the row and previews row 0. A failure to delete the local file
    ''' is reported, but the row is still removed.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        Dim wc_pesquisa, wc_Nomearquivo As String
        Dim wn_chaveregatualizar As Integer

        If tbDigital.Rows.Count = 0 Then Exit Sub

        If stDigital.local Then
            mensagem("Atenção!", "Você só pode EXCLUIR arquivos quando está usando a Pasta Digital do Servidor.")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Selecione um arquivo.")
            Exit Sub
        End If

        ' The confirmation shows the document description, found by matching the row's coddoc
        ' against tbDigitalDoc.chave, together with the file name.
        wc_pesquisa = find_dataset(tbDigitalDoc, "chave", "descricao", CInt(tbDigital.Rows(wn_linhadev(GridView1))("coddoc")))
        wc_Nomearquivo = tbDigital.Rows(wn_linhadev(GridView1))("nomearquivo")

        If Not confirma("Excluir Arquivo", "Deseja excluir: " & wc_pesquisa & vbCrLf & "Arquivo: " & wc_Nomearquivo, True) Then Exit Sub

        wn_chaveregatualizar = tbDigital.Rows(wn_linhadev(GridView1))("chave")

        Dim dt_ultimo As New DataTable
        Dim wl_excluir_ok As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_ultimo = webservicelocal.web_excluir_registro(wc_wregcliente, "digital", "chave", wn_chaveregatualizar)
            Catch ex As Exception
                wl_excluir_ok = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim objwebSyteLio As New webSyteLio.ServiceSoapClient
                objwebSyteLio = criar_obj_web(0)
                dt_ultimo = objwebSyteLio.web_excluir_registro(wc_wregcliente, "digital", "chave", wn_chaveregatualizar)
            Catch ex As Exception
                wl_excluir_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_excluir_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If dt_ultimo.Rows(0)("vf") = False Then
            erro_comum(dt_ultimo.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' aqui apaga o arquivo do servidor ou online
        Dim wc_nomedoarquivo As String
        If stDigital.arquivosonline Then
            wc_nomedoarquivo = Trim(tbDigital.Rows(wn_linhadev(GridView1))("nomearquivo"))
            ' Authentication is reset before ExcluirGoogleDrive is called.
            stDigital.autenticacaoefetuada = False
            ExcluirGoogleDrive(wc_nomedoarquivo)
        Else
            Dim wd_file As New FileInfo(stDigital.pastadigital & "\" & tbDigital.Rows(wn_linhadev(GridView1))("nomearquivo"))
            Try
                If wd_file.Exists Then wd_file.Delete()
            Catch ex As Exception
                erro_comum(Err.Description)
            End Try
        End If

        wl_atualizalinha = False
        ' Delete followed by AcceptChanges removes the row from the table completely instead of
        ' leaving it marked as deleted.
        tbDigital.Rows(wn_linhadev(GridView1)).Delete()
        tbDigital.AcceptChanges()

        selecionar_linha_grid(0)
        exibir_preview(0)
        wl_atualizalinha = True

    End Sub

    Private Sub navEmail_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEmail.LinkClicked
        If tbDigital.Rows.Count = 0 Then Exit Sub
        abrir_form(frmMailDigital, True)
    End Sub

    ''' <summary>
    ''' The batch include form reports through stDigital.confirma; on success the list is reloaded
    ''' by origin with carrega_digital.
    ''' </summary>
    Private Sub navIncluirLote_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirLote.LinkClicked
        stDigital.confirma = False
        frmDigitalIncluirLote.ShowDialog()
        If stDigital.confirma Then carrega_digital()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' verifica itens vazios
        If Not linha_valida(GridView1) Then Exit Sub
        ' Prints whichever viewer is visible; images go through an rptPrintImage report preview.
        If PdfViewer1.Visible Then PdfViewer1.Print()

        If pctDigital.Visible Then
            Dim img As New rptPrintImage()
            img.XrPictureBox1.Image = pctDigital.Image

            img.ShowPreview()
        End If
    End Sub
    ''' <summary>
    ''' Applies the slider value as the PDF zoom factor, or as the image's ZoomPercent. For an
    ''' image, the first change after loading keeps Squeeze sizing; for example, after loading, a
    ''' move to 150 keeps Squeeze with ZoomPercent 150, and a later move to 200 switches to Clip
    ''' with 200.
    ''' </summary>
    Private Sub ZoomTrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles ZoomTrackBarControl1.EditValueChanged
        If PdfViewer1.Visible Then PdfViewer1.ZoomFactor = ZoomTrackBarControl1.Value

        If pctDigital.Visible Then
            If Not wl_Squeeze Then pctDigital.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Clip

            wl_Squeeze = False
            pctDigital.Properties.ZoomPercent = ZoomTrackBarControl1.Value
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Downloads the named file to CurDir()\tempdigital\Digital plus a random number padded by
    ''' strzeron to 5 characters, plus the original extension, and returns that path. It returns
    ''' "ERRO" if authentication or the download fails.
    ''' </summary>
    Function downloadarquivoprovisorio(wc_nomearquivo As String) As String
        Dim wc_nome_pdfprovisorio, wc_extensao As String

        If Not AutenticarGoogleDrive(True) Then Return "ERRO"

        Dim wn_random As Integer
        Dim wc_randomnumero As String

        wn_random = GetRandom()
        wc_randomnumero = strzeron(wn_random, 5)

        wc_extensao = conteudo_linha_apostexto(wc_nomearquivo, ".")
        wc_nome_pdfprovisorio = CurDir() & "\tempdigital\Digital" & wc_randomnumero & "." & wc_extensao

        Dim wd_file As New FileInfo(wc_nome_pdfprovisorio)

        If Not DownloadGoogleDrive(wc_nomearquivo, wc_nome_pdfprovisorio) Then Return "ERRO"

        Return wc_nome_pdfprovisorio
    End Function
    ''' <summary>
    ''' Moves the focused record one place up in ordemdigital, then reloads the list and focuses the
    ''' row above wn_reg_move.
    ''' </summary>
    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim wn_reg_atual, wn_reg_validacao As Integer

        ' linha selecionada
        If Not linha_valida(GridView1) Then Exit Sub

        ' com filtro ativo não é possível ordenar
        wn_reg_validacao = GridView1.ActiveFilter.Count
        If wn_reg_validacao <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        ' com coluna ordenada não é possível ordenar
        wn_reg_validacao = GridView1.SortedColumns.Count
        If wn_reg_validacao <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum coluna com ordenação própria.")
            Exit Sub
        End If
        wn_reg_atual = GridView1.FocusedRowHandle

        If move_para_cima_dev(tbDigital, "chave", "ordemdigital", "digital", wn_reg_atual) Then
            carrega_digital()
            GridView1.FocusedRowHandle = wn_reg_move - 1
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the move-up button: it moves the record one place down and then focuses the row
    ''' below wn_reg_move.
    ''' </summary>
    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wn_reg_atual, wn_reg_validacao As Integer

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' com filtro ativo não é possível ordenar
        wn_reg_validacao = GridView1.ActiveFilter.Count
        If wn_reg_validacao <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        ' com coluna ordenada não é possível ordenar
        wn_reg_validacao = GridView1.SortedColumns.Count
        If wn_reg_validacao <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum coluna com ordenação própria.")
            Exit Sub
        End If

        wn_reg_atual = GridView1.FocusedRowHandle

        If move_para_baixo_dev(tbDigital, "chave", "ordemdigital", "digital", wn_reg_atual) Then
            carrega_digital()
            GridView1.FocusedRowHandle = wn_reg_move + 1
        End If

    End Sub

    ''' <summary>
    ''' The Static Random is created once per form instance and reused, so quick successive calls do
    ''' not repeat seeds; Next(1, 10000) returns a value from 1 to 9999.
    ''' </summary>
    Public Function GetRandom() As Integer
        Static Dim impWeb As New Random
        Return impWeb.Next(1, 10000)

    End Function

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are saved under the form name, which is the same key frmDigital_Load uses to
        ' restore them.
        salvar_layout_grid(GridView1, MyBase.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(MyBase.Name, True)
    End Sub

    Private Sub PdfViewer1_PasswordRequested(sender As Object, e As PdfPasswordRequestedEventArgs) Handles PdfViewer1.PasswordRequested

    End Sub

End Class
