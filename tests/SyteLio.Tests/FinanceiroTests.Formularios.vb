Partial Public Class FinanceiroTests

    ''' <summary>
    ''' The first launch of a new policy's finance (net premium in one instalment): after its save the screen lists it with
    ''' its client instalment; confirmed, it is saved as confirmed; deleted, the screen lists none.
    ''' </summary>
    <Fact>
    Public Sub Policy_finance_lists_its_first_launch_confirms_it_and_lists_none_once_deleted()
        Dim falhas As New List(Of String)
        Dim chave = SegurosTests.NovaPropostaDe("CLIENTE DO PRIMEIRO LANÇAMENTO", "SEG068", falhas)
        Dim listados As New List(Of String)
        Dim confirmado As Object = Nothing
        Dim listar = Sub(f As frmFinanceiroSeguro) listados.Add(f.GridView1.RowCount & " launch, " & f.GridView3.RowCount & " instalment")
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmFinanceiroSeguro", Sub(f)
                                        Dim tela = DirectCast(f, frmFinanceiroSeguro)
                                        SegurosTests.Acionar(f, "cmdPremioLiquido")
                                        listar(tela)
                                        SegurosTests.Acionar(f, "cmdConfirmarLancamento")
                                        confirmado = SegurosTests.Consultar("select lancamentoconfirmado from com_cabec where cod_proposta=@pchave", "pchave", chave)
                                        listar(tela)
                                        SegurosTests.Acionar(f, "BarButtonItem20")
                                        listar(tela)
                                        SegurosTests.Acionar(f, "cmdSair1")
                                    End Sub},
            {"frmFinanceiroSeguroPL", Sub(f)
                                          Dim pl = DirectCast(f, frmFinanceiroSeguroPL)
                                          pl.calPremioLiquido.Value = 1000
                                          pl.spinQtdParcelas.Value = 1
                                          pl.calTrabalhada.Value = 10
                                          pl.calComissao.Value = 10
                                          SegurosTests.Acionar(f, "cmdCalcular")
                                          pl.calValor1.Value = 1000
                                          SegurosTests.Acionar(f, "navSalvar")
                                      End Sub}}
        SegurosTests.Rodar(Sub()
                               Formularios.frmPastas.GridView2.FocusedRowHandle = 0
                               Formularios.frmPastas.cmdFinanceiro2.PerformClick()
                           End Sub, acoes, falhas)
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal({"1 launch, 1 instalment", "1 launch, 1 instalment", "0 launch, 0 instalment"}, listados)
        Assert.Equal(True, confirmado)
    End Sub

End Class
