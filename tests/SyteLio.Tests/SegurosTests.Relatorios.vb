' Prints the proposal sheets of the auto policy SEGURO 1 and the people policy SEGURO 4 after
' adding a driver, coverage and a dependant to their items. The sheets are then checked in the
' report previews left open. TextosDasPrevias reads every open preview's text, keyed by its title,
' and closes it. acoes answers each form by its type name while Rodar runs the folder steps.
Imports System.Reflection
Imports DevExpress.XtraPrinting

Partial Public Class SegurosTests

    ''' <summary>The print previews the program left open: each report's title and the text of its pages, a line a printed text; closes them.</summary>
    Friend Shared Function TextosDasPrevias() As List(Of KeyValuePair(Of String, String))
        Dim textos As New List(Of KeyValuePair(Of String, String))
        Ui.Run(Sub()
                   ' The list is copied with ToList first, because closing a preview inside the
                   ' loop would change Application.OpenForms.
                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "PrintPreviewWindow").ToList()
                       ' The preview shows the pages of the report's printing system.
                       Dim ps = DirectCast(f.GetType().GetField("ps", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), PrintingSystem)
                       ' The report's printing system is taken from the window's private field ps.
                       ' Every text brick of every page becomes one line, in page order.
                       textos.Add(New KeyValuePair(Of String, String)(f.Text, String.Join(vbLf, ps.Pages.SelectMany(Function(p) p.Bricks.OfType(Of TextBrick)()).Select(Function(b) b.Text))))
                       f.Close()
                   Next
               End Sub)
        Return textos
    End Function

    <Fact>
    Public Sub Proposal_sheet_prints_the_item_its_coverage_driver_and_dependant()
        PropostasComItens()
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmCapaProposta", Sub(f)
                                    DirectCast(f, frmCapaProposta).GridView1.FocusedRowHandle = 0
                                    Acionar(f, "cmdAlterarItem", "cmdSair1")
                                End Sub},
            {"frmAuto", Sub(f) Acionar(f, "NavBarItem5", "cmdSalvar")},
            {"frmRelacionamentosEscolher", Sub(f) Acionar(f, "cmdConfirma")},
            {"frmPessoas", Sub(f) Acionar(f, "NavBarItem1", "cmdSalvar")},
            {"frmDependenteBeneficiario", Sub(f)
                                              DirectCast(Membro(f, "DsSegurosPessoas"), DataSet).Tables("seg_itensdependente").Rows(0)("nome") = "DEPENDENTE DA FICHA"
                                              Acionar(f, "cmdSalvar")
                                          End Sub},
            {"frmImprimeFichaAuto", Sub(f)
                                        ' The user asks for the item's drivers, coverages and dependants.
                                        For Each opcao In {"optCondutores", "optCoberturas", "optDependentes"}
                                            ' The three options are set to "S" through Membro, the
                                            ' same for both sheets, before confirming.
                                            DirectCast(Membro(f, opcao), DevExpress.XtraEditors.BaseEdit).EditValue = "S"
                                        Next
                                        Acionar(f, "cmdConfirma", "cmdCancela")
                                    End Sub}}
        ' The vehicle gets the client as its driver, the insured person a dependant; then each policy's sheet.
        Dim vistos = Ui.Run(Sub() AbrirPasta())
        vistos.AddRange(Rodar(Sub()
                                  Dim pasta = Formularios.frmPastas
                                  For Each seguro In {"SEGURO 1", "SEGURO 4"}
                                      For h As Integer = 0 To pasta.GridView2.RowCount - 1
                                          Dim i = pasta.GridView2.GetDataSourceRowIndex(h)
                                          ' Grid handles are mapped to data rows; group rows give
                                          ' a negative index and are skipped. When several rows
                                          ' match, the last one stays focused.
                                          If i >= 0 AndAlso pasta.tbArquivoDeSeguros.Rows(i)("descricaoseguro").ToString = seguro Then pasta.GridView2.FocusedRowHandle = h
                                      Next
                                      Acionar(pasta, "cmdAlterarSeguro2", "cmdImprimirFicha")
                                  Next
                              End Sub, acoes, falhas))
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        Dim previas = TextosDasPrevias()
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
        ' Single throws unless exactly one open preview has this title, so each sheet must have
        ' been printed once.
        Dim auto = previas.Single(Function(p) p.Key = "rptPropostaAuto").Value
        Dim pessoas = previas.Single(Function(p) p.Key = "rptPropostaPessoas").Value
        ' The driver's line holds the client's name alone (the cover's holds it after the client's code).
        Assert.True(auto.Contains("GOL 1.0 FLEX 4P") AndAlso auto.Contains("COBERTURA BASICA") AndAlso auto.Split(vbLf).Contains(Cliente), auto)
        Assert.True(pessoas.Contains("SEGURADO DOS TESTES") AndAlso pessoas.Contains("COBERTURA BASICA") AndAlso pessoas.Contains("DEPENDENTE DA FICHA"), pessoas)
    End Sub

End Class
