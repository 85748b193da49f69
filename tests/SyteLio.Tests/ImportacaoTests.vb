Imports System.Reflection
Imports UglyToad.PdfPig.Content
Imports UglyToad.PdfPig.Core
Imports UglyToad.PdfPig.Fonts.Standard14Fonts
Imports UglyToad.PdfPig.Writer

''' <summary>A proposal PDF imported into an existing policy's cover, as the cover's Import command opens it, behind the licence.</summary>
Public Class ImportacaoTests

    ''' <summary>A one-page PDF with these lines, as a user keeps documents in the default folder.</summary>
    Private Shared Sub EscreverPdf(ByVal arquivo As String, ByVal ParamArray linhas As String())
        Dim documento As New PdfDocumentBuilder()
        Dim fonte = documento.AddStandard14Font(Standard14Font.Helvetica)
        Dim pagina = documento.AddPage(PageSize.A4)
        For i As Integer = 0 To linhas.Length - 1
            pagina.AddText(linhas(i), 11, New PdfPoint(40, 780 - 16 * i), fonte)
        Next
        File.WriteAllBytes(arquivo, documento.Build())
    End Sub

    <Fact>
    Public Sub Proposal_import_reads_a_pdf_of_the_default_folder_shows_its_text_and_refuses_an_unknown_layout()
        SegurosTests.PropostasComItens()
        Dim pasta = Path.Combine(Path.GetTempPath(), "sytelio-importar-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(pasta)
        EscreverPdf(Path.Combine(pasta, "proposta.pdf"), "PROPOSTA DE SEGURO", "SEGURADO: CLIENTE DOS SEGUROS", "VEICULO: GOL 1.0 FLEX 4P")
        Dim falhas As New List(Of String)
        Dim texto As String = ""
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmCapaProposta", Sub(f) SegurosTests.Acionar(f, "cmdImportar", "cmdSair1")},
            {"frmImportaProposta", Sub(f)
                                       ' The file chosen in the folder's list, its text shown, then imported.
                                       Dim importa = DirectCast(f, frmImportaProposta)
                                       importa.GridView1.FocusedRowHandle = 0
                                       GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(importa.GridControl1, {EventArgs.Empty})
                                       SegurosTests.Acionar(f, "navClipboard", "navImportar", "navSair")
                                   End Sub},
            {"frmImportaVerTexto", Sub(f)
                                       texto = DirectCast(f, frmImportaVerTexto).MemoEdit1.Text
                                       f.Close()
                                   End Sub}}
        ' The default folder of the digital archive, as the local settings give it.
        stDigital.pastapadrao = pasta
        Dim vistos = Ui.Run(Sub() SegurosTests.AbrirPasta())
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Formularios.frmPastas.GridView2.FocusedRowHandle = 0
                                               Formularios.frmPastas.cmdAlterarSeguro2.PerformClick()
                                           End Sub, acoes, falhas))
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        stDigital.pastapadrao = ""
        Directory.Delete(pasta, True)
        ' No insurer's layout matches this document: the import says so and imports nothing.
        Assert.Equal({"messages: frmMensagem: O documento escolhido não pode ser importado."}, falhas)
        Assert.Equal({"frmCapaProposta", "frmImportaProposta", "frmImportaVerTexto"}, vistos.Take(3))
        Assert.Contains("SEGURADO: CLIENTE DOS SEGUROS", texto)
    End Sub

End Class
