' Sets up a producer with two received free commissions dated today, opens the producer
' commissions screen through its command, filters on that producer and asks for the receipt with
' values. The receipt dialog is answered as it appears. The previewed report text is then checked
' for each commission's base, share, gross and net and for the total. Failures, messages and the
' forms seen are gathered along the way and shown together if the test fails.
Imports System.Data.SqlClient

Partial Public Class ComissoesTests

    ''' <summary>
    ''' The name is fixed, so repeated runs find and reuse the same producer row instead of adding
    ''' another.
    ''' </summary>
    Private Const ProdutorDoRecibo As String = "PRODUTOR DO RECIBO"

    <Fact>
    Public Sub Producer_receipt_with_values_prints_each_commission_and_the_total()
        AtrasDaLicenca()
        ' The report's lookups start on the first branch, insurer and group: a broker's tables.
        CriarCadastros()
        ExcluirRamo()
        SegurosTests.Cadastros()
        Dim codprod As Integer
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            ' Inserts the producer only when no row has this name, then selects its code either
            ' way, so the scalar is the code of the existing or the new row.
            Dim cmd As New SqlCommand("if not exists (select codprod from produtores where nome=@pnome) insert into produtores (nome,nomecompleto,cod_pessoa,comissao,corretora,rateiopl,agencia,conta,favorecido,cpfcnpj,docrecibo,obs) values (@pnome,@pnome,1,10,0,0,'','','','','',''); " &
                                      "select codprod from produtores where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", ProdutorDoRecibo)
            codprod = cmd.ExecuteScalar()
            ' Two free commissions received today: the producer's share is 50% of one (100.00) and 40% of the other (60.00).
            For Each parte In {({100D, 50D}), ({60D, 40D})}
                ' Each of the three inserts reaches the row just added through max(codigo), so
                ' they must run in this order, and nothing else may insert into these tables
                ' meanwhile.
                cmd = New SqlCommand("insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) values (4,0,0,0,0,0,@pvalor,1,1,'COMISSÃO DO RECIBO',@phoje,1); " &
                                     "insert into com_parcelas (automatica,cod_cabec,cod_proposta,cod_status,dtprevista,dtrecebe,dtmovimento,faturaseguradora,nparcela,vlprevisto,vlrecebe) select 0,max(codigo),0,2,@phoje,@phoje,@phoje,'',1,@pvalor,@pvalor from com_cabec; " &
                                     "insert into com_rateio (cod_cabec,cod_parcela,cod_produtor,cod_proposta,rateio,vlprevisto,vlrecebido) select (select max(codigo) from com_cabec),max(codigo),@pprod,0,@prateio,@pvalor,@pvalor from com_parcelas", c)
                cmd.Parameters.AddWithValue("pvalor", parte(0))
                cmd.Parameters.AddWithValue("prateio", parte(1))
                ' Dating everything today keeps both commissions inside the month the form filters
                ' on.
                cmd.Parameters.AddWithValue("phoje", Today)
                cmd.Parameters.AddWithValue("pprod", codprod)
                cmd.ExecuteNonQuery()
            Next
        End Using
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        ' The producer's received commissions of this month, then the receipt with values.
        Dim vistos = Abrindo(Sub() Comando("400160"), "frmComissoesProdutor", {"navFiltrar", "navRecibo"}, falhas, mensagens,
                             Sub(f)
                                 Dim consulta = DirectCast(f, frmComissoesProdutor)
                                 consulta.cProdutor.EditValue = codprod
                                 consulta.rData1.Checked = True
                                 consulta.rData2.Checked = True
                             End Sub,
                             agir:=Function(f)
                                       ' Returns False only for the receipt dialog, after filling
                                       ' its text, setting the option value 1 and confirming;
                                       ' every other form it is handed gets True.
                                       If TypeOf f Is frmDataRecibo Then
                                           Dim recibo = DirectCast(f, frmDataRecibo)
                                           recibo.MemoEdit1.Text = "COMISSÕES DO MÊS"
                                           recibo.optReciboValores.EditValue = 1
                                           Clicar(recibo.cmdConfirma)
                                           Return False
                                       End If
                                       Return True
                                   End Function)
        Dim previas = SegurosTests.TextosDasPrevias()
        Assert.True(falhas.Count = 0 AndAlso mensagens.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(" | ", mensagens) & vbLf & String.Join(", ", vistos))
        ' Single fails unless exactly one preview of that report was captured; the text is split
        ' into lines for exact-line matching.
        Dim linhas = previas.Single(Function(p) p.Key = "rptComissoesRecebidasValores").Value.Split(vbLf)
        ' Each commission's base (received / share), share, gross and net; the total net in the TOTAL row.
        For Each valor In {"200,00", "50,00", "100,00", "150,00", "40,00", "60,00", "TOTAL", "160,00"}
            ' Contains on the line array needs a whole line equal to the value, not a substring of
            ' one.
            Assert.True(linhas.Contains(valor), valor & " missing in:" & vbLf & String.Join(vbLf, linhas))
        Next
    End Sub

End Class
