''' <summary>The print central's envelopes print one page an envelope, in either orientation of the layout.</summary>
Partial Public Class ImpressoraTests

    <Fact>
    Public Sub Print_central_envelopes_of_two_clients_on_a_landscape_layout_print_a_page_each_with_its_address()
        AtrasDaLicenca()
        CriarCadastros()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim nomes = {"CLIENTE UM " & marca, "CLIENTE DOIS " & marca}
        Dim padrao = Consultar("select codigo from envelope where padrao=1")
        ' A layout of its own, as the layouts screen saves a new one (229 x 114, landscape), made the default there.
        Dim codigo = webservicelocal.frmEnvelopes_IncluirAlterar(wc_wregcliente, 0, "ENVELOPE " & marca, 229, 114, "N", "S", "S", "", "", 0, 0).Rows(0)("codigo")
        Assert.True(webservicelocal.frmEnvelopes_DefinirPadrao(wc_wregcliente, codigo).Rows(0)("vf"))
        ' Two clients queued in the print central.
        For Each nome In nomes
            Consultar("insert into imp_painel (nome,endereco,bairro,cidade,estado,cep) values (@pnome,@pendereco,'CENTRO','CAMPINAS','SP','13010-000')", "pnome", nome, "pendereco", "RUA " & nome)
        Next
        Dim inicio = Date.Now
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Dim texto As String = Nothing
        Dim paginas As New List(Of String)
        Try
            ' The central's two clients ticked, "Envelope" confirmed on the default layout; its preview printed.
            Dentro("frmEnvelopeVarios") = {Sub(f As frmEnvelopeVarios) f.cmdConfirma.PerformClick()}
            Assert.True(Impresso(Sub()
                                     vistos.AddRange(Abrindo(Sub() Comando("300174"), "frmPainelImpressao", {"navEnvelope"}, falhas, Mensagens,
                                                             Sub(f)
                                                                 For Each linha As DataRow In DirectCast(f, frmPainelImpressao).tbPainel.Rows
                                                                     If nomes.Contains(linha("nome")) Then linha("ok") = True
                                                                 Next
                                                             End Sub, agir:=AddressOf Responder))
                                     vistos.AddRange(ImprimirPrevia())
                                 End Sub, texto, nomes), texto & vbLf & String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
            ' The pages of the job's PDF (the one with its clients).
            For Each arquivo In Directory.GetFiles(PastaPdf, "*.pdf").Where(Function(a) File.GetLastWriteTime(a) >= inicio)
                Try
                    Using doc = UglyToad.PdfPig.PdfDocument.Open(arquivo)
                        Dim textos = doc.GetPages().Select(Function(p) Sem(p.Text)).ToList()
                        If String.Concat(textos).Contains(Sem(nomes(0))) Then paginas = textos
                    End Using
                Catch ex As Exception
                    ' Another job the printer is still writing.
                End Try
            Next
        Finally
            Consultar("delete from imp_painel where nome in (@p0,@p1); delete from envelope where codigo=@pcodigo; update envelope set padrao=1 where codigo=@ppadrao",
                      "p0", nomes(0), "p1", nomes(1), "pcodigo", codigo, "ppadrao", If(padrao, 0))
        End Try
        ' An envelope a page, in the central's order (by name), each with its own client's name and street.
        Assert.True(paginas.Count = 2 AndAlso paginas(0).Contains(Sem(nomes(1) & "RUA " & nomes(1))) AndAlso paginas(1).Contains(Sem(nomes(0) & "RUA " & nomes(0))),
                    String.Join(vbLf & "--" & vbLf, paginas))
    End Sub

End Class
