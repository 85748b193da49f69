''' <summary>Printed pages hold their texts whole, as their previews show them (no cell cut short on paper).</summary>
Partial Public Class ImpressoraTests

    <Fact>
    Public Sub Payables_receipt_prints_its_amount_and_dates_whole()
        AtrasDaLicenca()
        CriarCadastros()
        Dim fornecedor = "FORNECEDOR " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' An open title of 10.000,00 of a supplier of its own, due today (the program keeps dates at noon).
        Consultar("insert into fornecedor (razao,fantasia,codpessoa,cnpj,cpf,datacadastro,indefinido,obs) values (@pfornecedor,@pfornecedor,2,'11.222.333/0001-81','',@phoje,0,''); " &
                  "insert into cp_nota (automatico,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,cod_usuario,dtemissao,dtlanca,nota,obs,vlbruto,vldesconto,vlliquido) " &
                  "select 'N',(select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'),codigo,(select codigo from cp_grupo where descricao='DESPESAS DA FAIXA'),(select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'),1,@phoje,@phoje,'NOTA',''," &
                  "10000,0,10000 from fornecedor where razao=@pfornecedor; " &
                  "insert into cp_titulo (cod_cc,cod_formapagto,cod_local,cod_nota,cod_status,documento,dtvencimento,nparcela,titulo,vldesconto,vljuros,vloriginal,vlpago) " &
                  "select 0,0,(select codigo from cp_localtitulo where descricao='ESCRITÓRIO'),codigo,1,'',@phoje,1,'1/1',0,0,10000,0 from cp_nota where cod_fornecedor=(select codigo from fornecedor where razao=@pfornecedor)",
                  "pfornecedor", fornecedor, "phoje", Today.AddHours(12))
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Dim texto As String = Nothing
        Dim saiu As Boolean
        Try
            ' The open titles of this month, the supplier's title chosen, "Recibo" confirmed; its preview printed.
            saiu = Impresso(Sub()
                                 vistos.AddRange(Abrindo(Sub() Comando("200160"), "frmTitulo_Pagar", {"cmdRecibo"}, falhas, Mensagens,
                                                         Sub(f)
                                                             Dim titulos = DirectCast(f, frmTitulo_Pagar)
                                                             titulos.radioFornecedor.EditValue = 2
                                                             titulos.radioVence.EditValue = 1
                                                             titulos.SimpleButton5.PerformClick()
                                                             titulos.GridView1.FocusedRowHandle = Enumerable.Range(0, titulos.GridView1.RowCount).First(Function(h) fornecedor.Equals(titulos.GridView1.GetRowCellValue(h, "fornecedor_descricao")))
                                                         End Sub, agir:=Function(x)
                                                                            If Not TypeOf x Is frmCP_ReciboPagamento Then Return True
                                                                            Clicar(DirectCast(x, frmCP_ReciboPagamento).cmdConfirma)
                                                                            Return False
                                                                        End Function))
                                 vistos.AddRange(ImprimirPrevia())
                             End Sub, texto, "(R$ 10.000,00)", "o valor de R$ 10.000,00", "com vencimento em " & Today.ToString("dd/MM/yyyy"))
        Finally
            Consultar("delete from cp_titulo where cod_nota in (select codigo from cp_nota where cod_fornecedor=(select codigo from fornecedor where razao=@pfornecedor)); " &
                      "delete from cp_nota where cod_fornecedor=(select codigo from fornecedor where razao=@pfornecedor); delete from fornecedor where razao=@pfornecedor", "pfornecedor", fornecedor)
        End Try
        Assert.True(falhas.Count = 0 AndAlso saiu, texto & vbLf & String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
    End Sub

    <Fact>
    Public Sub Account_statement_prints_its_dates_and_values_whole()
        AtrasDaLicenca()
        Dim conta = "CONTA " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim codcc As Integer = Consultar("insert into cp_contacorrente (descricao) values (@pconta); select codigo from cp_contacorrente where descricao=@pconta", "pconta", conta)
        ' A launch of 10.000,00 on the account, by the program's own routine.
        Assert.True(webservicelocal.frmContaCorrente_Lancar(wc_wregcliente, codcc, "DEPOSITO DO EXTRATO", "C", 10000D, 1).Rows(0)("vf"))
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        ' The statement of the account over its last seven days, "Imprimir"; its preview printed.
        Dim texto As String = Nothing
        Dim saiu = Impresso(Sub()
                                 vistos.AddRange(Abrindo(Sub() Comando("200220"), "frmContaCorrente", {"navImprimir"}, falhas, Mensagens,
                                                         Sub(f)
                                                             Dim extrato = DirectCast(f, frmContaCorrente)
                                                             extrato.lookConta.EditValue = codcc
                                                             extrato.filtrar_extrato()
                                                         End Sub))
                                 vistos.AddRange(ImprimirPrevia())
                             End Sub, texto, "Extrato da Conta: " & conta & " - Período: " & Today.AddDays(-7).ToString("dd/MM/yyyy") & " até " & Today.ToString("dd/MM/yyyy"),
                             Today.ToString("dd/MM/yyyy") & "DEPOSITO DO EXTRATO10.000,00")
        Consultar("delete from cp_extrato where cod_cc=@pcodcc; delete from cp_contacorrente where codigo=@pcodcc", "pcodcc", codcc)
        Assert.True(falhas.Count = 0 AndAlso saiu, texto & vbLf & String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
    End Sub

End Class
