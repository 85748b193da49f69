Imports System.IO
Imports System.Threading
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Auth.OAuth2.Flows
Imports Google.Apis.Download
Imports Google.Apis.Drive.v3
Imports Google.Apis.Services
Imports Google.Apis.Util.Store

''' <summary>
''' The online digital folder (parametros.arquivosonline): the Google Drive folder whose id is
''' stDigital.pasta_google. AutenticarGoogleDrive builds Credenciais and Servico once; the other
''' routines find, download and delete the folder's files by their stored name.
''' The client secret is read from googledrive.json in the data folder and the user's token is kept
''' in its googledrive folder. The appSettings key googledrive_servidor, when present, gives the
''' root address of the Drive server (authorization, token and API under it; the client sends
''' uploads to upload/drive/v3/ under the host's root whatever the path).
''' </summary>
Module RotinasGoogleDrive

    Private wc_mensagemgoogle As String = "Não foi possível acessar a Pasta Online. Entre em contato com o Suporte."

    Public Function AutenticarGoogleDrive(ByVal wl_exibirmensagem As Boolean) As Boolean
        If stDigital.autenticacaoefetuada AndAlso Servico IsNot Nothing Then Return True

        Try
            Dim segredos As ClientSecrets
            Using wf_stream As New FileStream(CurDir() & "\googledrive.json", FileMode.Open, FileAccess.Read)
                segredos = GoogleClientSecrets.FromStream(wf_stream).Secrets
            End Using

            Dim wc_servidor As String = Trim(Configuration.ConfigurationManager.AppSettings("googledrive_servidor") & "")
            Dim inicializador As AuthorizationCodeFlow.Initializer
            If wc_servidor = "" Then
                inicializador = New GoogleAuthorizationCodeFlow.Initializer()
            Else
                If Not wc_servidor.EndsWith("/") Then wc_servidor = wc_servidor & "/"
                inicializador = New AuthorizationCodeFlow.Initializer(wc_servidor & "o/oauth2/v2/auth", wc_servidor & "token")
            End If
            inicializador.ClientSecrets = segredos
            inicializador.Scopes = New String() {DriveService.Scope.Drive}
            inicializador.DataStore = New FileDataStore(CurDir() & "\googledrive", True)

            Dim fluxo As IAuthorizationCodeFlow
            If wc_servidor = "" Then
                fluxo = New GoogleAuthorizationCodeFlow(CType(inicializador, GoogleAuthorizationCodeFlow.Initializer))
            Else
                fluxo = New AuthorizationCodeFlow(inicializador)
            End If
            Credenciais = New AuthorizationCodeInstalledApp(fluxo, New LocalServerCodeReceiver()).AuthorizeAsync("user", CancellationToken.None).Result

            Dim inicializadorservico As New BaseClientService.Initializer()
            inicializadorservico.HttpClientInitializer = Credenciais
            inicializadorservico.ApplicationName = "SyteLio"
            If wc_servidor <> "" Then inicializadorservico.BaseUri = wc_servidor & "drive/v3/"
            Servico = New DriveService(inicializadorservico)

            stDigital.autenticacaoefetuada = True
            Return True
        Catch ex As Exception
            Servico = Nothing
            stDigital.autenticacaoefetuada = False
            If wl_exibirmensagem Then erro_comum(wc_mensagemgoogle)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The ids of the files of the online folder with this name (none: an empty array), or Nothing
    ''' when the folder cannot be read.
    ''' </summary>
    Public Function ProcurarArquivoIdGoogleDrive(ByVal wc_nomearquivo As String, ByVal wl_exibirmensagem As Boolean) As String()
        Try
            Dim pedido As FilesResource.ListRequest = Servico.Files.List()
            pedido.Q = "name = '" & wc_nomearquivo.Replace("\", "\\").Replace("'", "\'") & "' and '" & stDigital.pasta_google & "' in parents and trashed = false"
            pedido.Fields = "files(id, name)"
            pedido.Spaces = "drive"
            Dim lista As Google.Apis.Drive.v3.Data.FileList = pedido.Execute()
            If lista.Files Is Nothing Then Return New String() {}
            Return lista.Files.Select(Function(f) f.Id).ToArray()
        Catch ex As Exception
            If wl_exibirmensagem Then erro_comum(wc_mensagemgoogle)
            Return Nothing
        End Try
    End Function

    Public Function DownloadGoogleDrive(ByVal wc_nomearquivo As String, ByVal wc_destino As String) As Boolean
        Dim ids() As String = ProcurarArquivoIdGoogleDrive(wc_nomearquivo, True)
        If ids Is Nothing Then Return False
        If ids.Length = 0 Then
            mensagem("Atenção!", "Arquivo não encontrado na Pasta Online.")
            Return False
        End If

        Try
            Directory.CreateDirectory(Path.GetDirectoryName(wc_destino))
            Dim progresso As IDownloadProgress
            Using wf_stream As New FileStream(wc_destino, FileMode.Create, FileAccess.Write)
                progresso = Servico.Files.Get(ids(0)).DownloadWithStatus(wf_stream)
            End Using
            If progresso.Status <> DownloadStatus.Completed Then
                File.Delete(wc_destino)
                erro_comum(wc_mensagemgoogle)
                Return False
            End If
            Return True
        Catch ex As Exception
            erro_comum(wc_mensagemgoogle)
            Return False
        End Try
    End Function

    Public Function ExcluirGoogleDrive(ByVal wc_nomearquivo As String) As Boolean
        If Not AutenticarGoogleDrive(True) Then Return False
        Dim ids() As String = ProcurarArquivoIdGoogleDrive(wc_nomearquivo, True)
        If ids Is Nothing Then Return False

        Try
            For Each wc_id As String In ids
                Servico.Files.Delete(wc_id).Execute()
            Next
            Return True
        Catch ex As Exception
            erro_comum(wc_mensagemgoogle)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Empties CurDir()\tempdigital, where the online files are copied to upload and downloaded to
    ''' view or send, and creates it when missing. A file still open is left for the next start.
    ''' </summary>
    Public Function deletar_arquivos_digitais_temporarios() As Boolean
        Try
            Dim pasta As New DirectoryInfo(CurDir() & "\tempdigital")
            If Not pasta.Exists Then
                pasta.Create()
                Return True
            End If
            For Each arquivo As FileInfo In pasta.GetFiles()
                Try
                    arquivo.Delete()
                Catch ex As Exception
                End Try
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
