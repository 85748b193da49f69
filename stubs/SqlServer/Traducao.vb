' SQL Server stand-in: the rewrite of the T-SQL the program sends into SQLite's dialect (TOP, + on
' strings, isnull, cast/convert, dateadd/datediff, COLLATE ..._CI_AI, object_id, the catalog views
' sys.databases, sysobjects and information_schema.tables), and the SQL Server types of the result
' columns that are expressions.

Partial Public Class Sessao

    Private Shared ReadOnly Reservadas As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "where", "order", "group", "inner", "left", "right", "full", "cross", "outer", "join", "on", "having",
        "union", "limit", "set", "values", "select", "from", "and", "or", "not", "as", "when", "then", "else", "end", "into"}

    ' Parameter types of the statement being translated (name in lower case).
    Private _tiposParametros As New Dictionary(Of String, TipoSql)

    Private Shared Function Toks(sql As String) As List(Of Token)
        Return Lexico.Tokenizar(sql)
    End Function

    Public Function Traduzir(tk As List(Of Token)) As List(Of Token)
        Dim r = TraduzirNomes(tk, 0, tk.Count)
        r = TraduzirTop(r)
        r = TraduzirMais(r)
        r = TraduzirLike(r)
        Return r
    End Function

    ' Functions, casts, parameters, dbo. prefixes, catalog views, collations.
    Private Function TraduzirNomes(tk As List(Of Token), ini As Integer, fim As Integer) As List(Of Token)
        Dim r As New List(Of Token)
        Dim i = ini
        Do While i < fim
            Dim t = tk(i)
            Dim prox = If(i + 1 < fim, tk(i + 1), Nothing)
            Dim chamada = prox IsNot Nothing AndAlso prox.S("(") AndAlso t.Tipo = TipoToken.Identificador AndAlso Not t.Delimitado
            If t.Tipo = TipoToken.Identificador AndAlso String.Equals(t.Valor, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso prox IsNot Nothing AndAlso prox.S(".") Then
                i += 2 : Continue Do
            End If
            If t.Tipo = TipoToken.Parametro Then
                Dim nome = t.Valor.ToLowerInvariant()
                If nome = "@@identity" Then
                    r.AddRange(Toks("last_insert_rowid()"))
                ElseIf nome = "@@rowcount" Then
                    r.AddRange(Toks("changes()"))
                Else
                    r.Add(New Token(TipoToken.Parametro, nome))
                End If
                i += 1 : Continue Do
            End If
            ' catalog views
            If t.E("sys") AndAlso prox IsNot Nothing AndAlso prox.S(".") AndAlso i + 2 < fim AndAlso tk(i + 2).E("databases") Then
                r.AddRange(Visao(VisaoBancos(), "databases", tk, i + 3, fim)) : i += 3 : Continue Do
            End If
            If t.E("sys") AndAlso prox IsNot Nothing AndAlso prox.S(".") AndAlso i + 2 < fim AndAlso tk(i + 2).E("tables", "objects") Then
                r.AddRange(Visao(VisaoObjetos(), tk(i + 2).Valor, tk, i + 3, fim)) : i += 3 : Continue Do
            End If
            If t.E("sysobjects") AndAlso Not chamada Then
                r.AddRange(Visao(VisaoObjetos(), "sysobjects", tk, i + 1, fim)) : i += 1 : Continue Do
            End If
            If t.E("information_schema") AndAlso prox IsNot Nothing AndAlso prox.S(".") AndAlso i + 2 < fim AndAlso tk(i + 2).E("tables") Then
                r.AddRange(Visao(VisaoTabelas(), "tables", tk, i + 3, fim)) : i += 3 : Continue Do
            End If
            If t.E("COLLATE") AndAlso prox IsNot Nothing Then
                r.Add(t)
                Dim nome = prox.Valor.ToUpperInvariant()
                r.Add(New Token(TipoToken.Identificador, If(nome.Contains("_AI"), "CI_AI", If(nome.Contains("_CS") OrElse nome.Contains("_BIN"), "BINARY", "CI_AS"))))
                i += 2 : Continue Do
            End If
            If t.E("WITH") AndAlso prox IsNot Nothing AndAlso prox.S("(") AndAlso i + 2 < fim AndAlso tk(i + 2).E("NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK") Then
                i = Lexico.Fecha(tk, i + 1) + 1 : Continue Do
            End If
            If t.E("CURRENT_TIMESTAMP") Then
                r.AddRange(Toks("getdate()")) : i += 1 : Continue Do
            End If
            If chamada Then
                Dim f = Lexico.Fecha(tk, i + 1)
                Dim args = ArgumentosEm(tk, i + 1, f)
                Select Case t.Valor.ToLowerInvariant()
                    Case "isnull"
                        r.Add(New Token(TipoToken.Identificador, "ifnull"))
                        i += 1 : Continue Do
                    Case "len"
                        r.Add(New Token(TipoToken.Identificador, "length"))
                        i += 1 : Continue Do
                    Case "scope_identity", "ident_current"
                        r.AddRange(Toks("last_insert_rowid()")) : i = f + 1 : Continue Do
                    Case "cast"
                        ' cast(x as type) -> tsql_cast(x, 'type')
                        Dim nivel = 0, pAs = -1
                        For k = i + 2 To f - 1
                            If tk(k).S("(") Then nivel += 1
                            If tk(k).S(")") Then nivel -= 1
                            If nivel = 0 AndAlso tk(k).E("AS") Then pAs = k : Exit For
                        Next
                        If pAs > 0 Then
                            r.Add(New Token(TipoToken.Identificador, "tsql_cast")) : r.Add(New Token(TipoToken.Simbolo, "("))
                            r.AddRange(TraduzirNomes(tk, i + 2, pAs))
                            r.Add(New Token(TipoToken.Simbolo, ","))
                            r.Add(New Token(TipoToken.Texto, String.Concat(tk.GetRange(pAs + 1, f - pAs - 1).Select(Function(x) x.Valor)).ToLowerInvariant()))
                            r.Add(New Token(TipoToken.Simbolo, ")"))
                            i = f + 1 : Continue Do
                        End If
                    Case "convert"
                        If args.Count >= 2 Then
                            r.Add(New Token(TipoToken.Identificador, "tsql_cast")) : r.Add(New Token(TipoToken.Simbolo, "("))
                            r.AddRange(TraduzirNomes(tk, args(1).Item1, args(1).Item2))
                            r.Add(New Token(TipoToken.Simbolo, ","))
                            r.Add(New Token(TipoToken.Texto, String.Concat(tk.GetRange(args(0).Item1, args(0).Item2 - args(0).Item1).Select(Function(x) x.Valor)).ToLowerInvariant()))
                            r.Add(New Token(TipoToken.Simbolo, ")"))
                            i = f + 1 : Continue Do
                        End If
                    Case "dateadd", "datediff", "datepart", "datename"
                        If args.Count >= 2 Then
                            r.Add(New Token(TipoToken.Identificador, "tsql_" & t.Valor.ToLowerInvariant())) : r.Add(New Token(TipoToken.Simbolo, "("))
                            r.Add(New Token(TipoToken.Texto, tk(args(0).Item1).Valor.ToLowerInvariant()))
                            For k = 1 To args.Count - 1
                                r.Add(New Token(TipoToken.Simbolo, ","))
                                r.AddRange(TraduzirNomes(tk, args(k).Item1, args(k).Item2))
                            Next
                            r.Add(New Token(TipoToken.Simbolo, ")"))
                            i = f + 1 : Continue Do
                        End If
                    Case "object_id"
                        If args.Count >= 1 Then
                            r.AddRange(Toks("(select rowid from sqlite_master where type = 'table' and name = tsql_nomeobjeto("))
                            r.AddRange(TraduzirNomes(tk, args(0).Item1, args(0).Item2))
                            r.AddRange(Toks(") collate nocase)"))
                            i = f + 1 : Continue Do
                        End If
                    Case "object_name"
                        If args.Count >= 1 Then
                            r.AddRange(Toks("(select name from sqlite_master where rowid = ("))
                            r.AddRange(TraduzirNomes(tk, args(0).Item1, args(0).Item2))
                            r.AddRange(Toks("))"))
                            i = f + 1 : Continue Do
                        End If
                    Case "object_schema_name"
                        r.Add(New Token(TipoToken.Identificador, "tsql_esquema")) : i += 1 : Continue Do
                    Case "quotename"
                        r.Add(New Token(TipoToken.Identificador, "tsql_quotename")) : i += 1 : Continue Do
                    Case "str"
                        r.Add(New Token(TipoToken.Identificador, "tsql_str")) : i += 1 : Continue Do
                    Case "left", "right"
                        r.Add(New Token(TipoToken.Identificador, "tsql_" & t.Valor.ToLowerInvariant())) : i += 1 : Continue Do
                    Case "charindex"
                        r.Add(New Token(TipoToken.Identificador, "tsql_charindex")) : i += 1 : Continue Do
                    Case "space"
                        r.Add(New Token(TipoToken.Identificador, "tsql_space")) : i += 1 : Continue Do
                End Select
            End If
            r.Add(t)
            i += 1
        Loop
        Return r
    End Function

    ' (start, end) token ranges of the arguments of the call whose "(" is at a and ")" at f.
    Private Shared Function ArgumentosEm(tk As List(Of Token), a As Integer, f As Integer) As List(Of Tuple(Of Integer, Integer))
        Dim r As New List(Of Tuple(Of Integer, Integer))
        Dim ini = a + 1, nivel = 0
        For k = a + 1 To f - 1
            If tk(k).S("(") Then nivel += 1
            If tk(k).S(")") Then nivel -= 1
            If nivel = 0 AndAlso tk(k).S(",") Then
                r.Add(Tuple.Create(ini, k)) : ini = k + 1
            End If
        Next
        If f > ini Then r.Add(Tuple.Create(ini, f))
        Return r
    End Function

    ' A catalog view as a subquery; named after the view unless the statement gives an alias.
    Private Function Visao(sql As String, nome As String, tk As List(Of Token), depois As Integer, fim As Integer) As List(Of Token)
        Dim r As New List(Of Token)
        r.Add(New Token(TipoToken.Simbolo, "("))
        r.AddRange(Toks(sql))
        r.Add(New Token(TipoToken.Simbolo, ")"))
        Dim temAlias = depois < fim AndAlso tk(depois).Tipo = TipoToken.Identificador AndAlso Not Reservadas.Contains(tk(depois).Valor)
        If Not temAlias Then
            r.Add(New Token(TipoToken.Identificador, "as"))
            r.Add(New Token(TipoToken.Identificador, nome))
        End If
        Return r
    End Function

    Private Function VisaoBancos() As String
        Dim partes As New List(Of String)
        Dim k = 1
        For Each b In Servidor.Bancos()
            partes.Add("select '" & b.Replace("'", "''") & "' collate CI_AS as name, " & k & " as database_id, 0 as state")
            k += 1
        Next
        Return String.Join(" union all ", partes)
    End Function

    Private Shared Function VisaoObjetos() As String
        Return "select name collate CI_AS as name, rowid as id, 'U' collate CI_AS as xtype, 'U' collate CI_AS as type, 'USER_TABLE' as type_desc, 1 as uid, 1 as schema_id from sqlite_master where type = 'table' and substr(name, 1, 7) <> 'sqlite_' and substr(name, 1, 5) <> 'tsql_'"
    End Function

    Private Function VisaoTabelas() As String
        Return "select '" & BancoAtual.Replace("'", "''") & "' as TABLE_CATALOG, 'dbo' as TABLE_SCHEMA, name collate CI_AS as TABLE_NAME, 'BASE TABLE' as TABLE_TYPE from sqlite_master where type = 'table' and substr(name, 1, 7) <> 'sqlite_' and substr(name, 1, 5) <> 'tsql_'"
    End Function

    ' SELECT TOP n ... -> SELECT ... LIMIT n (also in subqueries).
    Private Shared Function TraduzirTop(tk As List(Of Token)) As List(Of Token)
        Dim r = New List(Of Token)(tk)
        For i = r.Count - 1 To 0 Step -1
            If Not r(i).E("SELECT") Then Continue For
            Dim j = i + 1
            If j < r.Count AndAlso r(j).E("DISTINCT", "ALL") Then j += 1
            If j >= r.Count OrElse Not r(j).E("TOP") Then Continue For
            Dim fimTop As Integer
            Dim limite As List(Of Token)
            If j + 1 < r.Count AndAlso r(j + 1).S("(") Then
                fimTop = Lexico.Fecha(r, j + 1)
                limite = r.GetRange(j + 1, fimTop - j)
            Else
                fimTop = j + 1
                limite = New List(Of Token) From {r(j + 1)}
            End If
            If fimTop + 1 < r.Count AndAlso r(fimTop + 1).E("PERCENT") Then fimTop += 1
            ' end of this SELECT: the parenthesis closing it, a UNION, or the end of the statement
            Dim nivel = 0, fim = r.Count
            For k = fimTop + 1 To r.Count - 1
                If r(k).S("(") Then nivel += 1
                If r(k).S(")") Then
                    nivel -= 1
                    If nivel < 0 Then fim = k : Exit For
                End If
                If nivel = 0 AndAlso (r(k).E("UNION", "EXCEPT", "INTERSECT") OrElse r(k).S(";")) Then fim = k : Exit For
            Next
            r.Insert(fim, New Token(TipoToken.Identificador, "limit"))
            r.InsertRange(fim + 1, limite)
            r.RemoveRange(j, fimTop - j + 1)
        Next
        Return r
    End Function

    ' + between strings -> ||
    Private Function TraduzirMais(tk As List(Of Token)) As List(Of Token)
        Dim r = New List(Of Token)(tk)
        Dim aliases = FormaSelect.Aliases(r)
        For i = 1 To r.Count - 2
            If Not r(i).S("+") Then Continue For
            If OperandoTexto(r, i - 1, True, aliases) OrElse OperandoTexto(r, i + 1, False, aliases) Then
                r(i) = New Token(TipoToken.Simbolo, "||")
            End If
        Next
        Return r
    End Function

    Private Shared ReadOnly FuncoesTexto As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "ltrim", "rtrim", "trim", "tsql_str", "substring", "substr", "upper", "lower", "replace", "tsql_left", "tsql_right", "tsql_quotename", "tsql_space", "tsql_esquema"}

    Private Function OperandoTexto(r As List(Of Token), k As Integer, esquerda As Boolean, aliases As Dictionary(Of String, String)) As Boolean
        Dim t = r(k)
        If t.Tipo = TipoToken.Texto OrElse t.S("||") Then Return True
        If t.Tipo = TipoToken.Parametro Then
            Dim tp As TipoSql = Nothing
            Return _tiposParametros.TryGetValue(t.Valor, tp) AndAlso tp.EhTexto
        End If
        If esquerda AndAlso t.S(")") Then
            ' find the call this parenthesis closes
            Dim nivel = 0
            For a = k To 0 Step -1
                If r(a).S(")") Then nivel += 1
                If r(a).S("(") Then
                    nivel -= 1
                    If nivel = 0 Then
                        If a > 0 AndAlso r(a - 1).Tipo = TipoToken.Identificador Then
                            Dim tp = InferirChamada(r, a - 1, k, aliases)
                            Return tp IsNot Nothing AndAlso tp.EhTexto
                        End If
                        Return False
                    End If
                End If
            Next
            Return False
        End If
        If Not esquerda AndAlso t.Tipo = TipoToken.Identificador AndAlso k + 1 < r.Count AndAlso r(k + 1).S("(") Then
            Dim f = Lexico.Fecha(r, k + 1)
            Dim tp = InferirChamada(r, k, f, aliases)
            Return tp IsNot Nothing AndAlso tp.EhTexto
        End If
        If t.Tipo = TipoToken.Identificador Then
            Dim tabela As String = Nothing
            Dim coluna = t.Valor
            If esquerda AndAlso k >= 2 AndAlso r(k - 1).S(".") Then tabela = r(k - 2).Valor
            If Not esquerda AndAlso k + 2 < r.Count AndAlso r(k + 1).S(".") Then tabela = t.Valor : coluna = r(k + 2).Valor
            Dim tp = TipoColuna(tabela, coluna, aliases)
            Return tp IsNot Nothing AndAlso tp.EhTexto
        End If
        Return False
    End Function

    ' x LIKE y COLLATE ..._CI_AI -> x LIKE y ESCAPE char(1): the stand-in's like() then ignores accents.
    Private Shared Function TraduzirLike(tk As List(Of Token)) As List(Of Token)
        Dim r = New List(Of Token)(tk)
        For i = r.Count - 1 To 0 Step -1
            If Not r(i).E("LIKE") Then Continue For
            Dim nivel = 0, fim = r.Count, pCollate = -1
            For k = i + 1 To r.Count - 1
                If r(k).S("(") Then nivel += 1
                If r(k).S(")") Then
                    nivel -= 1
                    If nivel < 0 Then fim = k : Exit For
                End If
                If nivel = 0 AndAlso (r(k).E("AND", "OR", "WHERE", "ORDER", "GROUP", "THEN", "WHEN", "ELSE", "END", "UNION", "LIMIT", "ESCAPE") OrElse r(k).S(",") OrElse r(k).S(";")) Then fim = k : Exit For
                If nivel = 0 AndAlso r(k).E("COLLATE") AndAlso k + 1 < r.Count AndAlso r(k + 1).E("CI_AI") Then pCollate = k
            Next
            If pCollate > 0 Then
                r.Insert(fim, New Token(TipoToken.Identificador, "ESCAPE"))
                r.InsertRange(fim + 1, Toks("char(1)"))
                r.RemoveRange(pCollate, 2)
            End If
        Next
        Return r
    End Function

    ' ---- types of result columns ----

    ' The SQL Server type of a column of a table (alias or name), or of an unqualified column.
    Public Function TipoColuna(tabela As String, coluna As String, aliases As Dictionary(Of String, String)) As TipoSql
        If tabela IsNot Nothing Then
            Dim nt As String = Nothing
            If Not aliases.TryGetValue(tabela, nt) Then nt = tabela
            Dim cols = Colunas(nt)
            Dim tp As TipoSql = Nothing
            If cols IsNot Nothing AndAlso cols.TryGetValue(coluna, tp) Then Return tp
            Return Nothing
        End If
        For Each nt In aliases.Values.Distinct()
            Dim cols = Colunas(nt)
            Dim tp As TipoSql = Nothing
            If cols IsNot Nothing AndAlso cols.TryGetValue(coluna, tp) Then Return tp
        Next
        Return Nothing
    End Function

    Public Function Inferir(tk As List(Of Token), aliases As Dictionary(Of String, String)) As TipoSql
        If tk.Count = 0 Then Return Nothing
        Do While tk.Count >= 2 AndAlso tk(0).S("(") AndAlso Lexico.Fecha(tk, 0) = tk.Count - 1
            tk = tk.GetRange(1, tk.Count - 2)
        Loop
        If tk.Count = 0 Then Return Nothing
        If tk(0).E("SELECT") Then
            Dim itens = FormaSelect.ItensSelect(tk)
            If itens.Count = 0 Then Return Nothing
            Return Inferir(itens(0).Expressao, FormaSelect.Aliases(tk))
        End If
        If tk(0).E("CASE") Then
            For k = 0 To tk.Count - 1
                If tk(k).E("THEN") Then
                    Dim fim = k + 1
                    Do While fim < tk.Count AndAlso Not tk(fim).E("WHEN", "ELSE", "END")
                        fim += 1
                    Loop
                    Return Inferir(tk.GetRange(k + 1, fim - k - 1), aliases)
                End If
            Next
            Return Nothing
        End If
        ' binary operators at the top level
        Dim nivel = 0
        Dim partes As New List(Of List(Of Token))
        Dim atual As New List(Of Token)
        Dim ops As New List(Of String)
        For k = 0 To tk.Count - 1
            Dim t = tk(k)
            If t.S("(") Then nivel += 1
            If t.S(")") Then nivel -= 1
            If nivel = 0 AndAlso k > 0 AndAlso t.Tipo = TipoToken.Simbolo AndAlso (t.Valor = "+" OrElse t.Valor = "-" OrElse t.Valor = "*" OrElse t.Valor = "/" OrElse t.Valor = "%" OrElse t.Valor = "||") Then
                partes.Add(atual) : atual = New List(Of Token) : ops.Add(t.Valor)
            Else
                atual.Add(t)
            End If
        Next
        partes.Add(atual)
        If partes.Count > 1 Then
            If ops.Contains("||") Then Return New TipoSql("varchar", 8000)
            Dim tipos = partes.Where(Function(p) p.Count > 0).Select(Function(p) Inferir(p, aliases)).Where(Function(x) x IsNot Nothing).ToList()
            If tipos.Count = 0 Then Return Nothing
            If tipos.Any(Function(x) x.EhTexto) Then Return New TipoSql("varchar", 8000)
            If tipos.Any(Function(x) x.Nome = "float" OrElse x.Nome = "real") Then Return New TipoSql("float")
            If tipos.Any(Function(x) x.Nome = "decimal") Then
                Dim esc = tipos.Max(Function(x) If(x.Nome = "decimal", x.Escala, 0))
                If ops.Contains("/") Then esc = Math.Max(esc, 6)
                Return New TipoSql("decimal", 0, 38, esc)
            End If
            If tipos.Any(Function(x) x.EhData) Then Return tipos.First(Function(x) x.EhData)
            If tipos.Any(Function(x) x.Nome = "bigint") Then Return New TipoSql("bigint")
            Return New TipoSql("int")
        End If
        If tk.Count = 1 Then
            Dim t = tk(0)
            Select Case t.Tipo
                Case TipoToken.Texto : Return New TipoSql("varchar", Math.Max(1, t.Valor.Length))
                Case TipoToken.Numero
                    If t.Valor.Contains(".") Then
                        Dim p = t.Valor.IndexOf("."c)
                        Return New TipoSql("decimal", 0, Math.Max(t.Valor.Length - 1, 1), t.Valor.Length - p - 1)
                    End If
                    Return New TipoSql("int")
                Case TipoToken.Parametro
                    Dim tp As TipoSql = Nothing
                    If _tiposParametros.TryGetValue(t.Valor, tp) Then Return tp
                    Return Nothing
                Case TipoToken.Identificador
                    If t.E("NULL") Then Return New TipoSql("int")
                    Return TipoColuna(Nothing, t.Valor, aliases)
            End Select
            Return Nothing
        End If
        If tk.Count = 2 AndAlso tk(0).S("-") Then Return Inferir(tk.GetRange(1, 1), aliases)
        If tk.Count = 3 AndAlso tk(1).S(".") Then Return TipoColuna(tk(0).Valor, tk(2).Valor, aliases)
        If tk(0).Tipo = TipoToken.Identificador AndAlso tk(1).S("(") AndAlso Lexico.Fecha(tk, 1) = tk.Count - 1 Then
            Return InferirChamada(tk, 0, tk.Count - 1, aliases)
        End If
        Return Nothing
    End Function

    ' Type of the function call f(...) whose name is at n and closing parenthesis at f.
    Private Function InferirChamada(tk As List(Of Token), n As Integer, f As Integer, aliases As Dictionary(Of String, String)) As TipoSql
        Dim args = ArgumentosEm(tk, n + 1, f).Select(Function(a) tk.GetRange(a.Item1, a.Item2 - a.Item1)).ToList()
        Dim arg = Function(k As Integer) As TipoSql
                      If k < args.Count Then Return Inferir(args(k), aliases)
                      Return Nothing
                  End Function
        Select Case tk(n).Valor.ToLowerInvariant()
            Case "count" : Return New TipoSql("int")
            Case "count_big", "last_insert_rowid_big" : Return New TipoSql("bigint")
            Case "changes", "length", "year", "month", "day", "tsql_datediff", "tsql_datepart", "tsql_charindex", "instr", "unicode", "ascii"
                Return New TipoSql("int")
            Case "last_insert_rowid" : Return New TipoSql("decimal", 0, 38, 0)
            Case "sum"
                Dim tp = arg(0)
                If tp Is Nothing Then Return Nothing
                If tp.Nome = "decimal" Then Return New TipoSql("decimal", 0, 38, tp.Escala)
                If tp.Nome = "bit" OrElse tp.Nome = "smallint" OrElse tp.Nome = "tinyint" Then Return New TipoSql("int")
                Return tp
            Case "avg"
                Dim tp = arg(0)
                If tp Is Nothing Then Return Nothing
                If tp.Nome = "decimal" Then Return New TipoSql("decimal", 0, 38, Math.Max(6, tp.Escala))
                Return tp
            Case "min", "max", "abs", "round", "floor", "ceiling", "upper", "lower", "ltrim", "rtrim", "trim", "replace", "substring", "substr", "tsql_left", "tsql_right"
                Dim tp = arg(0)
                If tp IsNot Nothing AndAlso (tk(n).Valor.ToLowerInvariant() = "substring" OrElse tk(n).Valor.ToLowerInvariant() = "substr") AndAlso tp.EhTexto Then Return New TipoSql(tp.Nome, tp.Tamanho)
                Return tp
            Case "ifnull", "coalesce", "nullif"
                Dim tp = arg(0)
                If tp Is Nothing OrElse (args.Count > 0 AndAlso args(0).Count = 1 AndAlso args(0)(0).E("NULL")) Then tp = arg(1)
                Return tp
            Case "iif"
                Dim tp As TipoSql = Nothing
                If args.Count > 1 AndAlso Not (args(1).Count = 1 AndAlso args(1)(0).E("NULL")) Then tp = arg(1)
                If tp Is Nothing Then tp = arg(2)
                Return tp
            Case "tsql_cast"
                If args.Count > 1 AndAlso args(1).Count = 1 Then Return TipoSql.Ler(args(1)(0).Valor)
                Return Nothing
            Case "getdate", "getutcdate" : Return New TipoSql("datetime")
            Case "tsql_dateadd" : Return If(arg(2), New TipoSql("datetime"))
            Case "tsql_datename" : Return New TipoSql("nvarchar", 30)
            Case "tsql_str" : Return New TipoSql("varchar", 10)
            Case "tsql_quotename" : Return New TipoSql("nvarchar", 258)
            Case "tsql_esquema" : Return New TipoSql("nvarchar", 128)
            Case "tsql_space" : Return New TipoSql("varchar", 8000)
            Case "tsql_nomeobjeto", "typeof" : Return New TipoSql("nvarchar", 128)
            Case Else : Return Nothing
        End Select
    End Function
