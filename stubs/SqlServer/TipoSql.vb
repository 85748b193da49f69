' SQL Server stand-in: SQL Server column types, how their values are kept in SQLite (one sortable
' text form for every date type) and how they travel in TDS (TYPE_INFO and row values).

Public Class TipoSql
    Public Nome As String = "varchar"
    Public Tamanho As Integer = 8000        ' characters or bytes; -1 = max
    Public Precisao As Integer = 18
    Public Escala As Integer = 0

    Public Shared ReadOnly Cultura As CultureInfo = CultureInfo.InvariantCulture
    Public Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(1252)
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case- and width-insensitive, sort id 52 (code page 1252).
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Const FormatoData As String = "yyyy-MM-dd HH:mm:ss.fff"

    Public Sub New()
    End Sub

    Public Sub New(nome As String, Optional tamanho As Integer = 0, Optional precisao As Integer = 0, Optional escala As Integer = 0)
        Me.Nome = nome
        Me.Tamanho = tamanho
        Me.Precisao = precisao
        Me.Escala = escala
    End Sub

    ' Reads a declared type such as "varchar(50)", "decimal(15,2)", "INTEGER", "varchar(max)".
    Public Shared Function Ler(declarado As String) As TipoSql
        If String.IsNullOrWhiteSpace(declarado) Then Return Nothing
        Dim s = declarado.Trim().ToLowerInvariant()
        Dim args As String() = {}
        Dim p = s.IndexOf("("c)
        If p >= 0 Then
            args = s.Substring(p + 1).TrimEnd(")"c, " "c).Split(","c)
            s = s.Substring(0, p).Trim()
        End If
        Dim a1 = If(args.Length > 0, args(0).Trim(), "")
        Dim n1 As Integer = 0
        If a1 = "max" Then n1 = -1 Else Integer.TryParse(a1, n1)
        Dim n2 As Integer = 0
        If args.Length > 1 Then Integer.TryParse(args(1).Trim(), n2)
        Select Case s
            Case "int", "integer" : Return New TipoSql("int")
            ' Here float ignores any argument, so float(24) stays an 8-byte float; in SQL Server,
            ' float(1) to float(24) is real.
            Case "bigint", "smallint", "tinyint", "bit", "float", "real", "smalldatetime", "datetime", "date", "image", "text", "ntext", "uniqueidentifier"
                Return New TipoSql(s)
            ' Here money and smallmoney both become decimal(19,4), so clients see decimal columns;
            ' SQL Server keeps money and smallmoney as types of their own, and smallmoney holds
            ' only ten digits.
            Case "money", "smallmoney" : Return New TipoSql("decimal", 0, 19, 4)
            Case "decimal", "numeric"
                Return New TipoSql("decimal", 0, If(n1 > 0, n1, 18), n2)
            Case "time", "datetime2" : Return New TipoSql(s, 0, 0, If(args.Length > 0, n1, 7))
            Case "varchar", "char", "nvarchar", "nchar", "varbinary", "binary"
                ' Here a type with no length always gets 30; SQL Server uses 30 only in CAST and
                ' CONVERT, and 1 in a declaration.
                Return New TipoSql(s, If(args.Length > 0, n1, 30))
            Case "double", "double precision" : Return New TipoSql("float")
            Case Else
                Return Nothing
        End Select
    End Function

    Public ReadOnly Property EhTexto As Boolean
        Get
            Return Nome = "varchar" OrElse Nome = "char" OrElse Nome = "nvarchar" OrElse Nome = "nchar" OrElse Nome = "text" OrElse Nome = "ntext"
        End Get
    End Property

    Public ReadOnly Property EhData As Boolean
        Get
            Return Nome = "date" OrElse Nome = "datetime" OrElse Nome = "smalldatetime" OrElse Nome = "datetime2"
        End Get
    End Property

    Public ReadOnly Property EhInteiro As Boolean
        Get
            Return Nome = "int" OrElse Nome = "bigint" OrElse Nome = "smallint" OrElse Nome = "tinyint"
        End Get
    End Property

    Public ReadOnly Property EhNumero As Boolean
        Get
            Return EhInteiro OrElse Nome = "decimal" OrElse Nome = "float" OrElse Nome = "real" OrElse Nome = "bit"
        End Get
    End Property

    ' The type as SQL Server writes it (also the declared type kept in the SQLite schema).
    Public Overrides Function ToString() As String
        Select Case Nome
            Case "decimal" : Return "decimal(" & Precisao & "," & Escala & ")"
            Case "varchar", "char", "nvarchar", "nchar", "varbinary", "binary"
                Return Nome & "(" & If(Tamanho < 0, "max", Tamanho.ToString()) & ")"
            Case "time", "datetime2" : Return Nome & "(" & Escala & ")"
            Case Else : Return Nome
        End Select
    End Function

    ' ---- values kept in SQLite ----

    ' Converts a value received from the client (or computed) into what is stored in SQLite.
    Public Shared Function ParaSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return CDate(v).ToString(FormatoData, Cultura)
        If TypeOf v Is TimeSpan Then
            Dim t = CType(v, TimeSpan)
            Return New DateTime(t.Ticks Mod TimeSpan.TicksPerDay).ToString("HH:mm:ss", Cultura)
        End If
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function

    Public Shared Function LerData(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return v
        Dim s = Convert.ToString(v, Cultura).Trim()
        If s = "" Then Return DBNull.Value
        Dim d As DateTime
        Dim formatos = {FormatoData, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff", "HH:mm:ss", "HH:mm", "HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.fffffff"}
        If DateTime.TryParseExact(s, formatos, Cultura, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, Cultura, DateTimeStyles.None, d) Then Return d
        Return DBNull.Value
    End Function

    ' Brings a value read from SQLite to this type (the .NET value the client will see).
    Public Function Valor(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Try
            Select Case Nome
                Case "int", "bigint", "smallint", "tinyint"
                    If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return 0L
                    If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
                    ' Here fractional values are rounded, to even at midpoints as Math.Round does
                    ' by default; SQL Server truncates a decimal when it converts one to an
                    ' integer type.
                    Return CLng(Math.Round(Convert.ToDecimal(v, Cultura)))
                Case "bit"
                    If TypeOf v Is String Then
                        Dim s = CStr(v).Trim().ToLowerInvariant()
                        Return s = "1" OrElse s = "true"
                    End If
                    Return Convert.ToDecimal(v, Cultura) <> 0
                Case "decimal"
                    If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return 0D
                    Return Math.Round(Convert.ToDecimal(v, Cultura), Escala, MidpointRounding.AwayFromZero)
                Case "float", "real"
                    Return Convert.ToDouble(v, Cultura)
                Case "date", "datetime", "smalldatetime", "datetime2"
                    Dim d = LerData(v)
                    If TypeOf d Is DBNull Then Return d
                    Dim dt = CDate(d)
                    If Nome = "date" Then Return dt.Date
                    If Nome = "smalldatetime" Then Return New DateTime(dt.Year, dt.Month, dt.Day, dt.Hour, dt.Minute, 0).AddMinutes(If(dt.Second >= 30, 1, 0))
                    Return dt
                Case "time"
                    If TypeOf v Is TimeSpan Then Return v
                    Dim d = LerData(v)
                    If TypeOf d Is DBNull Then Return d
                    Return CDate(d).TimeOfDay
                Case "image", "varbinary", "binary"
                    If TypeOf v Is Byte() Then Return v
                    Return Encoding.UTF8.GetBytes(Convert.ToString(v, Cultura))
                Case "uniqueidentifier"
                    Return New Guid(Convert.ToString(v, Cultura))
                Case Else
                    If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
                    If TypeOf v Is Double Then Return CDbl(v).ToString("R", Cultura)
                    If TypeOf v Is DateTime Then Return CDate(v).ToString(FormatoData, Cultura)
                    If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
                    Return Convert.ToString(v, Cultura)
            End Select
        Catch ex As Exception
            ' Here any failed conversion gives NULL; SQL Server's CAST and CONVERT raise a
            ' conversion error instead.
            Return DBNull.Value
        End Try
    End Function

    ' A type for a value whose origin is unknown (expressions the stand-in cannot type).
    Public Shared Function DoValor(v As Object) As TipoSql
        If TypeOf v Is Long OrElse TypeOf v Is Integer Then
            Dim l = Convert.ToInt64(v)
            If l >= Integer.MinValue AndAlso l <= Integer.MaxValue Then Return New TipoSql("int")
            Return New TipoSql("bigint")
        End If
        If TypeOf v Is Double OrElse TypeOf v Is Single Then Return New TipoSql("float")
        If TypeOf v Is Decimal Then Return New TipoSql("decimal", 0, 38, 10)
        If TypeOf v Is Boolean Then Return New TipoSql("bit")
        If TypeOf v Is DateTime Then Return New TipoSql("datetime")
        If TypeOf v Is Byte() Then Return New TipoSql("varbinary", -1)
        Return New TipoSql("varchar", 8000)
    End Function

    ' ---- TDS ----

    Private ReadOnly Property BytesDecimal As Integer
        Get
            If Precisao <= 9 Then Return 5
            If Precisao <= 19 Then Return 9
            If Precisao <= 28 Then Return 13
            Return 17
        End Get
    End Property

    Private ReadOnly Property BytesTempo As Integer
        Get
            If Escala <= 2 Then Return 3
            If Escala <= 4 Then Return 4
            Return 5
        End Get
    End Property

    ' TYPE_INFO of a COLMETADATA column.
    Public Sub EscreverTipo(w As SaidaTds, tabela As String)
        Select Case Nome
            Case "int" : w.B(&H26) : w.B(4)
            Case "bigint" : w.B(&H26) : w.B(8)
            Case "smallint" : w.B(&H26) : w.B(2)
            Case "tinyint" : w.B(&H26) : w.B(1)
            Case "bit" : w.B(&H68) : w.B(1)
            Case "decimal" : w.B(&H6A) : w.B(BytesDecimal) : w.B(Precisao) : w.B(Escala)
            Case "float" : w.B(&H6D) : w.B(8)
            Case "real" : w.B(&H6D) : w.B(4)
            Case "datetime" : w.B(&H6F) : w.B(8)
            Case "smalldatetime" : w.B(&H6F) : w.B(4)
            Case "date" : w.B(&H28)
            Case "time" : w.B(&H29) : w.B(Escala)
            Case "datetime2" : w.B(&H2A) : w.B(Escala)
            Case "uniqueidentifier" : w.B(&H24) : w.B(16)
            Case "image"
                w.B(&H22) : w.I4(Integer.MaxValue)
                w.B(1) : w.UsVarchar(If(tabela, ""))
            Case "varbinary", "binary"
                w.B(&HA5) : w.U2(If(Tamanho < 0 OrElse Tamanho > 8000, &HFFFF, Tamanho))
            Case "nvarchar", "nchar", "ntext"
                ' Here one fixed collation is sent for every character column; SQL Server sends
                ' each column's own collation.
                w.B(&HE7) : w.U2(If(Tamanho < 0 OrElse Tamanho > 4000 OrElse Nome = "ntext", &HFFFF, Tamanho * 2)) : w.Bytes(Collation)
            Case Else
                w.B(&HA7) : w.U2(If(Tamanho < 0 OrElse Tamanho > 8000 OrElse Nome = "text", &HFFFF, Math.Max(Tamanho, 1))) : w.Bytes(Collation)
        End Select
    End Sub

    Private ReadOnly Property EhPlp As Boolean
        Get
            Select Case Nome
                Case "varbinary", "binary" : Return Tamanho < 0 OrElse Tamanho > 8000
                Case "nvarchar", "nchar" : Return Tamanho < 0 OrElse Tamanho > 4000
                Case "ntext", "text" : Return True
                Case "varchar", "char" : Return Tamanho < 0 OrElse Tamanho > 8000
                Case Else : Return False
            End Select
        End Get
    End Property

    ' A row value (v already passed through Valor).
    Public Sub EscreverValor(w As SaidaTds, v As Object)
        Dim nulo = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case Nome
            Case "int", "bigint", "smallint", "tinyint"
                If nulo Then w.B(0) : Return
                Dim l = CLng(v)
                Select Case Nome
                    ' Here out-of-range values are clamped for int and cut to their low bits for
                    ' smallint and tinyint; SQL Server raises an arithmetic overflow error rather
                    ' than holding such a value.
                    Case "int" : w.B(4) : w.I4(CInt(Math.Max(Math.Min(l, Integer.MaxValue), Integer.MinValue)))
                    Case "bigint" : w.B(8) : w.I8(l)
                    Case "smallint" : w.B(2) : w.U2(CInt(l) And &HFFFF)
                    Case Else : w.B(1) : w.B(CInt(l) And &HFF)
                End Select
            Case "bit"
                If nulo Then w.B(0) : Return
                w.B(1) : w.B(If(CBool(v), 1, 0))
            Case "decimal"
                If nulo Then w.B(0) : Return
                Dim d = CDec(v)
                Dim n = BytesDecimal
                w.B(n)
                w.B(If(d < 0, 0, 1))
                Dim inteiro = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, Escala)))
                Dim bits = Decimal.GetBits(inteiro)
                Dim mant(15) As Byte
                For k = 0 To 2
                    BitConverter.GetBytes(bits(k)).CopyTo(mant, k * 4)
                Next
                w.Bytes(mant, n - 1)
            Case "float"
                If nulo Then w.B(0) : Return
                w.B(8) : w.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case "real"
                If nulo Then w.B(0) : Return
                w.B(4) : w.Bytes(BitConverter.GetBytes(CSng(v)))
            Case "datetime"
                If nulo Then w.B(0) : Return
                Dim dt = CDate(v)
                Dim dias = CInt((dt.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim tiques = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                ' Here a time that rounds past the last 1/300-second tick is held at 23:59:59.997;
                ' SQL Server's datetime rounds such a value up to midnight of the next day.
                If tiques >= 25920000L Then tiques = 25919999L
                w.B(8) : w.I4(dias) : w.I4(CInt(tiques))
            Case "smalldatetime"
                If nulo Then w.B(0) : Return
                Dim dt = CDate(v)
                Dim dias = CInt((dt.Date - New DateTime(1900, 1, 1)).TotalDays)
                ' Here a day count outside 0 to 65535 is clamped; SQL Server rejects a
                ' smalldatetime outside its range.
                w.B(4) : w.U2(Math.Max(0, Math.Min(dias, 65535))) : w.U2(dt.Hour * 60 + dt.Minute)
            Case "date"
                If nulo Then w.B(0) : Return
                Dim dias = CInt((CDate(v).Date - DateTime.MinValue).TotalDays)
                w.B(3) : w.Bytes(BitConverter.GetBytes(dias), 3)
            Case "time"
                If nulo Then w.B(0) : Return
                Dim t = CType(v, TimeSpan)
                Dim n = BytesTempo
                w.B(n) : w.Bytes(BitConverter.GetBytes(t.Ticks \ CLng(Math.Pow(10, 7 - Escala))), n)
            Case "datetime2"
                If nulo Then w.B(0) : Return
                Dim dt = CDate(v)
                Dim n = BytesTempo
                w.B(n + 3)
                w.Bytes(BitConverter.GetBytes(dt.TimeOfDay.Ticks \ CLng(Math.Pow(10, 7 - Escala))), n)
                w.Bytes(BitConverter.GetBytes(CInt((dt.Date - DateTime.MinValue).TotalDays)), 3)
            Case "uniqueidentifier"
                If nulo Then w.B(0) : Return
                w.B(16) : w.Bytes(CType(v, Guid).ToByteArray())
            Case "image"
                If nulo Then w.B(0) : Return
                Dim b = CType(v, Byte())
                w.B(16) : w.Bytes(New Byte(15) {}) : w.Bytes(New Byte(7) {})
                w.I4(b.Length) : w.Bytes(b)
            Case Else
                Dim b As Byte() = Nothing
                If Not nulo Then
                    If Nome = "varbinary" OrElse Nome = "binary" Then
                        b = CType(v, Byte())
                    ElseIf Nome.StartsWith("n") Then
                        b = Encoding.Unicode.GetBytes(CStr(v))
                    Else
                        ' Here char and varchar text is always encoded in code page 1252; SQL
                        ' Server encodes it in the code page of the column's collation.
                        b = Latin1.GetBytes(CStr(v))
                    End If
                End If
                If EhPlp Then
                    If b Is Nothing Then w.I8(-1) : Return
                    w.I8(b.Length)
                    If b.Length > 0 Then w.I4(b.Length) : w.Bytes(b)
                    w.I4(0)
                Else
                    If b Is Nothing Then w.U2(&HFFFF) : Return
                    w.U2(b.Length) : w.Bytes(b)
                End If
        End Select
    End Sub
End Class
