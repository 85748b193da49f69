Partial Public Class SinistrosTests

    <Fact>
    Public Sub Claim_notice_shows_the_note_date_and_the_coverage_values_as_written()
        SegurosTests.PropostasComItens()
        Consultar("if not exists (select codigo from sinistro_natureza where codigo_tipo=2) insert into sinistro_natureza (codigo_tipo,descricao) values (2,'COLISAO')")
        Dim aviso = "AVISO " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim nota = "NOTA DO " & aviso
        Dim falhas As New List(Of String)
        ' A claim of the property policy with its loss (6.000,00, deductible 3.500,00) and a note of the insured, then its notice.
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmPastas", Sub(f)
                              Dim pasta = DirectCast(f, frmPastas)
                              For h As Integer = 0 To pasta.GridView2.RowCount - 1
                                  Dim i = pasta.GridView2.GetDataSourceRowIndex(h)
                                  If i >= 0 AndAlso pasta.tbArquivoDeSeguros.Rows(i)("descricaoseguro").ToString = "SEGURO 2" Then pasta.GridView2.FocusedRowHandle = h
                              Next
                              SegurosTests.Acionar(f, "cmdSelecionar")
                          End Sub},
            {"frmSinistroProcesso", Sub(f)
                                        DirectCast(f, frmSinistroProcesso).txtnaviso.Text = aviso
                                        SegurosTests.Acionar(f, "SimpleButton4", "navSalvar")
                                        If Not f.IsDisposed Then f.Close()
                                    End Sub},
            {"frmSinistroCoberturas", Sub(f)
                                          Dim cobertura = DirectCast(f, frmSinistroCoberturas)
                                          cobertura.calTotal.Value = 6000
                                          cobertura.calFranquia.Value = 3500
                                          SegurosTests.Acionar(f, "cmdConfirma")
                                      End Sub},
            {"frmSinistroHistorico", Sub(f) SegurosTests.Acionar(f, "navIncluir", "navSair")},
            {"frmSinistroHistoricoManutencao", Sub(f)
                                                   DirectCast(f, frmSinistroHistoricoManutencao).RichTextBox1.Text = nota
                                                   SegurosTests.Acionar(f, "cmdConfirma")
                                               End Sub},
            {"frmOpcoesImpressaoSinistro", Sub(f)
                                               DirectCast(f, frmOpcoesImpressaoSinistro).optHistoricoSegurado.EditValue = "S"
                                               SegurosTests.Acionar(f, "cmdConfirma")
                                           End Sub}}
        SegurosTests.Rodar(Sub()
                               SegurosTests.SelecionarCliente()
                               Formularios.frmSinistrosCliente.Dispose()
                               abrir_form(Formularios.frmSinistrosCliente, False)
                               SegurosTests.Acionar(Formularios.frmSinistrosCliente, "navIncluir")
                               ' The claims screen opened again shows the new claim.
                               Formularios.frmSinistrosCliente.Dispose()
                               abrir_form(Formularios.frmSinistrosCliente, False)
                               Dim sinistros = Formularios.frmSinistrosCliente
                               Dim linha = sinistros.tbSinistros.Rows.IndexOf(sinistros.tbSinistros.Select("naviso='" & aviso & "'").FirstOrDefault())
                               sinistros.GridView1.FocusedRowHandle = sinistros.GridView1.GetRowHandle(linha)
                               SegurosTests.Acionar(sinistros, "navHistorico", "navImprimirAviso")
                               sinistros.Dispose()
                           End Sub, acoes, falhas)
        Dim previas = SegurosTests.TextosDasPrevias()
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Dim linhas = previas.Single(Function(p) p.Key = "rptAvisoSinistroRE").Value.Split(vbLf)
        ' The note's line: its date, its hour, its text; the coverage's: insured amount, deductible, loss.
        Dim n = Array.IndexOf(linhas, nota)
        Assert.True(n >= 2 AndAlso linhas(n - 2) = Today.ToString("dd/MM/yyyy"), String.Join(vbLf, linhas))
        Dim v = Array.IndexOf(linhas, "6.000,00")
        Assert.True(v >= 0 AndAlso linhas(v + 1) = "3.500,00" AndAlso linhas(v + 2) = "2.500,00", String.Join(vbLf, linhas))
    End Sub

End Class
