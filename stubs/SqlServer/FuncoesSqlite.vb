' SQL Server stand-in: functions and collations registered in SQLite so that SQL Server's meaning
' holds: CI_AS (case-insensitive, trailing blanks ignored) for text columns, CI_AI, like() that
' folds case (and accents under CI_AI), upper/lower beyond ASCII, getdate, year/month/day, str,
' cast, dateadd/datediff/datepart, quotename and the object-name helpers.

Public Module FuncoesSqlite

    Public Sub Registrar()
        For Each t In GetType(FuncoesSqlite).GetNestedTypes()
            If t.IsSubclassOf(GetType(SqliteFunction)) Then SqliteFunction.RegisterFunction(t)
        Next
    End Sub

    Private ReadOnly Comparador As CompareInfo = CultureInfo.InvariantCulture.CompareInfo

    Public Function SemAcento(s As String) As String
        Dim d = s.Normalize(NormalizationForm.FormD)
        Dim sb As New StringBuilder(d.Length)
        For Each c In d
            If CharUnicodeInfo.GetUnicodeCategory(c) <> UnicodeCategory.NonSpacingMark Then sb.Append(c)
        Next
        Return sb.ToString().Normalize(NormalizationForm.FormC)
    End Function

    Private Function Nulo(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Function Data(v As Object) As Object
        Return TipoSql.LerData(v)
    End Function

    <SqliteFunction(Name:="CI_AS", FuncType:=FunctionType.Collation)>
    Public Class ColacaoCiAs
        Inherits SqliteFunction
        Public Overrides Function Compare(a As String, b As String) As Integer
            Return Comparador.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), CompareOptions.IgnoreCase Or CompareOptions.IgnoreWidth Or CompareOptions.IgnoreKanaType)
        End Function
    End Class

    <SqliteFunction(Name:="CI_AI", FuncType:=FunctionType.Collation)>
    Public Class ColacaoCiAi
        Inherits SqliteFunction
        Public Overrides Function Compare(a As String, b As String) As Integer
            Return Comparador.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), CompareOptions.IgnoreCase Or CompareOptions.IgnoreNonSpace Or CompareOptions.IgnoreWidth Or CompareOptions.IgnoreKanaType)
        End Function
    End Class

    ' SQL Server LIKE: %, _, [set], [^set]; case-insensitive; accents ignored when the third
    ' argument is char(1) (the rewrite of COLLATE ..._CI_AI).
    Public Function Semelhante(padrao As String, texto As String, semAcentos As Boolean, escape As Char?) As Boolean
        If semAcentos Then padrao = SemAcento(padrao) : texto = SemAcento(texto)
        padrao = padrao.ToUpperInvariant()
        texto = texto.ToUpperInvariant()
        Dim sb As New StringBuilder("^")
        Dim i = 0
        Do While i < padrao.Length
            Dim c = padrao(i)
            If escape.HasValue AndAlso c = escape.Value AndAlso i + 1 < padrao.Length Then
                sb.Append(System.Text.RegularExpressions.Regex.Escape(padrao(i + 1).ToString())) : i += 2 : Continue Do
            End If
            Select Case c
                Case "%"c : sb.Append(".*")
                Case "_"c : sb.Append(".")
                Case "["c
                    Dim f = padrao.IndexOf("]"c, i + 1)
                    If f < 0 Then
                        sb.Append("\[")
                    Else
                        Dim conj = padrao.Substring(i + 1, f - i - 1)
                        If conj.StartsWith("^") Then
                            sb.Append("[^" & conj.Substring(1).Replace("\", "\\") & "]")
                        Else
                            sb.Append("[" & conj.Replace("\", "\\") & "]")
                        End If
                        i = f
                    End If
                Case Else : sb.Append(System.Text.RegularExpressions.Regex.Escape(c.ToString()))
            End Select
            i += 1
        Loop
        sb.Append("$")
        Dim opcoes = System.Text.RegularExpressions.RegexOptions.Singleline
        Return System.Text.RegularExpressions.Regex.IsMatch(texto, sb.ToString(), opcoes) OrElse
               System.Text.RegularExpressions.Regex.IsMatch(texto.TrimEnd(" "c), sb.ToString(), opcoes)
    End Function

    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class FuncLike2
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) OrElse Nulo(a(1)) Then Return DBNull.Value
            Return If(Semelhante(Convert.ToString(a(0), CultureInfo.InvariantCulture), Convert.ToString(a(1), CultureInfo.InvariantCulture), False, Nothing), 1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="like", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class FuncLike3
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) OrElse Nulo(a(1)) Then Return DBNull.Value
            Dim e = If(Nulo(a(2)), "", Convert.ToString(a(2)))
            Dim ai = e = ChrW(1)
            Dim esc As Char? = Nothing
            If Not ai AndAlso e.Length = 1 Then esc = e(0)
            Return If(Semelhante(Convert.ToString(a(0), CultureInfo.InvariantCulture), Convert.ToString(a(1), CultureInfo.InvariantCulture), ai, esc), 1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="upper", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FuncUpper
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) Then Return DBNull.Value
            Return Convert.ToString(a(0), CultureInfo.InvariantCulture).ToUpperInvariant()
        End Function
    End Class

    <SqliteFunction(Name:="lower", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FuncLower
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) Then Return DBNull.Value
            Return Convert.ToString(a(0), CultureInfo.InvariantCulture).ToLowerInvariant()
        End Function
    End Class

    <SqliteFunction(Name:="getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Public Class FuncGetdate
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            ' Gives the local time as text in TipoSql.FormatoData, where SQL Server's GETDATE
            ' returns a datetime value; getutcdate below does the same with UTC.
            Return DateTime.Now.ToString(TipoSql.FormatoData, CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="getutcdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Public Class FuncGetutcdate
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Return DateTime.UtcNow.ToString(TipoSql.FormatoData, CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FuncYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Dim d = Data(a(0))
            If Nulo(d) Then Return DBNull.Value
            Return CLng(CDate(d).Year)
        End Function
    End Class

    <SqliteFunction(Name:="month", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FuncMonth
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Dim d = Data(a(0))
            If Nulo(d) Then Return DBNull.Value
            Return CLng(CDate(d).Month)
        End Function
    End Class

    <SqliteFunction(Name:="day", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FuncDay
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Dim d = Data(a(0))
            If Nulo(d) Then Return DBNull.Value
            Return CLng(CDate(d).Day)
        End Function
    End Class

    ' STR(float [, length [, decimals]]): right-aligned, length 10 and no decimals by default.
    <SqliteFunction(Name:="tsql_str", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class FuncStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If a.Length = 0 OrElse Nulo(a(0)) Then Return DBNull.Value
            Dim tam = If(a.Length > 1 AndAlso Not Nulo(a(1)), Convert.ToInt32(a(1)), 10)
            Dim dec = If(a.Length > 2 AndAlso Not Nulo(a(2)), Convert.ToInt32(a(2)), 0)
            Dim s = Math.Round(Convert.ToDouble(a(0), CultureInfo.InvariantCulture), dec, MidpointRounding.AwayFromZero).ToString("F" & dec, CultureInfo.InvariantCulture)
            If s.Length > tam Then Return New String("*"c, tam)
            Return s.PadLeft(tam)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_left", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class FuncLeft
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) OrElse Nulo(a(1)) Then Return DBNull.Value
            Dim s = Convert.ToString(a(0), CultureInfo.InvariantCulture)
            ' A negative length gives an empty string here, where SQL Server's LEFT raises an
            ' invalid length error; tsql_right below clamps the same way.
            Return s.Substring(0, Math.Max(0, Math.Min(s.Length, Convert.ToInt32(a(1)))))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class FuncRight
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) OrElse Nulo(a(1)) Then Return DBNull.Value
            Dim s = Convert.ToString(a(0), CultureInfo.InvariantCulture)
            Dim n = Math.Max(0, Math.Min(s.Length, Convert.ToInt32(a(1))))
            Return s.Substring(s.Length - n)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_charindex", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class FuncCharindex
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If a.Length < 2 OrElse Nulo(a(0)) OrElse Nulo(a(1)) Then Return DBNull.Value
            Dim ini = If(a.Length > 2 AndAlso Not Nulo(a(2)), Math.Max(1, Convert.ToInt32(a(2))), 1)
            Dim s = Convert.ToString(a(1), CultureInfo.InvariantCulture)
            If ini > s.Length Then Return 0L
            ' An empty search string gives the start position here (1 by default), because IndexOf
            ' finds it at once; SQL Server's CHARINDEX returns 0 for it. The match also ignores
            ' case ordinally, whatever the column's collation.
            Return CLng(s.IndexOf(Convert.ToString(a(0), CultureInfo.InvariantCulture), ini - 1, StringComparison.OrdinalIgnoreCase) + 1)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_space", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FuncSpace
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) Then Return DBNull.Value
            Return New String(" "c, Math.Max(0, Convert.ToInt32(a(0))))
        End Function
    End Class

    <SqliteFunction(Name:="tsql_quotename", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class FuncQuotename
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If a.Length = 0 OrElse Nulo(a(0)) Then Return DBNull.Value
            ' A second argument is accepted but ignored, so the result is always bracketed:
            ' QUOTENAME('a', '''') gives [a] here, but on SQL Server the second argument is the
            ' quote character and gives 'a' in single quotes.
            Return "[" & Convert.ToString(a(0)).Replace("]", "]]") & "]"
        End Function
    End Class

    <SqliteFunction(Name:="tsql_esquema", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class FuncEsquema
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If a.Length = 0 OrElse Nulo(a(0)) Then Return DBNull.Value
            Return "dbo"
        End Function
    End Class

    ' 'dbo.[name]' -> name
    <SqliteFunction(Name:="tsql_nomeobjeto", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FuncNomeObjeto
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) Then Return DBNull.Value
            Dim s = Convert.ToString(a(0)).Trim()
            Dim p = s.LastIndexOf("."c)
            If p >= 0 AndAlso Not s.EndsWith("]") OrElse (p >= 0 AndAlso s.LastIndexOf("[") > p) Then s = s.Substring(p + 1)
            If s.StartsWith("[") AndAlso s.EndsWith("]") Then s = s.Substring(1, s.Length - 2).Replace("]]", "]")
            If s.StartsWith("#") Then Return DBNull.Value
            Return s
        End Function
    End Class

    ' CAST/CONVERT to a SQL Server type, as the value SQLite keeps for that type.
    <SqliteFunction(Name:="tsql_cast", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class FuncCast
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            If Nulo(a(0)) Then Return DBNull.Value
            Dim tipo = TipoSql.Ler(Convert.ToString(a(1)))
            If tipo Is Nothing Then Return a(0)
            Dim v = a(0)
            If tipo.EhTexto AndAlso TypeOf v Is Double Then v = CDbl(v).ToString("0.############", CultureInfo.InvariantCulture)
            Dim r = tipo.Valor(v)
            If tipo.EhTexto AndAlso tipo.Tamanho > 0 AndAlso TypeOf r Is String AndAlso CStr(r).Length > tipo.Tamanho Then r = CStr(r).Substring(0, tipo.Tamanho)
            Return TipoSql.ParaSqlite(r)
        End Function
    End Class

    Private Function Parte(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
            Case Else : Return p.ToLowerInvariant()
        End Select
    End Function

    <SqliteFunction(Name:="tsql_dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class FuncDateadd
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Dim d = Data(a(2))
            If Nulo(d) OrElse Nulo(a(1)) Then Return DBNull.Value
            Dim n = Convert.ToInt32(Convert.ToDouble(a(1), CultureInfo.InvariantCulture))
            Dim dt = CDate(d)
            Select Case Parte(Convert.ToString(a(0)))
                Case "year" : dt = dt.AddYears(n)
                Case "quarter" : dt = dt.AddMonths(3 * n)
                Case "month" : dt = dt.AddMonths(n)
                Case "week" : dt = dt.AddDays(7 * n)
                Case "hour" : dt = dt.AddHours(n)
                Case "minute" : dt = dt.AddMinutes(n)
                Case "second" : dt = dt.AddSeconds(n)
                Case "millisecond" : dt = dt.AddMilliseconds(n)
                ' An unrecognised part name adds days here, where SQL Server rejects the
                ' statement.
                Case Else : dt = dt.AddDays(n)
            End Select
            Return dt.ToString(TipoSql.FormatoData, CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="tsql_datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class FuncDatediff
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Dim d1 = Data(a(1)), d2 = Data(a(2))
            If Nulo(d1) OrElse Nulo(d2) Then Return DBNull.Value
            Dim x = CDate(d1), y = CDate(d2)
            Select Case Parte(Convert.ToString(a(0)))
                Case "year" : Return CLng(y.Year - x.Year)
                Case "quarter" : Return CLng((y.Year - x.Year) * 4 + ((y.Month - 1) \ 3 - (x.Month - 1) \ 3))
                Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
                Case "week" : Return CLng(Math.Floor((y.Date.AddDays(-CInt(y.DayOfWeek)) - x.Date.AddDays(-CInt(x.DayOfWeek))).TotalDays / 7))
                Case "hour" : Return CLng(Math.Floor((New DateTime(y.Year, y.Month, y.Day, y.Hour, 0, 0) - New DateTime(x.Year, x.Month, x.Day, x.Hour, 0, 0)).TotalHours))
                ' Milliseconds are kept after the seconds are removed, so 10:00:00.500 to
                ' 10:01:00.200 gives 0 here, while SQL Server counts the minute boundary crossed
                ' and gives 1.
                Case "minute" : Return CLng(Math.Floor((y.AddSeconds(-y.Second) - x.AddSeconds(-x.Second)).TotalMinutes))
                ' Counts whole elapsed seconds, not boundaries: 00:00:00.900 to 00:00:01.100 gives
                ' 0 here and 1 on SQL Server.
                Case "second" : Return CLng(Math.Floor((y - x).TotalSeconds))
                ' Millisecond reaches this branch too, so DATEDIFF(ms, ...) counts days here,
                ' where SQL Server counts milliseconds.
                Case Else : Return CLng((y.Date - x.Date).TotalDays)
            End Select
        End Function
    End Class

    <SqliteFunction(Name:="tsql_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class FuncDatepart
        Inherits SqliteFunction
        Public Overrides Function Invoke(a As Object()) As Object
            Dim d = Data(a(1))
            If Nulo(d) Then Return DBNull.Value
            Dim dt = CDate(d)
            Select Case Parte(Convert.ToString(a(0)))
                Case "year" : Return CLng(dt.Year)
                Case "quarter" : Return CLng((dt.Month - 1) \ 3 + 1)
                Case "month" : Return CLng(dt.Month)
                Case "dayofyear" : Return CLng(dt.DayOfYear)
                Case "week" : Return CLng(CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(dt, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
                ' Sunday is 1, as SQL Server gives only under SET DATEFIRST 7; the session skips
                ' SET statements, so no other first day can apply.
                Case "weekday" : Return CLng(CInt(dt.DayOfWeek) + 1)
                Case "hour" : Return CLng(dt.Hour)
                Case "minute" : Return CLng(dt.Minute)
                Case "second" : Return CLng(dt.Second)
                Case "millisecond" : Return CLng(dt.Millisecond)
                ' An unrecognised part gives the day here, where SQL Server rejects the statement.
                Case Else : Return CLng(dt.Day)
            End Select
        End Function
    End Class
End Module
