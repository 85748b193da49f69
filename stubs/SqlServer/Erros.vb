' SQL Server stand-in: SQLite's errors given SQL Server's numbers and wording (2627 unique/primary
' key with the constraint's name, 547 foreign key, 515 NULL, 8152 truncation, 208, 207, 102 ...).

Partial Public Class Sessao

    Private Function Mapear(ex As SqliteException, tk As List(Of Token), Optional valores As Dictionary(Of String, Object) = Nothing) As ErroSql
        Dim linhas = ex.Message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim msg = linhas(linhas.Length - 1).Trim()
        Dim inteira = ex.Message
        Dim verbo = If(tk.Count > 0, tk(0).Valor.ToUpperInvariant(), "")
        If verbo <> "INSERT" AndAlso verbo <> "UPDATE" AndAlso verbo <> "DELETE" Then verbo = "INSERT"
        Try
            Dim p = inteira.IndexOf("UNIQUE constraint failed: ", StringComparison.Ordinal)
            If p >= 0 Then
                Dim resto = inteira.Substring(p + 26).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)(0).Trim()
                Return ErroUnico(resto, tk, valores)
            End If
            If inteira.Contains("FOREIGN KEY constraint failed") Then Return ErroFk(verbo, tk, valores)
            p = inteira.IndexOf("NOT NULL constraint failed: ", StringComparison.Ordinal)
            If p >= 0 Then
                Dim tc = inteira.Substring(p + 28).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)(0).Trim().Split("."c)
                Return New ErroSql(515, "Cannot insert the value NULL into column '" & tc.Last() & "', table '" & BancoAtual & ".dbo." & tc(0) & "'; column does not allow nulls. " & verbo & " fails.", 16, True) With {.Estado = 2}
            End If
            p = inteira.IndexOf("CHECK constraint failed: ", StringComparison.Ordinal)
            If p >= 0 Then
                Dim nome = inteira.Substring(p + 25).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)(0).Trim()
                If nome.StartsWith("tsql_tam_") Then Return New ErroSql(8152, "String or binary data would be truncated.", 16, True) With {.Estado = 14}
                Return New ErroSql(547, "The " & verbo & " statement conflicted with the CHECK constraint """ & nome & """. The conflict occurred in database """ & BancoAtual & """, table ""dbo." & TabelaDoComando(tk) & """.", 16, True) With {.Estado = 0}
            End If
        Catch e As ErroSql
            Return e
        Catch
        End Try
        If msg.StartsWith("no such table: ") Then Return New ErroSql(208, "Invalid object name '" & msg.Substring(15).Replace("main.", "") & "'.")
        If msg.StartsWith("no such column: ") Then Return New ErroSql(207, "Invalid column name '" & msg.Substring(16).Split("."c).Last() & "'.")
        If msg.StartsWith("ambiguous column name: ") Then Return New ErroSql(209, "Ambiguous column name '" & msg.Substring(23).Split("."c).Last() & "'.")
        If msg.StartsWith("no such function: ") Then Return New ErroSql(195, "'" & msg.Substring(18) & "' is not a recognized built-in function name.", 15)
        If msg.Contains("already exists") AndAlso msg.StartsWith("table ") Then Return New ErroSql(2714, "There is already an object named '" & msg.Split(" "c)(1) & "' in the database.")
        If msg.StartsWith("duplicate column name: ") Then Return New ErroSql(2705, "Column names in each table must be unique. Column name '" & msg.Substring(23) & "' in table '" & TabelaDoComando(tk) & "' is specified more than once.")
        If msg.Contains("syntax error") Then
            Dim perto = ""
            Dim a = msg.IndexOf("near """)
            If a >= 0 Then perto = msg.Substring(a + 6, msg.IndexOf(""""c, a + 6) - a - 6)
            Return New ErroSql(102, "Incorrect syntax near '" & perto & "'.", 15)
        End If
        If msg.Contains("incomplete input") Then Return New ErroSql(102, "Incorrect syntax near '" & If(tk.Count > 0, tk.Last().Valor, "") & "'.", 15)
        If msg.Contains("locked") OrElse msg.Contains("busy") Then Return New ErroSql(1222, "Lock request time out period exceeded.")
        If msg.Contains("datatype mismatch") Then Return New ErroSql(245, "Conversion failed when converting a value to a column's data type.")
        Return New ErroSql(50000, msg)
    End Function

    Private Shared Function TabelaDoComando(tk As List(Of Token)) As String
        For i = 0 To tk.Count - 2
            If tk(i).E("INTO", "UPDATE", "FROM", "TABLE") Then
                Dim k = i + 1
                Return NomeTabela(tk, k)
            End If
        Next
        Return ""
    End Function

    Private Function ErroUnico(resto As String, tk As List(Of Token), valores As Dictionary(Of String, Object)) As ErroSql
        Dim tabela As String, cols As List(Of String)
        Dim r As Restricao = Nothing
        If resto.StartsWith("index '") Then
            Dim nome = resto.Substring(7).TrimEnd("'"c)
            r = Restricoes().FirstOrDefault(Function(x) String.Equals(x.Nome, nome, StringComparison.OrdinalIgnoreCase))
            tabela = If(r IsNot Nothing, r.Tabela, TabelaDoComando(tk))
            cols = If(r IsNot Nothing, r.Colunas, New List(Of String))
        Else
            Dim partes = resto.Split(","c).Select(Function(x) x.Trim()).ToList()
            tabela = partes(0).Split("."c)(0)
            cols = partes.Select(Function(x) x.Substring(x.IndexOf("."c) + 1)).ToList()
            Dim conj = cols.Select(Function(c) c.ToLowerInvariant()).OrderBy(Function(c) c).ToList()
            Dim candidatas = Restricoes(tabela).Where(Function(x) x.Tipo = "PK" OrElse x.Tipo = "UQ").ToList()
            r = candidatas.FirstOrDefault(Function(x) x.Colunas.Select(Function(c) c.ToLowerInvariant()).OrderBy(Function(c) c).SequenceEqual(conj))
        End If
        Dim valor = ValorDuplicado(tk, valores, cols)
        Dim fim = "Cannot insert duplicate key in object 'dbo." & tabela & "'." & If(valor IsNot Nothing, " The duplicate key value is (" & valor & ").", "")
        If r Is Nothing Then
            Return New ErroSql(2601, "Cannot insert duplicate key row in object 'dbo." & tabela & "' with unique index '" & String.Join("_", cols) & "'." & If(valor IsNot Nothing, " The duplicate key value is (" & valor & ").", ""), 14, True)
        End If
        Return New ErroSql(2627, "Violation of " & If(r.Tipo = "PK", "PRIMARY KEY", "UNIQUE KEY") & " constraint '" & r.Nome & "'. " & fim, 14, True)
    End Function

    ' The key value an INSERT ... VALUES or an UPDATE ... SET tried to write, as SQL Server shows it.
    Private Function ValorDuplicado(tk As List(Of Token), valores As Dictionary(Of String, Object), cols As List(Of String)) As String
        If valores Is Nothing OrElse cols.Count = 0 Then Return Nothing
        Try
            Dim exprs As New Dictionary(Of String, List(Of Token))(StringComparer.OrdinalIgnoreCase)
            If tk(0).E("INSERT") Then
                Dim a = tk.FindIndex(Function(x) x.S("("))
                Dim v = tk.FindIndex(Function(x) x.E("VALUES"))
                If a < 0 OrElse v < a Then Return Nothing
                Dim nomes = Lexico.Itens(tk, a).Select(Function(x) x(0).Valor).ToList()
                Dim vals = Lexico.Itens(tk, v + 1)
                For i = 0 To Math.Min(nomes.Count, vals.Count) - 1
                    exprs(nomes(i)) = vals(i)
                Next
            ElseIf tk(0).E("UPDATE") Then
                Dim s = tk.FindIndex(Function(x) x.E("SET"))
                Dim w = tk.FindIndex(Function(x) x.E("WHERE"))
                If w < 0 Then w = tk.Count
                Dim atual As New List(Of Token)
                Dim nivel = 0
                For i = s + 1 To w
                    Dim t = If(i < w, tk(i), New Token(TipoToken.Simbolo, ","))
                    If t.S("(") Then nivel += 1
                    If t.S(")") Then nivel -= 1
                    If nivel = 0 AndAlso t.S(",") Then
                        Dim eq = atual.FindIndex(Function(x) x.S("="))
                        If eq > 0 Then exprs(atual(eq - 1).Valor) = atual.GetRange(eq + 1, atual.Count - eq - 1)
                        atual = New List(Of Token)
                    Else
                        atual.Add(t)
                    End If
                Next
            Else
                Return Nothing
            End If
            Dim sel As New List(Of Token) From {New Token(TipoToken.Identificador, "select")}
            For Each c In cols
                If Not exprs.ContainsKey(c) Then Return Nothing
                If sel.Count > 1 Then sel.Add(New Token(TipoToken.Simbolo, ","))
                sel.AddRange(exprs(c))
            Next
            Dim partes As New List(Of String)
            Using cmd = Preparar(Traduzir(sel), valores)
                Using rd = cmd.ExecuteReader()
                    If Not rd.Read() Then Return Nothing
                    For i = 0 To rd.FieldCount - 1
                        partes.Add(If(rd.IsDBNull(i), "<NULL>", Convert.ToString(rd.GetValue(i), CultureInfo.InvariantCulture)))
                    Next
                End Using
            End Using
            Return String.Join(", ", partes)
        Catch
            Return Nothing
        End Try
    End Function

    ' SQLite does not say which foreign key failed: when more than one could, the statement is run
    ' again inside a savepoint with deferred checks and PRAGMA foreign_key_check names it.
    Private Function ErroFk(verbo As String, tk As List(Of Token), valores As Dictionary(Of String, Object)) As ErroSql
        Dim tabela = TabelaDoComando(tk)
        Dim filhas = If(verbo = "DELETE", New List(Of Restricao), Restricoes(tabela).Where(Function(x) x.Tipo = "FK").ToList())
        Dim pais = If(verbo = "INSERT", New List(Of Restricao), Restricoes(refTabela:=tabela).Where(Function(x) x.Tipo = "FK").ToList())
        Dim todas = filhas.Concat(pais).ToList()
        Dim achada As Restricao = If(todas.Count = 1, todas(0), Nothing)
        If achada Is Nothing AndAlso todas.Count > 1 AndAlso valores IsNot Nothing Then
            Try
                ExecutarSqlite("SAVEPOINT tsql_fk")
                Try
                    ExecutarSqlite("PRAGMA defer_foreign_keys=ON")
                    Using cmd = Preparar(Traduzir(tk), valores)
                        cmd.ExecuteNonQuery()
                    End Using
                    For Each filha In todas.Select(Function(x) x.Tabela).Distinct(StringComparer.OrdinalIgnoreCase)
                        Dim ids As New List(Of Tuple(Of String, Long))
                        Using cmd As New SqliteCommand("PRAGMA foreign_key_check(" & Citar(filha) & ")", Con)
                            Using rd = cmd.ExecuteReader()
                                Do While rd.Read()
                                    ids.Add(Tuple.Create(Convert.ToString(rd.GetValue(2)), Convert.ToInt64(rd.GetValue(3))))
                                Loop
                            End Using
                        End Using
                        If ids.Count = 0 Then Continue For
                        Dim deCols As New List(Of String)
                        Using cmd As New SqliteCommand("PRAGMA foreign_key_list(" & Citar(filha) & ")", Con)
                            Using rd = cmd.ExecuteReader()
                                Do While rd.Read()
                                    If Convert.ToInt64(rd.GetValue(0)) = ids(0).Item2 Then deCols.Add(Convert.ToString(rd.GetValue(3)).ToLowerInvariant())
                                Loop
                            End Using
                        End Using
                        achada = todas.FirstOrDefault(Function(x) String.Equals(x.Tabela, filha, StringComparison.OrdinalIgnoreCase) AndAlso
                                    String.Equals(x.RefTabela, ids(0).Item1, StringComparison.OrdinalIgnoreCase) AndAlso
                                    x.Colunas.Select(Function(c) c.ToLowerInvariant()).OrderBy(Function(c) c).SequenceEqual(deCols.OrderBy(Function(c) c)))
                        If achada IsNot Nothing Then Exit For
                    Next
                Finally
                    ExecutarSqlite("ROLLBACK TO tsql_fk")
                    ExecutarSqlite("RELEASE tsql_fk")
                    ExecutarSqlite("PRAGMA defer_foreign_keys=OFF")
                End Try
            Catch
            End Try
        End If
        If achada Is Nothing AndAlso todas.Count > 0 Then achada = todas(0)
        If achada Is Nothing Then Return New ErroSql(547, "The " & verbo & " statement conflicted with a FOREIGN KEY constraint. The conflict occurred in database """ & BancoAtual & """, table ""dbo." & tabela & """.", 16, True) With {.Estado = 0}
        If filhas.Contains(achada) Then
            Dim col = If(achada.RefColunas.Count > 0, achada.RefColunas(0), ChavePrimaria(achada.RefTabela)(0))
            Return New ErroSql(547, "The " & verbo & " statement conflicted with the FOREIGN KEY constraint """ & achada.Nome & """. The conflict occurred in database """ & BancoAtual & """, table ""dbo." & achada.RefTabela & """, column '" & col & "'.", 16, True) With {.Estado = 0}
        End If
        Return New ErroSql(547, "The " & verbo & " statement conflicted with the REFERENCE constraint """ & achada.Nome & """. The conflict occurred in database """ & BancoAtual & """, table ""dbo." & achada.Tabela & """, column '" & achada.Colunas(0) & "'.", 16, True) With {.Estado = 0}
    End Function
End Class
