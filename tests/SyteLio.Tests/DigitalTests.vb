''' <summary>A client's digital folder and the forms it opens, opened as the program opens them, behind the licence.</summary>
Public Class DigitalTests

    ''' <summary>Two client e-mail texts a user writes first (Textos), as its form saves them, and a producer who sends e-mail; once per database.</summary>
    Friend Shared Sub TextoDeEmail()
        Using c As New Data.SqlClient.SqlConnection(wc_cnDireta)
            c.Open()
            If New Data.SqlClient.SqlCommand("select count(*) from mail_texto where assunto='SEUS DOCUMENTOS'", c).ExecuteScalar() > 0 Then Return
            Dim cmd As New Data.SqlClient.SqlCommand("insert into produtores (nome,nomecompleto,email,cod_status,corretora,cod_pessoa,obs) values (@pnome,@pnome,'produtor@exemplo.com.br',1,0,1,'')", c)
            cmd.Parameters.AddWithValue("pnome", "PRODUTOR DO E-MAIL")
            cmd.ExecuteNonQuery()
        End Using
        webservicelocal.frmMailTexto_salvar(wc_wregcliente, 0, 1, "SEUS DOCUMENTOS", "DOCUMENTOS DO SEGURO", "Seguem os documentos pedidos.", "E")
        webservicelocal.frmMailTexto_salvar(wc_wregcliente, 0, 1, "SUA APÓLICE", "APÓLICE DO SEGURO", "Segue a sua apólice.", "E")
    End Sub

    <Fact>
    Public Sub Client_digital_folder_adds_a_document_and_opens_its_change_batch_and_email_forms()
        AtrasDaLicenca()
        PastaDigital()
        TextoDeEmail()
        ClientesTests.SelecionarCliente(ClientesTests.ClienteCompleto())
        ' A scanned document the user keeps on the machine.
        Dim arquivo As String = Path.Combine(PastaComBanco(), "documento.png")
        Using imagem As New Drawing.Bitmap(40, 20)
            imagem.Save(arquivo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        ' Incluir Novo: the file chosen, a description, confirmed.
        Dentro("frmDigitalIncluir") = {Sub(f As frmDigitalIncluir)
                                           f.lblEscolhido.Text = arquivo
                                           f.TextEdit1.Text = "DOCUMENTO DIGITALIZADO"
                                           Clique(f.navConfirma)
                                       End Sub}
        ' Enviar por Email: the letter, the client's addresses and the sending producer.
        Dentro("frmMailDigital") = {Sub(f As frmMailDigital) CliqueCabecalho(f.GroupControl5),
                                    Sub(f As frmMailDigital) CliqueCabecalho(f.GroupControl4),
                                    Sub(f As frmMailDigital) CliqueCabecalho(f.GroupControl2)}
        vistos.AddRange(Passos(falhas, Function() Comando(Of frmDigital)("100120", Function() Formularios.frmDigital),
                               Sub(f) Clique(f.navIncluir),
                               Sub(f) Clique(f.navAlterar),
                               Sub(f) Clique(f.navEmail),
                               Sub(f) Clique(f.navIncluirLote)))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmDigitalIncluir", "frmDigitalAlterar", "frmMailDigital", "frmMailDigitalCartas", "frmMailDigitalEmails", "frmMailDigialProdutores",
                      "frmDigitalIncluirLote"}, vistos)
    End Sub

    <Fact>
    Public Sub Client_digital_folder_adds_files_without_an_extension_alone_and_in_a_batch()
        AtrasDaLicenca()
        PastaDigital()
        ClientesTests.SelecionarCliente(ClientesTests.ClienteCompleto())
        Dim marca As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        ' Two scanned documents the scanner saved without an extension.
        Dim arquivos = {Path.Combine(PastaComBanco(), "declaracao-" & marca), Path.Combine(PastaComBanco(), "procuracao-" & marca)}
        Dim descricoes = {"DECLARACAO " & marca, "PROCURACAO " & marca}
        For i As Integer = 0 To 1
            File.WriteAllText(arquivos(i), descricoes(i))
        Next
        Dim falhas As New List(Of String)
        ' Incluir Novo: the first file chosen, a description, confirmed.
        Dentro("frmDigitalIncluir") = {Sub(f As frmDigitalIncluir)
                                           f.lblEscolhido.Text = arquivos(0)
                                           f.TextEdit1.Text = descricoes(0)
                                           Clique(f.navConfirma)
                                       End Sub}
        ' Incluir Lote: the second file picked (a row as Buscar adds it), its description typed, confirmed and the question answered yes.
        Dentro("frmDigitalIncluirLote") = {Sub(f As frmDigitalIncluirLote)
                                               Dim linha = f.DsDigital.digital_lote.NewRow()
                                               linha("ok") = True
                                               linha("nomearquivo") = arquivos(1)
                                               linha("coddoc") = Formularios.frmDigital.tbDigitalDoc.Rows(0)("chave")
                                               linha("descricao") = descricoes(1)
                                               linha("tamanho") = 0
                                               f.DsDigital.digital_lote.Rows.Add(linha)
                                               Clique(f.navConfirma)
                                           End Sub}
        Dentro("frmConfirma") = {Sub(c As frmConfirma) c.SimpleButton2.PerformClick()}
        Dim vistos = Passos(falhas, Function() Comando(Of frmDigital)("100120", Function() Formularios.frmDigital),
                            Sub(f) Clique(f.navIncluir),
                            Sub(f) Clique(f.navIncluirLote))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmDigitalIncluir", "frmDigitalIncluirLote", "frmConfirma"}, vistos)
        ' Both are in the client's folder, each with its file copied into the digital folder.
        For i As Integer = 0 To 1
            Dim nome As Object = Consultar("select nomearquivo from digital where descricao=@pdescricao", "pdescricao", descricoes(i))
            Assert.False(nome Is Nothing, descricoes(i) & " was not included")
            Assert.Equal(descricoes(i), File.ReadAllText(Path.Combine(PastaComBanco(), "digital", Trim(nome))))
        Next
    End Sub

    ''' <summary>
    ''' The online folder's sign-in as a user's first one leaves it in the data folder: the client secret (googledrive.json)
    ''' and the stored token, whose access has run out and whose refresh token gets a new one.
    ''' </summary>
    Private Shared Sub ContaGoogleDrive()
        Dim pasta As String = PastaComBanco()
        File.WriteAllText(Path.Combine(pasta, "googledrive.json"), "{""installed"":{""client_id"":""sytelio-local"",""client_secret"":""segredo-local""}}")
        Directory.CreateDirectory(Path.Combine(pasta, "googledrive"))
        File.WriteAllText(Path.Combine(pasta, "googledrive", "Google.Apis.Auth.OAuth2.Responses.TokenResponse-user"),
                          "{""access_token"":""VENCIDO"",""token_type"":""Bearer"",""expires_in"":3600,""refresh_token"":""RENOVACAO-DOS-TESTES"",""Issued"":""2020-01-01T00:00:00Z"",""IssuedUtc"":""2020-01-01T00:00:00Z""}")
    End Sub

    <Fact>
    Public Sub Online_digital_folder_stores_views_and_deletes_a_client_document()
        AtrasDaLicenca()
        IniciarWebServices()
        PastaDigital()
        ContaGoogleDrive()
        ClientesTests.SelecionarCliente(ClientesTests.ClienteCompleto())
        Dim arquivo As String = Path.Combine(PastaComBanco(), "documento-online.png")
        Using imagem As New Drawing.Bitmap(30, 30)
            imagem.Save(arquivo, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The Drive stand-in keeps its files in "drive" of the folder it started from.
        Dim drive As String = Path.Combine(PastaComBanco(), "drive")
        Dim tempdigital As String = Path.Combine(PastaComBanco(), "tempdigital")
        Dim nome As String = ""
        Dim guardado As String = ""
        Dim metadados As String = ""
        Dim bytes As Byte() = {}
        Dim baixados As String() = {}
        Mensagens.Clear()
        Dim digital As frmDigital = Nothing
        Try
            ' The online folder, as the start reads it from parametros_sistema (arquivosonline, pasta_google).
            stDigital.arquivosonline = True
            stDigital.pasta_google = "PASTA-DA-CORRETORA"
            stDigital.autenticacaoefetuada = False
            Ui.Run(Sub()
                       stFormulario.janelassimultaneas = True
                       digital = Comando(Of frmDigital)("100120", Function() Formularios.frmDigital)
                   End Sub, AddressOf Responder)
            Dentro("frmDigitalIncluir") = {Sub(f As frmDigitalIncluir)
                                               f.lblEscolhido.Text = arquivo
                                               f.TextEdit1.Text = "DOCUMENTO NA PASTA ONLINE"
                                               Clique(f.navConfirma)
                                           End Sub}
            Ui.Run(Sub() Clique(digital.navIncluir), AddressOf Responder)
            nome = digital.tbDigital.Rows(0)("nomearquivo")
            guardado = Directory.GetFiles(drive, "*.json").First(Function(j) File.ReadAllText(j).Contains("""" & nome & """"))
            metadados = File.ReadAllText(guardado)
            bytes = File.ReadAllBytes(Path.ChangeExtension(guardado, Nothing))
            For Each velho In Directory.GetFiles(tempdigital)
                File.Delete(velho)
            Next
            ' Visualizar downloads the file, then hands it to the system's file opener: none here, and the program shows its error box.
            Ui.Run(Sub()
                       digital.GridView1.FocusedRowHandle = 0
                       Clique(digital.navVisualizar)
                   End Sub, AddressOf Responder, erroEsperado:=True)
            baixados = Directory.GetFiles(tempdigital, "Digital*.PNG")
            Dentro("frmConfirma") = {Sub(c As frmConfirma) c.SimpleButton2.PerformClick()}
            Ui.Run(Sub() Clique(digital.navExcluir), AddressOf Responder)
        Finally
            Dentro.Clear()
            Ui.Run(Sub()
                       If digital IsNot Nothing Then digital.Dispose()
                       stFormulario.janelassimultaneas = False
                   End Sub)
            stDigital.arquivosonline = False
            stDigital.pasta_google = ""
        End Try
        ' The stand-in kept the document's bytes under its stored name in the office's folder; viewing downloaded them into tempdigital.
        Assert.Contains("PASTA-DA-CORRETORA", metadados)
        Assert.Equal(File.ReadAllBytes(arquivo), bytes)
        Assert.Single(baixados)
        Assert.Equal(bytes, File.ReadAllBytes(baixados(0)))
        ' Deleting it removed the record and the stored file.
        Assert.False(File.Exists(guardado))
        Assert.False(File.Exists(Path.ChangeExtension(guardado, Nothing)))
        Assert.Equal(0, digital.tbDigital.Rows.Count)
    End Sub

End Class
