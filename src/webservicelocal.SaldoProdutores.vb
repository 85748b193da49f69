' Implements server-side operations for producer commissions and balances, each opening its own
' SQL Server connection from the connection string for wc_registro. The three save or edit
' functions share one pattern. They build parameterised commands, open the connection and begin a
' transaction, run the commands, then commit or roll back. They report the outcome in a one-row
' table whose "vf" flag is True only after a commit, with "mensagem" holding any error text. The
' two read functions fill a plain DataTable and, on failure, return it with its columns cleared.
Imports System.Data.SqlClient

Partial Module webservicelocal


    ''' <summary>
    ''' Writes one fatura adjustment as a single transaction: the com_cabec header, one com_parcelas
    ''' commission row, every com_rateio row in tbRateio and one seg_parcelas row. tbCabec,
    ''' tbComissao and tbParcela must each hold at least one row. Only row 0 of each is read, and
    ''' those reads run outside any Try, so an empty table raises the exception to the caller
    ''' instead of returning a message.
    ''' </summary>
    Public Function frmBaixaComissaoAjusteFatura_Salvar(ByVal wc_registro As String, ByVal tbCabec As DataTable, ByVal tbComissao As DataTable, ByVal tbRateio As DataTable, ByVal tbParcela As DataTable) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        ' The row starts as failed (vf False, empty message), so every early return reports
        ' failure unless the commit path later sets vf to True.
        Dim tbl As New SyteLio.dsRetornoWeb.retornoDataTable
        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        '// tabela Cabecalho
        Dim comcab As New SqlClient.SqlCommand
        comcab.Connection = cn
        comcab.CommandText = "update com_cabec set impostoretido=@pimpostoretido,parcelacalculo=@pparcelacalculo,comissaotrab=@pcomissaotrab,valorcomissao=@pvalorcomissao where codigo=@pcodigo"
        comcab.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        comcab.Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
        comcab.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        comcab.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        comcab.Parameters.Add("pcodigo", SqlDbType.Int)
        comcab.Parameters("pimpostoretido").Value = tbCabec.Rows(0)("impostoretido")
        comcab.Parameters("pparcelacalculo").Value = tbCabec.Rows(0)("parcelacalculo")
        comcab.Parameters("pcomissaotrab").Value = tbCabec.Rows(0)("comissaotrab")
        comcab.Parameters("pvalorcomissao").Value = tbCabec.Rows(0)("valorcomissao")
        comcab.Parameters("pcodigo").Value = tbCabec.Rows(0)("codigo")
        '//

        '// tabela comissao
        Dim comcom As New SqlClient.SqlCommand
        comcom.Connection = cn
        ' Updates one com_parcelas row; the expected value and key both come from the first row of
        ' tbComissao.
        comcom.CommandText = "update com_parcelas set vlprevisto=@pvlprevisto where codigo=@pcodigo"
        comcom.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        comcom.Parameters.Add("pcodigo", SqlDbType.Int)
        comcom.Parameters("pvlprevisto").Value = tbComissao.Rows(0)("vlprevisto")
        comcom.Parameters("pcodigo").Value = tbComissao.Rows(0)("codigo")
        '//
        '// tabela Rateio
        Dim comrat As New SqlClient.SqlCommand
        comrat.Connection = cn
        comrat.Connection = cn
        ' Parameter values are left unset here because the loop below assigns them once per rateio
        ' row before each execution.
        comrat.CommandText = "update com_rateio set vlprevisto=@pvlprevisto where codigo=@pcodigo"
        comrat.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        comrat.Parameters.Add("pcodigo", SqlDbType.Int)
        '//
        '// tabela Parcela
        Dim sparc As New SqlClient.SqlCommand
        sparc.Connection = cn
        sparc.CommandText = "update seg_parcelas set valor=@pvalor where codigo=@pcodigo"
        sparc.Parameters.Add("pvalor", SqlDbType.Decimal)
        sparc.Parameters.Add("pcodigo", SqlDbType.Int)
        sparc.Parameters("pvalor").Value = tbParcela.Rows(0)("valor")
        sparc.Parameters("pcodigo").Value = tbParcela.Rows(0)("codigo")
        '//
        '// preparação para criar a transaction
        Dim vtransaction As SqlClient.SqlTransaction
        '//

        Dim i As Integer
        ' Opening the connection and starting the transaction are kept apart from the updates so
        ' that a connection failure returns a fixed message with no rollback attempt.
        Try
            abrir_cnSQL(cn)
            vtransaction = cn.BeginTransaction

            comcab.Transaction = vtransaction
            comcom.Transaction = vtransaction
            comrat.Transaction = vtransaction
            sparc.Transaction = vtransaction

        Catch ex As Exception

            fechar_cn(cn)

            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False

            Return tbl


        End Try

        ' The header is updated first, then the commission row, every rateio row and finally the
        ' parcela. They share one transaction, so either all of them persist or none do.
        Try
            comcab.ExecuteNonQuery()
            comcom.ExecuteNonQuery()
            '// Rateio
            For i = 0 To tbRateio.Rows.Count - 1
                With tbRateio.Rows(i)
                    comrat.Parameters("pvlprevisto").Value = .Item("vlprevisto")
                    comrat.Parameters("pcodigo").Value = .Item("codigo")
                    comrat.ExecuteNonQuery()
                End With
            Next
            '//
            sparc.ExecuteNonQuery()

            vtransaction.Commit()
            fechar_cn(cn)

            '// retorno sem erro
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True

        Catch ex As Exception

            Try
                ' Rolling back can itself fail, for example when the connection has dropped. The
                ' inner Catch then closes the connection and returns a generic communication
                ' message instead of the original error.
                vtransaction.Rollback()
                fechar_cn(cn)

                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbl.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False
            End Try

        End Try

        Return tbl

    End Function

    ''' <summary>
    ''' Changes the descricao and data of one com_pagprodutor row identified by wn_codigo, using the
    ''' same open, transaction, commit or rollback pattern. A codigo that matches no row still
    ''' commits and returns vf True, because the affected-row count is not checked.
    ''' </summary>
    Public Function frmPagamentosProdutores_Editar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wd_data As Date) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbl As New dsRetornoWeb.retornoDataTable
        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "update com_pagprodutor set descricao=@pdescricao,data=@pdata where codigo=@pcodigo"
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pdescricao").Value = wc_descricao
        ' The date is passed through data12 before binding to the SmallDateTime parameter.
        cm.Parameters("pdata").Value = data12(wd_data)
        cm.Parameters("pcodigo").Value = wn_codigo

        Dim vtransaction As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            vtransaction = cn.BeginTransaction
            cm.Transaction = vtransaction

        Catch ex As Exception

            fechar_cn(cn)

            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False

            Return tbl

        End Try

        Try

            cm.ExecuteNonQuery()
            vtransaction.Commit()
            fechar_cn(cn)

            '// retorno sem erro
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True

        Catch ex As Exception

            Try
                vtransaction.Rollback()
                fechar_cn(cn)

                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbl.Rows(0)("vf") = False

            Catch ex2 As Exception
                fechar_cn(cn)

                '// erro checkup
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False


            End Try

        End Try

        Return tbl

    End Function


    ''' <summary>
    ''' Moves one com_extrato entry to a new date and then rewrites the running saldo of every entry
    ''' for the producer. Moving an entry can change its position in the statement and therefore
    ''' every balance after it. The date update, the reread and the saldo rewrites run in one
    ''' transaction.
    ''' </summary>
    Public Function frmExtratoProdutor_AlterarData(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer, ByVal wd_data As Date) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbl As New dsRetornoWeb.retornoDataTable
        Dim extrato As New DataTable("extrato")

        tbl.Rows.Add()
        tbl.Rows(0)("mensagem") = ""
        tbl.Rows(0)("vf") = False

        Dim dap As SqlDataAdapter

        '// tabela extrato
        Dim com As New SqlClient.SqlCommand
        com.Connection = cn
        ' The ordering by data, then codigo defines the statement sequence that the running
        ' balance follows; codigo breaks ties between entries on the same date.
        com.CommandText = "select codigo,tipodc,valorc,valord,saldo from com_extrato where cod_produtor=@pcod_produtor order by data,codigo"
        com.Parameters.Add("pcod_produtor", SqlDbType.Int)
        com.Parameters.Add("pcodigo", SqlDbType.Int)
        com.Parameters("pcod_produtor").Value = wn_codprodutor
        com.Parameters("pcodigo").Value = wn_codigo

        '// tabela extrato
        Dim cmdata As New SqlClient.SqlCommand
        cmdata.Connection = cn
        cmdata.CommandText = "update com_extrato set data=@pdata where codigo=@pcodigo"
        cmdata.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmdata.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdata.Parameters("pdata").Value = data12(wd_data)
        cmdata.Parameters("pcodigo").Value = wn_codigo

        '// tabela extrato
        Dim cmsaldo As New SqlClient.SqlCommand
        cmsaldo.Connection = cn
        cmsaldo.CommandText = "update com_extrato set saldo=@psaldo where codigo=@pcodigo"
        cmsaldo.Parameters.Add("psaldo", SqlDbType.Decimal)
        cmsaldo.Parameters.Add("pcodigo", SqlDbType.Int)

        '// preparação para criar a transaction
        Dim vtransaction As SqlClient.SqlTransaction

        Dim i As Integer


        ' The running balance starts at zero, so the first entry's saldo equals its own amount.
        Dim vsaldo As Decimal = 0

        Try
            abrir_cnSQL(cn)
            vtransaction = cn.BeginTransaction

            com.Transaction = vtransaction
            cmdata.Transaction = vtransaction
            cmsaldo.Transaction = vtransaction

        Catch ex As Exception

            fechar_cn(cn)

            tbl.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbl.Rows(0)("vf") = False

            Return tbl

        End Try

        Try

            ' The date must be updated before the select. The select runs in the same transaction,
            ' sees the uncommitted new date and returns the moved entry in its new position.
            cmdata.ExecuteNonQuery()

            ' The adapter uses the open connection and the transaction already attached to com.
            dap = New SqlDataAdapter(com)
            dap.Fill(extrato)

            For i = 0 To extrato.Rows.Count - 1

                With extrato.Rows(i)

                    ' A row with tipodc "D" adds valord and any other type adds valorc. For
                    ' example, a D row with valord 10 followed by a C row with valorc 5 is saved
                    ' with saldo 10, then 15.
                    If .Item("tipodc") = "D" Then
                        vsaldo += .Item("valord")
                    Else
                        vsaldo += .Item("valorc")
                    End If

                    ' Each entry is updated with the balance accumulated up to and including
                    ' itself, so the loop issues one update per extrato row.
                    cmsaldo.Parameters("psaldo").Value = vsaldo
                    cmsaldo.Parameters("pcodigo").Value = .Item("codigo")

                    cmsaldo.ExecuteNonQuery()

                End With

            Next
            '//


            vtransaction.Commit()
            fechar_cn(cn)

            '// retorno sem erro
            tbl.Rows(0)("mensagem") = ""
            tbl.Rows(0)("vf") = True

        Catch ex As Exception

            Try
                vtransaction.Rollback()
                fechar_cn(cn)

                tbl.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbl.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)

                '// erro checkup
                tbl.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbl.Rows(0)("vf") = False

            End Try

        End Try

        Return tbl

    End Function


    ''' <summary>
    ''' Lists producers with their bank and person details, then fills each row's saldo column from
    ''' that producer's latest com_extrato entry using one query per producer.
    ''' </summary>
    Public Function dsSaldoProdutores(wc_registro As String, ByVal wn_status As Integer, ByVal wn_codprodutor As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New DataTable("retorno")
        Dim dap As SqlDataAdapter

        Dim where As String = ""

        ' A nonzero producer code takes priority and ignores wn_status, and this branch adds no
        ' ordering.
        If wn_codprodutor <> 0 Then
            where = "where codprod=@pcodprod"
        Else
            ' Status 1 selects cod_status 1 and status 2 selects cod_status 0, both ordered by
            ' name. Status 3 returns every producer ordered by name. Any other value leaves the
            ' clause empty, so every producer is returned unordered.
            Select Case wn_status
                Case 1
                    where = "where cod_status=1 order by nome"

                Case 2
                    where = "where cod_status=0 order by nome"

                Case 3
                    where = "order by nome"

            End Select
        End If

        Dim com As New SqlClient.SqlCommand
        com.Connection = cn
        ' saldo starts as a constant zero column in the query, so the table has a writable saldo
        ' column for the loop below to fill.
        com.CommandText = "select codprod,nome, a_banco.descricao as descricao_banco, agencia, conta, cpfcnpj, favorecido, a_pessoa.descricao as descricao_pessoa, cast(0 as decimal) as saldo from " _
& " produtores left join a_banco on produtores.cod_banco=a_banco.codigo " _
& " left join a_pessoa on produtores.cod_pessoa=a_pessoa.codigo " _
& " " + where

        If wn_codprodutor <> 0 Then
            com.Parameters.Add("pcodprod", SqlDbType.Int)
            com.Parameters("pcodprod").Value = wn_codprodutor
        End If

        Dim dr As SqlDataReader

        Dim com_saldo As New SqlClient.SqlCommand
        com_saldo.Connection = cn
        ' The latest balance is the last entry in data, codigo order.
        com_saldo.CommandText = "select top 1 saldo from com_extrato where cod_produtor=@pcod_produtor order by data desc, codigo desc"
        com_saldo.Parameters.Add("pcod_produtor", SqlDbType.Int)


        Dim vsaldo As Decimal = 0

        Try

            abrir_cnSQL(cn)

            dap = New SqlDataAdapter(com)
            dap.Fill(dt)

            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1

                With dt.Rows(i)

                    com_saldo.Parameters("pcod_produtor").Value = .Item("codprod")

                    ' The reader must be closed before the next producer's query runs, because the
                    ' connection serves one command at a time.
                    dr = com_saldo.ExecuteReader

                    ' Reset for each producer, so a producer with no extrato entries keeps the
                    ' zero from the query rather than the previous producer's balance.
                    vsaldo = 0
                    If dr.Read() Then
                        vsaldo = dr.GetValue(0)
                    End If
                    dr.Close()

                    ' A latest saldo of exactly zero needs no write because the column already
                    ' holds zero.
                    If vsaldo <> 0 Then
                        .Item("saldo") = vsaldo
                    End If
                End With

            Next
            ' Accepting changes marks the filled saldo values as unchanged, so the returned rows
            ' carry no pending modifications.
            dt.AcceptChanges()
            fechar_cn(cn)

        Catch ex As Exception

            ' Clearing the columns on failure gives the caller an empty, columnless table in place
            ' of an error message.
            dt.Columns.Clear()

            Try
                fechar_cn(cn)
            Catch ex2 As Exception

            End Try

        End Try

        Return dt

    End Function


    ''' <summary>
    ''' Returns the bank and person details for one producer, with each missing value replaced by an
    ''' empty string through isnull.
    ''' </summary>
    Public Function frmComissoesProdutorExibirDadosBancarios(ByVal wc_registro As String, ByVal wn_codprod As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New DataTable("retorno")
        Dim dap As SqlDataAdapter

        Dim com As New SqlClient.SqlCommand
        com.Connection = cn
        com.CommandText = "select " _
& "isnull(a_banco.descricao,'') as banco," _
& "isnull(agencia,'') as agencia," _
& "isnull(conta,'') as conta," _
& "isnull(cpfcnpj,'') as cpfcnpj," _
& "isnull(favorecido,'') as favorecido," _
& "isnull(a_pessoa.descricao,'') as pessoa " _
& "from  " _
& " produtores  " _
& " left join a_banco on produtores.cod_banco=a_banco.codigo  " _
& " left join a_pessoa on produtores.cod_pessoa=a_pessoa.codigo  " _
& " where " _
& " produtores.codprod=@pcodprod"
        com.Parameters.Add("pcodprod", SqlDbType.Int)
        com.Parameters("pcodprod").Value = wn_codprod

        ' No explicit open is needed. SqlDataAdapter.Fill opens a closed connection itself and
        ' closes it again afterwards.
        Try


            dap = New SqlDataAdapter(com)
            dap.Fill(dt)

        Catch ex As Exception

            ' As in the balance listing, a failure returns a table with no columns and no message,
            ' so callers must check the column count.
            dt.Columns.Clear()
        End Try

        Return dt

    End Function

End Module
