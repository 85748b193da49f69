' Opens the finance screen of a new policy through the client's folder and saves a first launch
' the way a user enters a net premium. The caller's steps then run on the finance screen before it
' exits. The two tests use this to check that deleting the launch empties both grids, and that
' confirming it sets its flag in com_cabec.
Partial Public Class FinanceiroTests

    ''' <summary>
    ''' A new policy of a client of the test's own, its finance opened from the folder and its first launch entered as the
    ''' user does it (net premium in one instalment); then the steps on the screen. Returns the policy's key.
    ''' </summary>
    Private Shared Function PrimeiroLancamento(ByVal cliente As String, ByVal codigo As String, ByVal passos As Action(Of frmFinanceiroSeguro)) As Integer
        Dim falhas As New List(Of String)
        Dim chave = SegurosTests.NovaPropostaDe(cliente, codigo, falhas)
        ' Handlers are keyed by form name. The finance form opens the net premium screen, which
        ' saves the launch, and only then runs the caller's steps and exits.
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmFinanceiroSeguro", Sub(f)
                                        SegurosTests.Acionar(f, "cmdPremioLiquido")
                                        passos(DirectCast(f, frmFinanceiroSeguro))
                                        SegurosTests.Acionar(f, "cmdSair1")
                                    End Sub},
            {"frmFinanceiroSeguroPL", Sub(f)
                                          Dim pl = DirectCast(f, frmFinanceiroSeguroPL)
                                          ' Premium 1000 in one instalment, with worked and
                                          ' regular commission both 10. After cmdCalcular the
                                          ' single instalment is set to 1000, so it carries the
                                          ' whole premium.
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
        ' The folder form is disposed on the UI thread once the steps are done.
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        ' Failures collected while the forms ran are reported together with the policy's key only
        ' when there are none.
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Return chave
    End Function

    <Fact>
    Public Sub Policy_finance_lists_its_first_launch_once_saved_and_none_once_deleted()
        Dim listados As New List(Of String)
        ' Records the row counts of the launch grid and the instalment grid, as one string, each
        ' time it is called.
        Dim listar = Sub(f As frmFinanceiroSeguro) listados.Add(f.GridView1.RowCount & " launch, " & f.GridView3.RowCount & " instalment")
        PrimeiroLancamento("CLIENTE DO PRIMEIRO LANÇAMENTO", "SEG068", Sub(f)
                                                                          listar(f)
                                                                          SegurosTests.Acionar(f, "BarButtonItem20")
                                                                          listar(f)
                                                                      End Sub)
        ' Before BarButtonItem20 the saved launch shows one launch with one instalment. Afterwards
        ' both grids are empty.
        Assert.Equal({"1 launch, 1 instalment", "0 launch, 0 instalment"}, listados)
    End Sub

    <Fact>
    Public Sub Policy_finance_confirms_a_launch()
        Dim chave = PrimeiroLancamento("CLIENTE DO LANÇAMENTO CONFIRMADO", "SEG077", Sub(f) SegurosTests.Acionar(f, "cmdConfirmarLancamento"))
        ' The launch's header row in com_cabec, found by the policy key, must have
        ' lancamentoconfirmado set.
        Assert.Equal(True, Consultar("select lancamentoconfirmado from com_cabec where cod_proposta=@pchave", "pchave", chave))
    End Sub

End Class
