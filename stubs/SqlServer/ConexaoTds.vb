' SQL Server stand-in: one client connection. TDS packets (PRELOGIN without encryption, LOGIN7,
' SQL batch, RPC sp_executesql, transaction manager, attention), and after login the MARS session
' multiplexing (SMP) that SqlClient switches on with MultipleActiveResultSets=True.

Public Class ConexaoTds
    ''' <summary>
    ''' Serves one TDS client until its socket closes. Atender reads either a plain packet with an
    ''' 8-byte header or, once logged in, an SMP frame starting with 0x53, and both paths pass the
    ''' packet body to Receber with a channel. Receber gathers packets per channel until the
    ''' end-of-message bit, dispatches on the message type and answers through SaidaTds, which
    ''' Enviar splits into packets of the negotiated size. Every MARS channel shares one Sessao,
    ''' which is closed when the loop ends.
    ''' </summary>
    Private ReadOnly _cliente As TcpClient
    Private ReadOnly _rede As NetworkStream
    Private _tamanhoPacote As Integer = 4096
    Private _marsPedido As Boolean
    Private _idPacote As Integer
    Private ReadOnly _sessao As New Sessao
    Private _logado As Boolean

    ' A MARS session (SMP): its sequence numbers and the TDS message being assembled.
    Private Class CanalSmp
        Public Id As Integer
        Public Enviados As UInteger
        Public UltimoRecebido As UInteger
        Public Mensagem As New MemoryStream()
        Public TipoMensagem As Integer
        Public StatusMensagem As Integer
    End Class

    Private ReadOnly _canais As New Dictionary(Of Integer, CanalSmp)
    Private ReadOnly _direto As New CanalSmp With {.Id = -1}

    Private Const JanelaSmp As UInteger = 8

    Public Sub New(cliente As TcpClient)
        _cliente = cliente
        _cliente.NoDelay = True
        _rede = cliente.GetStream()
    End Sub

    Public Sub Atender()
        Try
            Do
                Dim primeiro = _rede.ReadByte()
                If primeiro < 0 Then Exit Do
                If primeiro = &H53 AndAlso _logado Then
                    LerSmp()
                Else
                    Dim cab(7) As Byte
                    cab(0) = CByte(primeiro)
                    LerExato(cab, 1, 7)
                    Dim tam = (CInt(cab(2)) << 8) Or cab(3)
                    Dim corpo(tam - 9) As Byte
                    LerExato(corpo, 0, tam - 8)
                    Receber(_direto, cab(0), cab(1), corpo)
                End If
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer: " & ex.ToString())
        Finally
            Try
                _sessao.Fechar()
            Catch
            End Try
            _cliente.Close()
        End Try
    End Sub

    Private Sub LerExato(b As Byte(), ini As Integer, n As Integer)
        Do While n > 0
            Dim lidos = _rede.Read(b, ini, n)
            If lidos <= 0 Then Throw New IOException("connection closed")
            ini += lidos : n -= lidos
        Loop
    End Sub

    Private Sub LerSmp()
        Dim cab(15) As Byte
        cab(0) = &H53
        LerExato(cab, 1, 15)
        Dim flags = cab(1)
        Dim id = BitConverter.ToUInt16(cab, 2)
        Dim tam = BitConverter.ToInt32(cab, 4)
        Dim seq = BitConverter.ToUInt32(cab, 8)
        Dim canal As CanalSmp = Nothing
        _canais.TryGetValue(id, canal)
        Select Case flags
            Case 1      ' SYN
                _canais(id) = New CanalSmp With {.Id = id, .UltimoRecebido = seq}
            Case 4      ' FIN
                _canais.Remove(id)
            Case 8      ' DATA: one TDS packet
                Dim dados(tam - 17) As Byte
                LerExato(dados, 0, tam - 16)
                If canal Is Nothing Then Return
                canal.UltimoRecebido = seq
                Dim corpo(dados.Length - 9) As Byte
                Array.Copy(dados, 8, corpo, 0, dados.Length - 8)
                If (dados(1) And 1) = 0 Then EnviarSmp(canal, 2, Nothing)
                Receber(canal, dados(0), dados(1), corpo)
            ' ACK frames are dropped, and EnviarSmp never waits on the client's window, whereas
            ' SMP requires a sender to stop at the window its peer announced.
            Case Else   ' ACK
        End Select
    End Sub

    ' A TDS packet of a message; the message is handled when its last packet arrives.
    Private Sub Receber(canal As CanalSmp, tipo As Integer, status As Integer, corpo As Byte())
        If canal.Mensagem.Length = 0 Then
            canal.TipoMensagem = tipo
            canal.StatusMensagem = status
        End If
        canal.Mensagem.Write(corpo, 0, corpo.Length)
        If (status And 1) = 0 Then Return
        Dim dados = canal.Mensagem.ToArray()
        canal.Mensagem = New MemoryStream()
        Dim saida As New SaidaTds
        Rastro("canal " & canal.Id & " pedido 0x" & canal.TipoMensagem.ToString("X2") & " status " & canal.StatusMensagem & " " & dados.Length & " bytes")
        If (canal.StatusMensagem And &H18) <> 0 AndAlso _logado Then Reiniciar(saida)
        Try
            Select Case canal.TipoMensagem
                Case &H12 : PreLogin(dados, saida)
                Case &H10 : Login(dados, saida)
                Case &H1 : Lote(dados, saida)
                Case &H3 : Rpc(dados, saida)
                Case &HE : Transacao(dados, saida)
                Case &H6 : saida.Done(&HFD, SaidaTds.DoneAttn, 0, 0)
                Case Else
                    saida.Mensagem(True, 4014, 1, 20, "A fatal error occurred while reading the input stream from the network.", NomeServidor)
                    saida.Done(&HFD, SaidaTds.DoneError, 0, 0)
            End Select
        Catch ex As Exception
            ' a request the stand-in cannot read (a TDS type it does not know, say)
            Rastro("pedido recusado: " & ex.ToString())
            saida = New SaidaTds
            saida.Mensagem(True, 8009, 1, 16, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. " & ex.Message, NomeServidor)
            saida.Done(&HFD, SaidaTds.DoneError, 0, 0)
        End Try
        Enviar(canal, saida.ParaBytes())
    End Sub

    ' ---- sending ----

    Private Sub Enviar(canal As CanalSmp, dados As Byte())
        Dim max = _tamanhoPacote - 8
        Dim pos = 0
        Do
            Dim n = Math.Min(max, dados.Length - pos)
            Dim ultimo = pos + n >= dados.Length
            Dim pacote(n + 7) As Byte
            pacote(0) = 4
            pacote(1) = CByte(If(ultimo, 1, 0))
            pacote(2) = CByte((n + 8) >> 8)
            pacote(3) = CByte((n + 8) And &HFF)
            pacote(4) = 0 : pacote(5) = 51
            _idPacote = (_idPacote + 1) And &HFF
            pacote(6) = CByte(_idPacote)
            Array.Copy(dados, pos, pacote, 8, n)
            If canal.Id >= 0 Then
                EnviarSmp(canal, 8, pacote)
            Else
                _rede.Write(pacote, 0, pacote.Length)
            End If
            pos += n
            If ultimo Then Exit Do
        Loop
        _rede.Flush()
    End Sub

    Private Sub EnviarSmp(canal As CanalSmp, flags As Integer, dados As Byte())
        If Not _canais.ContainsKey(canal.Id) Then Return
        Dim n = If(dados Is Nothing, 0, dados.Length)
        Dim cab(15) As Byte
        cab(0) = &H53
        cab(1) = CByte(flags)
        BitConverter.GetBytes(CUShort(canal.Id)).CopyTo(cab, 2)
        BitConverter.GetBytes(16 + n).CopyTo(cab, 4)
        Dim seq As UInteger
        If flags = 8 Then
            canal.Enviados += 1UI
            seq = canal.Enviados
        Else
            seq = canal.Enviados
        End If
        BitConverter.GetBytes(seq).CopyTo(cab, 8)
        BitConverter.GetBytes(canal.UltimoRecebido + JanelaSmp).CopyTo(cab, 12)
        _rede.Write(cab, 0, 16)
        If n > 0 Then _rede.Write(dados, 0, n)
    End Sub

    ' ---- PRELOGIN and LOGIN7 ----

    Private Sub PreLogin(dados As Byte(), saida As SaidaTds)
        Dim i = 0
        Do While i < dados.Length AndAlso dados(i) <> &HFF
            Dim opcao = dados(i)
            Dim desloc = (CInt(dados(i + 1)) << 8) Or dados(i + 2)
            Dim tam = (CInt(dados(i + 3)) << 8) Or dados(i + 4)
            If opcao = 4 AndAlso tam > 0 Then _marsPedido = dados(desloc) <> 0
            i += 5
        Loop
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
        Dim valores As New List(Of Tuple(Of Integer, Byte()))
        valores.Add(Tuple.Create(0, New Byte() {15, 0, &H7, &HD0, 0, 0}))
        ' ENCRYPTION is answered with the value marked above as not supported, so no TLS is
        ' negotiated, whereas SQL Server can encrypt the login or the whole connection.
        valores.Add(Tuple.Create(1, New Byte() {2}))
        valores.Add(Tuple.Create(2, New Byte() {0}))
        valores.Add(Tuple.Create(3, New Byte() {}))
        valores.Add(Tuple.Create(4, New Byte() {CByte(If(_marsPedido, 1, 0))}))
        Dim desl = valores.Count * 5 + 1
        For Each v In valores
            saida.B(v.Item1) : saida.B(desl >> 8) : saida.B(desl And &HFF) : saida.B(v.Item2.Length >> 8) : saida.B(v.Item2.Length And &HFF)
            desl += v.Item2.Length
        Next
        saida.B(&HFF)
        For Each v In valores
            saida.Bytes(v.Item2)
        Next
    End Sub

    Private Shared Function Campo(dados As Byte(), pos As Integer) As String
        Dim desloc = BitConverter.ToUInt16(dados, pos)
        Dim tam = BitConverter.ToUInt16(dados, pos + 2)
        If tam = 0 Then Return ""
        Return Encoding.Unicode.GetString(dados, desloc, tam * 2)
    End Function

    Private Sub Login(dados As Byte(), saida As SaidaTds)
        Dim pedido = BitConverter.ToInt32(dados, 8)
        Dim usuario = Campo(dados, 40)
        Dim dSenha = BitConverter.ToUInt16(dados, 44), tSenha = BitConverter.ToUInt16(dados, 46)
        Dim senhaBytes(tSenha * 2 - 1) As Byte
        For k = 0 To tSenha * 2 - 1
            Dim b = dados(dSenha + k) Xor &HA5
            senhaBytes(k) = CByte(((b << 4) Or (b >> 4)) And &HFF)
        Next
        Dim senha = Encoding.Unicode.GetString(senhaBytes)
        Dim banco = Campo(dados, 68)
        If Not String.Equals(usuario, Servidor.Usuario, StringComparison.OrdinalIgnoreCase) OrElse senha <> Servidor.Senha Then
            saida.Mensagem(True, 18456, 1, 14, "Login failed for user '" & usuario & "'.", NomeServidor)
            saida.Done(&HFD, SaidaTds.DoneError, 0, 0)
            Return
        End If
        If banco = "" Then banco = "master"
        Try
            _sessao.Abrir(banco)
        Catch ex As ErroSql
            saida.Mensagem(True, 4060, 1, 11, "Cannot open database """ & banco & """ requested by the login. The login failed.", NomeServidor)
            saida.Mensagem(True, 18456, 1, 14, "Login failed for user '" & usuario & "'.", NomeServidor)
            saida.Done(&HFD, SaidaTds.DoneError, 0, 0)
            Return
        End Try
        _sessao.Usuario = usuario
        _sessao.BancoLogin = _sessao.BancoAtual
        If pedido >= 512 AndAlso pedido <= 32767 Then _tamanhoPacote = pedido
        saida.EnvChange(1, _sessao.BancoAtual, "master")
        saida.Mensagem(False, 5701, 2, 0, "Changed database context to '" & _sessao.BancoAtual & "'.", NomeServidor)
        saida.EnvChangeBinario(7, TipoSql.Collation, New Byte() {})
        saida.EnvChange(2, "us_english", "")
        saida.Mensagem(False, 5703, 1, 0, "Changed language setting to us_english.", NomeServidor)
        saida.LoginAck()
        saida.EnvChange(4, _tamanhoPacote.ToString(), "4096")
        saida.Done(&HFD, SaidaTds.DoneFinal, 0, 0)
        _logado = True
    End Sub

    ' RESETCONNECTION: the pooled connection starts over (open transaction undone, login database).
    Private Sub Reiniciar(saida As SaidaTds)
        Try
            ' Only an open transaction and the current database are reset, whereas SQL Server's
            ' connection reset also clears SET options, temporary tables and other session state.
            If _sessao.EmTransacao Then _sessao.Desfazer()
            If Not String.Equals(_sessao.BancoAtual, _sessao.BancoLogin, StringComparison.OrdinalIgnoreCase) Then _sessao.Abrir(_sessao.BancoLogin)
        Catch
        End Try
        saida.EnvChangeBinario(18, New Byte() {}, New Byte() {})
    End Sub

    ' ---- requests ----

    Private Sub Lote(dados As Byte(), saida As SaidaTds)
        Dim e As New EntradaTds(dados)
        e.PularCabecalhos()
        Dim sql = Encoding.Unicode.GetString(dados, e.Pos, dados.Length - e.Pos)
        Dim resultados As New List(Of Resultado)
        Dim erro = Executar(sql, Nothing, resultados)
        Escrever(resultados, erro, saida, &HFD)
        If erro Is Nothing Then
            If resultados.Count = 0 Then saida.Done(&HFD, SaidaTds.DoneFinal, 0, 0)
        Else
            saida.Done(&HFD, SaidaTds.DoneError, 0, 0)
        End If
    End Sub

    Private Function Executar(sql As String, parametros As List(Of ParametroTds), resultados As List(Of Resultado)) As ErroSql
        Try
            _sessao.Executar(sql, parametros, Sub(r) resultados.Add(r))
            Return Nothing
        Catch ex As ErroSql
            Return ex
        Catch ex As SqliteException
            Return New ErroSql(50000, ex.Message.Replace(vbCrLf, " "))
        Catch ex As Exception
            Return New ErroSql(50000, ex.Message)
        End Try
    End Function

    ' Results then (on error) the error; the last DONE of a successful run has no DONE_MORE.
    Private Sub Escrever(resultados As List(Of Resultado), erro As ErroSql, saida As SaidaTds, token As Integer)
        For k = 0 To resultados.Count - 1
            Dim r = resultados(k)
            If r.Colunas IsNot Nothing Then
                saida.ColMetadata(r.Colunas)
                For Each l In r.Linhas
                    saida.Linha(r.Colunas, l)
                Next
            End If
            Dim status = If(r.Contagem >= 0, SaidaTds.DoneCount, 0)
            If k < resultados.Count - 1 OrElse erro IsNot Nothing OrElse token = &HFF Then status = status Or SaidaTds.DoneMore
            saida.Done(token, status, r.ComandoTds, Math.Max(r.Contagem, 0))
        Next
        If erro IsNot Nothing Then
            Rastro("erro " & erro.Numero & ": " & erro.Message)
            saida.Mensagem(True, erro.Numero, erro.Estado, erro.Classe, erro.Message, NomeServidor)
            If erro.Terminado Then saida.Mensagem(False, 3621, 0, 0, "The statement has been terminated.", NomeServidor)
        End If
    End Sub

    Private Sub Rpc(dados As Byte(), saida As SaidaTds)
        Dim e As New EntradaTds(dados)
        e.PularCabecalhos()
        Do While Not e.Fim
            Dim n = e.U2()
            Dim proc As String
            If n = &HFFFF Then
                Dim id = e.U2()
                proc = If(id = 10, "sp_executesql", "#" & id)
            Else
                proc = e.Unicode(n)
            End If
            e.U2()  ' option flags
            Dim parametros As New List(Of ParametroTds)
            Do While Not e.Fim AndAlso e.Dados(e.Pos) <> &HFF AndAlso e.Dados(e.Pos) <> &H80
                Dim nome = e.BVarchar()
                e.B()   ' status flags
                Dim tipo As TipoSql = Nothing
                Dim v = e.ValorTipado(tipo)
                parametros.Add(New ParametroTds With {.Nome = nome, .Valor = v, .Tipo = tipo})
            Loop
            If Not e.Fim Then e.B()
            Dim resultados As New List(Of Resultado)
            Dim erro As ErroSql
            ' Only sp_executesql runs, named or by id 10, and any other procedure gets error 2812,
            ' whereas SQL Server runs the database's stored procedures.
            If Not String.Equals(proc.Replace("sys.", "").Replace("[", "").Replace("]", ""), "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                erro = New ErroSql(2812, "Could not find stored procedure '" & proc & "'.")
            ElseIf parametros.Count = 0 Then
                erro = New ErroSql(137, "Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.")
            Else
                Dim sql = Convert.ToString(parametros(0).Valor)
                ' The second parameter, the declaration list, is skipped unread, so each value
                ' keeps the type it was sent with instead of the declared one.
                erro = Executar(sql, parametros.Skip(2).ToList(), resultados)
            End If
            Escrever(resultados, erro, saida, &HFF)
            If erro Is Nothing Then saida.B(&H79) : saida.I4(0)
            saida.Done(&HFE, If(erro Is Nothing, 0, SaidaTds.DoneError) Or If(e.Fim, 0, SaidaTds.DoneMore), &HE0, 0)
        Loop
    End Sub

    Private Sub Transacao(dados As Byte(), saida As SaidaTds)
        Dim e As New EntradaTds(dados)
        e.PularCabecalhos()
        Dim pedido = e.U2()
        Try
            Select Case pedido
                Case 5      ' TM_BEGIN_XACT
                    _sessao.Iniciar()
                    saida.EnvChangeBinario(8, BitConverter.GetBytes(_sessao.Descritor), New Byte() {})
                Case 7, 8   ' TM_COMMIT_XACT / TM_ROLLBACK_XACT
                    Dim velho = BitConverter.GetBytes(_sessao.Descritor)
                    If e.Pos < dados.Length Then e.BVarchar()
                    Dim flags = If(e.Pos < dados.Length, e.B(), 0)
                    If pedido = 7 Then _sessao.Confirmar() Else _sessao.Desfazer()
                    saida.EnvChangeBinario(If(pedido = 7, 9, 10), New Byte() {}, velho)
                    If (flags And 1) <> 0 Then
                        _sessao.Iniciar()
                        saida.EnvChangeBinario(8, BitConverter.GetBytes(_sessao.Descritor), New Byte() {})
                    End If
                ' TM_SAVE_XACT succeeds without making a savepoint, and a rollback that names one
                ' still undoes the whole transaction, whereas SQL Server rolls back only to that
                ' savepoint.
                Case 9      ' TM_SAVE_XACT: savepoints are not used by the program
                Case Else
                    Throw New ErroSql(7399, "Transaction manager request " & pedido & " is not supported.")
            End Select
            saida.Done(&HFD, SaidaTds.DoneFinal, 0, 0)
        Catch ex As ErroSql
            saida.Mensagem(True, ex.Numero, ex.Estado, ex.Classe, ex.Message, NomeServidor)
            saida.Done(&HFD, SaidaTds.DoneError, 0, 0)
        Catch ex As SqliteException
            saida.Mensagem(True, 1222, 1, 16, "Lock request time out period exceeded. " & ex.Message.Replace(vbCrLf, " "), NomeServidor)
            saida.Done(&HFD, SaidaTds.DoneError, 0, 0)
        End Try
    End Sub
End Class
