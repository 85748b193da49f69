''' <summary>A client's digital folder and the forms it opens, opened as the program opens them, behind the licence.</summary>
Public Class DigitalTests

    ''' <summary>Two client e-mail texts a user writes first (Textos), as its form saves them, and a producer who sends e-mail; once per database.</summary>
    Friend Shared Sub TextoDeEmail()
        Using c As New Data.SqlClient.SqlConnection(wc_cnDireta)
            c.Open()
            If New Data.SqlClient.SqlCommand("select count(*) from mail_texto where cod_tipo=1", c).ExecuteScalar() > 0 Then Return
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

End Class
