Partial Public Class ComissoesTests

    <Fact>
    Public Sub Commission_write_off_lists_a_commission_by_its_due_date_without_a_time()
        AtrasDaLicenca()
        ' The screen presets its insurer to the first one; it needs no branch.
        CriarCadastros()
        ExcluirRamo()
        Dim descricao = "COMISSÃO " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' A free commission due today, saved by the program's own routine (it keeps the day at noon).
        Dim codprod As Integer = Consultar("select codprod from produtores where cod_padrao=1")
        Assert.True(webservicelocal.frmLancaComissaoLivre_Salvar(wc_wregcliente, codprod, Today, 100, descricao, False, 1).Rows(0)("vf"))
        Dim falhas As New List(Of String)
        Dim mostrado As String = Nothing
        ' Write-off: all insurers, this month; the commission's "Previsão" cell as the list shows it.
        Abrindo(Sub() Comando("200100"), "frmBaixaComisao", {}, falhas, Mensagens,
                Sub(f)
                    Dim baixa = DirectCast(f, frmBaixaComisao)
                    baixa.radioSeguradora.EditValue = 2
                    baixa.SimpleButton5.PerformClick()
                    Dim linha = Enumerable.Range(0, baixa.GridView1.DataRowCount).First(Function(h) descricao.Equals(baixa.GridView1.GetRowCellValue(h, "obs")))
                    mostrado = baixa.GridView1.GetRowCellDisplayText(linha, "dtprevista")
                End Sub)
        Consultar("delete from com_rateio where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pobs); delete from com_cabec where obs=@pobs", "pobs", descricao)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal(Today.ToString("dd/MM/yyyy"), mostrado)
    End Sub

End Class
