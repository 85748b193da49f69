' SQL Server stand-in: a small server speaking TDS 7.4 (as Mono's System.Data.SqlClient speaks it)
' on 127.0.0.1:1433, keeping each SQL Server database in an SQLite file of its data folder
' (Mono.Data.Sqlite from Mono's GAC over Debian's libsqlite3-0). It has one login, sa, with the
' password given on its command line.
'
'   dotnet build stubs/SqlServer/SqlServer.vbproj
'   mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe <data folder> <sa password> [port] [address]
'
'   data folder   created if missing; holds master.sqlite and <database>.sqlite per database
'   sa password   the password of the login sa (a wrong one fails with error 18456)
'   port          1433 when left out
'   address       127.0.0.1 when left out
'
' SQLSERVER_TRACE=1 in the environment writes each request and each error to standard error.
'
' It runs until it is stopped (Ctrl+C or kill).

Public Module Servidor
    Public Pasta As String
    Public Usuario As String = "sa"
    Public Senha As String
    Public NomeServidor As String = Environment.MachineName
    Private ReadOnly _trava As New Object

    Public Const Extensao As String = ".sqlite"
    Public ReadOnly Rastrear As Boolean = Environment.GetEnvironmentVariable("SQLSERVER_TRACE") = "1"

    ' With SQLSERVER_TRACE=1 each request is written to standard error.
    Public Sub Rastro(texto As String)
        If Rastrear Then Console.Error.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " [" & Thread.CurrentThread.ManagedThreadId & "] " & texto)
    End Sub

    Public Function Bancos() As List(Of String)
        Dim r As New List(Of String) From {"master"}
        For Each f In Directory.GetFiles(Pasta, "*" & Extensao).OrderBy(Function(x) x)
            Dim n = Path.GetFileNameWithoutExtension(f)
            If Not String.Equals(n, "master", StringComparison.OrdinalIgnoreCase) Then r.Add(n)
        Next
        Return r
    End Function

    ' The database's name as it was created, or Nothing when there is none of that name.
    Public Function NomeBanco(nome As String) As String
        Return Bancos().FirstOrDefault(Function(x) String.Equals(x, nome, StringComparison.OrdinalIgnoreCase))
    End Function

    Private Function Arquivo(nome As String) As String
        Return Path.Combine(Pasta, nome & Extensao)
    End Function

    Public Sub CriarBanco(nome As String)
        SyncLock _trava
            If NomeBanco(nome) IsNot Nothing Then
                Throw New ErroSql(1801, "Database '" & nome & "' already exists. Choose a different database name.")
            End If
            If nome = "" OrElse nome.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse nome.Contains("\") Then
                Throw New ErroSql(1801, "Database '" & nome & "' cannot be created here: its name is not a valid file name.")
            End If
            AbrirArquivo(nome).Dispose()
        End SyncLock
    End Sub

    Public Sub ApagarBanco(nome As String)
        Dim n = NomeBanco(nome)
        If n Is Nothing OrElse n = "master" Then
            Throw New ErroSql(3701, "Cannot drop the database '" & nome & "', because it does not exist or you do not have permission.", 11)
        End If
        SqliteConnection.ClearAllPools()
        File.Delete(Arquivo(n))
        For Each extra In {"-wal", "-shm"}
            If File.Exists(Arquivo(n) & extra) Then File.Delete(Arquivo(n) & extra)
        Next
    End Sub

    ' BACKUP DATABASE: the database's SQLite file, written whole (VACUUM INTO, which also takes what
    ' is still in its WAL) to the file named, replaced if there. A Windows path's backslashes are
    ' this system's separators.
    Public Sub CopiarBanco(nome As String, destino As String)
        Dim n = NomeBanco(nome)
        If n Is Nothing Then
            Throw New ErroSql(911, "Database '" & nome & "' does not exist. Make sure that the name is entered correctly.")
        End If
        destino = destino.Replace("\"c, Path.DirectorySeparatorChar)
        Try
            If File.Exists(destino) Then File.Delete(destino)
            Using con = AbrirArquivo(n), cmd As New SqliteCommand("VACUUM INTO @destino", con)
                cmd.Parameters.Add(New SqliteParameter("@destino", destino))
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is SqliteException
            Throw New ErroSql(3201, "Cannot open backup device '" & destino & "'. Operating system error 3(The system cannot find the path specified.).")
        End Try
    End Sub

    ' Mono.Data.Sqlite sets the journal mode on each open (Delete unless told), which needs the file
    ' to itself: Wal here keeps a login from waiting on the sessions that have the database open.
    Public Function AbrirArquivo(nome As String) As SqliteConnection
        Dim con As New SqliteConnection("Data Source=" & Arquivo(nome) & ";Version=3;Journal Mode=Wal")
        con.Open()
        For Each pragma In {"PRAGMA journal_mode=WAL", "PRAGMA busy_timeout=30000", "PRAGMA foreign_keys=ON",
                            "CREATE TABLE IF NOT EXISTS " & Sessao.TabelaRestricoes & " (tabela TEXT, nome TEXT, tipo TEXT, colunas TEXT, reftabela TEXT, refcolunas TEXT)"}
            Using cmd As New SqliteCommand(pragma, con)
                cmd.ExecuteNonQuery()
            End Using
        Next
        Return con
    End Function
End Module

Public Module Programa

    Public Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("uso: mono SqlServer.exe <pasta de dados> <senha do sa> [porta] [endereco]")
            Return 2
        End If
        Servidor.Pasta = Path.GetFullPath(args(0))
        Servidor.Senha = args(1)
        Dim porta = If(args.Length > 2, Integer.Parse(args(2)), 1433)
        Dim endereco = IPAddress.Parse(If(args.Length > 3, args(3), "127.0.0.1"))
        Directory.CreateDirectory(Servidor.Pasta)
        FuncoesSqlite.Registrar()
        Servidor.AbrirArquivo("master").Dispose()

        ' Started by the tests (SYTELIO_PAI, the test process's id): it ends when that process has ended.
        Dim pai As String = Environment.GetEnvironmentVariable("SYTELIO_PAI")
        If pai IsNot Nothing Then
            Dim vigia As New Thread(Sub()
                                        Do While Directory.Exists("/proc/" & pai) : Thread.Sleep(1000) : Loop
                                        Environment.Exit(0)
                                    End Sub) With {.IsBackground = True}
            vigia.Start()
        End If
        Dim ouvinte As New TcpListener(endereco, porta)
        ouvinte.Start()
        Console.WriteLine("SQL Server stand-in listening on " & endereco.ToString() & ":" & porta & ", data in " & Servidor.Pasta)
        Console.Out.Flush()

        Do
            Dim cliente = ouvinte.AcceptTcpClient()
            Dim t As New Thread(AddressOf New ConexaoTds(cliente).Atender) With {.IsBackground = True}
            t.Start()
        Loop
    End Function
End Module
