' SQL Server stand-in: CREATE TABLE / ALTER TABLE / DROP TABLE as SQL Server takes them, kept in
' SQLite. Each column keeps its SQL Server type as its declared type; an identity column becomes
' SQLite's INTEGER PRIMARY KEY AUTOINCREMENT; varchar(n) lengths are checked; the constraints'
' names (which SQLite does not report) are kept in the side table tsql_restricao of each file.

Partial Public Class Sessao

    Public Class Restricao
        Public Tabela As String
        Public Nome As String
        Public Tipo As String            ' PK, UQ, FK
        Public Colunas As List(Of String)
        Public RefTabela As String
        Public RefColunas As List(Of String)
    End Class

    Public Const TabelaRestricoes As String = "tsql_restricao"

    Private Shared Function NomeAuto(prefixo As String, tabela As String, coluna As String) As String
        Dim hex = (Guid.NewGuid().GetHashCode() And &H7FFFFFFF).ToString("X8")
        If prefixo = "FK" Then Return "FK__" & Left(tabela, 9) & "__" & Left(coluna, 5) & "__" & hex
        Return prefixo & "__" & Left(tabela, 8) & "__" & hex
    End Function

    Private Shared Function ListaColunas(tk As List(Of Token), i As Integer) As List(Of String)
        Return Lexico.Itens(tk, i).Where(Function(x) x.Count > 0).Select(Function(x) x(0).Valor).ToList()
    End Function

    ' Reads the SQL Server column definition; gives the SQLite one.
    Private Function Coluna(tabela As String, it As List(Of Token), restricoes As List(Of Restricao), ByRef identidade As Boolean, adicionando As Boolean) As String
        Dim nome = it(0).Valor
        Dim k = 1
        Dim tipoTexto = ""
        If k < it.Count AndAlso it(k).Tipo = TipoToken.Identificador Then
            tipoTexto = it(k).Valor : k += 1
            If k < it.Count AndAlso it(k).E("PRECISION", "VARYING") Then tipoTexto &= " " & it(k).Valor : k += 1
            If k < it.Count AndAlso it(k).S("(") Then
                Dim f = Lexico.Fecha(it, k)
                tipoTexto &= String.Concat(it.GetRange(k, f - k + 1).Select(Function(x) x.Valor))
                k = f + 1
            End If
        End If
        Dim tipo = If(TipoSql.Ler(tipoTexto), New TipoSql("varchar", 8000))
        Dim notNull = False
        Dim padrao As String = Nothing
        Dim extras As New List(Of String)
        Dim nomeRestricao As String = Nothing
        identidade = False
        Do While k < it.Count
            Dim t = it(k)
            If t.E("IDENTITY") Then
                identidade = True : k += 1
                If k < it.Count AndAlso it(k).S("(") Then k = Lexico.Fecha(it, k) + 1
            ElseIf t.E("NOT") AndAlso k + 1 < it.Count AndAlso it(k + 1).E("NULL") Then
                notNull = True : k += 2
            ElseIf t.E("NULL") Then
                k += 1
            ElseIf t.E("CONSTRAINT") Then
                nomeRestricao = it(k + 1).Valor : k += 2
            ElseIf t.E("DEFAULT") Then
                k += 1
                Dim ini = k
                If it(k).S("(") Then
                    k = Lexico.Fecha(it, k) + 1
                Else
                    If it(k).S("-") OrElse it(k).S("+") Then k += 1
                    k += 1
                    If k < it.Count AndAlso it(k).S("(") Then k = Lexico.Fecha(it, k) + 1
                End If
                padrao = TraduzirPadrao(it.GetRange(ini, k - ini))
                nomeRestricao = Nothing
            ElseIf t.E("PRIMARY") Then
                k += 2
                Do While k < it.Count AndAlso it(k).E("CLUSTERED", "NONCLUSTERED", "ASC", "DESC")
                    k += 1
                Loop
                restricoes.Add(New Restricao With {.Tabela = tabela, .Nome = If(nomeRestricao, NomeAuto("PK", tabela, nome)), .Tipo = "PK", .Colunas = New List(Of String) From {nome}})
                If Not identidade AndAlso Not adicionando Then extras.Add("CONSTRAINT " & Citar(restricoes.Last().Nome) & " PRIMARY KEY")
                nomeRestricao = Nothing
            ElseIf t.E("UNIQUE") Then
                k += 1
                Do While k < it.Count AndAlso it(k).E("CLUSTERED", "NONCLUSTERED")
                    k += 1
                Loop
                restricoes.Add(New Restricao With {.Tabela = tabela, .Nome = If(nomeRestricao, NomeAuto("UQ", tabela, nome)), .Tipo = "UQ", .Colunas = New List(Of String) From {nome}})
                If Not adicionando Then extras.Add("CONSTRAINT " & Citar(restricoes.Last().Nome) & " UNIQUE")
                nomeRestricao = Nothing
            ElseIf t.E("FOREIGN") Then
                k += 2
            ElseIf t.E("REFERENCES") Then
                Dim ref = it(k + 1).Valor
                k += 2
                If k + 1 < it.Count AndAlso it(k).S(".") Then ref = it(k + 1).Valor : k += 2
                Dim refCols As New List(Of String)
                If k < it.Count AndAlso it(k).S("(") Then
                    refCols = ListaColunas(it, k)
                    k = Lexico.Fecha(it, k) + 1
                End If
                Dim acoes = LerAcoes(it, k)
                restricoes.Add(New Restricao With {.Tabela = tabela, .Nome = If(nomeRestricao, NomeAuto("FK", tabela, nome)), .Tipo = "FK", .Colunas = New List(Of String) From {nome}, .RefTabela = ref, .RefColunas = refCols})
                If Not adicionando Then extras.Add("CONSTRAINT " & Citar(restricoes.Last().Nome) & " REFERENCES " & Citar(ref) & If(refCols.Count > 0, " (" & String.Join(",", refCols.Select(AddressOf Citar)) & ")", "") & acoes)
                nomeRestricao = Nothing
            ElseIf t.E("CHECK") Then
                Dim f = Lexico.Fecha(it, k + 1)
                extras.Add("CHECK " & Lexico.Juntar(Traduzir(it.GetRange(k + 1, f - k))))
                k = f + 1
            ElseIf t.E("COLLATE") Then
                k += 2
            Else
                k += 1      ' ROWGUIDCOL, SPARSE, FILESTREAM ...
            End If
        Loop
        If identidade Then
            Return Citar(nome) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        End If
        Dim sb As New StringBuilder(Citar(nome) & " " & tipo.ToString().Replace("(max)", "(2147483647)"))
        If notNull Then sb.Append(" NOT NULL")
        If padrao IsNot Nothing Then sb.Append(" DEFAULT " & padrao)
        If tipo.EhTexto Then sb.Append(" COLLATE CI_AS")
        If tipo.EhTexto AndAlso tipo.Tamanho > 0 AndAlso tipo.Nome <> "text" AndAlso tipo.Nome <> "ntext" Then
            sb.Append(" CONSTRAINT " & Citar("tsql_tam_" & nome) & " CHECK (length(" & Citar(nome) & ") <= " & tipo.Tamanho & ")")
        End If
        For Each e In extras
            sb.Append(" " & e)
        Next
        Return sb.ToString()
    End Function

    Private Shared Function LerAcoes(it As List(Of Token), ByRef k As Integer) As String
        Dim sb As New StringBuilder()
        Do While k + 2 < it.Count AndAlso it(k).E("ON") AndAlso it(k + 1).E("DELETE", "UPDATE")
            sb.Append(" ON " & it(k + 1).Valor.ToUpperInvariant())
            k += 2
            If it(k).E("NO") Then
                sb.Append(" NO ACTION") : k += 2
            Else
                sb.Append(" " & it(k).Valor.ToUpperInvariant())
                If it(k).E("SET") Then sb.Append(" " & it(k + 1).Valor.ToUpperInvariant()) : k += 1
                k += 1
            End If
        Loop
        If k < it.Count AndAlso it(k).E("NOT") Then k += 3  ' NOT FOR REPLICATION
        Return sb.ToString()
    End Function

    Private Function TraduzirPadrao(tk As List(Of Token)) As String
        Dim s = Lexico.Juntar(Traduzir(tk))
        If s.IndexOf("getdate", StringComparison.OrdinalIgnoreCase) >= 0 OrElse s.IndexOf("sysdatetime", StringComparison.OrdinalIgnoreCase) >= 0 Then
            Return "(strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime'))"
        End If
        If Not s.StartsWith("(") Then s = "(" & s & ")"
        Return s
    End Function

    ' A table-level constraint: gives its SQLite text, or "" when it becomes something else.
    Private Function RestricaoTabela(tabela As String, it As List(Of Token), restricoes As List(Of Restricao), identidade As String) As String
        Dim k = 0
        Dim nome As String = Nothing
        If it(k).E("CONSTRAINT") Then nome = it(k + 1).Valor : k += 2
        If it(k).E("PRIMARY", "UNIQUE") Then
            Dim pk = it(k).E("PRIMARY")
            k += If(pk, 2, 1)
            Do While k < it.Count AndAlso it(k).E("CLUSTERED", "NONCLUSTERED")
                k += 1
            Loop
            Dim cols = ListaColunas(it, k)
            Dim r As New Restricao With {.Tabela = tabela, .Nome = If(nome, NomeAuto(If(pk, "PK", "UQ"), tabela, cols(0))), .Tipo = If(pk, "PK", "UQ"), .Colunas = cols}
            restricoes.Add(r)
            If pk AndAlso identidade IsNot Nothing AndAlso cols.Count = 1 AndAlso String.Equals(cols(0), identidade, StringComparison.OrdinalIgnoreCase) Then Return ""
            Return "CONSTRAINT " & Citar(r.Nome) & If(pk AndAlso identidade Is Nothing, " PRIMARY KEY (", " UNIQUE (") & String.Join(",", cols.Select(AddressOf Citar)) & ")"
        End If
        If it(k).E("FOREIGN") Then
            k += 2
            Dim cols = ListaColunas(it, k)
            k = Lexico.Fecha(it, k) + 1
            k += 1 ' REFERENCES
            Dim ref = it(k).Valor : k += 1
            If k + 1 < it.Count AndAlso it(k).S(".") Then ref = it(k + 1).Valor : k += 2
            Dim refCols As New List(Of String)
            If k < it.Count AndAlso it(k).S("(") Then
                refCols = ListaColunas(it, k)
                k = Lexico.Fecha(it, k) + 1
            End If
            Dim acoes = LerAcoes(it, k)
            Dim r As New Restricao With {.Tabela = tabela, .Nome = If(nome, NomeAuto("FK", tabela, cols(0))), .Tipo = "FK", .Colunas = cols, .RefTabela = ref, .RefColunas = refCols}
            restricoes.Add(r)
            Return "CONSTRAINT " & Citar(r.Nome) & " FOREIGN KEY (" & String.Join(",", cols.Select(AddressOf Citar)) & ") REFERENCES " & Citar(ref) & If(refCols.Count > 0, " (" & String.Join(",", refCols.Select(AddressOf Citar)) & ")", "") & acoes
        End If
        If it(k).E("CHECK") Then
            Dim f = Lexico.Fecha(it, k + 1)
            Return If(nome IsNot Nothing, "CONSTRAINT " & Citar(nome) & " ", "") & "CHECK " & Lexico.Juntar(Traduzir(it.GetRange(k + 1, f - k)))
        End If
        Return ""
    End Function

    Private Shared Function EhRestricao(it As List(Of Token)) As Boolean
        Return it.Count > 0 AndAlso it(0).E("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX")
    End Function

    Private Shared Function NomeTabela(tk As List(Of Token), ByRef k As Integer) As String
        Dim nome = tk(k).Valor
        k += 1
        Do While k + 1 < tk.Count AndAlso tk(k).S(".")
            nome = tk(k + 1).Valor : k += 2
        Loop
        Return nome
    End Function

    Private Sub CriarTabela(tk As List(Of Token))
        Dim k = 2
        Dim tabela = NomeTabela(tk, k)
        If Colunas(tabela) IsNot Nothing Then Throw New ErroSql(2714, "There is already an object named '" & tabela & "' in the database.")
        Dim itens = Lexico.Itens(tk, k)
        Dim restricoes As New List(Of Restricao)
        Dim defs As New List(Of String)
        Dim identidade As String = Nothing
        For Each it In itens
            If it.Count = 0 OrElse EhRestricao(it) Then Continue For
            Dim ident As Boolean
            defs.Add(Coluna(tabela, it, restricoes, ident, False))
            If ident Then identidade = it(0).Valor
        Next
        For Each it In itens
            If it.Count = 0 OrElse Not EhRestricao(it) Then Continue For
            Dim s = RestricaoTabela(tabela, it, restricoes, identidade)
            If s <> "" Then defs.Add(s)
        Next
        If identidade IsNot Nothing AndAlso Not restricoes.Any(Function(r) r.Tipo = "PK") Then
            restricoes.Add(New Restricao With {.Tabela = tabela, .Nome = NomeAuto("PK", tabela, identidade), .Tipo = "PK", .Colunas = New List(Of String) From {identidade}})
        End If
        ExecutarSqlite("CREATE TABLE " & Citar(tabela) & " (" & String.Join(", ", defs) & ")")
        GravarRestricoes(restricoes)
        EsquemaMudou()
    End Sub

    Private Sub GravarRestricoes(restricoes As List(Of Restricao))
        For Each r In restricoes
            Using cmd As New SqliteCommand("INSERT INTO " & TabelaRestricoes & " (tabela, nome, tipo, colunas, reftabela, refcolunas) VALUES (@t, @n, @p, @c, @rt, @rc)", Con)
                cmd.Parameters.Add(New SqliteParameter("@t", r.Tabela))
                cmd.Parameters.Add(New SqliteParameter("@n", r.Nome))
                cmd.Parameters.Add(New SqliteParameter("@p", r.Tipo))
                cmd.Parameters.Add(New SqliteParameter("@c", String.Join(",", r.Colunas)))
                cmd.Parameters.Add(New SqliteParameter("@rt", If(r.RefTabela, "")))
                cmd.Parameters.Add(New SqliteParameter("@rc", If(r.RefColunas Is Nothing, "", String.Join(",", r.RefColunas))))
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    Public Function Restricoes(Optional tabela As String = Nothing, Optional refTabela As String = Nothing) As List(Of Restricao)
        Dim r As New List(Of Restricao)
        Dim sql = "SELECT tabela, nome, tipo, colunas, reftabela, refcolunas FROM " & TabelaRestricoes & " WHERE 1=1"
        If tabela IsNot Nothing Then sql &= " AND tabela = @t COLLATE NOCASE"
        If refTabela IsNot Nothing Then sql &= " AND reftabela = @r COLLATE NOCASE"
        Using cmd As New SqliteCommand(sql, Con)
            If tabela IsNot Nothing Then cmd.Parameters.Add(New SqliteParameter("@t", tabela))
            If refTabela IsNot Nothing Then cmd.Parameters.Add(New SqliteParameter("@r", refTabela))
            Using rd = cmd.ExecuteReader()
                Do While rd.Read()
                    r.Add(New Restricao With {.Tabela = rd.GetString(0), .Nome = rd.GetString(1), .Tipo = rd.GetString(2),
                        .Colunas = rd.GetString(3).Split(","c).ToList(), .RefTabela = rd.GetString(4),
                        .RefColunas = rd.GetString(5).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries).ToList()})
                Loop
            End Using
        End Using
        Return r
    End Function

    Private Sub ApagarTabela(tk As List(Of Token))
        Dim k = 2
        Dim seExiste = False
        If k + 1 < tk.Count AndAlso tk(k).E("IF") Then seExiste = True : k += 2
        Dim tabela = NomeTabela(tk, k)
        If Colunas(tabela) Is Nothing Then
            If seExiste Then Return
            Throw New ErroSql(3701, "Cannot drop the table '" & tabela & "', because it does not exist or you do not have permission.", 11)
        End If
        ExecutarSqlite("DROP TABLE " & Citar(tabela))
        Using cmd As New SqliteCommand("DELETE FROM " & TabelaRestricoes & " WHERE tabela = @t COLLATE NOCASE", Con)
            cmd.Parameters.Add(New SqliteParameter("@t", tabela))
            cmd.ExecuteNonQuery()
        End Using
        EsquemaMudou()
    End Sub

    ' ALTER TABLE t ADD col type ... | ADD CONSTRAINT ... | ALTER COLUMN col type | DROP COLUMN/CONSTRAINT
    Private Sub AlterarTabela(tk As List(Of Token), valores As Dictionary(Of String, Object))
        Dim k = 2
        Dim tabela = NomeTabela(tk, k)
        Dim cols = Colunas(tabela)
        If cols Is Nothing Then Throw New ErroSql(4902, "Cannot find the object """ & tabela & """ because it does not exist or you do not have permissions.")
        If k >= tk.Count Then Throw New ErroSql(102, "Incorrect syntax near '" & tabela & "'.", 15)
        If tk(k).E("WITH") AndAlso k + 1 < tk.Count AndAlso tk(k + 1).E("CHECK", "NOCHECK") Then k += 2
        If tk(k).E("ADD") Then
            ' comma-separated column definitions and constraints
            Dim partes As New List(Of List(Of Token))
            Dim atual As New List(Of Token)
            Dim nivel = 0
            For j = k + 1 To tk.Count - 1
                If tk(j).S("(") Then nivel += 1
                If tk(j).S(")") Then nivel -= 1
                If nivel = 0 AndAlso tk(j).S(",") Then
                    partes.Add(atual) : atual = New List(Of Token)
                Else
                    atual.Add(tk(j))
                End If
            Next
            partes.Add(atual)
            For Each it In partes
                If it.Count = 0 Then Continue For
                If it(0).E("COLUMN") Then it = it.Skip(1).ToList()
                If EhRestricao(it) Then
                    AdicionarRestricao(tabela, it)
                Else
                    AdicionarColuna(tabela, it)
                End If
            Next
        ElseIf tk(k).E("ALTER") AndAlso k + 2 < tk.Count AndAlso tk(k + 1).E("COLUMN") Then
            Dim nome = tk(k + 2).Valor
            If Not cols.ContainsKey(nome) Then Throw New ErroSql(4924, "ALTER TABLE ALTER COLUMN failed because column '" & nome & "' does not exist in table '" & tabela & "'.")
            Dim restricoes As New List(Of Restricao)
            Dim ident As Boolean
            Dim def = Coluna(tabela, tk.GetRange(k + 2, tk.Count - k - 2), restricoes, ident, True)
            TrocarColuna(tabela, nome, def)
        ElseIf tk(k).E("DROP") Then
            k += 1
            If tk(k).E("CONSTRAINT") Then
                k += 1
                Dim nome = tk(k).Valor
                Dim r = Restricoes(tabela).FirstOrDefault(Function(x) String.Equals(x.Nome, nome, StringComparison.OrdinalIgnoreCase))
                If r Is Nothing Then Throw New ErroSql(3728, "'" & nome & "' is not a constraint.")
                If r.Tipo = "FK" Then
                    TrocarEsquema(tabela, Function(sql) RemoverItem(sql, nome))
                Else
                    Dim existe = Escalar("select count(*) from sqlite_master where type='index' and name=@n", New Dictionary(Of String, Object) From {{"@n", nome}})
                    If Convert.ToInt64(existe) > 0 Then
                        ExecutarSqlite("DROP INDEX " & Citar(nome))
                    Else
                        TrocarEsquema(tabela, Function(sql) RemoverItem(sql, nome))
                    End If
                End If
                Using cmd As New SqliteCommand("DELETE FROM " & TabelaRestricoes & " WHERE nome = @n COLLATE NOCASE", Con)
                    cmd.Parameters.Add(New SqliteParameter("@n", nome))
                    cmd.ExecuteNonQuery()
                End Using
            Else
                If tk(k).E("COLUMN") Then k += 1
                ExecutarSqlite("ALTER TABLE " & Citar(tabela) & " DROP COLUMN " & Citar(tk(k).Valor))
            End If
        Else
            Throw New ErroSql(102, "Incorrect syntax near '" & tk(k).Valor & "'.", 15)
        End If
        EsquemaMudou()
    End Sub

    Private Sub AdicionarColuna(tabela As String, it As List(Of Token))
        Dim restricoes As New List(Of Restricao)
        Dim ident As Boolean
        Dim def = Coluna(tabela, it, restricoes, ident, True)
        If Colunas(tabela).ContainsKey(it(0).Valor) Then
            Throw New ErroSql(2705, "Column names in each table must be unique. Column name '" & it(0).Valor & "' in table '" & tabela & "' is specified more than once.")
        End If
        If ident Then def = Citar(it(0).Valor) & " int"
        ExecutarSqlite("ALTER TABLE " & Citar(tabela) & " ADD COLUMN " & def)
        EsquemaMudou()
        For Each r In restricoes
            CriarRestricao(r)
        Next
        GravarRestricoes(restricoes)
    End Sub

    Private Sub AdicionarRestricao(tabela As String, it As List(Of Token))
        Dim restricoes As New List(Of Restricao)
        RestricaoTabela(tabela, it, restricoes, Nothing)
        If restricoes.Count = 0 Then
            ' a CHECK or DEFAULT ... FOR col: SQLite keeps checks in the table text
            If it.Any(Function(x) x.E("CHECK")) Then
                Dim s = RestricaoTabela(tabela, it, restricoes, Nothing)
                TrocarEsquema(tabela, Function(sql) sql.Substring(0, sql.LastIndexOf(")"c)) & ", " & s & ")")
            End If
            Return
        End If
        For Each r In restricoes
            CriarRestricao(r)
        Next
        GravarRestricoes(restricoes)
    End Sub

    ' UNIQUE / PRIMARY KEY become a unique index named after the constraint; FOREIGN KEY is added to
    ' the table's text in SQLite's schema, after checking the rows already there.
    Private Sub CriarRestricao(r As Restricao)
        Dim colsSql = String.Join(",", r.Colunas.Select(AddressOf Citar))
        If r.Tipo = "PK" OrElse r.Tipo = "UQ" Then
            Try
                ExecutarSqlite("CREATE UNIQUE INDEX " & Citar(r.Nome) & " ON " & Citar(r.Tabela) & " (" & colsSql & ")")
            Catch ex As SqliteException When ex.Message.Contains("UNIQUE")
                Throw New ErroSql(1505, "The CREATE UNIQUE INDEX statement terminated because a duplicate key was found for the object name 'dbo." & r.Tabela & "' and the index name '" & r.Nome & "'.", 16, True)
            End Try
        ElseIf r.Tipo = "FK" Then
            Dim refCols = If(r.RefColunas.Count > 0, r.RefColunas, ChavePrimaria(r.RefTabela))
            r.RefColunas = refCols
            Dim cond = String.Join(" AND ", r.Colunas.Select(Function(c) "c." & Citar(c) & " IS NOT NULL"))
            Dim junta = String.Join(" AND ", r.Colunas.Select(Function(c, i) "p." & Citar(refCols(i)) & " = c." & Citar(c)))
            Dim ruins = Escalar("SELECT count(*) FROM " & Citar(r.Tabela) & " c WHERE " & cond & " AND NOT EXISTS (SELECT 1 FROM " & Citar(r.RefTabela) & " p WHERE " & junta & ")")
            If Convert.ToInt64(ruins) > 0 Then
                Throw New ErroSql(547, "The ALTER TABLE statement conflicted with the FOREIGN KEY constraint """ & r.Nome & """. The conflict occurred in database """ & BancoAtual & """, table ""dbo." & r.RefTabela & """, column '" & refCols(0) & "'.", 16, True)
            End If
            Dim clausula = "CONSTRAINT " & Citar(r.Nome) & " FOREIGN KEY (" & colsSql & ") REFERENCES " & Citar(r.RefTabela) & " (" & String.Join(",", refCols.Select(AddressOf Citar)) & ")"
            TrocarEsquema(r.Tabela, Function(sql) sql.Substring(0, sql.LastIndexOf(")"c)) & ", " & clausula & ")")
        End If
    End Sub

    Private Function ChavePrimaria(tabela As String) As List(Of String)
        Dim pk = Restricoes(tabela).FirstOrDefault(Function(x) x.Tipo = "PK")
        If pk IsNot Nothing Then Return pk.Colunas
        Return New List(Of String) From {Colunas(tabela).Keys.First()}
    End Function

    ' ALTER COLUMN: the column's definition in the table text is replaced (type, NULL, length check).
    Private Sub TrocarColuna(tabela As String, nome As String, novaDef As String)
        TrocarEsquema(tabela,
            Function(sql)
                Dim tk = Lexico.Tokenizar(sql)
                Dim a = tk.FindIndex(Function(x) x.S("("))
                Dim itens = Lexico.Itens(tk, a)
                Dim novos As New List(Of String)
                For Each it In itens
                    If it.Count > 0 AndAlso String.Equals(it(0).Valor, nome, StringComparison.OrdinalIgnoreCase) AndAlso Not EhRestricao(it) Then
                        ' keep the column's own constraints other than the length check
                        Dim resto As New List(Of Token)
                        Dim j = 1
                        Do While j < it.Count
                            If it(j).E("CONSTRAINT") AndAlso j + 1 < it.Count AndAlso it(j + 1).Valor.StartsWith("tsql_tam_") Then
                                j += 3
                                j = Lexico.Fecha(it, j) + 1
                                Continue Do
                            End If
                            If it(j).E("PRIMARY", "REFERENCES", "UNIQUE") OrElse (it(j).E("CONSTRAINT") AndAlso Not it(j + 1).Valor.StartsWith("tsql_tam_")) Then
                                resto.AddRange(it.GetRange(j, it.Count - j))
                                Exit Do
                            End If
                            j += 1
                        Loop
                        novos.Add(novaDef & If(resto.Count > 0, " " & Lexico.Juntar(resto), ""))
                    Else
                        novos.Add(Lexico.Juntar(it))
                    End If
                Next
                Return Lexico.Juntar(tk.GetRange(0, a)) & " (" & String.Join(", ", novos) & ")"
            End Function)
    End Sub

    Private Shared Function RemoverItem(sql As String, nomeRestricao As String) As String
        Dim tk = Lexico.Tokenizar(sql)
        Dim a = tk.FindIndex(Function(x) x.S("("))
        Dim itens = Lexico.Itens(tk, a)
        Dim novos = itens.Where(Function(it) Not (it.Count > 1 AndAlso it(0).E("CONSTRAINT") AndAlso String.Equals(it(1).Valor, nomeRestricao, StringComparison.OrdinalIgnoreCase))).Select(Function(it) Lexico.Juntar(it))
        Return Lexico.Juntar(tk.GetRange(0, a)) & " (" & String.Join(", ", novos) & ")"
    End Function

    ' Rewrites a table's text in SQLite's schema (writable_schema; the stored rows do not change).
    Private Sub TrocarEsquema(tabela As String, mudar As Func(Of String, String))
        Dim sql = Convert.ToString(Escalar("SELECT sql FROM sqlite_master WHERE type='table' AND name=@n COLLATE NOCASE", New Dictionary(Of String, Object) From {{"@n", tabela}}))
        Dim novo = mudar(sql)
        Dim versao = Convert.ToInt64(Escalar("PRAGMA schema_version"))
        ExecutarSqlite("PRAGMA writable_schema=ON")
        Try
            Using cmd As New SqliteCommand("UPDATE sqlite_master SET sql=@s WHERE type='table' AND name=@n COLLATE NOCASE", Con)
                cmd.Parameters.Add(New SqliteParameter("@s", novo))
                cmd.Parameters.Add(New SqliteParameter("@n", tabela))
                cmd.ExecuteNonQuery()
            End Using
            ExecutarSqlite("PRAGMA schema_version=" & (versao + 1))
        Finally
            ExecutarSqlite("PRAGMA writable_schema=OFF")
        End Try
        EsquemaMudou()
    End Sub
End Class
