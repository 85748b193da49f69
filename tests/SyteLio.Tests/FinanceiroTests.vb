Imports System.Data.SqlClient

''' <summary>A policy's finance, opened from the client's policy folder as the program opens it, behind the licence.</summary>
Public Class FinanceiroTests

    <Fact>
    Public Sub Policy_finance_launches_a_premium_and_opens_every_command()
        SegurosTests.PropostasComItens()
        ' The client's bank account and card, registered on the client's record.
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            For Each texto In {"insert into clientes_contas (codcli,codpessoa,codbanco,agencia,conta,cpfcnpj,obs) select codcli,1,1,'0001','12345-6','','' from clientes c where codigocliente='SEG001' and not exists (select chave from clientes_contas k where k.codcli=c.codcli)",
                               "insert into clientes_cartoes (codcli,codbandeira,ncartao,nomeimpresso,validade,obs) select codcli,1,'4111','CLIENTE DOS SEGUROS','12/2030','' from clientes c where codigocliente='SEG001' and not exists (select codcli from clientes_cartoes k where k.codcli=c.codcli)"}
                Dim cmd As New SqlCommand(texto, c)
                cmd.ExecuteNonQuery()
            Next
        End Using
        Dim falhas As New List(Of String)
        Dim restituido As Decimal
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmFinanceiroSeguro", Sub(f)
                                        ' The net premium first, then the commands that work on its instalments and commissions.
                                        SegurosTests.Acionar(f, "cmdPremioLiquido", "cmdFatura", "cmdGrade", "cmdExtra", "cmdLancaParcelasCliente", "cmdRestituir",
                                                             "BarButtonItem3", "cmdSair1")
                                    End Sub},
            {"frmFinanceiroSeguroPL", Sub(f)
                                          Dim pl = DirectCast(f, frmFinanceiroSeguroPL)
                                          If stFinanceiro.restituicao Then
                                              SegurosTests.Acionar(f, "navCalculoRestituicao")
                                              restituido = pl.calPremioLiquido.Value
                                              SegurosTests.Acionar(f, "navSair")
                                              Return
                                          End If
                                          pl.calPremioLiquido.Value = 1000
                                          pl.spinQtdParcelas.Value = 1
                                          pl.calTrabalhada.Value = 10
                                          pl.calComissao.Value = 10
                                          SegurosTests.Acionar(f, "cmdCalcular")
                                          pl.calValor1.Value = 1000
                                          ' A second producer shares the commission; then the worked commission is split between them.
                                          SegurosTests.Acionar(f, "SimpleButton1", "SimpleButton3", "navImportar", "navSalvar")
                                          If Not f.IsDisposed Then f.Close()
                                      End Sub},
            {"frmCalculadoraPremioRestituicao", Sub(f)
                                                    ' A restituted commission of R$ 123.456,78 at a worked commission of 7 %.
                                                    Dim calculadora = DirectCast(f, frmCalculadoraPremioRestituicao)
                                                    calculadora.calPercentualComissao.Value = 7
                                                    calculadora.calComissao.Value = 123456.78D
                                                    SegurosTests.Acionar(f, "cmdConfirma")
                                                End Sub},
            {"frmSelecionarProdutor", Sub(f)
                                          Dim grade = DirectCast(f, frmSelecionarProdutor).GridView1
                                          For h As Integer = 0 To grade.RowCount - 1
                                              If grade.GetRowCellValue(h, "nome").ToString = "PRODUTOR DOS TESTES" Then grade.FocusedRowHandle = h
                                          Next
                                          SegurosTests.Acionar(f, "navSelecionar")
                                      End Sub},
            {"frmAlteraParcelaCliente", Sub(f)
                                            ' The instalment receipt, printed from the instalment list.
                                            If stFinanceiro.reciboparcela Then SegurosTests.Acionar(f, "navRecibo")
                                            SegurosTests.Acionar(f, "navSair")
                                        End Sub},
            {"frmAlteraParcela", Sub(f)
                                     ' The instalment paid by account debit, then by card: each lists the client's own.
                                     Dim parcela = DirectCast(f, frmAlteraParcela)
                                     For Each forma In {"B", "C"}
                                         parcela.cmbForma1.EditValue = Formularios.frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Select("tipodado='" & forma & "'")(0)("codigo")
                                         SegurosTests.Acionar(f, "cmdBuscar1")
                                     Next
                                     f.Close()
                                 End Sub},
            {"frmReciboParcela", Sub(f) SegurosTests.Acionar(f, "cmdConfirma", "cmdCancela")},
            {"frmHistoricoFinanceiroIncluir", Sub(f)
                                                  DirectCast(f, frmHistoricoFinanceiroIncluir).RichTextBox1.Text = "CLIENTE PEDIU BOLETO POR E-MAIL"
                                                  SegurosTests.Acionar(f, "cmdConfirma")
                                              End Sub},
            {"frmHistoricoFinanceiro", Sub(f) SegurosTests.Acionar(f, "ribIncluir", "ribAlterar", "ribSair")}}
        Dim vistos = Ui.Run(Sub() SegurosTests.AbrirPasta())
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Formularios.frmPastas.GridView2.FocusedRowHandle = 0
                                               Formularios.frmPastas.cmdFinanceiro2.PerformClick()
                                           End Sub, acoes, falhas))
        ' The launch's instalments and commissions, reopened.
        acoes("frmFinanceiroSeguro") = Sub(f) SegurosTests.Acionar(f, "cmdReciboParcela", "cmdAlteraParcelaCliente", "cmdAlteraDataProducao", "cmdAlteraParcelaComissao", "cmdAlteraParcelaMultipla", "cmdSair1")
        vistos.AddRange(SegurosTests.Rodar(Sub() Formularios.frmPastas.cmdFinanceiro2.PerformClick(), acoes, falhas))
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        ' The clients' instalments of the main window (command 400125), and the client's policy's finance from there.
        acoes("frmFinanceiroSeguro") = Sub(f) SegurosTests.Acionar(f, "cmdSair1")
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Comando("400125")
                                               Dim parcelas = Formularios.frmParcelasCliente
                                               SegurosTests.Acionar(parcelas, "SimpleButton1")
                                               PagarTests.Focar(parcelas.GridView1, parcelas.tbMala, "nome", "CLIENTE DOS SEGUROS")
                                               SegurosTests.Acionar(parcelas, "cmdFinanceiroProposta", "cmdAlteraVencimento")
                                               parcelas.Dispose()
                                           End Sub, acoes, falhas))
        Dim previas = SegurosTests.Previas()
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
        For Each item In {"frmFinanceiroSeguroPL", "frmSelecionarProdutor", "frmRateioComissaoTrabalhada", "frmImportaProposta", "frmFinanceiroSeguroFatura",
                          "frmFinanceiroSeguroGrade", "frmFinanceiroSeguroExtra", "frmFinanceiroSeguroParcelasCliente", "frmCalculadoraPremioRestituicao",
                          "frmHistoricoFinanceiro", "frmHistoricoFinanceiroIncluir", "frmHistoricoFinanceiroAlterar", "frmAlteraParcelaCliente", "frmReciboParcela",
                          "frmAlteraParcela", "frmContasCliente", "frmCartoesCliente", "frmAlteraDataProducao", "frmAlteraParcelaComissao",
                          "frmParcelasClienteDataNumero"}
            Assert.Contains(item, vistos)
        Next
        ' The instalment receipt.
        Assert.Equal(1, previas.Count)
        ' The restitution's net premium, to the cent: 123.456,78 / 7 %.
        Assert.Equal(1763668.29D, Math.Round(restituido, 2))
    End Sub

End Class
