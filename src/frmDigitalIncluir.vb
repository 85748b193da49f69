' Lets the user pick a file (from the default folder list, a suggested import file or a file
' dialog), previews it, and attaches it as a digital document to the current record. Confirming
' first asks the server to create the document record. The returned code builds the stored file
' name, and the file is then uploaded to Google Drive or copied to the digital folder. Settings
' and results pass through the shared stDigital structure and frmDigital's tables, and
' stDigital.confirma is set to True only on full success.
Imports System.IO
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraEditors
Imports DevExpress.Pdf
Public Class frmDigitalIncluir

    Private Sub frmDigitalIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wc_nomeorigem As String

        ' The origin description is looked up only to name the origin in the warning when no
        ' document types exist; the form then closes itself before anything else is set up.
        wc_nomeorigem = find_dataset(frmDigital.tbOrigem, "chave", "descricao", stDigital.origem)
        If frmDigital.tbDigitalDoc.Rows.Count = 0 Then
            mensagem("Atenção!", "Cadastre um tipo de documento digital para origem " & wc_nomeorigem & ".")
            Me.Dispose()
            Exit Sub
        End If

        DigitaldocBindingSource.DataSource = frmDigital.tbDigitalDoc
        ' Operation "I" starts with the first document type and empty notes; any other operation
        ' reloads the type and notes already held in stDigital.
        If stDigital.operacao = "I" Then
            Me.LookUpEdit1.EditValue = frmDigital.tbDigitalDoc.Rows(0)("chave")
            Me.TextEdit1.Text = ""
        Else
            Me.LookUpEdit1.EditValue = stDigital.coddoc
            Me.TextEdit1.Text = stDigital.obs
        End If
        Me.lblEscolhido.Text = ""

        listar_arquivos_pasta_padrao()

        Me.HyperlinkLabelControl1.Text = stImporta.arquivo

        Me.PdfViewer2.Visible = False
        Me.pctDigital.Visible = False

        ' With preview on, the data panel docks left and the form widens from 700 to 1000 so the
        ' preview frame fits beside it.
        If stDigital.preview Then
            Me.fraPreview.Visible = True
            Me.fraDados.Dock = DockStyle.Left
            Me.Size = New Point(1000, 650)
        Else
            Me.fraPreview.Visible = False
            Me.fraDados.Dock = DockStyle.Fill
            Me.Size = New Point(700, 650)
        End If
        Me.CenterToParent()
    End Sub

    ''' <summary>
    ''' Returns False without touching the list when no default folder is set; otherwise it rebuilds
    ''' the list and returns True even if reading the folder failed.
    ''' </summary>
    Function listar_arquivos_pasta_padrao() As Boolean
        If stDigital.pastapadrao = "" Then Return False
        Dim dir As New DirectoryInfo(stDigital.pastapadrao)

        ' Clearing first keeps repeated calls from duplicating rows; if GetFiles throws, the list
        ' stays empty.
        Me.DsImporta.lista_arquivos.Rows.Clear()
        Try
            Dim files() As FileInfo = dir.GetFiles("*.*")
            Dim fi As FileInfo
            For c As Integer = 0 To files.Length - 1
                fi = files.GetValue(c)
                Me.DsImporta.lista_arquivos.Rows.Add()
                ' Rows.Add() with no arguments appends a blank row, so the last row is the one
                ' just added and is filled here.
                With Me.DsImporta.lista_arquivos.Rows(Me.DsImporta.lista_arquivos.Rows.Count - 1)
                    .Item("arquivo") = fi.Name
                    .Item("data") = fi.LastWriteTime
                End With
            Next
        Catch ex As Exception

        End Try

        Return True

    End Function

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        If linha_valida(GridView1) = False Then Exit Sub
        ' The grid holds bare file names, so the full path is rebuilt by joining the default
        ' folder and the name with a backslash.
        Me.lblEscolhido.Text = stDigital.pastapadrao & "\" & Me.DsImporta.lista_arquivos.Rows.Item(wn_linhadev(GridView1)).Item("arquivo")
        exibir_preview(Me.lblEscolhido.Text)
    End Sub

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl1.Click
        Me.lblEscolhido.Text = Me.HyperlinkLabelControl1.Text
        exibir_preview(Me.lblEscolhido.Text)
    End Sub

    Private Sub navBuscar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBuscar.LinkClicked
        Dim wc_pathinicial As String
        ' With no default folder the dialog opens at "c:".
        wc_pathinicial = IIf(stDigital.pastapadrao = "", "c:", stDigital.pastapadrao)

        OpenFileDialog1.InitialDirectory = wc_pathinicial
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = "" ' limpa último arquivo escolhido

        OpenFileDialog1.ShowDialog()
        ' Because FileName was cleared before ShowDialog, an empty name here means the dialog was
        ' cancelled.
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub
        Me.lblEscolhido.Text = OpenFileDialog1.FileName

        exibir_preview(Me.lblEscolhido.Text)

    End Sub


    Private Sub navConfirma_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirma.LinkClicked
        Dim wc_arquivoescolhido As String

        Me.lblEscolhido.Text = Trim(Me.lblEscolhido.Text)

        If Me.lblEscolhido.Text = "" Then
            mensagem("Atenção!", "Escolha um arquivo para inclusão.")
            Exit Sub
        End If
        ' The path is checked again because the file may have been moved or deleted after it was
        ' chosen.
        Dim wfileinfo As New FileInfo(Me.lblEscolhido.Text)
        If wfileinfo.Exists = False Then
            mensagem("Atenção!", "Arquivo escolhido não está mais disponível para inclusão.")
            Exit Sub
        End If

        If stDigital.arquivosonline Then ' se arquivos online, verificar o tamanho
            ' Only online storage has a size cap: a file of 51,200,000 bytes passes and one of
            ' 51,200,001 bytes is rejected.
            If wfileinfo.Length > 51200000 Then
                mensagem("Atenção!", "Tamanho máximo permitido para o arquivo é de 50 Mb.")
                Exit Sub
            End If
        End If

        ' para o wc_arquivoescolhido, temos tudo para incluir o registro de visualização, nome do arquivo no servidor, e obs
        stDigital.coddoc = Me.LookUpEdit1.EditValue
        stDigital.obs = Trim(Me.TextEdit1.Text)
        wc_arquivoescolhido = Me.lblEscolhido.Text

        Dim wchaveextensao As Integer
        Dim wextensao, wnomearquivogravado, wprefixoorigem As String
        ' primeiro descobrir qual a chave da extensão
        Dim j As Integer
        ' For "C:\docs\nota.pdf" GetExtension gives ".pdf", Mid drops the dot, and UCase gives
        ' "PDF", which is matched against tbExtensao; a file with no extension gives an empty
        ' string.
        wextensao = System.IO.Path.GetExtension(Me.lblEscolhido.Text)
        wextensao = Trim(wextensao)
        wextensao = Mid(wextensao, 2)
        wextensao = UCase(wextensao)

        ' Stays 0 when no row of tbExtensao matches the extension.
        wchaveextensao = 0
        For j = 0 To frmDigital.tbExtensao.Rows.Count - 1
            Dim row As DataRow = frmDigital.tbExtensao.Rows(j)
            If wextensao = Trim(row("extensao")) Then
                wchaveextensao = row("chave")
                Exit For
            End If
        Next j

        ' antes de incluir o documento digital, montar o nome do arquivo de gravação
        wprefixoorigem = ""
        For j = 0 To frmDigital.tbOrigem.Rows.Count - 1
            Dim row As DataRow = frmDigital.tbOrigem.Rows(j)
            If stDigital.origem = row("chave") Then
                wprefixoorigem = row("prefixo")
                Exit For
            End If
        Next j
        Dim wconf As Boolean = True
        Dim tbdigital As New DataTable
        ' Access type "D" calls webservicelocal directly; any other type goes through the SOAP
        ' client built by criar_obj_web. Both send the same arguments and both set wconf to False
        ' on any exception.
        If wc_tipoacesso = "D" Then
            Try
                'Abertura do aguardando antigo
                exibir_aguardando()

                tbdigital = webservicelocal.frmDigital_incluir(wc_wregcliente, stDigital.origem, stDigital.codorigem, stDigital.coddoc, wchaveextensao, wprefixoorigem, wextensao, stDigital.obs)
            Catch ex As Exception
                wconf = False
            Finally
                'Fechamento do aguardando antigo
                fechar_aguardando()
            End Try

        Else
            Try
                'Abertura do aguardando antigo
                exibir_aguardando()
                Dim objweb As New webSyteLio.ServiceSoapClient
                objweb = criar_obj_web(0)
                With objweb
                    tbdigital = .frmDigital_incluir(wc_wregcliente, stDigital.origem, stDigital.codorigem, stDigital.coddoc, wchaveextensao, wprefixoorigem, wextensao, stDigital.obs)
                End With
            Catch ex As Exception
                wconf = False
            Finally
                'Fechamento do aguardando antigo
                fechar_aguardando()
            End Try
        End If

        If wconf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row must carry vf, mensagem and codigo; vf False means the server
        ' refused the insert, and its message is shown.
        If tbdigital.Rows(0)("vf") = False Then
            erro_comum(tbdigital.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The stored name is prefix, then the returned code passed through strzeron with width 8,
        ' then a dot and the extension.
        wnomearquivogravado = wprefixoorigem & strzeron(tbdigital.Rows(0)("codigo"), 8) & "." & wextensao

        ' The database record already exists at this point, so a failed upload or copy leaves it
        ' without its file, and the messages say so.
        If stDigital.arquivosonline Then
            wconf = gravar_documento_online(wc_arquivoescolhido, wnomearquivogravado)
            If wconf = False Then
                erro_comum("O arquivo foi incluído no Banco de Dados, mas não foi possível enviá-lo para a Pasta Online.")
                Exit Sub
            End If
        Else
            Try
                Dim finew As New FileInfo(wc_arquivoescolhido)
                ' Overwrites any file of the same name in the digital folder.
                finew.CopyTo(stDigital.pastadigital & "\" & wnomearquivogravado, True)
            Catch ex As Exception
                erro_comum("O arquivo foi incluído no Banco de Dados, mas não foi possível copiá-lo na Pasta Digital.")
                Exit Sub
            End Try
        End If

        ' The new record is mirrored into frmDigital's table so the calling form can show it
        ' without asking the server again.
        frmDigital.tbDigital.Rows.Add()
        With frmDigital.tbDigital.Rows(frmDigital.tbDigital.Rows.Count - 1)
            .Item("chave") = tbdigital.Rows(0)("codigo")
            .Item("chaveextensao") = wchaveextensao
            .Item("origem") = stDigital.origem
            .Item("coddoc") = stDigital.coddoc
            .Item("codorigem") = stDigital.codorigem
            .Item("nomearquivo") = wnomearquivogravado
            .Item("data") = Today
            .Item("descricao") = stDigital.obs
        End With
        ' AcceptChanges marks the appended row as unchanged, so it is not treated as a pending
        ' insert.
        frmDigital.tbDigital.AcceptChanges()

        stDigital.confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True only when the temporary copy, authentication and upload all finish without an
    ''' exception; the waiting indicator is closed on every return path.
    ''' </summary>
    Public Function gravar_documento_online(wc_nomearquivoescolhido As String, wc_nomearquivogravado As String) As Boolean
        Dim wcret As Boolean = False
        exibir_aguardando()

        Try
            'fazendo a copia de qualquer extensão para a pasta de temporario
            Dim wfileinfo As New FileInfo(wc_nomearquivoescolhido)
            ' The file is first copied under its stored name into tempdigital below the current
            ' directory, so the upload uses the final name; an existing copy is overwritten.
            wfileinfo.CopyTo(CurDir() & "\tempdigital\" & wc_nomearquivogravado, True)
            wc_nomearquivogravado = CurDir() & "\tempdigital\" & wc_nomearquivogravado
            If AutenticarGoogleDrive(False) = False Then
                fechar_aguardando()
                Return False
            End If
            Dim caminho As String = wc_nomearquivogravado
            Dim meuArquivoGoogle As New Google.Apis.Drive.v3.Data.File()
            Dim pastas As New List(Of String)()
            pastas.Add(stDigital.pasta_google)
            meuArquivoGoogle.Name = Path.GetFileName(caminho)
            meuArquivoGoogle.MimeType = MimeTypes.MimeTypeMap.GetMimeType(Path.GetExtension(caminho))
            meuArquivoGoogle.Parents = pastas
            Using fileStream = New FileStream(caminho, FileMode.Open, FileAccess.Read)
                ' The Drive folder is searched for a file with the same name, so a repeated upload
                ' replaces that file's content instead of creating a duplicate.
                Dim idg() As String = ProcurarArquivoIdGoogleDrive(meuArquivoGoogle.Name, False)
                Dim solicitacao As Google.Apis.Upload.ResumableUpload(Of Google.Apis.Drive.v3.Data.File, Google.Apis.Drive.v3.Data.File)
                If idg Is Nothing OrElse Not idg.Any Then ' Arquivo não encontrado
                    solicitacao = Servico.Files.Create(meuArquivoGoogle, fileStream, meuArquivoGoogle.MimeType)
                Else
                    ' The Drive v3 update call does not accept writes to parents, so parents are
                    ' cleared and the existing file keeps its folder.
                    meuArquivoGoogle.Parents = Nothing
                    solicitacao = Servico.Files.Update(meuArquivoGoogle, idg.First, fileStream, meuArquivoGoogle.MimeType)
                End If
                solicitacao.Upload()
            End Using
            wcret = True
        Catch ex As Exception
            wcret = False
        End Try

        fechar_aguardando()
        Return wcret

    End Function

    ''' <summary>
    ''' Returns False when preview is off, the file is missing or loading fails; in those cases both
    ''' viewers are hidden.
    ''' </summary>
    Function exibir_preview(wc_arquivo As String) As Boolean


        If stDigital.preview = False Then
            Return False
        End If

        Dim wc_extensao As String
        Dim wfileinfo As New FileInfo(wc_arquivo)
        If wfileinfo.Exists = False Then
            Me.PdfViewer2.Visible = False
            Me.pctDigital.Visible = False
            Return False
        End If


        ' The extension is upper-cased so "pdf" and "PDF" pick the same branch.
        wc_extensao = pegar_extensao(wc_arquivo)
        wc_extensao = UCase(wc_extensao)
        Select Case wc_extensao
            Case "PDF"
                Try
                    Me.PdfViewer2.LoadDocument(wc_arquivo)
                    Me.PdfViewer2.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.ActualSize
                    Me.PdfViewer2.Visible = True
                    Me.pctDigital.Visible = False
                Catch ex As Exception
                    Me.PdfViewer2.Visible = False
                    Me.pctDigital.Visible = False
                    Return False
                End Try
            Case "JPG", "BMP", "GIF", "PNG", "TIF", "JPEG"
                Try
                    ' The bytes are read into a memory stream so the picture does not keep the
                    ' source file locked while it is shown.
                    Me.pctDigital.Image = Image.FromStream(New MemoryStream(IO.File.ReadAllBytes(wc_arquivo)))
                    Me.pctDigital.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
                    Me.PdfViewer2.Visible = False
                    Me.pctDigital.Visible = True
                Catch ex As Exception
                    Me.pctDigital.Image = Nothing
                    Me.pctDigital.Refresh()
                    Me.PdfViewer2.Visible = False
                    Me.pctDigital.Visible = False
                    Return False
                End Try
            ' Other extensions hide both viewers but still return True.
            Case Else
                Me.PdfViewer2.Visible = False
                Me.pctDigital.Visible = False

        End Select
        Return True
    End Function

    Function pegar_extensao(wc_nomearquivo As String) As String
        Dim wc_extensao As String = ""
        wc_extensao = conteudo_linha_apostexto(wc_nomearquivo, ".")
        Return wc_extensao
    End Function

    Private Sub navCancela_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancela.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub PdfViewer2_PasswordRequested(sender As Object, e As PdfPasswordRequestedEventArgs) Handles PdfViewer2.PasswordRequested

    End Sub
End Class
