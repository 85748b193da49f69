' SQL Server stand-in: splitting T-SQL text into tokens and a batch into statements
' (IF ... [ELSE ...], BEGIN ... END, statements without semicolons).

Public Enum TipoToken
    Identificador
    Texto
    Numero
    Parametro
    Simbolo
End Enum

Public Class Token
    Public Tipo As TipoToken
    Public Valor As String
    Public Delimitado As Boolean        ' [name] or "name"

    Public Sub New(tipo As TipoToken, valor As String, Optional delimitado As Boolean = False)
        Me.Tipo = tipo
        Me.Valor = valor
        Me.Delimitado = delimitado
    End Sub

    ' An undelimited word (keyword test).
    Public Function E(ParamArray palavras As String()) As Boolean
        If Tipo <> TipoToken.Identificador OrElse Delimitado Then Return False
        For Each p In palavras
            If String.Equals(Valor, p, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function S(simbolo As String) As Boolean
        Return Tipo = TipoToken.Simbolo AndAlso Valor = simbolo
    End Function

    Public Function Texto() As String
        Select Case Tipo
            Case TipoToken.Texto : Return "'" & Valor.Replace("'", "''") & "'"
            Case TipoToken.Identificador
                If Delimitado Then Return "[" & Valor.Replace("]", "]]") & "]"
                Return Valor
            Case Else : Return Valor
        End Select
    End Function

    Public Overrides Function ToString() As String
        Return Texto()
    End Function
End Class

Public Class Comando
    Public Tokens As List(Of Token)             ' a plain statement
    Public Bloco As List(Of Comando)            ' BEGIN ... END
    Public Condicao As List(Of Token)           ' IF
    Public Entao As List(Of Comando)
    Public Senao As List(Of Comando)
End Class

Public Module Lexico

    Public Function Tokenizar(sql As String) As List(Of Token)
        Dim r As New List(Of Token)
        Dim i = 0, n = sql.Length
        Do While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                Do While i < n AndAlso sql(i) <> vbLf
                    i += 1
                Loop
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim f = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(f < 0, n, f + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                ' The N prefix of a Unicode literal is dropped here, so N'x' comes back from Texto
                ' as plain 'x', while SQL Server types N'x' as nvarchar and 'x' as varchar.
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                Do While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            i += 1 : Exit Do
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                Loop
                r.Add(New Token(TipoToken.Texto, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim fecha = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                Do While i < n
                    If sql(i) = fecha Then
                        If i + 1 < n AndAlso sql(i + 1) = fecha Then
                            sb.Append(fecha) : i += 2
                        Else
                            i += 1 : Exit Do
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                Loop
                r.Add(New Token(TipoToken.Identificador, sb.ToString(), True))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim ini = i
                Do While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                Loop
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    Do While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    Loop
                End If
                r.Add(New Token(TipoToken.Numero, sql.Substring(ini, i - ini)))
            ElseIf c = "@"c Then
                Dim ini = i
                i += 1
                If i < n AndAlso sql(i) = "@"c Then i += 1
                Do While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                Loop
                r.Add(New Token(TipoToken.Parametro, sql.Substring(ini, i - ini)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim ini = i
                Do While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                Loop
                r.Add(New Token(TipoToken.Identificador, sql.Substring(ini, i - ini)))
            Else
                Dim dois = If(i + 1 < n, sql.Substring(i, 2), "")
                If dois = "<>" OrElse dois = "!=" OrElse dois = "<=" OrElse dois = ">=" OrElse dois = "||" OrElse dois = "!<" OrElse dois = "!>" Then
                    r.Add(New Token(TipoToken.Simbolo, dois)) : i += 2
                Else
                    r.Add(New Token(TipoToken.Simbolo, c.ToString())) : i += 1
                End If
            End If
        Loop
        Return r
    End Function

    Public Function Juntar(tokens As IEnumerable(Of Token)) As String
        Return String.Join(" ", tokens.Select(Function(t) t.Texto()))
    End Function

    ' Index of the parenthesis closing the one at i.
    Public Function Fecha(tk As List(Of Token), i As Integer) As Integer
        Dim nivel = 0
        For k = i To tk.Count - 1
            If tk(k).S("(") Then nivel += 1
            If tk(k).S(")") Then
                nivel -= 1
                If nivel = 0 Then Return k
            End If
        Next
        Return tk.Count - 1
    End Function

    ' Splits a parenthesised list (i = index of "(") at its top-level commas.
    Public Function Itens(tk As List(Of Token), i As Integer) As List(Of List(Of Token))
        Dim r As New List(Of List(Of Token))
        Dim f = Fecha(tk, i)
        Dim atual As New List(Of Token)
        Dim nivel = 0
        For k = i + 1 To f - 1
            Dim t = tk(k)
            If t.S("(") Then nivel += 1
            If t.S(")") Then nivel -= 1
            If nivel = 0 AndAlso t.S(",") Then
                r.Add(atual) : atual = New List(Of Token)
            Else
                atual.Add(t)
            End If
        Next
        If atual.Count > 0 Then r.Add(atual)
        Return r
    End Function

    ' ---- statements ----

    Public Function Comandos(tk As List(Of Token)) As List(Of Comando)
        Dim i = 0
        Return LerBloco(tk, i, False)
    End Function

    Private Function LerBloco(tk As List(Of Token), ByRef i As Integer, ateEnd As Boolean) As List(Of Comando)
        Dim lista As New List(Of Comando)
        Do While i < tk.Count
            If tk(i).S(";") Then i += 1 : Continue Do
            If ateEnd AndAlso tk(i).E("END") Then i += 1 : Exit Do
            lista.Add(LerUm(tk, i))
        Loop
        Return lista
    End Function

    Private Function LerUm(tk As List(Of Token), ByRef i As Integer) As Comando
        Do While i < tk.Count AndAlso tk(i).S(";")
            i += 1
        Loop
        If i >= tk.Count Then Return New Comando With {.Tokens = New List(Of Token)}
        Dim t = tk(i)
        If t.E("BEGIN") AndAlso Not (i + 1 < tk.Count AndAlso tk(i + 1).E("TRAN", "TRANSACTION")) Then
            i += 1
            Return New Comando With {.Bloco = LerBloco(tk, i, True)}
        End If
        If t.E("IF") Then
            i += 1
            Dim ini = i, nivel = 0
            Do While i < tk.Count
                If tk(i).S("(") Then nivel += 1
                If tk(i).S(")") Then nivel -= 1
                If nivel = 0 AndAlso i > ini AndAlso IniciaComando(tk, i, Nothing) Then Exit Do
                i += 1
            Loop
            Dim cmd As New Comando With {.Condicao = tk.GetRange(ini, i - ini)}
            cmd.Entao = New List(Of Comando) From {LerUm(tk, i)}
            Do While i < tk.Count AndAlso tk(i).S(";")
                i += 1
            Loop
            If i < tk.Count AndAlso tk(i).E("ELSE") Then
                i += 1
                cmd.Senao = New List(Of Comando) From {LerUm(tk, i)}
            End If
            Return cmd
        End If
        Return LerSimples(tk, i)
    End Function

    Private Function LerSimples(tk As List(Of Token), ByRef i As Integer) As Comando
        Dim r As New List(Of Token) From {tk(i)}
        i += 1
        Dim nivel = 0, casos = 0
        Do While i < tk.Count
            Dim t = tk(i)
            If t.S("(") Then nivel += 1
            If t.S(")") Then nivel -= 1
            If nivel = 0 Then
                If t.S(";") Then Exit Do
                If t.E("CASE") Then casos += 1
                If t.E("END") Then
                    If casos = 0 Then Exit Do
                    casos -= 1
                ElseIf t.E("ELSE") Then
                    If casos = 0 Then Exit Do
                ElseIf IniciaComando(tk, i, r) Then
                    Exit Do
                End If
            End If
            r.Add(t)
            i += 1
        Loop
        Return New Comando With {.Tokens = r}
    End Function

    ' Whether the word at i starts a new statement (atual = the statement read so far).
    Private Function IniciaComando(tk As List(Of Token), i As Integer, atual As List(Of Token)) As Boolean
        Dim t = tk(i)
        If t.Tipo <> TipoToken.Identificador OrElse t.Delimitado Then Return False
        Dim ant = If(i > 0, tk(i - 1), Nothing)
        Dim prox = If(i + 1 < tk.Count, tk(i + 1), Nothing)
        Dim primeiro = If(atual IsNot Nothing AndAlso atual.Count > 0, atual(0), Nothing)
        ' GO is split off as a statement of its own in this stub, whereas SQL Server itself
        ' rejects GO, which only client tools treat as a batch separator.
        If t.E("INSERT", "CREATE", "DROP", "BEGIN", "DECLARE", "EXEC", "EXECUTE", "USE", "PRINT", "COMMIT", "ROLLBACK", "TRUNCATE", "WHILE", "RETURN", "GO", "SAVE") Then Return True
        If t.E("IF") Then Return Not (ant IsNot Nothing AndAlso ant.E("TABLE", "INDEX", "DATABASE"))
        If t.E("UPDATE", "DELETE") Then Return Not (ant IsNot Nothing AndAlso ant.E("ON", "FOR"))
        If t.E("ALTER") Then Return Not (prox IsNot Nothing AndAlso prox.E("COLUMN"))
        If t.E("SET") Then Return Not (primeiro IsNot Nothing AndAlso primeiro.E("UPDATE", "ALTER"))
        If t.E("SELECT") Then
            If ant IsNot Nothing AndAlso (ant.E("UNION", "ALL", "EXCEPT", "INTERSECT") OrElse ant.S("(")) Then Return False
            If primeiro IsNot Nothing AndAlso primeiro.E("INSERT") Then
                Dim nivel = 0
                For Each x In atual
                    If x.S("(") Then nivel += 1
                    If x.S(")") Then nivel -= 1
                    If nivel = 0 AndAlso x.E("VALUES", "SELECT") Then Return True
                Next
                Return False
            End If
            Return True
        End If
        Return False
    End Function
End Module
