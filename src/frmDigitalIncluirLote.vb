' Builds a batch of local files to attach as digital documents and, on confirmation, registers
' each checked file with a server call before copying it to the digital folder or uploading it to
' Google Drive. Files picked in the dialog become rows of DsDigital.digital_lote, each with an ok
' flag, a document key and a size in megabytes. Confirming runs consiste_campos first, then
' incluir_arquivo for each checked row, which depends on the shared stDigital settings and on
' lookup tables held by frmDigital.
Imports System.IO
Imports DevExpress.XtraEditors
Imports Google.Apis.Drive.v3.Data
Imports File = Google.Apis.Drive.v3.Data.File
Imports MimeTypes
Imports Google.Apis.Drive.v3

Public Class frmDigitalIncluirLote
    ''' <summary>
    ''' Starts each batch with an empty list and binds the document choices to
    ''' frmDigital.tbDigitalDoc, so that table must already be filled when this form opens.
    ''' </summary>
    Private Sub frmDigitalIncluirLote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DsDigital.digital_lote.Rows.Clear()
        DigitaldocBindingSource.DataSource = frmDigital.tbDigitalDoc
    End Sub
    Private Sub navBuscar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBuscar.LinkClicked
        OpenFileDialog1.InitialDirectory = IIf(stDigital.pastapadrao = "", "c:", stDigital.pastapadrao)
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Multiselect = True
        OpenFileDialog1.ShowDialog()
        ' A cancelled dialog leaves FileName empty, so nothing is added.
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub
        For Each Arquivo In OpenFileDialog1.FileNames
            DsDigital.digital_lote.Rows.Add()
            With DsDigital.digital_lote.Rows(DsDigital.digital_lote.Rows.Count - 1)
                .Item("ok") = True
                .Item("nomearquivo") = Arquivo
                ' Every new row defaults to the key of the first row of frmDigital.tbDigitalDoc.
                .Item("coddoc") = frmDigital.tbDigitalDoc.Rows(0).Item("chave")
                .Item("descricao") = ""
                .Item("tamanho") = 0
            End With
        Next
        ' Sizes are recomputed for every row, not just the new ones, so rows from earlier
        ' selections are refreshed too.
        For i = 0 To DsDigital.digital_lote.Rows.Count - 1
            With DsDigital.digital_lote.Rows(i)
                preencher_tamanho(i, .Item("nomearquivo"))
            End With
        Next
    End Sub
    ''' <summary>
    ''' Stores the file size in whole megabytes. Math.Round uses banker's rounding, so 53,000,000
    ''' bytes (about 50.54 MB) becomes 51, and exactly 50.5 MB becomes 50.
    ''' </summary>
    Function preencher_tamanho(wn_linha As Integer, wn_arquivo As String) As Boolean
        Dim fi As New FileInfo(wn_arquivo)
        Dim Tamanho As Integer = Math.Round(fi.Length / 1048576, 0)
        DsDigital.digital_lote.Rows(wn_linha).Item("tamanho") = Tamanho
        Return True
    End Function
    Private Sub navConfirma_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirma.LinkClicked
        If consiste_campos() = False Then Exit Sub
        If confirma("Salvar", "Confirma inclusão dos arquivos digitais ?", True) = False Then Exit Sub
        For i = 0 To DsDigital.digital_lote.Rows.Count - 1
            With DsDigital.digital_lote.Rows(i)
                ' Unchecked rows are skipped. The first failure stops the batch, but files already
                ' included stay included and the form still closes.
                If .Item("ok") = True Then
                    If incluir_arquivo(i) = False Then Exit For
                End If
            End With
        Next
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Rejects an empty list or a list with nothing checked. When stDigital.arquivosonline is set,
    ''' it also rejects any checked file whose rounded size is over 50, so a 50.4 MB file (stored as
    ''' 50) passes.
    ''' </summary>
    Function consiste_campos() As Boolean
        Dim vn_arquivos As Integer = 0
        If DsDigital.digital_lote.Rows.Count = 0 Then
            mensagem("Atenção!", "Selecione os arquivos para inclusão.")
            Return False
        Else
            For i = 0 To DsDigital.digital_lote.Rows.Count - 1
                With DsDigital.digital_lote.Rows(i)
                    If .Item("ok") = True Then
                        vn_arquivos = vn_arquivos + 1
                        If stDigital.arquivosonline = True Then
                            If .Item("tamanho") > 50 Then
                                mensagem("Atenção!", "Não podem ser incluídos arquivos com mais de 50 Mb.")
                                Return False
                            End If
                        End If
                    End If
                End With
            Next
            If vn_arquivos = 0 Then
                mensagem("Atenção!", "Marque os arquivos para inclusão.")
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' The server record is created first, and the file is then copied or uploaded under a name
    ''' built from the returned code. If that second step fails, the record stays and the message
    ''' says so.
    ''' </summary>
    Function incluir_arquivo(wn_linha As Integer) As Boolean
        With DsDigital.digital_lote.Rows(wn_linha)
            stDigital.coddoc = .Item("coddoc")
            stDigital.obs = Trim(.Item("descricao"))
        End With
        Dim wn_arquivo = Trim(DsDigital.digital_lote.Rows(wn_linha).Item("nomearquivo"))
        Dim wn_extensao As String = Path.GetExtension(Trim(DsDigital.digital_lote.Rows(wn_linha).Item("nomearquivo")))
        wn_extensao = Trim(wn_extensao)
        ' Drops the leading dot and upper-cases the extension, so ".pdf" becomes "PDF" before it
        ' is compared with the trimmed values in tbExtensao.
        wn_extensao = Mid(wn_extensao, 2)
        wn_extensao = UCase(wn_extensao)
        ' Stays 0 when no extension row matches, and that 0 is sent to the server as is.
        Dim wregextensao As Integer = 0
        For i = 0 To frmDigital.tbExtensao.Rows.Count - 1
            With frmDigital.tbExtensao.Rows(i)
                If wn_extensao = Trim(.Item("extensao")) Then
                    wregextensao = .Item("chave")
                    Exit For
                End If
            End With
        Next
        ' Stays empty when no row of tbOrigem has a key equal to stDigital.origem, and the stored
        ' name then has no prefix.
        Dim wn_prefixo As String = ""
        For i = 0 To frmDigital.tbOrigem.Rows.Count - 1
            With frmDigital.tbOrigem.Rows(i)
                If stDigital.origem = .Item("chave") Then
                    wn_prefixo = .Item("prefixo")
                    Exit For
                End If
            End With
        Next
        Dim OK As Boolean = True
        Dim dt As New DataTable
        ' Access type "D" calls webservicelocal directly. Any other type goes through the SOAP
        ' client from criar_obj_web. Both calls take the same arguments and return a table whose
        ' first row carries vf, mensagem and codigo.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = webservicelocal.frmDigital_incluir(wc_wregcliente, stDigital.origem, stDigital.codorigem, stDigital.coddoc, wregextensao, wn_prefixo, wn_extensao, stDigital.obs)
            Catch ex As Exception
                OK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                dt = servico.frmDigital_incluir(wc_wregcliente, stDigital.origem, stDigital.codorigem, stDigital.coddoc, wregextensao, wn_prefixo, wn_extensao, stDigital.obs)
            Catch ex As Exception
                OK = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Any exception from either call is treated as a connection failure, and dt is never read
        ' in that case.
        If OK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If
        Dim wn_nomearquivogravado As String
        ' The stored name is the prefix, then strzeron of the server code with 8, then a dot and
        ' the upper-cased extension.
        wn_nomearquivogravado = wn_prefixo & strzeron(dt.Rows(0).Item("codigo"), 8) & "." & wn_extensao
        If stDigital.arquivosonline = True Then
            Dim wrg_salvar As Boolean = gravar_documento_online(wn_arquivo, wn_nomearquivogravado)
            If wrg_salvar = False Then
                erro_comum("O arquivo foi incluído no Banco de Dados, mas não foi possível enviá-lo para a Pasta Online.")
                Return False
            End If
        Else
            Try
                Dim fi As New FileInfo(wn_arquivo)
                ' Overwrites any file with the same name in stDigital.pastadigital.
                fi.CopyTo(stDigital.pastadigital & "\" & wn_nomearquivogravado, True)
            Catch ex As Exception
                erro_comum("O arquivo foi incluído no Banco de Dados, mas não foi possível copiá-lo na Pasta Digital.")
                Return False
            End Try
        End If
        ' Raised only after both the record and the file have been stored.
        stDigital.confirma = True
        Return True
    End Function
    ''' <summary>
    ''' Returns True only when the upload ran without throwing. The wait indicator is closed on
    ''' every exit.
    ''' </summary>
    Function gravar_documento_online(wc_nomearquivoescolhido As String, wc_nomearquivogravado As String) As Boolean
        Dim ok As Boolean = False
        exibir_aguardando()
        Try
            Dim fi As New FileInfo(wc_nomearquivoescolhido)
            ' Copies the file into tempdigital under the current directory using its stored name,
            ' so Path.GetFileName below yields that name for Drive.
            fi.CopyTo(CurDir() & "\tempdigital\" & wc_nomearquivogravado, True)
            wc_nomearquivogravado = CurDir() & "\tempdigital\" & wc_nomearquivogravado
            Dim autenticado As Boolean = AutenticarGoogleDrive(False)
            If autenticado = False Then
                fechar_aguardando()
                Return False
            End If

            Dim nomeArquivo As String = wc_nomearquivogravado

            Dim Arquivo As New File()
            Dim parents As New List(Of String)

            parents.Add(stDigital.pasta_google)
            Arquivo.Name = Path.GetFileName(nomeArquivo)

            Arquivo.MimeType = MimeTypeMap.GetMimeType(Path.GetExtension(nomeArquivo))

            Arquivo.Parents = parents

            Using stream = New FileStream(nomeArquivo, FileMode.Open, FileAccess.Read)
                ' Checks whether Drive already has a file with the same name, to decide between
                ' creating a new file and replacing an existing one.
                Dim arquivos As String() = ProcurarArquivoIdGoogleDrive(Arquivo.Name, False)

                Dim solicitacao As Google.Apis.Upload.ResumableUpload(Of File, File)

                If arquivos Is Nothing OrElse Not arquivos.Any Then
                    solicitacao = Servico.Files.Create(Arquivo, stream, Arquivo.MimeType)
                Else
                    ' Drive v3 does not accept parents in an update request body, so they are
                    ' cleared and the existing file keeps its folder.
                    Arquivo.Parents = Nothing
                    solicitacao = Servico.Files.Update(Arquivo, arquivos.First(), stream, Arquivo.MimeType)
                End If

                solicitacao.Upload()
            End Using
            ok = True
        Catch ex As Exception
            ok = False
        End Try
        fechar_aguardando()
        Return ok
    End Function
    Private Sub navCancela_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancela.LinkClicked
        ' With no rows there is nothing to lose, so the form closes without asking.
        If DsDigital.digital_lote.Rows.Count = 0 Then
            Me.Dispose()
        Else
            If confirma("Sair", "Deseja sair sem incluir ?", True) = True Then
                Me.Dispose()
            End If
        End If
    End Sub
End Class
