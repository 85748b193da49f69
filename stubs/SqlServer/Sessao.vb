' SQL Server stand-in: one client session. It keeps the current database (an SQLite file), the open
' transaction, and runs each statement of a batch or sp_executesql call, giving SQL Server's results,
' row counts and error numbers.

Public Class Resultado
    Public Colunas As List(Of ColunaResultado)       ' Nothing when the statement returns no rows
    Public Linhas As New List(Of Object())
    Public Contagem As Long = -1                      ' DONE_COUNT; -1 = no count
    Public ComandoTds As Integer
End Class

Public Class ErroSql
    Inherits Exception
    Public Numero As Integer
    Public Estado As Integer = 1
    Public Classe As Integer = 16
    Public Terminado As Boolean                       ' followed by "The statement has been terminated."

    Public Sub New(numero As Integer, mensagem As String, Optional classe As Integer = 16, Optional terminado As Boolean = False)
        MyBase.New(mensagem)
        Me.Numero = numero
        Me.Classe = classe
        Me.Terminado = terminado
    End Sub
End Class

Partial Public Class Sessao
    Public Usuario As String = "sa"
    Public BancoLogin As String = "master"
    Public BancoAtual As String = "master"
    Public Con As SqliteConnection
    Public EmTransacao As Boolean
    Public Descritor As Long
    Private Shared _proximoDescritor As Long = 0

    Private ReadOnly _colunas As New Dictionary(Of String, Dictionary(Of String, TipoSql))(StringComparer.OrdinalIgnoreCase)

    Public Sub Abrir(banco As String)
        Dim nome = Servidor.NomeBanco(banco)
        If nome Is Nothing Then
            Throw New ErroSql(911, "Database '" & banco & "' does not exist. Make sure that the name is entered correctly.")
        End If
        Fechar()
        Rastro("abrindo " & nome)
        Con = Servidor.AbrirArquivo(nome)
        Rastro("aberto " & nome)
        BancoAtual = nome
        _colunas.Clear()
    End Sub

    Public Sub Fechar()
        If Con IsNot Nothing Then
            Try
                If EmTransacao Then ExecutarSqlite("ROLLBACK")
            Catch
            End Try
            EmTransacao = False
            Con.Dispose()
            Con = Nothing
        End If
    End Sub

    ' Statement without results, straight to SQLite.
    Private Sub ExecutarSqlite(sql As String)
        Using cmd As New SqliteCommand(sql, Con)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Escalar(sql As String, Optional params As Dictionary(Of String, Object) = Nothing) As Object
        Using cmd As New SqliteCommand(sql, Con)
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.Add(New SqliteParameter(p.Key, p.Value))
                Next
            End If
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Declared SQL Server types of a table's columns (from SQLite's schema, where the declared type
    ' is kept as SQL Server writes it).
    Public Function Colunas(tabela As String) As Dictionary(Of String, TipoSql)
        Dim r As Dictionary(Of String, TipoSql) = Nothing
        If _colunas.TryGetValue(tabela, r) Then Return r
        r = New Dictionary(Of String, TipoSql)(StringComparer.OrdinalIgnoreCase)
        Using cmd As New SqliteCommand("PRAGMA table_info(" & Citar(tabela) & ")", Con)
            Using rd = cmd.ExecuteReader()
                Do While rd.Read()
                    Dim tp = TipoSql.Ler(Convert.ToString(rd.GetValue(2)))
                    r(Convert.ToString(rd.GetValue(1))) = If(tp, New TipoSql("varchar", 8000))
                Loop
            End Using
        End Using
        If r.Count = 0 Then Return Nothing
        _colunas(tabela) = r
        Return r
    End Function

    Public Shared Function Citar(nome As String) As String
        Return "[" & nome.Replace("]", "]]") & "]"
    End Function

    Private Sub EsquemaMudou()
        _colunas.Clear()
    End Sub

    ' ---- transactions ----

    Public Sub Iniciar()
        If EmTransacao Then Return
        ExecutarSqlite("BEGIN IMMEDIATE")
        EmTransacao = True
        Descritor = Interlocked.Increment(_proximoDescritor)
    End Sub

    Public Sub Confirmar()
        If Not EmTransacao Then Throw New ErroSql(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        ExecutarSqlite("COMMIT")
        EmTransacao = False
    End Sub

    Public Sub Desfazer()
        If Not EmTransacao Then Throw New ErroSql(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        ExecutarSqlite("ROLLBACK")
        EmTransacao = False
    End Sub

    ' ---- batches ----

    ' Runs a batch (or the statement of sp_executesql); results are handed on as they come, an
    ' error ends the batch.
    Public Sub Executar(sql As String, parametros As List(Of ParametroTds), saida As Action(Of Resultado))
        _tiposParametros = New Dictionary(Of String, TipoSql)
        _colunas.Clear()        ' another session may have changed the schema
        Dim valores As New Dictionary(Of String, Object)
        If parametros IsNot Nothing Then
            For Each p In parametros
                Dim nome = p.Nome.ToLowerInvariant()
                If Not nome.StartsWith("@") Then nome = "@" & nome
                _tiposParametros(nome) = p.Tipo
                valores(nome) = p.Valor
            Next
        End If
        Rastro(BancoAtual & ": " & sql)
        ExecutarLista(Lexico.Comandos(Lexico.Tokenizar(sql)), valores, saida)
    End Sub

    Private Sub ExecutarLista(lista As List(Of Comando), valores As Dictionary(Of String, Object), saida As Action(Of Resultado))
        For Each c In lista
            If c.Bloco IsNot Nothing Then
                ExecutarLista(c.Bloco, valores, saida)
            ElseIf c.Condicao IsNot Nothing Then
                Dim cond As New List(Of Token)
                cond.AddRange(Lexico.Tokenizar("select case when"))
                cond.AddRange(c.Condicao)
                cond.AddRange(Lexico.Tokenizar("then 1 else 0 end"))
                Dim sqlite = Traduzir(cond)
                Dim v As Object
                Try
                    Using cmd = Preparar(sqlite, valores)
                        v = cmd.ExecuteScalar()
                    End Using
                Catch ex As SqliteException
                    Throw Mapear(ex, cond)
                End Try
                If Convert.ToInt64(v) = 1 Then
                    ExecutarLista(c.Entao, valores, saida)
                ElseIf c.Senao IsNot Nothing Then
                    ExecutarLista(c.Senao, valores, saida)
                End If
            ElseIf c.Tokens.Count > 0 Then
                ' statements without rows still end with a DONE of their own, as on SQL Server
                saida(If(ExecutarComando(c.Tokens, valores), New Resultado))
            End If
        Next
    End Sub

    Private Function Preparar(tk As List(Of Token), valores As Dictionary(Of String, Object)) As SqliteCommand
        Dim cmd As New SqliteCommand(Lexico.Juntar(tk), Con)
        Dim usados As New HashSet(Of String)
        For Each t In tk
            If t.Tipo = TipoToken.Parametro AndAlso Not t.Valor.StartsWith("@@") AndAlso usados.Add(t.Valor) Then
                Dim v As Object = Nothing
                If Not valores.TryGetValue(t.Valor, v) Then
                    cmd.Dispose()
                    Throw New ErroSql(137, "Must declare the scalar variable """ & t.Valor & """.", 15)
                End If
                cmd.Parameters.Add(New SqliteParameter(t.Valor, v))
            End If
        Next
        Return cmd
    End Function

    Private Function ExecutarComando(tk As List(Of Token), valores As Dictionary(Of String, Object)) As Resultado
        Dim t0 = tk(0)
        Dim t1 = If(tk.Count > 1, tk(1), Nothing)
        If t0.E("SET") OrElse t0.E("PRINT") OrElse t0.E("GO") OrElse t0.E("DECLARE") Then Return Nothing
        If t0.E("USE") AndAlso t1 IsNot Nothing Then
            Abrir(t1.Valor)
            Return Nothing
        End If
        If t0.E("BEGIN") Then Iniciar() : Return Nothing
        If t0.E("COMMIT") Then Confirmar() : Return Nothing
        If t0.E("ROLLBACK") Then Desfazer() : Return Nothing
        If t0.E("CREATE") AndAlso t1 IsNot Nothing AndAlso t1.E("DATABASE") Then
            Servidor.CriarBanco(tk(2).Valor)
            Return Nothing
        End If
        If t0.E("ALTER") AndAlso t1 IsNot Nothing AndAlso t1.E("DATABASE") Then
            If Servidor.NomeBanco(tk(2).Valor) Is Nothing Then Throw New ErroSql(5011, "User does not have permission to alter database '" & tk(2).Valor & "', the database does not exist, or the database is not in a state that allows access checks.", 14)
            Return Nothing
        End If
        If t0.E("DROP") AndAlso t1 IsNot Nothing AndAlso t1.E("DATABASE") Then
            Servidor.ApagarBanco(tk(2).Valor)
            Return Nothing
        End If
        If t0.E("BACKUP") AndAlso t1 IsNot Nothing AndAlso t1.E("DATABASE") Then
            ' BACKUP DATABASE name TO DISK = 'file' [WITH INIT]: name and file as literals or parameters.
            Dim valor = Function(t As Token) If(t.Tipo = TipoToken.Parametro, Convert.ToString(valores(t.Valor.ToLowerInvariant())), t.Valor)
            Dim disco = tk.FindIndex(Function(t) t.E("DISK"))
            If disco < 0 OrElse disco + 2 >= tk.Count Then Throw New ErroSql(102, "Incorrect syntax near 'BACKUP'.", 15)
            Servidor.CopiarBanco(valor(tk(2)), valor(tk(disco + 2)))
            Return Nothing
        End If
        Try
            If t0.E("CREATE") AndAlso t1 IsNot Nothing AndAlso t1.E("TABLE") Then
                CriarTabela(tk)
                Return Nothing
            End If
            If t0.E("ALTER") AndAlso t1 IsNot Nothing AndAlso t1.E("TABLE") Then
                AlterarTabela(tk, valores)
                Return Nothing
            End If
            If t0.E("DROP") AndAlso t1 IsNot Nothing AndAlso t1.E("TABLE") Then
                ApagarTabela(tk)
                Return Nothing
            End If
            If t0.E("CREATE") Then
                ' CREATE [UNIQUE] [CLUSTERED|NONCLUSTERED] INDEX ...
                Dim semClustered = tk.Where(Function(x) Not x.E("CLUSTERED", "NONCLUSTERED")).ToList()
                ExecutarSqlite(Lexico.Juntar(Traduzir(semClustered)))
                EsquemaMudou()
                Return Nothing
            End If
            If t0.E("TRUNCATE") Then
                tk = Lexico.Tokenizar("delete from " & Lexico.Juntar(tk.Skip(2)))
                t0 = tk(0)
            End If
            If t0.E("INSERT") Then tk = AjustarInsert(tk)
            If t0.E("DELETE") AndAlso t1 IsNot Nothing AndAlso Not t1.E("FROM") Then tk.Insert(1, New Token(TipoToken.Identificador, "from"))
            tk = DatasLiterais(tk)
            Dim sqlite = Traduzir(tk)
            If t0.E("SELECT") Then Return Consultar(sqlite, valores)
            Dim r As New Resultado
            Using cmd = Preparar(sqlite, valores)
                Dim n = cmd.ExecuteNonQuery()
                If t0.E("INSERT", "UPDATE", "DELETE") Then
                    r.Contagem = Math.Max(n, 0)
                    r.ComandoTds = If(t0.E("INSERT"), &HC3, If(t0.E("UPDATE"), &HC5, &HC4))
                End If
            End Using
            Return r
        Catch ex As SqliteException
            Throw Mapear(ex, tk, valores)
        End Try
    End Function

    ' INSERT without INTO, and INSERT without a column list into a table with an identity column
    ' (SQL Server leaves the identity out of the implicit list).
    Private Function AjustarInsert(tk As List(Of Token)) As List(Of Token)
        tk = New List(Of Token)(tk)
        If tk.Count > 1 AndAlso Not tk(1).E("INTO") Then tk.Insert(1, New Token(TipoToken.Identificador, "into"))
        Dim p = 2
        If p + 2 < tk.Count AndAlso tk(p).E("dbo") AndAlso tk(p + 1).S(".") Then p += 2
        If p + 1 >= tk.Count OrElse tk(p + 1).S("(") Then Return tk
        Dim tabela = tk(p).Valor
        Dim sqlTabela = Convert.ToString(Escalar("select sql from sqlite_master where type='table' and name=@n collate nocase", New Dictionary(Of String, Object) From {{"@n", tabela}}))
        If sqlTabela Is Nothing OrElse sqlTabela.IndexOf("AUTOINCREMENT", StringComparison.OrdinalIgnoreCase) < 0 Then Return tk
        Dim nomes As New List(Of String)
        Using cmd As New SqliteCommand("PRAGMA table_info(" & Citar(tabela) & ")", Con)
            Using rd = cmd.ExecuteReader()
                Do While rd.Read()
                    If Convert.ToInt32(rd.GetValue(5)) = 1 AndAlso String.Equals(Convert.ToString(rd.GetValue(2)), "INTEGER", StringComparison.OrdinalIgnoreCase) Then Continue Do
                    nomes.Add(Citar(Convert.ToString(rd.GetValue(1))))
                Loop
            End Using
        End Using
        tk.InsertRange(p + 1, Lexico.Tokenizar("(" & String.Join(",", nomes) & ")"))
        Return tk
    End Function

    ' Text literals written to or compared with a date or time column take the one text form the
    ' stand-in keeps dates in ('19500101' and '1950-01-01' both become '1950-01-01 00:00:00.000').
    Private Function DatasLiterais(tk As List(Of Token)) As List(Of Token)
        If Not tk.Any(Function(x) x.Tipo = TipoToken.Texto) Then Return tk
        tk = New List(Of Token)(tk)
        Dim aliases = FormaSelect.Aliases(tk)
        Dim tipoEm = Function(k As Integer, esquerda As Boolean) As TipoSql
                         If k < 0 OrElse k >= tk.Count OrElse tk(k).Tipo <> TipoToken.Identificador Then Return Nothing
                         If esquerda AndAlso k >= 2 AndAlso tk(k - 1).S(".") Then Return TipoColuna(tk(k - 2).Valor, tk(k).Valor, aliases)
                         If Not esquerda AndAlso k + 2 < tk.Count AndAlso tk(k + 1).S(".") Then Return TipoColuna(tk(k).Valor, tk(k + 2).Valor, aliases)
                         Return TipoColuna(Nothing, tk(k).Valor, aliases)
                     End Function
        Dim comparacao = Function(t As Token) t.Tipo = TipoToken.Simbolo AndAlso (t.Valor = "=" OrElse t.Valor = "<" OrElse t.Valor = ">" OrElse t.Valor = "<=" OrElse t.Valor = ">=" OrElse t.Valor = "<>" OrElse t.Valor = "!=")
        Dim alvo As New Dictionary(Of Integer, TipoSql)
        For k = 0 To tk.Count - 1
            If tk(k).Tipo <> TipoToken.Texto Then Continue For
            Dim tp As TipoSql = Nothing
            If k >= 2 AndAlso comparacao(tk(k - 1)) Then tp = tipoEm(k - 2, True)
            If tp Is Nothing AndAlso k + 2 < tk.Count AndAlso comparacao(tk(k + 1)) Then tp = tipoEm(k + 2, False)
            If tp IsNot Nothing Then alvo(k) = tp
        Next
        ' INSERT INTO t (cols) VALUES (...)
        If tk(0).E("INSERT") Then
            Dim a = tk.FindIndex(Function(x) x.S("("))
            Dim v = tk.FindIndex(Function(x) x.E("VALUES"))
            Dim nomes As List(Of String) = Nothing
            Dim tabela As String = Nothing
            If a > 0 AndAlso v > a Then
                tabela = tk(a - 1).Valor
                nomes = Lexico.Itens(tk, a).Select(Function(x) x(0).Valor).ToList()
            ElseIf v > 0 Then
                tabela = tk(v - 1).Valor
                Dim cols = Colunas(tabela)
                If cols IsNot Nothing Then nomes = cols.Keys.ToList()
            End If
            If nomes IsNot Nothing Then
                Dim pos = v + 1
                Do While pos < tk.Count AndAlso tk(pos).S("(")
                    Dim fimGrupo = Lexico.Fecha(tk, pos)
                    Dim idx = 0, nivel = 0
                    For k = pos + 1 To fimGrupo - 1
                        If tk(k).S("(") Then nivel += 1
                        If tk(k).S(")") Then nivel -= 1
                        If nivel = 0 AndAlso tk(k).S(",") Then idx += 1 : Continue For
                        If nivel = 0 AndAlso tk(k).Tipo = TipoToken.Texto AndAlso idx < nomes.Count Then
                            Dim tp = TipoColuna(tabela, nomes(idx), aliases)
                            If tp IsNot Nothing Then alvo(k) = tp
                        End If
                    Next
                    pos = fimGrupo + 1
                    If pos < tk.Count AndAlso tk(pos).S(",") Then pos += 1
                Loop
            End If
        End If
        For Each par In alvo
            Dim tp = par.Value
            If Not tp.EhData AndAlso tp.Nome <> "time" Then Continue For
            Dim d = TipoSql.LerData(tk(par.Key).Valor)
            If TypeOf d Is DBNull Then Continue For
            Dim texto = If(tp.Nome = "time", CDate(d).ToString("HH:mm:ss", TipoSql.Cultura), CDate(d).ToString(TipoSql.FormatoData, TipoSql.Cultura))
            tk(par.Key) = New Token(TipoToken.Texto, texto)
        Next
        Return tk
    End Function

    ' ---- SELECT ----

    Private Function Consultar(sqlite As List(Of Token), valores As Dictionary(Of String, Object)) As Resultado
        Dim r As New Resultado With {.ComandoTds = &HC1}
        Dim itens = FormaSelect.ItensSelect(sqlite)
        Dim aliases = FormaSelect.Aliases(sqlite)
        Dim usados As New HashSet(Of ItemSelect)
        Using cmd = Preparar(sqlite, valores)
            Using rd = cmd.ExecuteReader()
                Dim n = rd.FieldCount
                r.Colunas = New List(Of ColunaResultado)
                Dim semTipo As New List(Of Integer)
                For i = 0 To n - 1
                    Dim nome = rd.GetName(i)
                    Dim decl As String = Nothing
                    Try
                        decl = rd.GetDataTypeName(i)
                    Catch
                    End Try
                    Dim col As New ColunaResultado With {.Nome = nome, .Tipo = TipoSql.Ler(decl)}
                    Dim item = itens.FirstOrDefault(Function(x) Not usados.Contains(x) AndAlso Not x.Estrela AndAlso String.Equals(x.NomeSqlite, nome, StringComparison.OrdinalIgnoreCase))
                    If item IsNot Nothing Then
                        usados.Add(item)
                        If col.Tipo Is Nothing OrElse Not item.EhColuna Then
                            Dim tp = Inferir(item.Expressao, aliases)
                            If tp IsNot Nothing Then col.Tipo = tp
                        End If
                        If item.Apelido Is Nothing AndAlso Not item.EhColuna Then col.Nome = ""
                    End If
                    If col.Tipo Is Nothing Then semTipo.Add(i)
                    If col.Tipo IsNot Nothing AndAlso col.Tipo.Nome = "image" Then col.Tabela = If(aliases.Values.FirstOrDefault(), "")
                    r.Colunas.Add(col)
                Next
                Do While rd.Read()
                    Dim linha(n - 1) As Object
                    For i = 0 To n - 1
                        linha(i) = LerValor(rd, i)
                    Next
                    r.Linhas.Add(linha)
                Loop
                For Each i In semTipo
                    Dim exemplo = r.Linhas.Select(Function(l) l(i)).FirstOrDefault(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull)
                    r.Colunas(i).Tipo = If(exemplo Is Nothing, New TipoSql("varchar", 8000), TipoSql.DoValor(exemplo))
                Next
                For Each l In r.Linhas
                    For i = 0 To n - 1
                        l(i) = r.Colunas(i).Tipo.Valor(l(i))
                    Next
                Next
            End Using
        End Using
        r.Contagem = r.Linhas.Count
        Return r
    End Function

    Private Shared Function LerValor(rd As SqliteDataReader, i As Integer) As Object
        If rd.IsDBNull(i) Then Return DBNull.Value
        Try
            Return rd.GetValue(i)
        Catch
            Try
                Return rd.GetString(i)
            Catch
                Return DBNull.Value
            End Try
        End Try
    End Function
End Class
