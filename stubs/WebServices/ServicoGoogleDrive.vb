Imports System.Net
Imports System.Text.RegularExpressions
Imports Google.Apis.Json
Imports ArquivoDrive = Google.Apis.Drive.v3.Data.File

' Stand-in for the Google Drive server of the online digital folder (parametros_sistema.arquivosonline;
' src/RotinasGoogleDrive.vb, frmDigitalIncluir, frmDigitalIncluirLote). src/App.config's
' googledrive_servidor points the program's Google.Apis.Drive.v3 client here, at this host's root:
'   POST token                                   a new access token for the stored refresh token
'   GET drive/v3/files?q=name = '..' and '..' in parents and trashed = false   the files found
'   POST upload/drive/v3/files?uploadType=resumable        a new file's upload session (Location)
'   PATCH upload/drive/v3/files/{id}?uploadType=resumable  an upload session replacing that file
'   PUT <Location>                               the bytes (Content-Range), then the file's JSON
'   GET drive/v3/files/{id}?alt=media            the bytes;  DELETE drive/v3/files/{id}
' Each call but the token needs a Bearer token. The files are kept in a folder (Pasta): <id> holds
' the bytes and <id>.json the metadata (name, type, parent folders). The sign-in itself (the browser
' step that gives the first token) is not here: the data folder is given a stored token instead.
Public Module ServicoGoogleDrive

    Public Pasta As String
    ' Open upload sessions: upload_id -> the file's metadata (its id a new one or the replaced one's).
    Private ReadOnly sessoes As New Dictionary(Of String, ArquivoDrive)
    Private ReadOnly trava As New Object

    ' Answers a Drive or token request; False when the path is none of the Drive's.
    Public Function Atender(ByVal ctx As HttpListenerContext) As Boolean
        Dim pedido As HttpListenerRequest = ctx.Request
        Dim metodo As String = pedido.HttpMethod
        If pedido.Url.AbsolutePath = "/token" AndAlso metodo = "POST" Then
            Token(ctx)
            Return True
        End If
        Dim partes() As String = pedido.Url.AbsolutePath.Trim("/"c).Split("/"c)
        Dim envio As Boolean = partes(0) = "upload"
        If envio Then partes = partes.Skip(1).ToArray()
        If partes.Length < 3 OrElse partes.Length > 4 OrElse partes(0) <> "drive" OrElse partes(1) <> "v3" OrElse partes(2) <> "files" Then Return False
        Dim id As String = If(partes.Length = 4, Uri.UnescapeDataString(partes(3)), "")

        Dim autorizacao As String = If(pedido.Headers("Authorization"), "")
        If Not autorizacao.StartsWith("Bearer ") OrElse autorizacao.Trim().Length <= 6 Then
            Erro(ctx, 401, "Request is missing required authentication credential.")
            Return True
        End If

        SyncLock trava
            If envio AndAlso pedido.QueryString("upload_id") IsNot Nothing AndAlso metodo = "PUT" Then
                Receber(ctx, pedido.QueryString("upload_id"))
            ElseIf envio AndAlso pedido.QueryString("uploadType") = "resumable" AndAlso (metodo = "POST" AndAlso id = "" OrElse metodo = "PATCH" AndAlso id <> "") Then
                IniciarEnvio(ctx, id)
            ElseIf Not envio AndAlso metodo = "GET" AndAlso id = "" Then
                Listar(ctx)
            ElseIf Not envio AndAlso id <> "" AndAlso (metodo = "GET" OrElse metodo = "DELETE") Then
                Dim meta As ArquivoDrive = Ler(id)
                If meta Is Nothing Then
                    Erro(ctx, 404, "File not found: " & id & ".")
                ElseIf metodo = "DELETE" Then
                    File.Delete(Path.Combine(Pasta, id))
                    File.Delete(Path.Combine(Pasta, id & ".json"))
                    ctx.Response.StatusCode = 204
                    ctx.Response.Close()
                ElseIf pedido.QueryString("alt") = "media" Then
                    Dim bytes() As Byte = File.ReadAllBytes(Path.Combine(Pasta, id))
                    ctx.Response.ContentType = If(meta.MimeType, "application/octet-stream")
                    ctx.Response.ContentLength64 = bytes.Length
                    ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                    ctx.Response.Close()
                Else
                    Responder(ctx, 200, NewtonsoftJsonSerializer.Instance.Serialize(Resumo(meta)))
                End If
            Else
                Erro(ctx, 400, "Invalid request.")
            End If
        End SyncLock
        Return True
    End Function

    ' The refresh of the stored token: a new access token, valid for an hour. The authorization
    ' code's exchange (the sign-in) is not served.
    Private Sub Token(ByVal ctx As HttpListenerContext)
        Dim campos As New Dictionary(Of String, String)
        For Each par As String In Corpo(ctx.Request).Split("&"c)
            Dim i As Integer = par.IndexOf("="c)
            If i > 0 Then campos(par.Substring(0, i)) = Uri.UnescapeDataString(par.Substring(i + 1).Replace("+", " "))
        Next
        Dim resposta As New Newtonsoft.Json.Linq.JObject()
        If Not campos.ContainsKey("grant_type") OrElse campos("grant_type") <> "refresh_token" OrElse Not campos.ContainsKey("refresh_token") OrElse campos("refresh_token") = "" Then
            resposta("error") = "unsupported_grant_type"
            Responder(ctx, 400, resposta.ToString())
            Return
        End If
        resposta("access_token") = Guid.NewGuid().ToString("N")
        resposta("expires_in") = 3600
        resposta("token_type") = "Bearer"
        Responder(ctx, 200, resposta.ToString())
    End Sub

    ' The files named, in the folder named, as the q parameter asks (name = '..', '..' in parents).
    Private Sub Listar(ByVal ctx As HttpListenerContext)
        Dim q As String = If(ctx.Request.QueryString("q"), "")
        Dim nome As Match = Regex.Match(q, "name\s*=\s*'((?:[^'\\]|\\.)*)'")
        Dim pai As Match = Regex.Match(q, "'((?:[^'\\]|\\.)*)'\s+in\s+parents")
        Dim lista As New Google.Apis.Drive.v3.Data.FileList With {.Files = New List(Of ArquivoDrive)}
        For Each arquivo As String In Directory.GetFiles(Pasta, "*.json")
            Dim meta As ArquivoDrive = Ler(Path.GetFileNameWithoutExtension(arquivo))
            If nome.Success AndAlso meta.Name <> Regex.Replace(nome.Groups(1).Value, "\\(.)", "$1") Then Continue For
            If pai.Success AndAlso (meta.Parents Is Nothing OrElse Not meta.Parents.Contains(Regex.Replace(pai.Groups(1).Value, "\\(.)", "$1"))) Then Continue For
            lista.Files.Add(Resumo(meta))
        Next
        Responder(ctx, 200, NewtonsoftJsonSerializer.Instance.Serialize(lista))
    End Sub

    ' A resumable upload's first step: the metadata sent; the answer's Location is where the bytes go.
    ' As Drive does, an update may not name the parent folders (they are changed otherwise).
    Private Sub IniciarEnvio(ByVal ctx As HttpListenerContext, ByVal id As String)
        Dim texto As String = Corpo(ctx.Request)
        Dim meta As ArquivoDrive = If(texto.Trim() = "", New ArquivoDrive(), NewtonsoftJsonSerializer.Instance.Deserialize(Of ArquivoDrive)(texto))
        If id = "" Then
            meta.Id = Guid.NewGuid().ToString("N")
            If meta.MimeType Is Nothing Then meta.MimeType = ctx.Request.Headers("X-Upload-Content-Type")
        Else
            Dim atual As ArquivoDrive = Ler(id)
            If atual Is Nothing Then
                Erro(ctx, 404, "File not found: " & id & ".")
                Return
            End If
            If meta.Parents IsNot Nothing Then
                Erro(ctx, 403, "The parents field is not directly writable in update requests. Use the addParents and removeParents parameters instead.")
                Return
            End If
            atual.Name = If(meta.Name, atual.Name)
            atual.MimeType = If(meta.MimeType, atual.MimeType)
            meta = atual
        End If
        Dim sessao As String = Guid.NewGuid().ToString("N")
        sessoes(sessao) = meta
        File.WriteAllBytes(Path.Combine(Pasta, sessao & ".parte"), New Byte() {})
        ctx.Response.AddHeader("Location", "http://" & ctx.Request.Url.Authority & "/upload/drive/v3/files?uploadType=resumable&upload_id=" & sessao)
        Responder(ctx, 200, "")
    End Sub

    ' The bytes of an upload session, in one piece or in several (Content-Range: bytes a-b/total).
    ' Once all have come the file is stored and its metadata answered; before, 308 and the range held.
    Private Sub Receber(ByVal ctx As HttpListenerContext, ByVal sessao As String)
        Dim meta As ArquivoDrive = Nothing
        If Not sessoes.TryGetValue(sessao, meta) Then
            Erro(ctx, 404, "Upload session not found.")
            Return
        End If
        Dim parte As String = Path.Combine(Pasta, sessao & ".parte")
        Using destino As New FileStream(parte, FileMode.Append)
            ctx.Request.InputStream.CopyTo(destino)
        End Using
        Dim recebidos As Long = New FileInfo(parte).Length
        Dim faixa As Match = Regex.Match(If(ctx.Request.Headers("Content-Range"), ""), "/(\d+)$")
        If faixa.Success AndAlso recebidos < Long.Parse(faixa.Groups(1).Value) OrElse Not faixa.Success AndAlso ctx.Request.Headers("Content-Range") IsNot Nothing Then
            If recebidos > 0 Then ctx.Response.AddHeader("Range", "bytes=0-" & (recebidos - 1))
            Responder(ctx, 308, "")
            Return
        End If
        sessoes.Remove(sessao)
        File.Copy(parte, Path.Combine(Pasta, meta.Id), True)
        File.Delete(parte)
        meta.Kind = "drive#file"
        File.WriteAllText(Path.Combine(Pasta, meta.Id & ".json"), NewtonsoftJsonSerializer.Instance.Serialize(meta))
        Responder(ctx, 200, NewtonsoftJsonSerializer.Instance.Serialize(Resumo(meta)))
    End Sub

    ' A file's metadata, or Nothing when there is no file of that id.
    Private Function Ler(ByVal id As String) As ArquivoDrive
        Dim arquivo As String = Path.Combine(Pasta, id & ".json")
        If id.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse Not File.Exists(arquivo) Then Return Nothing
        Return NewtonsoftJsonSerializer.Instance.Deserialize(Of ArquivoDrive)(File.ReadAllText(arquivo))
    End Function

    ' The fields Drive answers by default: kind, id, name, mimeType.
    Private Function Resumo(ByVal meta As ArquivoDrive) As ArquivoDrive
        Return New ArquivoDrive With {.Kind = "drive#file", .Id = meta.Id, .Name = meta.Name, .MimeType = meta.MimeType}
    End Function

    ' The request's body as text; the client sends its JSON gzip-compressed.
    Private Function Corpo(ByVal pedido As HttpListenerRequest) As String
        Dim fluxo As Stream = pedido.InputStream
        If String.Equals(pedido.Headers("Content-Encoding"), "gzip", StringComparison.OrdinalIgnoreCase) Then fluxo = New IO.Compression.GZipStream(fluxo, IO.Compression.CompressionMode.Decompress)
        Using leitor As New StreamReader(fluxo, Encoding.UTF8)
            Return leitor.ReadToEnd()
        End Using
    End Function

    Private Sub Erro(ByVal ctx As HttpListenerContext, ByVal codigo As Integer, ByVal mensagem As String)
        Dim resposta As New Newtonsoft.Json.Linq.JObject()
        resposta("error") = New Newtonsoft.Json.Linq.JObject From {{"code", codigo}, {"message", mensagem}}
        Responder(ctx, codigo, resposta.ToString())
    End Sub

    Public Sub Responder(ByVal ctx As HttpListenerContext, ByVal codigo As Integer, ByVal texto As String)
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(texto)
        ctx.Response.StatusCode = codigo
        If bytes.Length > 0 Then ctx.Response.ContentType = "application/json; charset=UTF-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

End Module
