Partial Public Class FinanceiroTests

    ''' <summary>The rows a view's grid shows on the form, a line each with its cells as shown; nothing when the grid is not shown.</summary>
    Private Shared Function Mostrado(ByVal f As Form, ByVal v As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Dim grade As DataGridView = v.GridControl
        If Not grade.Visible OrElse grade.FindForm() IsNot f Then Return ""
        Return String.Join(vbLf, grade.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" | ", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.FormattedValue))))
    End Function

    <Fact>
    Public Sub Policy_finance_shows_a_launchs_commission_instalments_and_producer_shares()
        Dim codigo = "C" & Guid.NewGuid().ToString("N").Substring(0, 5).ToUpper()
        Dim parcelas As String = Nothing, rateio As String = Nothing
        ' The launch saved (10% of 1.000,00 in one instalment), the screen as the user sees it once it has drawn: the
        ' launch's commission instalment (its levels: Parcelas, then Rateio) and that instalment's producer share.
        Dim chave = PrimeiroLancamento("CLIENTE DAS PARCELAS " & codigo, codigo, Sub(f)
                                                                                   Application.DoEvents()
                                                                                   parcelas = Mostrado(f, f.GridView2)
                                                                                   rateio = Mostrado(f, f.GridView4)
                                                                               End Sub)
        Dim previsao As Date = Consultar("select p.dtprevista from com_parcelas p inner join com_cabec c on c.codigo=p.cod_cabec where c.cod_proposta=@pchave", "pchave", chave)
        Assert.Equal({"1 | ABERTO | " & previsao.ToString("dd/MM/yyyy") & " | 100,00 |  | ", "CORRETORA DOS TESTES | 100,00 | 100,00 | "}, {parcelas, rateio})
    End Sub

End Class
