' Reads, deletes and reverses accounts-payable notes (cp_nota) and their titles (cp_titulo),
' writes reversal credits to the account statement (cp_extrato), and produces dashboard totals.
' Every function builds its own connection from string_conexao(wc_registro), so calls share no
' state and can run in any order. Query functions fill a plain DataTable and, on any error, return
' it with its columns cleared. Write functions open the connection, run all their commands in one
' transaction and report through row 0 of a dsRetornoWeb.retornoDataTable: "vf" is True only after
' a commit, and "mensagem" carries the error text otherwise.
Imports Google.Apis.Drive.v3.Data
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraScheduler.Native

Partial Module webservicelocal


    ''' <summary>
    ''' Loads one note by its codigo together with the descriptions of its cost center, supplier,
    ''' group, subgroup and user; the adapter opens and closes the connection itself.
    ''' </summary>
    Function dsPagar_consulta_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)


        Dim retorno As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn
        ' Because every join is an inner join, a note whose cost center, supplier, group, subgroup
        ' or user row is missing is not returned at all. relacao_pedidos always comes back as an
        ' empty string column and is not filled here.
        cm.CommandText = "select cp_nota.*,cp_ccusto.descricao as ccusto_descricao, fornecedor.fantasia as fornecedor_descricao, cp_grupo.descricao as grupo_descricao, cp_subgrupo.descricao as subgrupo_descricao, usuarios.nome as usuario_descricao, '' as relacao_pedidos " &
              "from cp_nota " &
              "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo " &
              "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo " &
              "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo " &
              "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo " &
              "inner join usuarios on cp_nota.cod_usuario=usuarios.codigo " &
              "where cp_nota.codigo=@pcodigo"

        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            ' On failure the caller gets a table with no columns and no rows, so it can tell an
            ' error apart from a missing note only by checking Columns.Count.
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Counts the titles of a note whose cod_status is 2 and returns that count in the "codigo"
    ''' column of the single result row.
    ''' </summary>
    Function dsPagar_verifica_titulos_pagos(ByVal wc_registro As String, ByVal wn_codnota As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False
        retorno.Rows(0).Item("codigo") = 0

        Dim Cm As New SqlClient.SqlCommand
        Cm.Connection = cn
        ' Example: a note with four titles, two of them at cod_status 2, gives titulos_pagos = 2;
        ' a note with no titles gives 0.
        Cm.CommandText = "select count(codigo) as titulos_pagos from cp_titulo where cod_nota=@pcod_nota and cod_status=2"
        Cm.Parameters.Add("pcod_nota", SqlDbType.Int)
        Cm.Parameters("pcod_nota").Value = wn_codnota

        Dim wn_titulopagos As Integer = 0

        Dim tr As SqlClient.SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            ' If opening the connection or starting the transaction fails, the result row reports
            ' a connection message with vf False and codigo 0, and nothing is executed.
            tr = cn.BeginTransaction
            Cm.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            retorno.Rows(0).Item("codigo") = 0
            Return retorno
        End Try

        Try
            ' COUNT always returns one row, so ExecuteScalar yields a number even when the note
            ' has no titles.
            wn_titulopagos = Cm.ExecuteScalar()
            'transação concluida
            tr.Commit()
            Rotinas.fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
            ' vf is True on success even when the count is zero; callers must read "codigo" to
            ' learn whether any paid title exists.
            retorno.Rows(0).Item("codigo") = wn_titulopagos
        Catch ex As Exception
            Try
                ' The rollback sits in its own Try so that a connection that dropped mid-command
                ' still closes and still produces a message instead of throwing out of the
                ' function.
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
            End Try

        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Deletes a note and all of its titles in one transaction. It does not look at title status,
    ''' so paid titles are removed as well unless the caller checks first.
    ''' </summary>
    Function frmNotas_Excluir(ByVal wc_registro As String, ByVal wn_codnota As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim Cm As New SqlClient.SqlCommand
        Cm.Connection = cn
        Cm.CommandText = "delete from cp_nota where codigo=@pcodigo"
        Cm.Parameters.Add("pcodigo", SqlDbType.Int)
        Cm.Parameters("pcodigo").Value = wn_codnota

        Dim Cm1 As New SqlClient.SqlCommand
        Cm1.Connection = cn
        Cm1.CommandText = "delete from cp_titulo where cod_nota=@pcodigo"
        Cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        Cm1.Parameters("pcodigo").Value = wn_codnota

        Dim tr As SqlClient.SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            Cm.Transaction = tr
            Cm1.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try
            ' Titles go first and the note second, so no title row is left pointing at a removed
            ' note; if either delete throws, the rollback leaves both tables as they were.
            Cm1.ExecuteNonQuery()
            Cm.ExecuteNonQuery()

            'transação concluida
            tr.Commit()
            Rotinas.fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try

        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Searches notes by a text fragment of the note number, inclusive supplier and group code
    ''' ranges, and an emission date range, ordered by emission date.
    ''' </summary>
    Function dsPagar_consulta_cnota_filtros(ByVal wc_registro As String, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer,
                                            ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As DataTable

        'acerta datas
        wd_dtinicio = Rotinas.primeira_hora(wd_dtinicio)
        ' Both date bounds pass through the Rotinas helpers before being bound as SmallDateTime,
        ' so the filter is applied to the adjusted values rather than the raw ones.
        wd_dtfinal = Rotinas.ultima_hora(wd_dtfinal)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn
        ' The note text is wrapped in wildcards, so wc_nota "12" matches notes "120", "0012" and
        ' "A12B". Every range is inclusive: supplier codes 5 to 5 select exactly supplier 5.
        cm.CommandText = "select cp_nota.*, cp_ccusto.descricao as ccusto_descricao, fornecedor.fantasia as fornecedor_descricao, cp_grupo.descricao as grupo_descricao, cp_subgrupo.descricao as subgrupo_descricao, usuarios.nome as usuario_descricao " &
              "from cp_nota " &
              "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo " &
              "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo " &
              "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo " &
              "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo " &
              "inner join usuarios on cp_nota.cod_usuario=usuarios.codigo " &
              "where cp_nota.nota LIKE '%' + @pNota + '%' and cp_nota.cod_fornecedor >= @pcod_fornecedor1 and cp_nota.cod_fornecedor <= @pcod_fornecedor2 and cp_nota.cod_grupo >= @pcod_grupo1 and cp_nota.cod_grupo <= @pcod_grupo2 and cp_nota.dtemissao >= @pdtinicio and cp_nota.dtemissao <= @pdtfinal order by cp_nota.dtemissao"


        cm.Parameters.Add("pnota", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_fornecedor1", SqlDbType.Int)
        cm.Parameters.Add("pcod_fornecedor2", SqlDbType.Int)
        cm.Parameters.Add("pcod_grupo1", SqlDbType.Int)
        cm.Parameters.Add("pcod_grupo2", SqlDbType.Int)
        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters("pnota").Value = wc_nota
        cm.Parameters("pcod_fornecedor1").Value = wn_codfor1
        cm.Parameters("pcod_fornecedor2").Value = wn_codfor2
        cm.Parameters("pcod_grupo1").Value = wn_codgrupo1
        cm.Parameters("pcod_grupo2").Value = wn_codgrupo2
        cm.Parameters("pdtinicio").Value = wd_dtinicio
        cm.Parameters("pdtfinal").Value = wd_dtfinal

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno


    End Function

    ''' <summary>
    ''' Reverses the payment of one title. It returns the title to cod_status 1, clears its payment
    ''' fields and, when a current account is given, records wn_valor as a credit on that account's
    ''' statement with a new running balance.
    ''' </summary>
    Function frmTitulo_Pagos_Estorno(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim Cm As New SqlClient.SqlCommand
        Cm.Connection = cn
        ' Only @pcodigo is referenced by this statement; the payment date, write-off date,
        ' account, payment form, interest and paid amount are all set to null.
        Cm.CommandText = "update cp_titulo set cod_status=1,dtpagamento=null,dtbaixa=null,cod_cc=null,cod_formapagto=null,vljuros=null,vlpago=null where codigo=@pcodigo"
        Cm.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
        Cm.Parameters.Add("pdtbaixa", SqlDbType.SmallDateTime)
        Cm.Parameters.Add("pcodigo", SqlDbType.Int)
        Cm.Parameters("pdtpagamento").Value = data12(Today)
        Cm.Parameters("pdtbaixa").Value = data12(Today)
        Cm.Parameters("pcodigo").Value = wn_codigo

        Dim wn_saldo_insert As Decimal = 0

        'validação saldo da conta on saldo do cc genérico

        Dim Cm_saldo As New SqlClient.SqlCommand
        Cm_saldo.Connection = cn
        ' The account's current balance is taken from its statement row with the highest codigo,
        ' which makes the insert order of cp_extrato the source of the running balance.
        Cm_saldo.CommandText = "select top 1 saldo from cp_extrato where cod_cc=@pcod_cc order by codigo desc"

        Cm_saldo.Parameters.Add("pcod_cc", SqlDbType.Int)

        Dim dr_verifica As SqlClient.SqlDataReader

        Dim Cm_extrato As New SqlClient.SqlCommand
        Cm_extrato.Connection = cn
        Cm_extrato.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_titulo,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_titulo,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"

        Cm_extrato.Parameters.Add("pdescricao", SqlDbType.VarChar)
        Cm_extrato.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        Cm_extrato.Parameters.Add("phora", SqlDbType.VarChar)
        Cm_extrato.Parameters.Add("pcod_cc", SqlDbType.Int)
        Cm_extrato.Parameters.Add("pcod_titulo", SqlDbType.Int)
        Cm_extrato.Parameters.Add("pcod_usuario", SqlDbType.Int)
        Cm_extrato.Parameters.Add("ptipodc", SqlDbType.VarChar)
        Cm_extrato.Parameters.Add("pvalorc", SqlDbType.Decimal)
        Cm_extrato.Parameters.Add("pvalord", SqlDbType.Decimal)
        Cm_extrato.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim tr As SqlClient.SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            Cm.Transaction = tr
            Cm_saldo.Transaction = tr
            Cm_extrato.Transaction = tr

        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try
            Cm.ExecuteNonQuery()

            ' A zero account code skips the statement entry entirely; the title is still reversed
            ' and the transaction still commits.
            If wn_codcc <> 0 Then

                'EXTRATO

                'Saldo do C.C cp_extrato genérico
                wn_saldo_insert = 0
                Cm_saldo.Parameters("pcod_cc").Value = wn_codcc
                ' The balance is read inside the same transaction as the update, so the new
                ' statement row is based on the balance this transaction sees.
                dr_verifica = Cm_saldo.ExecuteReader
                If dr_verifica.Read Then
                    wn_saldo_insert = dr_verifica.GetDecimal(0)
                End If
                ' The reader must be closed before Cm_extrato runs, because the connection cannot
                ' execute another command while a reader is open on it.
                dr_verifica.Close()

                'saldo
                wn_saldo_insert += wn_valor


                Cm_extrato.Parameters("pdescricao").Value = wc_descricao
                Cm_extrato.Parameters("pdata").Value = data12(Today)
                ' The time is stored as text, built from the current hour and minute, each passed
                ' through strzeron with width 2 and joined by a colon.
                Cm_extrato.Parameters("phora").Value = strzeron(Hour(Now()), 2) & ":" & strzeron(Minute(Now()), 2)
                Cm_extrato.Parameters("pcod_cc").Value = wn_codcc
                Cm_extrato.Parameters("pcod_titulo").Value = wn_codigo
                Cm_extrato.Parameters("pcod_usuario").Value = wn_codusuario
                ' A reversal is written as a credit: tipodc "C", the amount in valorc and zero in
                ' valord.
                Cm_extrato.Parameters("ptipodc").Value = "C"
                Cm_extrato.Parameters("pvalorc").Value = wn_valor
                Cm_extrato.Parameters("pvalord").Value = 0
                ' Worked example: last statement balance 500.00 and wn_valor 120.00 give a saldo
                ' of 620.00; with no earlier row for the account the balance starts at 0 and the
                ' saldo is 120.00. A null saldo in the last row makes GetDecimal throw, which
                ' rolls back the title update too.
                Cm_extrato.Parameters("psaldo").Value = wn_saldo_insert

                Cm_extrato.ExecuteNonQuery()

            End If

            'transação concluida
            tr.Commit()
            Rotinas.fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try

        End Try

        Return retorno

    End Function

#Region "Dashboard"

    ''' <summary>
    ''' Returns daily totals for titles of notes whose cost center lies in the inclusive range
    ''' wn_centro1 to wn_centro2, one row per date in ascending order.
    ''' </summary>
    Function dsPagar_acumulado_dia(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer,
                                   ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As DataTable

        'acerta datas
        wd_dtinicio = Rotinas.primeira_hora(wd_dtinicio)
        wd_dtfinal = Rotinas.ultima_hora(wd_dtfinal)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn

        ' wn_tipo 1 sums the original value of open titles (cod_status 1) by due date; wn_tipo 2
        ' sums the paid value of paid titles (cod_status 2) by payment date. Any other value
        ' leaves CommandText empty, so Fill fails and the caller gets a column-less table.
        Select Case wn_tipo
            Case 1
                ' The title dates are cast to Date before comparison, while grouping uses the full
                ' stored value, so two titles on the same day with different stored times produce
                ' separate rows. The acumulado column is returned as zero in every row and nothing
                ' here fills it.
                cm.CommandText = "select sum(vloriginal) as valor,dtvencimento as data,cast(0 as decimal) as acumulado from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where cod_status=1 and cast(dtvencimento as Date)>= @pdtinicio and cast(dtvencimento as Date)<= @pdtfinal and cp_nota.cod_ccusto>=@pcentro1 and cp_nota.cod_ccusto<=@pcentro2 group by dtvencimento order by dtvencimento"
            Case 2
                cm.CommandText = "select sum(vlpago) as valor,dtpagamento as data,cast(0 as decimal) as acumulado from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where cod_status=2 and cast(dtpagamento as Date)>= @pdtinicio and cast(dtpagamento as Date)<= @pdtfinal and cp_nota.cod_ccusto>=@pcentro1 and cp_nota.cod_ccusto<=@pcentro2 group by dtpagamento order by dtpagamento"
        End Select

        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pcentro1", SqlDbType.Int)
        cm.Parameters.Add("pcentro2", SqlDbType.Int)
        cm.Parameters("pdtinicio").Value = wd_dtinicio
        cm.Parameters("pdtfinal").Value = wd_dtfinal
        cm.Parameters("pcentro1").Value = wn_centro1
        cm.Parameters("pcentro2").Value = wn_centro2

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Returns totals per group for the same two modes as the daily query, restricted to the
    ''' inclusive cost center range and ordered by group description.
    ''' </summary>
    Function dsPagar_grafico_grupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer,
                                   ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As DataTable

        'acerta datas
        wd_dtinicio = Rotinas.primeira_hora(wd_dtinicio)
        wd_dtfinal = Rotinas.ultima_hora(wd_dtfinal)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn

        Select Case wn_tipo
            Case 1
                ' Grouping is by description, not by code, so two groups sharing one description
                ' are merged into a single total. Here the raw title dates are compared with the
                ' adjusted bounds, without casting to Date.
                cm.CommandText = "select sum(vloriginal) as valor,cp_grupo.descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo where cod_status=1 and dtvencimento >= @pdtinicio and dtvencimento <= @pdtfinal and cp_nota.cod_ccusto>=@pcentro1 and cp_nota.cod_ccusto<=@pcentro2 group by cp_grupo.descricao order by cp_grupo.descricao"
            Case 2
                cm.CommandText = "select sum(vlpago) as valor,cp_grupo.descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo where cod_status=2 and dtpagamento >= @pdtinicio and dtpagamento <= @pdtfinal and cp_nota.cod_ccusto>=@pcentro1 and cp_nota.cod_ccusto<=@pcentro2 group by cp_grupo.descricao order by cp_grupo.descricao"
        End Select

        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pcentro1", SqlDbType.Int)
        cm.Parameters.Add("pcentro2", SqlDbType.Int)
        cm.Parameters("pdtinicio").Value = wd_dtinicio
        cm.Parameters("pdtfinal").Value = wd_dtfinal
        cm.Parameters("pcentro1").Value = wn_centro1
        cm.Parameters("pcentro2").Value = wn_centro2

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Returns totals per subgroup for notes of exactly one group, with the same two modes and cost
    ''' center range as the group query.
    ''' </summary>
    Function dsPagar_grafico_subgrupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer,
                                      ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As DataTable

        'acerta datas
        wd_dtinicio = Rotinas.primeira_hora(wd_dtinicio)
        wd_dtfinal = Rotinas.ultima_hora(wd_dtfinal)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn

        Select Case wn_tipo
            Case 1
                ' Only notes whose cod_grupo equals wn_codgrupo are summed, which lets a chart
                ' drill down from one group bar into its subgroups.
                cm.CommandText = "select sum(vloriginal) as valor,cp_subgrupo.descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo where cod_status=1 and cp_nota.cod_grupo=@pcod_grupo and dtvencimento >= @pdtinicio and dtvencimento <= @pdtfinal and cp_nota.cod_ccusto>=@pcentro1 and cp_nota.cod_ccusto<=@pcentro2 group by cp_subgrupo.descricao order by cp_subgrupo.descricao"
            Case 2
                cm.CommandText = "select sum(vlpago) as valor,cp_subgrupo.descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo where cod_status=2 and cp_nota.cod_grupo=@pcod_grupo and dtpagamento >= @pdtinicio and dtpagamento <= @pdtfinal and cp_nota.cod_ccusto>=@pcentro1 and cp_nota.cod_ccusto<=@pcentro2 group by cp_subgrupo.descricao order by cp_subgrupo.descricao"
        End Select

        cm.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pcentro1", SqlDbType.Int)
        cm.Parameters.Add("pcentro2", SqlDbType.Int)
        cm.Parameters("pcod_grupo").Value = wn_codgrupo
        cm.Parameters("pdtinicio").Value = wd_dtinicio
        cm.Parameters("pdtfinal").Value = wd_dtfinal
        cm.Parameters("pcentro1").Value = wn_centro1
        cm.Parameters("pcentro2").Value = wn_centro2

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Returns totals per cost center over the date range, using the same two modes as the other
    ''' dashboard queries.
    ''' </summary>
    Function dsPagar_grafico_centrocusto(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer) As DataTable

        'acerta datas
        wd_dtinicio = Rotinas.primeira_hora(wd_dtinicio)
        wd_dtfinal = Rotinas.ultima_hora(wd_dtfinal)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn

        Select Case wn_tipo
            Case 1
                ' Unlike the other dashboard queries there is no cost center range here, since
                ' every cost center gets its own row; rows are grouped and ordered by cost center
                ' description.
                cm.CommandText = "select sum(vloriginal) as valor,cp_ccusto.descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo where cod_status=1 and dtvencimento >= @pdtinicio and dtvencimento <= @pdtfinal group by cp_ccusto.descricao order by cp_ccusto.descricao"
            Case 2
                cm.CommandText = "select sum(vlpago) as valor,cp_ccusto.descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo where cod_status=2 and dtpagamento >= @pdtinicio and dtpagamento <= @pdtfinal group by cp_ccusto.descricao order by cp_ccusto.descricao"
        End Select

        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters("pdtinicio").Value = wd_dtinicio
        cm.Parameters("pdtfinal").Value = wd_dtfinal

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

#End Region


End Module
