' Five routines change proposal, commission and insurance installment records in SQL Server, each
' inside one transaction, and report the outcome in a one-row table with the columns "mensagem"
' and "vf". Every routine follows the same path: it builds parameterized commands, then opens the
' connection and begins the transaction in one Try, then runs the statements and commits in a
' second Try. A connection failure returns a fixed message. A failure while running statements
' rolls back and stores the text from mensagem_erro_comum. If the rollback itself throws, a
' generic communication message is stored instead. Callers learn the result of the database work
' from vf, not from exceptions.
Imports System.Data.SqlClient
Imports SyteLio.dsRetornoWeb
Imports SyteLio.Rotinas
Imports SyteLio.dsWebLocal
Imports SyteLio.dsWeb

Partial Module webservicelocal
    ''' <summary>
    ''' Removes everything tied to one proposal code from com_rateio, com_parcelas, seg_parcelas and
    ''' com_cabec as a single unit. A table with no matching rows just deletes nothing and does not
    ''' count as a failure.
    ''' </summary>
    Public Function frmFinanceiroSeguro_ExcluirTodos(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim sSQL As String
        Dim admRead As SqlDataReader
        Dim tbl As New dsRetornoWeb.retornoDataTable
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        ' The result row starts as a failure with an empty message, so any early return reports vf
        ' False; vf becomes True only after a successful commit.
        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        Dim cmCabec As New SqlCommand
        cmCabec.Connection = cn
        cmCabec.CommandText = "delete from com_cabec where cod_proposta=@pcod_proposta"
        ' Each command owns its parameter collection, so the four commands can reuse the same
        ' parameter name without clashing.
        cmCabec.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmCabec.Parameters("pcod_proposta").Value = wn_codproposta

        Dim cmParcela As New SqlCommand
        cmParcela.Connection = cn
        cmParcela.CommandText = "delete from com_parcelas where cod_proposta=@pcod_proposta"
        cmParcela.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmParcela.Parameters("pcod_proposta").Value = wn_codproposta

        Dim cmRateio As New SqlCommand
        cmRateio.Connection = cn
        cmRateio.CommandText = "delete from com_rateio where cod_proposta=@pcod_proposta"
        cmRateio.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmRateio.Parameters("pcod_proposta").Value = wn_codproposta

        Dim cmSegParcelas As New SqlCommand
        cmSegParcelas.Connection = cn
        cmSegParcelas.CommandText = "delete from seg_parcelas where cod_proposta=@pcod_proposta"
        cmSegParcelas.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmSegParcelas.Parameters("pcod_proposta").Value = wn_codproposta

        ' Opening and BeginTransaction sit in their own Try, so a connection problem returns
        ' before any rollback is attempted on a transaction that was never started.
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmCabec.Transaction = tr
            cmParcela.Transaction = tr
            cmRateio.Transaction = tr
            cmSegParcelas.Transaction = tr
        Catch err As Exception
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False
            Return tbl
        End Try

        Try
            ' The deletes run in the order rateio, parcelas, seg_parcelas, then the com_cabec
            ' header last. Because they share one transaction, a failure at any step undoes the
            ' earlier deletes, so the proposal is either removed from all four tables or left
            ' untouched.
            cmRateio.ExecuteNonQuery()
            cmParcela.ExecuteNonQuery()
            cmSegParcelas.ExecuteNonQuery()
            cmCabec.ExecuteNonQuery()
            tr.Commit()
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True
        Catch err As Exception
            ' Rollback has its own Try because the connection may already be unusable after the
            ' first error; if it throws, the generic communication message replaces the detailed
            ' one.
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, err.Message, True)
                tbl.Rows(0)("vf") = False
            Catch err2 As Exception
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False
            End Try
        End Try

        Return tbl
    End Function
    ''' <summary>
    ''' Sets the sem_movimento flag on the seg_proposta row whose chave matches. An unknown chave
    ''' updates zero rows, which still commits and returns vf True.
    ''' </summary>
    Public Function frmFinaneiroSeguro_SemMovimento(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer,
                                               ByVal wl_semmovimento As Boolean) As DataTable
        Dim cn As New SqlConnection
        Dim umResultado As String
        Dim tbl As New dsRetornoWeb.retornoDataTable
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update seg_proposta set sem_movimento=@psem_movimento where chave=@pchave"
        cm.Parameters.Add("psem_movimento", SqlDbType.Bit)
        cm.Parameters.Add("pchave", SqlDbType.Int)
        ' The Boolean goes into a Bit parameter, so True and False are stored as 1 and 0.
        cm.Parameters("psem_movimento").Value = wl_semmovimento
        cm.Parameters("pchave").Value = wn_chaveproposta

        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
        Catch err As Exception
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False
            Return tbl
        End Try

        Try
            cm.ExecuteNonQuery()
            tr.Commit()
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True
        Catch err As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, err.Message, True)
                tbl.Rows(0)("vf") = False
            Catch err2 As Exception
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False
            End Try
        End Try
        Return tbl
    End Function
    ''' <summary>
    ''' Saves commission edits: it sets the header total, then updates each installment's expected
    ''' date and value and rebuilds that installment's split rows from tbComRateio, all in one
    ''' transaction.
    ''' </summary>
    Public Function frmAlteraParcelaComissao_Salvar(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wn_totalcomissao As Single,
                                                    ByVal tbComParcelas As DataTable, ByVal tbComRateio As DataTable) As DataTable
        Dim cn As New SqlConnection
        Dim tbl As New dsRetornoWeb.retornoDataTable
        Dim tr As SqlTransaction
        Dim i, j As Integer

        cn.ConnectionString = string_conexao(wc_registro)

        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        Dim cmCabec As New SqlCommand
        cmCabec.Connection = cn
        cmCabec.CommandText = "update com_cabec set valorcomissao=@pvalorcomissao where codigo=@pcodigo"
        cmCabec.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        cmCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmCabec.Parameters("pvalorcomissao").Value = wn_totalcomissao
        cmCabec.Parameters("pcodigo").Value = wn_codcabec

        Dim cmParcela As New SqlCommand
        cmParcela.Connection = cn
        ' The parcela and rateio commands are built once, and their parameter values are
        ' overwritten for each row inside the loop.
        cmParcela.CommandText = "update com_parcelas set dtprevista=@pdtprevista,vlprevisto=@pvlprevisto where codigo=@pcodigo"
        cmParcela.Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
        cmParcela.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmParcela.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmRateioDelete As New SqlCommand
        cmRateioDelete.Connection = cn
        cmRateioDelete.CommandText = "delete from com_rateio where cod_parcela=@pcod_parcela"
        cmRateioDelete.Parameters.Add("pcod_parcela", SqlDbType.Int)

        Dim cmRateioInsert As New SqlCommand
        cmRateioInsert.Connection = cn
        cmRateioInsert.CommandText = "insert into com_rateio (cod_parcela,cod_produtor,rateio,vlprevisto,cod_proposta,cod_cabec) values (@pcod_parcela,@pcod_produtor,@prateio,@pvlprevisto,@pcod_proposta,@pcod_cabec)"
        cmRateioInsert.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cmRateioInsert.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmRateioInsert.Parameters.Add("prateio", SqlDbType.Decimal)
        cmRateioInsert.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmRateioInsert.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmRateioInsert.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmCabec.Transaction = tr
            cmParcela.Transaction = tr
            cmRateioDelete.Transaction = tr
            cmRateioInsert.Transaction = tr
        Catch err As Exception
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False
            Return tbl
        End Try

        Try
            ' The header total is written first. If tbComParcelas is empty, this is the only
            ' change made, and it still commits.
            cmCabec.ExecuteNonQuery()
            With tbComParcelas
                ' Each installment row triggers three steps in turn: update the installment,
                ' delete its existing rateio rows, then insert the matching rows from tbComRateio.
                For i = 0 To .Rows.Count - 1
                    With .Rows(i)
                        cmParcela.Parameters("pdtprevista").Value = data12(.Item("dtprevista"))
                        cmParcela.Parameters("pvlprevisto").Value = .Item("vlprevisto")
                        cmParcela.Parameters("pcodigo").Value = .Item("codigo")
                        cmParcela.ExecuteNonQuery()
                        cmRateioDelete.Parameters("pcod_parcela").Value = .Item("codigo")
                        ' The delete comes before the inserts so the stored split ends up exactly
                        ' matching tbComRateio. An installment with no matching rateio rows is
                        ' left with no split rows at all.
                        cmRateioDelete.ExecuteNonQuery()
                        With tbComRateio
                            ' Every rateio row is scanned for each installment, so the work grows
                            ' with installments times rateio rows.
                            For j = 0 To .Rows.Count - 1
                                If tbComParcelas.Rows(i).Item("codigo") = .Rows(j).Item("cod_parcela") Then
                                    cmRateioInsert.Parameters("pcod_parcela").Value = tbComParcelas.Rows(i).Item("codigo")
                                    cmRateioInsert.Parameters("pcod_produtor").Value = .Rows(j).Item("cod_produtor")
                                    cmRateioInsert.Parameters("prateio").Value = .Rows(j).Item("rateio")
                                    ' Each producer's expected value is the installment value
                                    ' times the rateio percentage divided by 100, rounded to 2
                                    ' places. For example, 250.00 at 40 gives 100.00. Shares are
                                    ' rounded one by one, so they need not add up to the
                                    ' installment: 1.00 split 33.33, 33.33 and 33.34 gives 0.33
                                    ' three times, a total of 0.99.
                                    cmRateioInsert.Parameters("pvlprevisto").Value = Math.Round((tbComParcelas.Rows(i).Item("vlprevisto") * .Rows(j).Item("rateio")) / 100, 2)
                                    ' cod_proposta and cod_cabec come from the installment row,
                                    ' not from the rateio row or from wn_codcabec.
                                    cmRateioInsert.Parameters("pcod_proposta").Value = tbComParcelas.Rows(i).Item("cod_proposta")
                                    cmRateioInsert.Parameters("pcod_cabec").Value = tbComParcelas.Rows(i).Item("cod_cabec")
                                    cmRateioInsert.ExecuteNonQuery()
                                End If
                            Next
                        End With
                    End With
                Next
            End With
            ' The commit happens only after every installment has been processed, so an error on
            ' any row rolls back the header update and all earlier rows.
            tr.Commit()
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True
        Catch err As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, err.Message, True)
                tbl.Rows(0)("vf") = False
            Catch err2 As Exception
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False
            End Try
        End Try

        Return tbl
    End Function
    ''' <summary>
    ''' Rewrites number, due date, value, payment date and status for every row of tbSegParcelas,
    ''' keyed by codigo, in one transaction, so either all rows are saved or none are.
    ''' </summary>
    Public Function frmAlteraParcelaSeguroMultipla_Salvar(ByVal wc_registro As String, ByVal tbSegParcelas As DataTable) As DataTable
        Dim cn As New SqlConnection
        Dim tbl As New dsRetornoWeb.retornoDataTable
        Dim tr As SqlTransaction
        Dim i As Integer

        cn.ConnectionString = string_conexao(wc_registro)

        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        Dim cmSegParc As New SqlCommand
        cmSegParc.Connection = cn
        cmSegParc.CommandText = "update seg_parcelas set nparcela=@pnparcela,dtvencimento=@pdtvencimento,valor=@pvalor,dtpagamento=@pdtpagamento," &
                                "cod_status=@pcod_status where codigo=@pcodigo"
        cmSegParc.Parameters.Add("pnparcela", SqlDbType.Int)
        cmSegParc.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cmSegParc.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmSegParc.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
        cmSegParc.Parameters.Add("pcod_status", SqlDbType.Int)
        cmSegParc.Parameters.Add("pcodigo", SqlDbType.Int)

        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmSegParc.Transaction = tr
        Catch err As Exception
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False
            Return tbl
        End Try

        Try
            With tbSegParcelas
                For i = 0 To .Rows.Count - 1
                    With .Rows(i)
                        cmSegParc.Parameters("pnparcela").Value = .Item("nparcela")
                        cmSegParc.Parameters("pdtvencimento").Value = data12(.Item("dtvencimento"))
                        cmSegParc.Parameters("pvalor").Value = .Item("valor")
                        ' Status 1 always stores a null payment date, whatever dtpagamento holds.
                        ' Any other status sends dtpagamento through data12 and stores that
                        ' result.
                        If .Item("cod_status") = 1 Then
                            cmSegParc.Parameters("pdtpagamento").Value = DBNull.Value
                        Else
                            cmSegParc.Parameters("pdtpagamento").Value = data12(.Item("dtpagamento"))
                        End If
                        cmSegParc.Parameters("pcod_status").Value = .Item("cod_status")
                        cmSegParc.Parameters("pcodigo").Value = .Item("codigo")
                        ' A codigo that matches no row updates nothing and raises no error, so
                        ' that row is skipped silently.
                        cmSegParc.ExecuteNonQuery()
                    End With
                Next
            End With
            tr.Commit()
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True
        Catch err As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, err.Message, True)
                tbl.Rows(0)("vf") = False
            Catch err2 As Exception
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False
            End Try
        End Try

        Return tbl
    End Function
    ''' <summary>
    ''' Changes the installment number and due date of a single seg_parcelas row identified by
    ''' wn_codigoparcela.
    ''' </summary>
    Public Function frmParcelasCliente_AlteraVencimento(ByVal wc_registro As String, ByVal wn_codigoparcela As Integer, ByVal wn_nparcela As Integer,
                                                        ByVal wd_vencimento As Date) As DataTable
        Dim cn As New SqlConnection
        Dim tbl As New dsRetornoWeb.retornoDataTable
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update seg_parcelas set nparcela=@pnparcela,dtvencimento=@pdtvencimento where codigo=@pcodigo"
        cm.Parameters.Add("pnparcela", SqlDbType.Int)
        ' SmallDateTime has a narrower range and only minute precision compared with Date. A value
        ' outside its range fails when the command executes, which leads to rollback and vf False.
        cm.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pnparcela").Value = wn_nparcela
        cm.Parameters("pdtvencimento").Value = data12(wd_vencimento)
        cm.Parameters("pcodigo").Value = wn_codigoparcela

        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
        Catch err As Exception
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False
            Return tbl
        End Try

        ' Even this single update runs inside a transaction, so it reports success and failure
        ' exactly like the other routines.
        Try
            cm.ExecuteNonQuery()
            tr.Commit()
            Call fechar_cn(cn)
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True
        Catch err As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, err.Message, True)
                tbl.Rows(0)("vf") = False
            Catch err2 As Exception
                Call fechar_cn(cn)
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False
            End Try
        End Try

        Return tbl
    End Function
End Module
