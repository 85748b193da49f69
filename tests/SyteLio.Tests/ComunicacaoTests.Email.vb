Imports System.Data.SqlClient

Partial Public Class ComunicacaoTests

    ''' <summary>
    ''' A local SMTP server, Debian's python3-aiosmtpd, on 127.0.0.1 and a free port: it keeps each message it
    ''' receives in a mail folder. With apontar the brokerage's sender address and SMTP account (parametros,
    ''' parametros_email) point at it until it is disposed.
    ''' </summary>
    Friend Class ServidorSmtp
        Implements IDisposable

        Public ReadOnly Porta As Integer
        Private ReadOnly pasta As String = Path.Combine(Path.GetTempPath(), "sytelio-smtp-" & Guid.NewGuid().ToString("N"))
        Private ReadOnly processo As Process
        Private ReadOnly voltar As Action

        Public Sub New(Optional ByVal apontar As Boolean = True)
            Dim livre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            livre.Start()
            Porta = DirectCast(livre.LocalEndpoint, Net.IPEndPoint).Port
            livre.Stop()
            processo = Process.Start(New ProcessStartInfo("/usr/bin/aiosmtpd", "-n -l 127.0.0.1:" & Porta & " -c aiosmtpd.handlers.Mailbox """ & pasta & """") With {.UseShellExecute = False})
            For i As Integer = 1 To 100
                Try
                    Using c As New Net.Sockets.TcpClient("127.0.0.1", Porta)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            If Not apontar Then Return
            voltar = ConfiguracoesTests.Guardar()
            Using c As New SqlConnection(wc_cnDireta)
                c.Open()
                Dim cmd As New SqlCommand("update parametros_email set smtp='127.0.0.1',porta=@pporta,usuario='envio@corretora.exemplo.com.br',senha='Envio#2026',usuarioalternativo='',chkssl=0,chkcopia=0,chkconfirmacao=0", c)
                cmd.Parameters.AddWithValue("pporta", Porta)
                cmd.ExecuteNonQuery()
                cmd = New SqlCommand("update parametros set email='contato@corretora.exemplo.com.br'", c)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>The messages received, as a mail reader reads them.</summary>
        Public Function Recebidas() As List(Of MimeKit.MimeMessage)
            Dim caixa As String = Path.Combine(pasta, "new")
            If Not Directory.Exists(caixa) Then Return New List(Of MimeKit.MimeMessage)
            Return Directory.GetFiles(caixa).Select(Function(a) MimeKit.MimeMessage.Load(a)).ToList()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If Not processo.HasExited Then processo.Kill()
            If voltar IsNot Nothing Then voltar()
        End Sub

    End Class

    ''' <summary>A picture file of the size given, as a user keeps a logo or banner.</summary>
    Friend Shared Function Imagem(ByVal nome As String, ByVal largura As Integer, ByVal altura As Integer) As String
        Dim arquivo As String = Path.Combine(PastaComBanco(), nome)
        Using figura As New Drawing.Bitmap(largura, altura)
            figura.Save(arquivo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return arquivo
    End Function

    <Fact>
    Public Sub Sending_central_sends_two_queued_client_emails_with_the_logo_and_banner_inline()
        AtrasDaLicenca()
        DigitalTests.TextoDeEmail()
        Dim marca As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim destinos = {"um-" & marca & "@exemplo.com.br", "dois-" & marca & "@exemplo.com.br"}
        Dim corretora As String = Consultar("select nome from parametros")
        ' Two clients' e-mails queued in the central as a mailing queues them: the first text, sent by the brokerage.
        Dim fila As New DataTable("envio")
        For Each coluna In {"cod_tipo", "cod_texto", "cod_cliente", "cod_proposta", "cod_item", "cod_produtor"}
            fila.Columns.Add(coluna, GetType(Integer))
        Next
        For Each coluna In {"destinatario", "copia", "htm"}
            fila.Columns.Add(coluna, GetType(String))
        Next
        Dim texto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "mail_texto", "codigo", "").Select("assunto='SEUS DOCUMENTOS'").First()
        For Each destino In destinos
            fila.Rows.Add(1, texto("codigo"), ClientesTests.ClienteCompleto(), 0, 0, 1, destino, "", "<b>CLIENTE " & destino & "</b><br>")
        Next
        Assert.True(webservicelocal.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, 0, fila).Rows(0)("vf"))
        Dim banner As String = Imagem("banner.png", 1600, 400)
        Dim falhas As New List(Of String)
        Dim status As New List(Of Integer)
        Dim falhaEnvio As String = ""
        Using servidor As New ServidorSmtp()
            ' The brokerage's e-mail logo, as the settings save it (put back with the account).
            Consultar("update parametros set logo_email=@plogo", "plogo", File.ReadAllBytes(Imagem("logo-email.png", 300, 100)))
            ' The sending options: the banner shown on top, from a file; confirmed.
            Dentro("frmMailOpcoes") = {Sub(f As frmMailOpcoes)
                                           f.radioBanner.EditValue = True
                                           f.lblBanner.Text = banner
                                           f.cmdConfirma.PerformClick()
                                       End Sub}
            Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
            Dim vistos = Passos(falhas, Function() Comando(Of frmPainelEnvio)("300100", Function() Formularios.frmPainelEnvio),
                                Sub(f)
                                    ' The user ticks the two pending e-mails.
                                    For Each linha As DataRow In f.tbPainelEmail.Rows
                                        If destinos.Contains(linha("destinatario")) Then linha("ok") = True
                                    Next
                                End Sub,
                                Sub(f) Clique(f.navEnviar),
                                Sub(f)
                                    falhaEnvio = f.lblFalha.Text
                                    For Each linha As DataRow In f.tbPainelEmail.Rows
                                        If destinos.Contains(linha("destinatario")) Then status.Add(linha("cod_status"))
                                    Next
                                End Sub)
            Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
            Assert.Equal({"frmMailOpcoes", "frmConfirma"}, vistos)
            ' Both sent (status 3), in the central and in its history.
            Assert.True({3, 3}.SequenceEqual(status), "status " & String.Join(",", status) & ": " & falhaEnvio)
            Using c As New SqlConnection(wc_cnDireta)
                c.Open()
                Dim cmd As New SqlCommand("select count(*) from mail_painel where cod_status=3 and destinatario in (@p0,@p1)", c)
                cmd.Parameters.AddWithValue("p0", destinos(0))
                cmd.Parameters.AddWithValue("p1", destinos(1))
                Assert.Equal(2, cmd.ExecuteScalar())
            End Using
            ' Each client got the text in HTML from the brokerage, with the banner and the logo as inline images.
            Dim recebidas = servidor.Recebidas()
            Assert.Equal(2, recebidas.Count)
            For Each destino In destinos
                Dim mensagem = recebidas.Single(Function(m) m.To.Mailboxes.Single().Address = destino)
                Assert.Equal("SEUS DOCUMENTOS", mensagem.Subject)
                Assert.Equal("contato@corretora.exemplo.com.br", mensagem.From.Mailboxes.Single().Address)
                For Each trecho In {"DOCUMENTOS DO SEGURO", "CLIENTE " & destino, "Seguem os documentos pedidos.", "<b>" & corretora & "</b>",
                                    "src='cid:banner' width=' 800' height=' 200'", "src='cid:logocorretora' width=' 200' height=' 67'"}
                    Assert.Contains(trecho, mensagem.HtmlBody)
                Next
                Dim larguras = mensagem.BodyParts.OfType(Of MimeKit.MimePart)().Where(Function(p) p.ContentType.MediaType = "image").
                                   ToDictionary(Function(p) p.ContentId, Function(p)
                                                                           Using dados As New MemoryStream()
                                                                               p.Content.DecodeTo(dados)
                                                                               Return New Drawing.Bitmap(dados).Width
                                                                           End Using
                                                                       End Function)
                Assert.Equal(1600, larguras("banner"))
                Assert.Equal(300, larguras("logocorretora"))
            Next
        End Using
    End Sub

End Class
