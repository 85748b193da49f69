' Serves producer payments and commission records against SQL Server, each function opening its
' own connection from string_conexao(wc_registro). Paying and cancelling a payment keep a running
' balance in com_extrato: the row with the highest codigo for a producer holds the current saldo,
' and each new movement reads it, adds or subtracts the amount and appends a new row with the
' result. Write operations run all their commands in one SqlTransaction and report through a
' one-row retorno table whose vf column is True only after Commit. Read operations return a
' DataSet whose tables are removed entirely when anything fails.
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Returns one producer's payments in a date range plus the producer's current balance, as two
    ''' tables in one DataSet; the payment query has no condition on ativo, so payments cancelled by
    ''' frmPagamentosProdutores_Cancelar are returned as well.
    ''' </summary>
    Public Function dsPagamentosProdutores(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As DataSet
        ' Both bounds go through the module's hour helpers before binding, and the query uses >=
        ' and <=, so rows at either end of the range are included.
        wd_dtinicio = Primeira_Hora(wd_dtinicio)
        wd_dtfinal = Ultima_Hora(wd_dtfinal)
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim ds As New DataSet
        ' The tables are created before any query runs so Fill and the balance row can address
        ' them by name; saldoprodutor gets an extra saldo column to carry the single balance
        ' value.
        criar_tabela("com_pagprodutor", ds)
        criar_tabela("saldoprodutor", ds)
        ds.Tables("saldoprodutor").Columns.Add("saldo", GetType(System.Single))

        Dim da As SqlDataAdapter
        Dim cmd As New SqlCommand
        Dim dr As SqlDataReader
        cmd.Connection = cn
        cmd.CommandText = "select com_pagprodutor.*,usuarios.nome " _
                        & "from com_pagprodutor inner join usuarios on com_pagprodutor.cod_usuario=usuarios.codigo " _
                        & "where com_pagprodutor.cod_produtor=@pcod_produtor and data>=@pdtinicio and data<=@pdtfinal order by data,codigo"
        cmd.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmd.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmd.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd.Parameters("pdtinicio").Value = wd_dtinicio
        cmd.Parameters("pdtfinal").Value = wd_dtfinal
        cmd.Parameters("pcod_produtor").Value = wn_codprod

        Dim cmdSaldo As New SqlCommand
        cmdSaldo.Connection = cn
        ' The newest com_extrato row by codigo carries the running balance, so reading its saldo
        ' gives the current balance without summing movements; with no rows the balance stays 0.
        cmdSaldo.CommandText = "select top 1 saldo from com_extrato where cod_produtor=@pcod_produtor order by codigo desc"
        cmdSaldo.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmdSaldo.Parameters("pcod_produtor").Value = wn_codprod
        Dim wn_saldo As Single = 0
        Try
            abrir_cnSQL(cn)
            da = New SqlDataAdapter(cmd)
            da.Fill(ds.Tables("com_pagprodutor"))

            ' The reader reuses the connection opened by abrir_cnSQL; Fill leaves an already open
            ' connection open, so no second open is needed.
            dr = cmdSaldo.ExecuteReader
            If dr.Read = True Then
                ' GetValue returns the column's own type, and the assignment converts it to Single
                ' to match the saldo column.
                wn_saldo = dr.GetValue(0)
            End If
            dr.Close()
            ' Exactly one row is added, so Rows(0) is always the balance row the caller reads.
            ds.Tables("saldoprodutor").Rows.Add()
            ds.Tables("saldoprodutor").Rows(0).Item("saldo") = wn_saldo
            fechar_cn(cn)
        Catch ex As Exception
            ' Any failure, including one after the payments were filled, removes every table, so
            ' the caller must check for missing tables rather than empty ones.
            ds.Tables.Clear()
            Try
                fechar_cn(cn)
            Catch ex2 As Exception
            End Try
        End Try
        dsPagamentosProdutores = ds
    End Function
    ''' <summary>
    ''' Records a payment to a producer and debits its running balance, inserting into
    ''' com_pagprodutor and appending a debit row to com_extrato in one transaction so neither is
    ''' kept without the other.
    ''' </summary>
    Public Function frmPagarProdutor_Confirma(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' The return row starts as a failure (vf False), so every exit that does not reach the
        ' Commit reports failure.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "insert into com_pagprodutor " _
                        & "(data,hora,cod_produtor,cod_usuario,valor,descricao) values " _
                        & "(@pdata,@phora,@pcod_produtor,@pcod_usuario,@pvalor,@pdescricao)"
        cmd.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmd.Parameters.Add("phora", SqlDbType.VarChar)
        cmd.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmd.Parameters.Add("pdescricao", SqlDbType.VarChar)

        cmd.Parameters("pdata").Value = data12(Today)
        ' The time is stored as text built from the current hour and minute, each passed through
        ' strzeron with width 2 and joined with a colon.
        cmd.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
        cmd.Parameters("pcod_produtor").Value = wn_codprod
        cmd.Parameters("pcod_usuario").Value = wn_codusuario
        cmd.Parameters("pvalor").Value = wn_valor
        cmd.Parameters("pdescricao").Value = wc_descricao

        Dim wn_saldo As Decimal = 0
        Dim cmdSaldo As New SqlCommand
        cmdSaldo.Connection = cn
        ' updlock with holdlock keeps the lock on the read range until the transaction ends, so
        ' two concurrent payments for the same producer cannot both read the same latest saldo and
        ' write balances that ignore each other.
        cmdSaldo.CommandText = "select top 1 saldo from com_extrato with (updlock, holdlock) where cod_produtor=@pcod_produtor order by codigo desc"
        cmdSaldo.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmdSaldo.Parameters("pcod_produtor").Value = wn_codprod
        Dim drSaldo As SqlDataReader

        Dim cmdEx As New SqlCommand
        cmdEx.Connection = cn
        cmdEx.CommandText = "insert into com_extrato " _
                        & "(descricao,data,hora,cod_produtor,cod_usuario,tipodc,valorc,valord,saldo) values " _
                        & "(@pdescricao,@pdata,@phora,@pcod_produtor,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cmdEx.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdEx.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmdEx.Parameters.Add("phora", SqlDbType.VarChar)
        cmdEx.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmdEx.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdEx.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmdEx.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmdEx.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmdEx.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim transacao As SqlTransaction
        ' This first Try covers only opening the connection and starting the transaction; a
        ' failure here returns the connection message before any command runs, so there is nothing
        ' to roll back.
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd.Transaction = transacao
            cmdSaldo.Transaction = transacao
            cmdEx.Transaction = transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            frmPagarProdutor_Confirma = retorno
            Exit Function
        End Try
        Try
            ' The payment row is inserted inside the transaction; if the balance read or the
            ' extrato insert fails afterwards, the Rollback in the Catch removes it too.
            cmd.ExecuteNonQuery()

            wn_saldo = 0
            drSaldo = cmdSaldo.ExecuteReader
            If drSaldo.Read = True Then
                wn_saldo = drSaldo.GetDecimal(0)
            End If
            drSaldo.Close()
            ' Example: latest saldo 500.00 and wn_valor 120 give a new saldo of 380.00; with no
            ' extrato row for the producer the start is 0, giving -120.00.
            wn_saldo = wn_saldo - CDec(wn_valor)

            cmdEx.Parameters("pdescricao").Value = wc_descricao
            cmdEx.Parameters("pdata").Value = data12(Today)
            cmdEx.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cmdEx.Parameters("pcod_produtor").Value = wn_codprod
            cmdEx.Parameters("pcod_usuario").Value = wn_codusuario

            cmdEx.Parameters("ptipodc").Value = "D"
            cmdEx.Parameters("pvalorc").Value = 0
            ' The debit column stores the amount negated, so a payment of 120 is written as valord
            ' -120 with valorc 0 and tipodc D.
            cmdEx.Parameters("pvalord").Value = wn_valor * -1
            cmdEx.Parameters("psaldo").Value = wn_saldo

            cmdEx.ExecuteNonQuery()

            ' Commit happens before the connection is closed and before vf is set to True, so True
            ' means both inserts are stored.
            transacao.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The nested Try handles a Rollback that itself throws, such as when the connection is
            ' already gone, replacing the mensagem_erro_comum text with a generic communication
            ' message.
            Try
                transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        frmPagarProdutor_Confirma = retorno
    End Function
    ''' <summary>
    ''' Cancels one payment by marking it inactive and appending a balancing row to com_extrato; the
    ''' amount comes from the caller in wn_valor, not from the stored payment row.
    ''' </summary>
    Public Function frmPagamentosProdutores_Cancelar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wn_codigo As Integer, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' isnull(ativo,1) treats a null ativo as active, so only a payment that is still active is
        ' updated, and a repeated cancel of the same codigo affects zero rows.
        cmd.CommandText = "update com_pagprodutor set ativo=0 where codigo=@pcodigo and isnull(ativo,1)<>0"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pcodigo").Value = wn_codigo

        Dim wn_saldo As Decimal = 0
        Dim cmdSaldo As New SqlCommand
        cmdSaldo.Connection = cn
        cmdSaldo.CommandText = "select top 1 saldo from com_extrato with (updlock, holdlock) where cod_produtor=@pcod_produtor order by codigo desc"
        cmdSaldo.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmdSaldo.Parameters("pcod_produtor").Value = wn_codprod
        Dim drSaldo As SqlDataReader

        Dim cmdEx As New SqlCommand
        cmdEx.Connection = cn
        cmdEx.CommandText = "insert into com_extrato " _
                        & "(descricao,data,hora,cod_produtor,cod_usuario,tipodc,valorc,valord,saldo) values " _
                        & "(@pdescricao,@pdata,@phora,@pcod_produtor,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cmdEx.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdEx.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmdEx.Parameters.Add("phora", SqlDbType.VarChar)
        cmdEx.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmdEx.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdEx.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmdEx.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmdEx.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmdEx.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim transacao As SqlTransaction
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd.Transaction = transacao
            cmdSaldo.Transaction = transacao
            cmdEx.Transaction = transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            frmPagamentosProdutores_Cancelar = retorno
            Exit Function
        End Try
        Try
            ' Zero affected rows means the payment does not exist or is already inactive; the
            ' transaction is rolled back and no extrato row is written, which keeps one
            ' cancellation from adding to the balance twice.
            If cmd.ExecuteNonQuery() = 0 Then
                transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Pagamento não encontrado ou já cancelado."
                retorno.Rows(0).Item("vf") = False
                frmPagamentosProdutores_Cancelar = retorno
                Exit Function
            End If

            wn_saldo = 0
            ' The balance is read only after the update has succeeded, under the same updlock and
            ' holdlock as in the payment function, so the new saldo builds on the latest committed
            ' movement.
            drSaldo = cmdSaldo.ExecuteReader
            If drSaldo.Read = True Then
                wn_saldo = drSaldo.GetDecimal(0)
            End If
            drSaldo.Close()

            cmdEx.Parameters("pdescricao").Value = "CANCELAMENTO DE PAGAMENTO AO PRODUTOR"
            cmdEx.Parameters("pdata").Value = data12(Today)
            cmdEx.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cmdEx.Parameters("pcod_produtor").Value = wn_codprod
            cmdEx.Parameters("pcod_usuario").Value = wn_codusuario

            ' Both branches raise the balance by the absolute amount. Example: saldo 380 and
            ' wn_valor 120 give 500 as a credit (C, valorc 120); wn_valor -50 gives 380 - (-50) =
            ' 430 as a debit (D, valord -50); zero falls in the Else branch and leaves saldo
            ' unchanged with valord 0.
            If wn_valor > 0 Then
                wn_saldo = wn_saldo + CDec(wn_valor)

                cmdEx.Parameters("ptipodc").Value = "C"
                cmdEx.Parameters("pvalorc").Value = wn_valor
                cmdEx.Parameters("pvalord").Value = 0
            Else
                wn_saldo = wn_saldo - CDec(wn_valor)

                cmdEx.Parameters("ptipodc").Value = "D"
                cmdEx.Parameters("pvalorc").Value = 0
                cmdEx.Parameters("pvalord").Value = wn_valor
            End If
            cmdEx.Parameters("psaldo").Value = wn_saldo

            cmdEx.ExecuteNonQuery()

            transacao.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        frmPagamentosProdutores_Cancelar = retorno
    End Function
    ''' <summary>
    ''' Returns one commission installment to its initial state: the com_parcelas row gets
    ''' cod_status 1 with its receipt and insurer invoice fields cleared, and its com_cancelada rows
    ''' are deleted, both in one transaction.
    ''' </summary>
    Public Function frmEstonarComissaoCancelada_Confirma(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmdUsu As New SqlCommand
        cmdUsu.Connection = cn
        cmdUsu.CommandText = "update com_parcelas set cod_status=1,dtrecebe=null,vlrecebe=null,faturaseguradora='',datafaturaseguradora=null,dtmovimento=null " _
                            & "where codigo=@pcodigo"
        cmdUsu.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUsu.Parameters("pcodigo").Value = wn_codigo

        Dim cmdRef As New SqlCommand
        cmdRef.Connection = cn
        cmdRef.CommandText = "delete from com_cancelada where cod_parcela=@pcod_parcela"
        cmdRef.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cmdRef.Parameters("pcod_parcela").Value = wn_codigo

        Dim transacao As SqlTransaction
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmdUsu.Transaction = transacao
            cmdRef.Transaction = transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            frmEstonarComissaoCancelada_Confirma = retorno
            Exit Function
        End Try

        Try
            ' Affected row counts are not checked, so a codigo that matches no row still commits
            ' and returns vf True.
            cmdUsu.ExecuteNonQuery()
            cmdRef.ExecuteNonQuery()

            transacao.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        frmEstonarComissaoCancelada_Confirma = retorno
    End Function

    ''' <summary>
    ''' Deletes a commission header and all of its installments and broker split rows in one
    ''' transaction, so either all three are removed or none is.
    ''' </summary>
    Public Function frmBaixaComissao_ExcluirExtra(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmdDelCabec As New SqlCommand
        cmdDelCabec.Connection = cn
        cmdDelCabec.CommandText = "delete from com_cabec where codigo=@pcodigo"
        cmdDelCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdDelCabec.Parameters("pcodigo").Value = wn_codcabec

        Dim cmdDelPrestacao As New SqlCommand
        cmdDelPrestacao.Connection = cn
        cmdDelPrestacao.CommandText = "delete from com_parcelas where cod_cabec=@pcod_cabec"
        cmdDelPrestacao.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdDelPrestacao.Parameters("pcod_cabec").Value = wn_codcabec

        Dim cmdDelCorretores As New SqlCommand
        cmdDelCorretores.Connection = cn
        cmdDelCorretores.CommandText = "delete from com_rateio where cod_cabec=@pcod_cabec"
        cmdDelCorretores.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdDelCorretores.Parameters("pcod_cabec").Value = wn_codcabec

        Dim transacao As SqlTransaction
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmdDelCabec.Transaction = transacao
            cmdDelPrestacao.Transaction = transacao
            cmdDelCorretores.Transaction = transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            frmBaixaComissao_ExcluirExtra = retorno
            Exit Function
        End Try

        Try
            ' Rows that point to the header by cod_cabec are deleted before the header itself; if
            ' those tables reference com_cabec through foreign keys, deleting the header first
            ' would fail.
            cmdDelCorretores.ExecuteNonQuery()
            cmdDelPrestacao.ExecuteNonQuery()
            cmdDelCabec.ExecuteNonQuery()

            transacao.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        frmBaixaComissao_ExcluirExtra = retorno
    End Function
    ''' <summary>
    ''' Loads the data needed to adjust one commission header: the header row plus its installments,
    ''' broker split rows and seg_parcelas rows, each in its own table.
    ''' </summary>
    Public Function dsDadosAjusteComissaoFatura(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim ds As New DataSet
        criar_tabela("com_cabec", ds)
        criar_tabela("com_parcelas", ds)
        criar_tabela("com_rateio", ds)
        criar_tabela("seg_parcelas", ds)

        Dim da As SqlDataAdapter

        Dim cmdCabec As New SqlCommand
        cmdCabec.Connection = cn
        cmdCabec.CommandText = "select codigo,impostoretido,parcelacalculo,comissaotrab,valorcomissao from com_cabec where codigo=@pcodigo"
        cmdCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdCabec.Parameters("pcodigo").Value = wn_codcabec

        Dim cmdParcelas As New SqlCommand
        cmdParcelas.Connection = cn
        cmdParcelas.CommandText = "select codigo,vlprevisto from com_parcelas where cod_cabec=@pcod_cabec"
        cmdParcelas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdParcelas.Parameters("pcod_cabec").Value = wn_codcabec

        Dim cmdCorretores As New SqlCommand
        cmdCorretores.Connection = cn
        cmdCorretores.CommandText = "select codigo,rateio,vlprevisto from com_rateio where cod_cabec=@pcod_cabec"
        cmdCorretores.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdCorretores.Parameters("pcod_cabec").Value = wn_codcabec

        Dim cmdSeg As New SqlCommand
        cmdSeg.Connection = cn
        cmdSeg.CommandText = "select codigo,valor from seg_parcelas where cod_cabec=@pcod_cabec"
        cmdSeg.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdSeg.Parameters("pcod_cabec").Value = wn_codcabec

        Dim wn_saldo As Single = 0
        Try
            ' abrir_cnSQL is not called here; each Fill opens the closed connection and closes it
            ' again, so the four reads use four separate opens and are not one consistent
            ' snapshot.
            da = New SqlDataAdapter(cmdCabec)
            da.Fill(ds.Tables("com_cabec"))

            da = New SqlDataAdapter(cmdParcelas)
            da.Fill(ds.Tables("com_parcelas"))

            da = New SqlDataAdapter(cmdCorretores)
            da.Fill(ds.Tables("com_rateio"))

            da = New SqlDataAdapter(cmdSeg)
            da.Fill(ds.Tables("seg_parcelas"))
        Catch ex As Exception
            ' A failure in any of the four reads removes all tables, including those already
            ' filled, so the caller gets either all four tables or none.
            ds.Tables.Clear()
        End Try
        dsDadosAjusteComissaoFatura = ds

    End Function
End Module
