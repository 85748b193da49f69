Imports System.Net.Sockets

''' <summary>
''' The program as a new user starts it: the SQL Server stand-in running, the database created through the
''' connection form, and then the state that a successful start and login leave (tests begin behind the
''' licence, which stays in force).
''' </summary>
Public Module Programa

    ''' <summary>The password the connection form sends for sa (wc_senhabanco), the stand-in's login.</summary>
    Public Const SenhaSa As String = "<SENHA_BANCO>"

    ''' <summary>The program's default form instances (My.Forms), which its own code uses.</summary>
    Friend ReadOnly Property Formularios As SyteLio.My.MyProject.MyForms
        Get
            Return SyteLio.My.MyProject.Forms
        End Get
    End Property

    Private servidor As Process
    Private webServices As Process
    Private pastaDados As String
    Public VistosNaCriacao As List(Of String)

    ''' <summary>Starts the SQL Server stand-in on 127.0.0.1:1433 once for the whole run.</summary>
    Public Sub IniciarSqlServer()
        If servidor IsNot Nothing Then Return
        Dim pastaSql As String = Path.Combine(Path.GetTempPath(), "sytelio-sql-" & Guid.NewGuid().ToString("N"))
        servidor = Iniciar("SqlServer.exe", """" & pastaSql & """ """ & SenhaSa & """", 1433)
    End Sub

    ''' <summary>Starts the web services stand-in on 127.0.0.1:8090 (App.config points the program there), on the created database.</summary>
    Public Sub IniciarWebServices()
        PastaComBanco()
        If webServices IsNot Nothing Then Return
        Dim conexao As String = "User ID=sa;PWD=" & SenhaSa & ";Initial Catalog=DBLOCAL;MultipleActiveResultSets=True;Connect Timeout=20;Data Source=127.0.0.1,1433"
        webServices = Iniciar("WebServices.exe", "127.0.0.1:8090 """ & conexao & """", 8090)
    End Sub

    ''' <summary>Starts a stand-in beside the tests under mono and waits until it answers on its port.</summary>
    Private Function Iniciar(ByVal exe As String, ByVal argumentos As String, ByVal porta As Integer) As Process
        Dim caminho As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe)
        Dim inicio As New ProcessStartInfo("mono", """" & caminho & """ " & argumentos) With {.UseShellExecute = False}
        ' The stand-in ends when this test process has ended (the test host may end without running exit handlers).
        inicio.EnvironmentVariables("SYTELIO_PAI") = Process.GetCurrentProcess().Id.ToString
        Dim processo = Process.Start(inicio)
        For i As Integer = 1 To 150
            Try
                Using c As New TcpClient("127.0.0.1", porta)
                End Using
                Threading.Thread.Sleep(300)
                If processo.HasExited Then Throw New Exception(exe & " could not start (is port " & porta & " taken?).")
                Return processo
            Catch ex As SocketException
                Threading.Thread.Sleep(200)
            End Try
        Next
        Throw New Exception("Nothing answers on port " & porta & ".")
    End Function

    ''' <summary>
    ''' The data folder whose parametros.xml the connection form wrote after creating the database, as a new
    ''' user does it: local server 127.0.0.1, confirm.
    ''' </summary>
    Public Function PastaComBanco() As String
        IniciarSqlServer()
        If pastaDados Is Nothing Then
            pastaDados = NewDataFolder()
            VistosNaCriacao = Ui.Run(Sub() Formularios.frmConfiguraConexao.ShowDialog(),
                                     Function(f)
                                         If TypeOf f Is frmConfiguraConexao Then
                                             Dim conexao = DirectCast(f, frmConfiguraConexao)
                                             conexao.txtServidor.Text = "127.0.0.1"
                                             Clicar(conexao.cmdConfirma)
                                             Return False
                                         End If
                                         Return True
                                     End Function)
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "config.xml"), Path.Combine(pastaDados, "config.xml"))
        End If
        Directory.SetCurrentDirectory(pastaDados)
        Return pastaDados
    End Function

    ''' <summary>The main window's ribbon command with this Tag, fired as the main window fires it.</summary>
    Public Sub Comando(ByVal etiqueta As String)
        Formularios.frmInicial.ribGeral.Items.First(Function(i) etiqueta.Equals(i.Tag)).PerformClick()
    End Sub

    ''' <summary>Fires the ribbon command with that Tag; returns the form it left open.</summary>
    Public Function Comando(Of T As Form)(ByVal etiqueta As String, ByVal aberto As Func(Of T)) As T
        Comando(etiqueta)
        Return aberto()
    End Function

    Private vistosNaPartida As List(Of String)
    Private partida As String()

    ''' <summary>
    ''' The program's start on the created database (it stops at the licence form, which no test passes),
    ''' then the login's state for ADMINISTRADOR: where tests and tries begin.
    ''' </summary>
    Public Function AtrasDaLicenca() As List(Of String)
        PastaComBanco()
        ' The start reads parametros.xml into the program's dataset once per process, as the program does.
        If vistosNaPartida Is Nothing Then
            vistosNaPartida = Ui.Run(Sub() Formularios.frmInicial.carrega_parametros_locais())
            partida = {wc_tipoacesso, wc_cnDireta, wc_wregcliente, wc_cnWebAutorun, wc_cnWeb}
        End If
        ' Other tests start the program on other folders: the state this start left is put back.
        wc_tipoacesso = partida(0)
        wc_cnDireta = partida(1)
        wc_wregcliente = partida(2)
        wc_cnWebAutorun = partida(3)
        wc_cnWeb = partida(4)
        cn.ConnectionString = wc_cnDireta
        ' Forms open as dialogs (the user setting of windows beside the main one is off) until a test turns it on.
        stFormulario.janelassimultaneas = False
        With stUsuario
            .codigo = 1
            .cod_tipo = 1
            .descricao = "ADMINISTRADOR"
            .adm = "S"
            .vercomissao = True
            .verrateio = True
            .pastadigital = True
        End With
        stLogin.usuario = "ADMINISTRADOR"
        stLogin.confirma = True
        ' The main window's start reads the region (1 on a new database) and its document and currency names.
        stRegiao.codigo = 1
        stRegiao.literal_cpf = "CPF"
        stRegiao.literal_cnpj = "CNPJ"
        stRegiao.literal_moeda = "R$"
        stRegiao.literal_iof = "IOF"
        Return vistosNaPartida
    End Function

    ''' <summary>
    ''' The main window as the start leaves it after a login (behind the licence): the start's steps past the
    ''' licence (client type filter), the rest of the window's Load (grid layout, background image), the login
    ''' form answered for the user DadosDeTeste registers, the screen built for that user; then the client list
    ''' loaded by its reload button's routines and the client named selected in it.
    ''' </summary>
    Public Function TelaInicialAposLogin(ByVal cliente As String) As List(Of String)
        AtrasDaLicenca()
        CriarUsuarioEComputador()
        Return Ui.Run(Sub()
                          With Formularios.frmInicial
                              .inicializa_combo_tipo_cliente()
                              .inicializa_variavies_tipo()
                              carregar_layout_grid(.GridView1, .Name)
                              .carregar_imagem_corretor()
                              stLogin.confirma = False
                              Formularios.frmUsuarioSenha1.ShowDialog()
                              If Not stLogin.confirma Then Throw New Exception("The login was refused.")
                              .montagem_tela()
                              .inicializa_variavies_tipo()
                              .filtrar_clientes(21, "", 0, Today, Today)
                              Dim linha = .dsInicial.Tables("clientes").Rows.IndexOf(.dsInicial.Tables("clientes").Select("nome='" & cliente & "'").First())
                              .GridView1.FocusedRowHandle = .GridView1.GetRowHandle(linha)
                          End With
                      End Sub,
                      Function(f)
                          If TypeOf f Is frmUsuarioSenha1 Then
                              Dim login = DirectCast(f, frmUsuarioSenha1)
                              login.cmbUsuarios.Text = NomeUsuario
                              login.txtSenha.Text = SenhaUsuario
                              Clicar(login.SimpleButton1)
                              Return False
                          End If
                          Return True
                      End Function)
    End Function

End Module
