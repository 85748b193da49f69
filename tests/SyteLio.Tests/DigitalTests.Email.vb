' Adds two image files to a client's digital folder and e-mails both to the client as attachments,
' then checks the letter the SMTP server received. Handlers are registered by form name before the
' steps run, so each include form, the mail form and the confirmation are filled and confirmed as
' they appear. The two include clicks share one queue of files, which keeps the documents in the
' order they were added. Attachments are then compared with the files by position.
Partial Public Class DigitalTests

    <Fact>
    Public Sub Client_digital_folder_emails_two_documents_as_attachments()
        AtrasDaLicenca()
        PastaDigital()
        TextoDeEmail()
        ClientesTests.SelecionarCliente(ClientesTests.ClienteCompleto())
        ' The first eight hex digits of a fresh GUID make the address and file names unique to
        ' this run, so files or messages left by earlier runs cannot satisfy the checks.
        Dim marca As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim destino As String = "pasta-" & marca & "@exemplo.com.br"
        ' Two scanned documents the user keeps on the machine, added to the client's folder.
        Dim arquivos = {ComunicacaoTests.Imagem("apolice-" & marca & ".png", 40, 20), ComunicacaoTests.Imagem("boleto-" & marca & ".png", 60, 30)}
        ' Each opening of the include form takes the next file from the queue. Peek sets the
        ' chosen path, then Dequeue consumes it for the description, so apolice-<marca>.png is
        ' described as APOLICE-<marca>.
        Dim fila As New Queue(Of String)(arquivos)
        Dim falhas As New List(Of String)
        Dentro("frmDigitalIncluir") = {Sub(f As frmDigitalIncluir)
                                           f.lblEscolhido.Text = fila.Peek()
                                           f.TextEdit1.Text = Path.GetFileNameWithoutExtension(fila.Dequeue()).ToUpper()
                                           Clique(f.navConfirma)
                                       End Sub}
        ' Enviar por Email: both documents ticked, the client's address typed, sent and confirmed.
        Dentro("frmMailDigital") = {Sub(f As frmMailDigital)
                                        ' Ticking the ok column on every row of digital_email
                                        ' selects every document in the folder for sending.
                                        For Each linha As DataRow In f.DsDigital.digital_email.Rows
                                            linha("ok") = True
                                        Next
                                        f.txtPara.Text = destino
                                        Clique(f.navEnviar)
                                    End Sub}
        Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
        Using servidor As New ComunicacaoTests.ServidorSmtp()
            Dim vistos = Passos(falhas, Function() Comando(Of frmDigital)("100120", Function() Formularios.frmDigital),
                                Sub(f) Clique(f.navIncluir),
                                Sub(f) Clique(f.navIncluir),
                                Sub(f) Clique(f.navEmail))
            Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
            Assert.Equal({"frmDigitalIncluir", "frmDigitalIncluir", "frmMailDigital", "frmConfirma"}, vistos)
            ' The client got the letter, listing both documents, with both files attached as they were added.
            Dim mensagem = servidor.Recebidas().Single()
            Assert.Equal(destino, mensagem.To.Mailboxes.Single().Address)
            Assert.Equal("SEUS DOCUMENTOS", mensagem.Subject)
            Assert.Contains("Seguem os documentos pedidos.", mensagem.HtmlBody)
            Dim anexos = mensagem.Attachments.OfType(Of MimeKit.MimePart)().ToList()
            Assert.Equal(2, anexos.Count)
            ' Each attachment must be named in the HTML body and decode to exactly the bytes of
            ' the file added in the same position.
            For i As Integer = 0 To 1
                Assert.Contains(anexos(i).FileName, mensagem.HtmlBody)
                Using dados As New MemoryStream()
                    anexos(i).Content.DecodeTo(dados)
                    Assert.Equal(File.ReadAllBytes(arquivos(i)), dados.ToArray())
                End Using
            Next
        End Using
    End Sub

End Class
