' Stand-in host for the maker's administration server (/SyteLioADM/Service.asmx, licence, data-centre
' address and FIPE vehicle lookup) and for the program's own data web service
' (/SyteLio650/ServiceSyteLio.asmx), both SOAP 1.1 over HTTP on this machine only; and, on the next
' port, plain HTTP for the CEP service (/ws/, ServicoCep) and Google Drive (ServicoGoogleDrive).
'
' mono WebServices.exe [endereco] [conexao] [pasta do drive]
'   endereco  host:porta where the SOAP services listen; default 127.0.0.1:8090 (src/App.config,
'             ip_validacao_autorun, points the program here). The CEP service and Google Drive
'             listen on porta + 1, 127.0.0.1:8091 (servidor_cep, googledrive_servidor).
'   conexao   SQL Server connection string the data web service runs on, in direct mode. Without
'             it only the administration server is hosted.
'   pasta do drive  the folder the Drive stand-in keeps its files in; default "drive" in the
'             folder it starts from
Module Programa

    Public wc_endereco As String = "127.0.0.1:8090"

    Function Main(ByVal args() As String) As Integer
        If args.Length > 0 Then wc_endereco = args(0)
        Dim wc_conexao As String = ""
        If args.Length > 1 Then wc_conexao = args(1)

        ' The plain HTTP stand-ins first: they answer once the SOAP port, which the tests wait for, does.
        ServicoGoogleDrive.Pasta = Path.GetFullPath(If(args.Length > 2, args(2), "drive"))
        Directory.CreateDirectory(ServicoGoogleDrive.Pasta)
        Dim ouvinte As New Net.HttpListener()
        Dim wc_enderecohttp As String = wc_endereco.Substring(0, wc_endereco.LastIndexOf(":"c) + 1) & (CInt(wc_endereco.Substring(wc_endereco.LastIndexOf(":"c) + 1)) + 1)
        ouvinte.Prefixes.Add("http://" & wc_enderecohttp & "/")
        ouvinte.Start()
        Dim atendente As New Threading.Thread(Sub()
                                                  Do
                                                      Dim ctx As Net.HttpListenerContext = ouvinte.GetContext()
                                                      Threading.ThreadPool.QueueUserWorkItem(Sub() atender_http(ctx))
                                                  Loop
                                              End Sub) With {.IsBackground = True}
        atendente.Start()
        Console.WriteLine("WebServices: http://" & wc_enderecohttp & "/ws/ (CEP), http://" & wc_enderecohttp & "/ (Google Drive, em " & ServicoGoogleDrive.Pasta & ")")

        Dim hosts As New List(Of ServiceHost)

        Dim hostAdm As New ServiceHost(GetType(ServiceAdm), New Uri("http://" & wc_endereco & "/SyteLioADM/Service.asmx"))
        hostAdm.AddServiceEndpoint(GetType(webAdmSyteLio.ServiceSoap), binding_soap(), "")
        hosts.Add(hostAdm)

        If wc_conexao <> "" Then
            ' The program's state as its start leaves it in direct mode (carrega_parametros_locais,
            ' tipo_conexao 0); webservicelocal then runs every operation on this connection.
            wc_tipoacesso = "D"
            wc_cnDireta = wc_conexao
            wc_wregcliente = ""
            cn.ConnectionString = wc_conexao

            Dim hostWeb As New ServiceHost(GetType(ServiceSyteLio), New Uri("http://" & wc_endereco & "/SyteLio650/ServiceSyteLio.asmx"))
            hostWeb.AddServiceEndpoint(GetType(webSyteLio.ServiceSoap), binding_soap(), "")
            hosts.Add(hostWeb)
        End If

        For Each host As ServiceHost In hosts
            ' Mono's host accepts no more requests while as many channels as the throttle allows (10 by
            ' default) stay open, and the program's clients are never closed: the limits are lifted.
            host.Description.Behaviors.Add(New Description.ServiceThrottlingBehavior With {.MaxConcurrentCalls = 1000, .MaxConcurrentSessions = 1000, .MaxConcurrentInstances = 1000})
            host.Description.Endpoints(0).Behaviors.Add(New FechaConexao)
            host.Open()
            Console.WriteLine("WebServices: " & host.BaseAddresses(0).ToString)
        Next

        Console.WriteLine("WebServices: pronto")
        Console.Out.Flush()

        ' Started by the tests (SYTELIO_PAI, the test process's id): it ends when that process has ended.
        Dim pai As String = Environment.GetEnvironmentVariable("SYTELIO_PAI")
        If pai IsNot Nothing Then
            Dim vigia As New Threading.Thread(Sub()
                                        Do While Directory.Exists("/proc/" & pai) : Threading.Thread.Sleep(1000) : Loop
                                        Environment.Exit(0)
                                    End Sub) With {.IsBackground = True}
            vigia.Start()
        End If
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function

    ' The plain HTTP stand-ins: CEP lookups under /ws/, the rest Google Drive's.
    Private Sub atender_http(ByVal ctx As Net.HttpListenerContext)
        Try
            Dim caminho As String = ctx.Request.Url.AbsolutePath
            If caminho.StartsWith("/ws/") AndAlso ctx.Request.HttpMethod = "GET" Then
                Dim endereco As String = ServicoCep.Responder(caminho.Substring(4))
                ServicoGoogleDrive.Responder(ctx, If(endereco Is Nothing, 400, 200), If(endereco, ""))
            ElseIf Not ServicoGoogleDrive.Atender(ctx) Then
                ctx.Response.StatusCode = 404
                ctx.Response.Close()
            End If
        Catch ex As Exception
            Console.Error.WriteLine("WebServices: " & ex.ToString)
            Try
                ctx.Response.StatusCode = 500
                ctx.Response.Close()
            Catch
            End Try
        End Try
    End Sub

    Private Function binding_soap() As BasicHttpBinding
        ' SOAP 1.1 without security, as the ASMX services the clients were generated from; the data
        ' web service carries whole tables, so the size limits are lifted as in src/App.config. Exact
        ' host matching makes the listener take only the address given, not every interface.
        Dim binding As New BasicHttpBinding(BasicHttpSecurityMode.None)
        binding.HostNameComparisonMode = HostNameComparisonMode.Exact
        binding.MaxReceivedMessageSize = Integer.MaxValue
        binding.MaxBufferSize = Integer.MaxValue
        binding.MaxBufferPoolSize = Integer.MaxValue
        binding.ReaderQuotas = System.Xml.XmlDictionaryReaderQuotas.Max
        binding.SendTimeout = New TimeSpan(0, 10, 0)
        binding.ReceiveTimeout = New TimeSpan(0, 10, 0)
        Return binding
    End Function

    ' Each SOAP reply closes its connection. Mono's HTTP listener drops a kept-alive connection after
    ' 15 s without a request; a call the program sent on it at that moment was reset, or ended this
    ' host (NullReferenceException in the SOAP host's thread: every later call said "System error.").
    Private Class FechaConexao
        Implements Description.IEndpointBehavior, Dispatcher.IDispatchMessageInspector

        Public Sub ApplyDispatchBehavior(ByVal endpoint As Description.ServiceEndpoint, ByVal endpointDispatcher As Dispatcher.EndpointDispatcher) Implements Description.IEndpointBehavior.ApplyDispatchBehavior
            endpointDispatcher.DispatchRuntime.MessageInspectors.Add(Me)
        End Sub

        Public Sub BeforeSendReply(ByRef reply As Channels.Message, ByVal correlationState As Object) Implements Dispatcher.IDispatchMessageInspector.BeforeSendReply
            Dim http As New Channels.HttpResponseMessageProperty With {.StatusDescription = "OK"}
            http.Headers.Add("Connection", "close")
            reply.Properties(Channels.HttpResponseMessageProperty.Name) = http
        End Sub

        Public Function AfterReceiveRequest(ByRef request As Channels.Message, ByVal channel As IClientChannel, ByVal instanceContext As InstanceContext) As Object Implements Dispatcher.IDispatchMessageInspector.AfterReceiveRequest
            Return Nothing
        End Function

        Public Sub AddBindingParameters(ByVal endpoint As Description.ServiceEndpoint, ByVal bindingParameters As Channels.BindingParameterCollection) Implements Description.IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyClientBehavior(ByVal endpoint As Description.ServiceEndpoint, ByVal clientRuntime As Dispatcher.ClientRuntime) Implements Description.IEndpointBehavior.ApplyClientBehavior
        End Sub

        Public Sub Validate(ByVal endpoint As Description.ServiceEndpoint) Implements Description.IEndpointBehavior.Validate
        End Sub
    End Class

End Module
