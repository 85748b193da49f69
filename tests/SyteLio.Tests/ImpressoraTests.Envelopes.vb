''' <summary>Envelopes print one page an envelope, of the layout's size, each with its address.</summary>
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
        Dim folhas As New List(Of UglyToad.PdfPig.Core.PdfRectangle)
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
                        If String.Concat(textos).Contains(Sem(nomes(0))) Then
                            paginas = textos
                            folhas = doc.GetPages().Select(Function(p) p.MediaBox.Bounds).ToList()
                        End If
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
        ' Each page is the layout's envelope as the layouts screen gives it: 229 mm wide, 114 mm high.
        Assert.True(folhas.All(Function(f) Math.Abs(f.Width - Pontos(229)) < 2 AndAlso Math.Abs(f.Height - Pontos(114)) < 2),
                    String.Join(vbLf, folhas.Select(Function(f) f.Width & " x " & f.Height & " pt")))
    End Sub

    ''' <summary>Millimetres in PDF points.</summary>
    Private Shared Function Pontos(ByVal milimetros As Double) As Double
        Return milimetros * 72 / 25.4
    End Function

    <Fact>
    Public Sub Blank_envelope_on_a_landscape_layout_prints_the_typed_address_on_a_page_of_the_envelope_size()
        AtrasDaLicenca()
        CriarCadastros()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim nome = "DESTINATARIO " & marca
        Dim padrao = Consultar("select codigo from envelope where padrao=1")
        ' A layout of its own, as the layouts screen saves a new one (229 x 114, landscape), made the default there.
        Dim codigo = webservicelocal.frmEnvelopes_IncluirAlterar(wc_wregcliente, 0, "ENVELOPE " & marca, 229, 114, "N", "S", "S", "", "", 0, 0).Rows(0)("codigo")
        Assert.True(webservicelocal.frmEnvelopes_DefinirPadrao(wc_wregcliente, codigo).Rows(0)("vf"))
        Dim inicio = Date.Now
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Dim texto As String = Nothing
        Dim paginas As New List(Of String)
        Dim folhas As New List(Of UglyToad.PdfPig.Core.PdfRectangle)
        Try
            ' "Envelope Branco": the address typed, confirmed on the default layout; its preview printed.
            Dentro("frmEnvelopeSelecao") = {Sub(f As frmEnvelopeSelecao)
                                                f.t1.Text = nome
                                                f.t2.Text = "RUA DO ENVELOPE, 10"
                                                f.t3.Text = "CENTRO"
                                                f.t4.Text = "CAMPINAS - SP"
                                                f.t5.Text = "13010-000"
                                                f.cmdConfirma.PerformClick()
                                            End Sub}
            Assert.True(Impresso(Sub()
                                     vistos.AddRange(Dialogo(falhas, Sub() Comando("300190")))
                                     vistos.AddRange(ImprimirPrevia())
                                 End Sub, texto, nome, "RUA DO ENVELOPE, 10"), texto & vbLf & String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
            For Each arquivo In Directory.GetFiles(PastaPdf, "*.pdf").Where(Function(a) File.GetLastWriteTime(a) >= inicio)
                Try
                    Using doc = UglyToad.PdfPig.PdfDocument.Open(arquivo)
                        Dim textos = doc.GetPages().Select(Function(p) Sem(p.Text)).ToList()
                        If String.Concat(textos).Contains(Sem(nome)) Then
                            paginas = textos
                            folhas = doc.GetPages().Select(Function(p) p.MediaBox.Bounds).ToList()
                        End If
                    End Using
                Catch ex As Exception
                    ' Another job the printer is still writing.
                End Try
            Next
        Finally
            Consultar("delete from envelope where codigo=@pcodigo; update envelope set padrao=1 where codigo=@ppadrao", "pcodigo", codigo, "ppadrao", If(padrao, 0))
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        ' One envelope, on a page of the layout's size (229 mm wide, 114 mm high), with the address typed.
        Assert.True(paginas.Count = 1 AndAlso paginas(0).Contains(Sem(nome & "RUA DO ENVELOPE, 10")), String.Join(vbLf & "--" & vbLf, paginas))
        Assert.True(folhas.Count = 1 AndAlso Math.Abs(folhas(0).Width - Pontos(229)) < 2 AndAlso Math.Abs(folhas(0).Height - Pontos(114)) < 2,
                    String.Join(vbLf, folhas.Select(Function(f) f.Width & " x " & f.Height & " pt")))
    End Sub

End Class