End Class

' Reading the shape of a SELECT: its items and the tables and aliases it names.
Public Class ItemSelect
    Public Expressao As List(Of Token)
    Public Apelido As String
    Public ReadOnly Property Estrela As Boolean
        Get
            Return Expressao.Count > 0 AndAlso Expressao(Expressao.Count - 1).S("*") AndAlso (Expressao.Count = 1 OrElse Expressao(Expressao.Count - 2).S("."))
        End Get
    End Property
    ' The name SQLite gives the column.
    Public ReadOnly Property NomeSqlite As String
        Get
            If Apelido IsNot Nothing Then Return Apelido
            If Expressao.Count = 1 AndAlso Expressao(0).Tipo = TipoToken.Identificador Then Return Expressao(0).Valor
            If Expressao.Count = 3 AndAlso Expressao(1).S(".") Then Return Expressao(2).Valor
            Return Lexico.Juntar(Expressao)
        End Get
    End Property
    Public ReadOnly Property EhColuna As Boolean
        Get
            Return (Expressao.Count = 1 AndAlso Expressao(0).Tipo = TipoToken.Identificador) OrElse (Expressao.Count = 3 AndAlso Expressao(1).S("."))
        End Get
    End Property
End Class

Public Module FormaSelect

    Private ReadOnly NaoApelido As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "where", "order", "group", "inner", "left", "right", "full", "cross", "outer", "join", "on", "having",
        "union", "limit", "set", "values", "select", "from", "and", "or", "not", "as", "end", "with", "into"}

    ' alias -> table, and table -> table, for every FROM/JOIN/UPDATE/INTO in the statement.
    Public Function Aliases(tk As List(Of Token)) As Dictionary(Of String, String)
        Dim r As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To tk.Count - 2
            If Not tk(i).E("FROM", "JOIN", "UPDATE", "INTO") Then Continue For
            Dim j = i + 1
            If tk(j).Tipo <> TipoToken.Identificador Then Continue For
            Dim tabela = tk(j).Valor
            If j + 2 < tk.Count AndAlso tk(j + 1).S(".") Then j += 2 : tabela = tk(j).Valor
            r(tabela) = tabela
            j += 1
            If j < tk.Count AndAlso tk(j).E("AS") Then j += 1
            If j < tk.Count AndAlso tk(j).Tipo = TipoToken.Identificador AndAlso Not NaoApelido.Contains(tk(j).Valor) Then r(tk(j).Valor) = tabela
        Next
        Return r
    End Function

    ' Items of the first top-level SELECT list.
    Public Function ItensSelect(tk As List(Of Token)) As List(Of ItemSelect)
        Dim r As New List(Of ItemSelect)
        Dim ini = -1, nivel = 0
        For k = 0 To tk.Count - 1
            If tk(k).S("(") Then nivel += 1
            If tk(k).S(")") Then nivel -= 1
            If nivel = 0 AndAlso tk(k).E("SELECT") Then ini = k + 1 : Exit For
        Next
        If ini < 0 Then Return r
        If ini < tk.Count AndAlso tk(ini).E("DISTINCT", "ALL") Then ini += 1
        Dim atual As New List(Of Token)
        nivel = 0
        For k = ini To tk.Count - 1
            Dim t = tk(k)
            If t.S("(") Then nivel += 1
            If t.S(")") Then nivel -= 1
            If nivel < 0 Then Exit For
            If nivel = 0 AndAlso (t.E("FROM", "WHERE", "GROUP", "ORDER", "UNION", "LIMIT", "INTO", "HAVING") OrElse t.S(";")) Then Exit For
            If nivel = 0 AndAlso t.S(",") Then
                r.Add(Item(atual)) : atual = New List(Of Token)
            Else
                atual.Add(t)
            End If
        Next
        If atual.Count > 0 Then r.Add(Item(atual))
        Return r
    End Function

    Private Function Item(tk As List(Of Token)) As ItemSelect
        Dim it As New ItemSelect With {.Expressao = tk}
        Dim n = tk.Count
        If n >= 3 AndAlso tk(n - 2).E("AS") AndAlso (tk(n - 1).Tipo = TipoToken.Identificador OrElse tk(n - 1).Tipo = TipoToken.Texto) Then
            it.Apelido = tk(n - 1).Valor
            it.Expressao = tk.GetRange(0, n - 2)
        ElseIf n >= 2 AndAlso tk(n - 1).Tipo = TipoToken.Identificador AndAlso Not tk(n - 2).S(".") AndAlso Not NaoApelido.Contains(tk(n - 1).Valor) AndAlso
               (tk(n - 2).S(")") OrElse tk(n - 2).Tipo <> TipoToken.Simbolo) Then
            it.Apelido = tk(n - 1).Valor
            it.Expressao = tk.GetRange(0, n - 1)
        ElseIf n >= 3 AndAlso tk(0).Tipo = TipoToken.Identificador AndAlso tk(1).S("=") Then
            it.Apelido = tk(0).Valor
            it.Expressao = tk.GetRange(2, n - 2)
        End If
        Return it
    End Function
End Module
