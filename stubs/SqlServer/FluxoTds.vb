' SQL Server stand-in: writing the TDS token stream of a reply and reading the client's requests
' (little-endian numbers, UCS-2 strings, typed RPC parameter values).

Public Class SaidaTds
    Public ReadOnly Buffer As New MemoryStream()

    Public Sub B(v As Integer)
        Buffer.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U2(v As Integer)
        B(v) : B(v >> 8)
    End Sub

    Public Sub I4(v As Integer)
        Buffer.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub

    Public Sub I8(v As Long)
        Buffer.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub

    Public Sub Bytes(b As Byte(), Optional n As Integer = -1)
        If n < 0 Then n = b.Length
        Buffer.Write(b, 0, n)
    End Sub

    Public Sub BVarchar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarchar(s As String)
        U2(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public ReadOnly Property Tamanho As Integer
        Get
            Return CInt(Buffer.Length)
        End Get
    End Property

    Public Function ParaBytes() As Byte()
        Return Buffer.ToArray()
    End Function

    ' ---- tokens ----

    Public Sub EnvChange(tipo As Integer, novo As String, velho As String)
        Dim corpo As New SaidaTds
        corpo.B(tipo) : corpo.BVarchar(novo) : corpo.BVarchar(velho)
        B(&HE3) : U2(corpo.Tamanho) : Bytes(corpo.ParaBytes())
    End Sub

    Public Sub EnvChangeBinario(tipo As Integer, novo As Byte(), velho As Byte())
        Dim corpo As New SaidaTds
        corpo.B(tipo)
        corpo.B(novo.Length) : corpo.Bytes(novo)
        corpo.B(velho.Length) : corpo.Bytes(velho)
        B(&HE3) : U2(corpo.Tamanho) : Bytes(corpo.ParaBytes())
    End Sub

    Public Sub Mensagem(erro As Boolean, numero As Integer, estado As Integer, classe As Integer, texto As String, servidor As String)
        Dim corpo As New SaidaTds
        corpo.I4(numero) : corpo.B(estado) : corpo.B(classe)
        ' The procedure name is always sent empty and the line number is always 1. SQL Server
        ' sends the procedure and the batch line where the message arose.
        corpo.UsVarchar(texto) : corpo.BVarchar(servidor) : corpo.BVarchar("") : corpo.I4(1)
        B(If(erro, &HAA, &HAB)) : U2(corpo.Tamanho) : Bytes(corpo.ParaBytes())
    End Sub

    Public Sub LoginAck()
        Dim corpo As New SaidaTds
        corpo.B(1)
        ' The login acknowledgement always carries the same fixed interface, TDS version and
        ' program version bytes, whatever the client requested. SQL Server negotiates the TDS
        ' version with the client.
        corpo.B(&H74) : corpo.B(0) : corpo.B(0) : corpo.B(4)
        corpo.BVarchar("Microsoft SQL Server")
        corpo.B(15) : corpo.B(0) : corpo.B(&H7) : corpo.B(&HD0)
        B(&HAD) : U2(corpo.Tamanho) : Bytes(corpo.ParaBytes())
    End Sub

    Public Const DoneFinal As Integer = 0
    Public Const DoneMore As Integer = 1
    Public Const DoneError As Integer = 2
    Public Const DoneCount As Integer = &H10
    Public Const DoneAttn As Integer = &H20

    Public Sub Done(token As Integer, status As Integer, comando As Integer, linhas As Long)
        B(token) : U2(status) : U2(comando) : I8(linhas)
    End Sub

    Public Sub ColMetadata(colunas As List(Of ColunaResultado))
        B(&H81) : U2(colunas.Count)
        For Each c In colunas
            I4(0)
            ' Every column gets the same flags and a user type of 0. SQL Server sets these per
            ' column, for example for nullability and identity.
            U2(&H1 Or &H8)          ' nullable, updatable unknown
            c.Tipo.EscreverTipo(Me, c.Tabela)
            BVarchar(c.Nome)
        Next
    End Sub

    Public Sub Linha(colunas As List(Of ColunaResultado), valores As Object())
        B(&HD1)
        For k = 0 To colunas.Count - 1
            colunas(k).Tipo.EscreverValor(Me, valores(k))
        Next
    End Sub
End Class

Public Class ColunaResultado
    Public Nome As String
    Public Tipo As TipoSql
    Public Tabela As String
End Class

' A parameter of an RPC call, already converted to the value kept in SQLite.
Public Class ParametroTds
    Public Nome As String
    Public Valor As Object
    Public Tipo As TipoSql
End Class

Public Class EntradaTds
    Public ReadOnly Dados As Byte()
    Public Pos As Integer

    Public Sub New(dados As Byte(), Optional inicio As Integer = 0)
        Me.Dados = dados
        Pos = inicio
    End Sub

    Public ReadOnly Property Fim As Boolean
        Get
            Return Pos >= Dados.Length
        End Get
    End Property

    Public Function B() As Integer
        Pos += 1
        Return Dados(Pos - 1)
    End Function

    Public Function U2() As Integer
        Pos += 2
        Return Dados(Pos - 2) Or (CInt(Dados(Pos - 1)) << 8)
    End Function

    Public Function I4() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Dados, Pos - 4)
    End Function

    Public Function I8() As Long
        Pos += 8
        Return BitConverter.ToInt64(Dados, Pos - 8)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(Dados, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Unicode(caracteres As Integer) As String
        Dim s = Encoding.Unicode.GetString(Dados, Pos, caracteres * 2)
        Pos += caracteres * 2
        Return s
    End Function

    Public Function BVarchar() As String
        Return Unicode(B())
    End Function

    ' ALL_HEADERS (TDS 7.2+): total length including itself; only skipped here.
    Public Sub PularCabecalhos()
        ' The headers are skipped without reading them, so a transaction descriptor sent by the
        ' client is ignored. SQL Server uses that descriptor to bind the request to a transaction.
        Dim total = BitConverter.ToInt32(Dados, Pos)
        If total >= 4 AndAlso Pos + total <= Dados.Length Then Pos += total
    End Sub

    Private Function Plp() As Byte()
        Dim total = I8()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = I4()
            If n = 0 Then Exit Do
            ms.Write(Dados, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ' TYPE_INFO followed by the value; gives the value as SQLite keeps it.
    Public Function ValorTipado(ByRef tipo As TipoSql) As Object
        Dim t = B()
        Select Case t
            Case &H1F : tipo = New TipoSql("int") : Return DBNull.Value
            Case &H30 : tipo = New TipoSql("tinyint") : Return CLng(B())
            Case &H32 : tipo = New TipoSql("bit") : Return CLng(If(B() <> 0, 1, 0))
            Case &H34 : tipo = New TipoSql("smallint") : Return CLng(CShort(U2() And &HFFFF))
            Case &H38 : tipo = New TipoSql("int") : Return CLng(I4())
            Case &H7F : tipo = New TipoSql("bigint") : Return I8()
            Case &H3B : tipo = New TipoSql("real") : Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
            Case &H3E : tipo = New TipoSql("float") : Return BitConverter.ToDouble(Bytes(8), 0)
            Case &H3D : tipo = New TipoSql("datetime") : Return TipoSql.ParaSqlite(DataHora(8))
            Case &H3A : tipo = New TipoSql("smalldatetime") : Return TipoSql.ParaSqlite(DataHora(4))
            ' Money and smallmoney parameters are typed as decimal(19,4) and decimal(10,4). SQL
            ' Server keeps them as the money and smallmoney types.
            Case &H3C : tipo = New TipoSql("decimal", 0, 19, 4) : Return Dinheiro(8)
            Case &H7A : tipo = New TipoSql("decimal", 0, 10, 4) : Return Dinheiro(4)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                B()
                Dim n = B()
                Select Case t
                    Case &H26
                        tipo = New TipoSql(If(n = 8, "bigint", "int"))
                        If n = 0 Then Return DBNull.Value
                        Select Case n
                            Case 1 : Return CLng(B())
                            Case 2 : Return CLng(CShort(U2() And &HFFFF))
                            Case 4 : Return CLng(I4())
                            Case Else : Return I8()
                        End Select
                    Case &H68
                        tipo = New TipoSql("bit")
                        If n = 0 Then Return DBNull.Value
                        Return CLng(If(B() <> 0, 1, 0))
                    Case &H6D
                        tipo = New TipoSql("float")
                        If n = 0 Then Return DBNull.Value
                        If n = 4 Then Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
                        Return BitConverter.ToDouble(Bytes(8), 0)
                    Case &H6E
                        tipo = New TipoSql("decimal", 0, 19, 4)
                        If n = 0 Then Return DBNull.Value
                        Return Dinheiro(n)
                    Case &H6F
                        tipo = New TipoSql(If(n = 4, "smalldatetime", "datetime"))
                        If n = 0 Then Return DBNull.Value
                        Return TipoSql.ParaSqlite(DataHora(n))
                    Case Else
                        tipo = New TipoSql("uniqueidentifier")
                        If n = 0 Then Return DBNull.Value
                        Return New Guid(Bytes(16)).ToString()
                End Select
            Case &H6A, &H6C
                B()
                Dim prec = B(), esc = B()
                tipo = New TipoSql("decimal", 0, prec, esc)
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Dim sinal = B()
                Dim mant = Bytes(n - 1)
                Dim m(15) As Byte
                Array.Copy(mant, m, Math.Min(mant.Length, 12))
                Dim d As New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), sinal = 0, CByte(esc))
                ' Decimal and numeric values are returned as Double and only 12 bytes of the
                ' mantissa are used. SQL Server keeps the exact decimal value.
                Return CDbl(d)
            Case &H28
                tipo = New TipoSql("date")
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Dim b3 = Bytes(3)
                Dim dias = b3(0) Or (CInt(b3(1)) << 8) Or (CInt(b3(2)) << 16)
                Return TipoSql.ParaSqlite(DateTime.MinValue.AddDays(dias))
            Case &H29, &H2A, &H2B
                Dim esc = B()
                tipo = New TipoSql(If(t = &H29, "time", "datetime2"), 0, 0, esc)
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Dim nt = If(esc <= 2, 3, If(esc <= 4, 4, 5))
                Dim tb(7) As Byte
                Array.Copy(Bytes(nt), tb, nt)
                Dim tiques = BitConverter.ToInt64(tb, 0) * CLng(Math.Pow(10, 7 - esc))
                If t = &H29 Then Return TipoSql.ParaSqlite(New TimeSpan(tiques))
                Dim b3 = Bytes(3)
                Dim dias = b3(0) Or (CInt(b3(1)) << 8) Or (CInt(b3(2)) << 16)
                ' The two offset bytes of a datetimeoffset are read and discarded, so the value
                ' keeps only its date and time. SQL Server keeps the offset.
                If t = &H2B Then Bytes(2)
                Return TipoSql.ParaSqlite(DateTime.MinValue.AddDays(dias).AddTicks(tiques))
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim max = U2()
                ' The five collation bytes are skipped. Varchar and text values are then decoded
                ' as Latin-1, whereas SQL Server uses the code page of the sent collation.
                If t = &HA7 OrElse t = &HAF OrElse t = &HE7 OrElse t = &HEF Then Bytes(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = Plp()
                Else
                    Dim n = U2()
                    b = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Select Case t
                    Case &HA5, &HAD
                        tipo = New TipoSql("varbinary", If(max = &HFFFF, -1, max))
                        Return If(b Is Nothing, CObj(DBNull.Value), b)
                    Case &HE7, &HEF
                        tipo = New TipoSql("nvarchar", If(max = &HFFFF, -1, max \ 2))
                        Return If(b Is Nothing, CObj(DBNull.Value), Encoding.Unicode.GetString(b))
                    Case Else
                        tipo = New TipoSql("varchar", If(max = &HFFFF, -1, max))
                        Return If(b Is Nothing, CObj(DBNull.Value), TipoSql.Latin1.GetString(b))
                End Select
            Case &H22, &H23, &H63
                I4()
                If t <> &H22 Then Bytes(5)
                Dim n = I4()
                Dim b = If(n = -1, Nothing, Bytes(n))
                Select Case t
                    Case &H22
                        tipo = New TipoSql("image")
                        Return If(b Is Nothing, CObj(DBNull.Value), b)
                    Case &H63
                        tipo = New TipoSql("ntext")
                        Return If(b Is Nothing, CObj(DBNull.Value), Encoding.Unicode.GetString(b))
                    Case Else
                        tipo = New TipoSql("text")
                        Return If(b Is Nothing, CObj(DBNull.Value), TipoSql.Latin1.GetString(b))
                End Select
            Case Else
                ' Any TDS type not listed above, such as xml or sql_variant, throws here. SQL
                ' Server accepts those types as RPC parameters.
                Throw New NotSupportedException("TDS type 0x" & t.ToString("X2"))
        End Select
    End Function

    Private Function DataHora(n As Integer) As DateTime
        If n = 4 Then
            Dim dias = U2(), minutos = U2()
            Return New DateTime(1900, 1, 1).AddDays(dias).AddMinutes(minutos)
        End If
        Dim d = I4(), tiques = I4()
        Return New DateTime(1900, 1, 1).AddDays(d).AddTicks(CLng(Math.Round(tiques * (TimeSpan.TicksPerSecond / 300.0))))
    End Function

    Private Function Dinheiro(n As Integer) As Object
        If n = 4 Then Return I4() / 10000.0
        Dim alto = I4(), baixo = CUInt(I4() And &HFFFFFFFFL)
        Return ((CLng(alto) << 32) Or baixo) / 10000.0
    End Function
End Class
