Imports System.Data.SqlClient

Partial Public Class SinistrosTests

    Private Const Aviso As String = "AVISO DA FAIXA"
    Private Shared ReadOnly Notas As String() = {"PRIMEIRA NOTA DA FAIXA", "SEGUNDA NOTA DA FAIXA"}
    Private Shared historico As List(Of KeyValuePair(Of String, String))
    Private Shared ReadOnly falhasNoHistorico As New List(Of String)

    ''' <summary>Runs passo on the client's claims screen with the claim of notice number naviso (this file's claim by default) focused.</summary>
    Private Shared Function NoSinistro(ByVal acoes As Dictionary(Of String, Action(Of Form)), ByVal falhas As List(Of String), ByVal passo As Action(Of frmSinistrosCliente), Optional ByVal naviso As String = Aviso) As List(Of String)
        Return SegurosTests.Rodar(Sub()
                                      SegurosTests.SelecionarCliente()
                                      Formularios.frmSinistrosCliente.Dispose()
                                      abrir_form(Formularios.frmSinistrosCliente, False)
                                      Dim sinistros = Formularios.frmSinistrosCliente
                                      Dim linha = sinistros.tbSinistros.Rows.IndexOf(sinistros.tbSinistros.Select("naviso='" & naviso & "'").FirstOrDefault())
                                      If linha >= 0 Then
                                          sinistros.GridView1.FocusedRowHandle = sinistros.GridView1.GetRowHandle(linha)
                                          passo(sinistros)
                                      End If
                                      sinistros.Dispose()
                                  End Sub, acoes, falhas)
    End Function

    ''' <summary>
    ''' A claim of the property policy, entered once as the user does, with its loss (6.000,00, deductible 3.500,00)
    ''' and two notes in the insured's history, which is then printed. Returns the previews the print left.
    ''' </summary>
    Private Shared Function SinistroComNotas() As List(Of KeyValuePair(Of String, String))
        SegurosTests.PropostasComItens()
        If historico IsNot Nothing Then Return historico
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("if not exists (select codigo from sinistro_natureza where codigo_tipo=2) insert into sinistro_natureza (codigo_tipo,descricao) values (2,'COLISAO')", c)
            cmd.ExecuteNonQuery()
        End Using
        Dim nota As Integer = 0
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
                                        DirectCast(f, frmSinistroProcesso).txtnaviso.Text = Aviso
                                        SegurosTests.Acionar(f, "SimpleButton4", "navSalvar")
                                        If Not f.IsDisposed Then f.Close()
                                    End Sub},
            {"frmSinistroCoberturas", Sub(f)
                                          Dim cobertura = DirectCast(f, frmSinistroCoberturas)
                                          cobertura.calTotal.Value = 6000
                                          cobertura.calFranquia.Value = 3500
                                          SegurosTests.Acionar(f, "cmdConfirma")
                                      End Sub},
            {"frmSinistroHistorico", Sub(f) SegurosTests.Acionar(f, "navIncluir", "navIncluir", "navImprimir", "navSair")},
            {"frmSinistroHistoricoManutencao", Sub(f)
                                                   DirectCast(f, frmSinistroHistoricoManutencao).RichTextBox1.Text = Notas(nota)
                                                   nota += 1
                                                   SegurosTests.Acionar(f, "cmdConfirma")
                                               End Sub}}
        SegurosTests.Rodar(Sub()
                               SegurosTests.SelecionarCliente()
                               Formularios.frmSinistrosCliente.Dispose()
                               abrir_form(Formularios.frmSinistrosCliente, False)
                               SegurosTests.Acionar(Formularios.frmSinistrosCliente, "navIncluir")
                               Formularios.frmSinistrosCliente.Dispose()
                           End Sub, acoes, falhasNoHistorico)
        NoSinistro(acoes, falhasNoHistorico, Sub(s) SegurosTests.Acionar(s, "navHistorico"))
        historico = SegurosTests.TextosDasPrevias()
        Return historico
    End Function

    <Fact>
    Public Sub Claim_history_prints_both_notes_of_the_insured()
        Dim previas = SinistroComNotas()
        Assert.True(falhasNoHistorico.Count = 0, String.Join(vbLf, falhasNoHistorico))
        Dim texto = previas.Single(Function(p) p.Key = "rptHistoricoSinistro").Value
        Assert.True(Notas.All(Function(n) texto.Contains(n)), texto)
    End Sub

    <Fact>
    Public Sub Property_claim_notice_prints_the_insureds_notes_with_their_date_and_the_coverage_values_as_written()
        SinistroComNotas()
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmOpcoesImpressaoSinistro", Sub(f)
                                               DirectCast(f, frmOpcoesImpressaoSinistro).optHistoricoSegurado.EditValue = "S"
                                               SegurosTests.Acionar(f, "cmdConfirma")
                                           End Sub}}
        NoSinistro(acoes, falhas, Sub(s) SegurosTests.Acionar(s, "navImprimirAviso"))
        Dim previas = SegurosTests.TextosDasPrevias()
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Dim linhas = previas.Single(Function(p) p.Key = "rptAvisoSinistroRE").Value.Split(vbLf)
        ' Each note's lines: its date, its hour, its text; the coverage's: insured amount, deductible, loss.
        For Each nota In Notas
            Dim n = Array.IndexOf(linhas, nota)
            Assert.True(n >= 2 AndAlso linhas(n - 2) = Today.ToString("dd/MM/yyyy"), String.Join(vbLf, linhas))
        Next
        Dim v = Array.IndexOf(linhas, "6.000,00")
        Assert.True(v >= 0 AndAlso linhas(v + 1) = "3.500,00" AndAlso linhas(v + 2) = "2.500,00", String.Join(vbLf, linhas))
    End Sub

End Class
