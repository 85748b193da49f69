' Serves the accounts-payable administration calls of a web service module. It posts and edits
' bank-account statement entries, builds a yearly report of paid titles, cancels open titles,
' toggles a default flag, saves cost centres and moves notes between group/subgroup pairs. Each
' writing method builds parameterised commands on one connection from string_conexao, opens it,
' begins a transaction, runs the writes, then commits and closes. Each reports its outcome in a
' one-row return table whose mensagem and vf columns carry the result. The two statement methods
' share a running-balance pass that re-reads every entry of the account in date-then-code order
' and rewrites each saldo in the same transaction. The report method instead lets the adapter
' manage the connection and signals failure by returning a table with no columns.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Partial Module webservicelocal

    ''' <summary>
    ''' Inserts a debit or credit entry into an account's statement, then recalculates the saldo of
    ''' every entry in that account, all in one transaction. vf becomes True only after the commit
    ''' succeeds; otherwise mensagem holds the error text.
    ''' </summary>
    Public Function frmContaCorrente_LancarADM(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date) As DataTable
        Dim cn As New SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        ' The return table gets its single row up front with vf False, so every early exit reports
        ' failure unless it overwrites these values.
        Dim rt As New dsRetornoWeb.retornoDataTable()
        Dim dt_extrato As New DataTable("extrato")
        rt.Rows.Add()
        rt.Rows(0)("mensagem") = ""
        rt.Rows(0)("vf") = False
        Dim cm_insertextrato As New SqlCommand
        cm_insertextrato.Connection = cn
        cm_insertextrato.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cm_insertextrato.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_insertextrato.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_insertextrato.Parameters.Add("phora", SqlDbType.VarChar)
        cm_insertextrato.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm_insertextrato.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_insertextrato.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cm_insertextrato.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cm_insertextrato.Parameters.Add("pvalord", SqlDbType.Decimal)
        cm_insertextrato.Parameters.Add("psaldo", SqlDbType.Decimal)
        ' Ordering by data and then codigo fixes the order of the running balance. Entries on the
        ' same day are summed in code order, so a backdated entry changes the saldo of every later
        ' row.
        Dim cm_buscar_trans_conta As New SqlCommand With {
            .Connection = cn,
            .CommandText = "select codigo,tipodc,valorc,valord from cp_extrato where cod_cc=@pcod_cc order by cp_extrato.data,cp_extrato.codigo"
        }
        cm_buscar_trans_conta.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm_buscar_trans_conta.Parameters("pcod_cc").Value = wn_codcc
        Dim cm_saldizaconta As New SqlCommand With {
            .Connection = cn,
            .CommandText = "update cp_extrato set saldo=@psaldo where codigo=@pcodigo"
        }
        cm_saldizaconta.Parameters.Add("psaldo", SqlDbType.Decimal)
        cm_saldizaconta.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim _Transacao As SqlTransaction
        Dim trans_extrato As SqlDataAdapter
        Dim ln_qt_trans As Integer, ln_saldo As Decimal
        ' The balance starts at zero, so each saldo is the plain sum of the account's entries up
        ' to that row, with no opening balance read from elsewhere.
        ln_saldo = 0
        ' Opening the connection and starting the transaction sit in their own Try, so a
        ' connection failure returns a fixed message before any command runs. Every command must
        ' be enlisted in the transaction, because SqlClient refuses to run an unenlisted command
        ' on a connection with a pending local transaction.
        Try
            abrir_cnSQL(cn)
            _Transacao = cn.BeginTransaction()
            cm_insertextrato.Transaction = _Transacao
            cm_buscar_trans_conta.Transaction = _Transacao
            cm_saldizaconta.Transaction = _Transacao
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0)("vf") = False
            Return rt
        End Try
        Try
            cm_insertextrato.Parameters("pdescricao").Value = wc_descricao
            cm_insertextrato.Parameters("pdata").Value = data12(wd_datalanca)
            ' The time comes from the server clock when the call runs, not from wd_datalanca; only
            ' the date follows the caller.
            cm_insertextrato.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cm_insertextrato.Parameters("pcod_cc").Value = wn_codcc
            cm_insertextrato.Parameters("pcod_usuario").Value = wn_codusuario
            cm_insertextrato.Parameters("ptipodc").Value = wc_tipodc
            ' Only "D" counts as a debit. Any other wc_tipodc, including an empty one, is stored
            ' as a credit with the amount in valorc.
            If wc_tipodc = "D" Then
                cm_insertextrato.Parameters("pvalorc").Value = 0
                cm_insertextrato.Parameters("pvalord").Value = wn_valor
            Else
                cm_insertextrato.Parameters("pvalorc").Value = wn_valor
                cm_insertextrato.Parameters("pvalord").Value = 0
            End If
            ' The new row starts with a zero balance. The pass below overwrites it, because the
            ' select runs inside the same transaction and already sees the inserted row.
            cm_insertextrato.Parameters("psaldo").Value = 0
            cm_insertextrato.ExecuteNonQuery()
            trans_extrato = New SqlDataAdapter(cm_buscar_trans_conta)
            trans_extrato.Fill(dt_extrato)
            ' Worked example: entries C 100, D 30 and C 50, in that order, get saldo 100, 70 and
            ' 120. Each row is updated by its own statement, so an account with n entries costs n
            ' round trips. A null in the used amount column raises an error, which rolls back the
            ' whole posting.
            For ln_qt_trans = 0 To dt_extrato.Rows.Count - 1
                With dt_extrato.Rows(ln_qt_trans)
                    ' Here too only "D" subtracts; every other tipodc adds valorc, matching the
                    ' insert rule above.
                    If .Item("tipodc") = "D" Then
                        ln_saldo -= .Item("valord")
                    Else
                        ln_saldo += .Item("valorc")
                    End If
                    cm_saldizaconta.Parameters("psaldo").Value = ln_saldo
                    cm_saldizaconta.Parameters("pcodigo").Value = .Item("codigo")
                    cm_saldizaconta.ExecuteNonQuery()
                End With
            Next
            _Transacao.Commit()
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = ""
            rt.Rows(0)("vf") = True
        Catch ex As Exception
            ' Any failure after the transaction began, including one in the balance pass, also
            ' rolls back the insert. If the rollback itself throws, the caller gets a generic
            ' connection message instead of the text from mensagem_erro_comum.
            Try
                _Transacao.Rollback()
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0)("vf") = False
            Catch Exc As Exception
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0)("vf") = False
            End Try
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' Edits the statement entry identified by wn_codigoextrato. With wl_alteradatavalor False,
    ''' only the description and user change. With True, the amount and date are also rewritten on
    ''' the side chosen by wn_tipodc, and the whole account's balances are recomputed.
    ''' </summary>
    Public Function frmContaCorrente_EditarADM(ByVal wc_registro As String, ByVal wn_codigoextrato As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date, ByVal wl_alteradatavalor As Boolean) As DataTable
        Dim cn As New SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim rt As New dsRetornoWeb.retornoDataTable()
        Dim dt_extrato As New DataTable("extrato")
        rt.Rows.Add()
        rt.Rows(0)("mensagem") = ""
        rt.Rows(0)("vf") = False
        ' There are three update variants. SD touches only descricao and cod_usuario, C also sets
        ' valorc and data, and D also sets valord and data. None of them changes the entry's
        ' tipodc.
        Dim cm_updateextratoSD As New SqlCommand
        cm_updateextratoSD.Connection = cn
        cm_updateextratoSD.CommandText = "update cp_extrato set descricao=@pdescricao,cod_usuario=@pcod_usuario where codigo=@pcodigo"
        cm_updateextratoSD.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_updateextratoSD.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_updateextratoSD.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm_updateextratoC As New SqlCommand
        cm_updateextratoC.Connection = cn
        cm_updateextratoC.CommandText = "update cp_extrato set descricao=@pdescricao,cod_usuario=@pcod_usuario,valorc=@pvalorc,data=@pdata where codigo=@pcodigo"
        cm_updateextratoC.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_updateextratoC.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_updateextratoC.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cm_updateextratoC.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_updateextratoC.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm_updateextratoD As New SqlCommand
        cm_updateextratoD.Connection = cn
        cm_updateextratoD.CommandText = "update cp_extrato set descricao=@pdescricao,cod_usuario=@pcod_usuario,valord=@pvalord,data=@pdata where codigo=@pcodigo"
        cm_updateextratoD.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_updateextratoD.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_updateextratoD.Parameters.Add("pvalord", SqlDbType.Decimal)
        cm_updateextratoD.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_updateextratoD.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm_buscar_trans_conta As New SqlCommand With {
            .Connection = cn,
            .CommandText = "select codigo,tipodc,valorc,valord from cp_extrato where cod_cc=@pcod_cc order by cp_extrato.data,cp_extrato.codigo"
        }
        cm_buscar_trans_conta.Parameters.Add("pcod_cc", SqlDbType.Int)
        ' wn_codcc only selects which account is re-balanced, while the entry to edit is found by
        ' its code alone. The two must belong to the same account for the recalculation to cover
        ' the edited row.
        cm_buscar_trans_conta.Parameters("pcod_cc").Value = wn_codcc
        Dim cm_saldizaconta As New SqlCommand With {
            .Connection = cn,
            .CommandText = "update cp_extrato set saldo=@psaldo where codigo=@pcodigo"
        }
        cm_saldizaconta.Parameters.Add("psaldo", SqlDbType.Decimal)
        cm_saldizaconta.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim _Transacao As SqlTransaction
        Dim trans_extrato As SqlDataAdapter
        Dim ln_qt_trans As Integer, ln_saldo As Decimal
        ln_saldo = 0
        Try
            abrir_cnSQL(cn)
            _Transacao = cn.BeginTransaction()
            cm_updateextratoSD.Transaction = _Transacao
            cm_updateextratoC.Transaction = _Transacao
            cm_updateextratoD.Transaction = _Transacao
            cm_buscar_trans_conta.Transaction = _Transacao
            cm_saldizaconta.Transaction = _Transacao
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0)("vf") = False
            Return rt
        End Try
        Try
            ' There is no balance pass on this path, because amounts and dates stay the same and
            ' the stored saldo values remain valid.
            If wl_alteradatavalor = False Then
                cm_updateextratoSD.Parameters("pdescricao").Value = wc_descricao
                cm_updateextratoSD.Parameters("pcod_usuario").Value = wn_codusuario
                cm_updateextratoSD.Parameters("pcodigo").Value = wn_codigoextrato
                cm_updateextratoSD.ExecuteNonQuery()
            Else
                ' Only "C" writes valorc; any other value, including "D" and an empty one, writes
                ' valord.
                If wn_tipodc = "C" Then
                    cm_updateextratoC.Parameters("pdescricao").Value = wc_descricao
                    cm_updateextratoC.Parameters("pcod_usuario").Value = wn_codusuario
                    cm_updateextratoC.Parameters("pvalorc").Value = wn_valor
                    cm_updateextratoC.Parameters("pdata").Value = data12(wd_datalanca)
                    cm_updateextratoC.Parameters("pcodigo").Value = wn_codigoextrato
                    cm_updateextratoC.ExecuteNonQuery()
                Else
                    cm_updateextratoD.Parameters("pdescricao").Value = wc_descricao
                    cm_updateextratoD.Parameters("pcod_usuario").Value = wn_codusuario
                    cm_updateextratoD.Parameters("pvalord").Value = wn_valor
                    cm_updateextratoD.Parameters("pdata").Value = data12(wd_datalanca)
                    cm_updateextratoD.Parameters("pcodigo").Value = wn_codigoextrato
                    cm_updateextratoD.ExecuteNonQuery()
                End If
                ' This is the same running-balance pass as in frmContaCorrente_LancarADM. A
                ' changed date can move the entry within the data, codigo order and so shift the
                ' saldo of the rows between its old and new positions.
                trans_extrato = New SqlDataAdapter(cm_buscar_trans_conta)
                trans_extrato.Fill(dt_extrato)
                For ln_qt_trans = 0 To dt_extrato.Rows.Count - 1
                    With dt_extrato.Rows(ln_qt_trans)
                        If .Item("tipodc") = "D" Then
                            ln_saldo -= .Item("valord")
                        Else
                            ln_saldo += .Item("valorc")
                        End If
                        cm_saldizaconta.Parameters("psaldo").Value = ln_saldo
                        cm_saldizaconta.Parameters("pcodigo").Value = .Item("codigo")
                        cm_saldizaconta.ExecuteNonQuery()
                    End With
                Next
            End If
            _Transacao.Commit()
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = ""
            rt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                _Transacao.Rollback()
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0)("vf") = False
            Catch Exc As Exception
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0)("vf") = False
            End Try
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' Returns every paid title (cod_status 2) whose payment falls in year wn_ano, with its group
    ''' and subgroup names and keys, ordered by payment date. A zero cost centre or supplier means
    ''' that column is not filtered.
    ''' </summary>
    Public Function dsPagar_consulta_anual(ByVal wc_registro As String, ByVal wn_codfor As Integer, ByVal wn_ccusto As Integer, ByVal wn_ano As Integer) As DataTable
        Dim cn As New SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim dt_retorno As New DataTable("retorno")
        Dim ad_movimento As SqlDataAdapter
        Dim _where As String
        ' Example: wn_ccusto 5 and wn_codfor 0 give "cp_titulo.cod_status = 2 and
        ' cp_nota.cod_ccusto=@pcod_ccusto", and only pano and pcod_ccusto are added below. Each
        ' parameter is added under the same condition as its fragment, so placeholders and
        ' parameters stay paired.
        _where = "cp_titulo.cod_status = 2"
        If wn_ccusto <> 0 Then
            _where &= " and cp_nota.cod_ccusto=@pcod_ccusto"
        End If
        If wn_codfor <> 0 Then
            _where &= " and cp_nota.cod_fornecedor=@pcod_fornecedor"
        End If
        ' The inner joins drop any note whose cost centre, group, subgroup or supplier has no
        ' matching row, even when that column is not filtered.
        Dim cm_cp As New SqlCommand With {
            .Connection = cn,
            .CommandText = "select cp_titulo.dtpagamento,cp_titulo.vlpago,cp_grupo.descricao as nomegrupo,cp_subgrupo.descricao as descrconta,cp_grupo.codigo as chavegrupo,cp_subgrupo.codigo as chaveconta from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo where year(cp_titulo.dtpagamento)=@pano and " & _where & " order by cp_titulo.dtpagamento"
        }
        cm_cp.Parameters.Add("pano", SqlDbType.Int)
        cm_cp.Parameters("pano").Value = wn_ano
        If wn_ccusto <> 0 Then
            cm_cp.Parameters.Add("pcod_ccusto", SqlDbType.Int)
            cm_cp.Parameters("pcod_ccusto").Value = wn_ccusto
        End If
        If wn_codfor <> 0 Then
            cm_cp.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
            cm_cp.Parameters("pcod_fornecedor").Value = wn_codfor
        End If
        ' The connection is never opened here, because SqlDataAdapter.Fill opens a closed
        ' connection itself and closes it afterwards.
        Try
            ad_movimento = New SqlDataAdapter(cm_cp)
            ad_movimento.Fill(dt_retorno)
        Catch ex As Exception
            ' On failure the caller gets a table stripped of its columns rather than an exception.
            ' A year with no payments still returns the column set with zero rows.
            dt_retorno.Columns.Clear()
        End Try
        Return dt_retorno
    End Function

    ''' <summary>
    ''' Cancels every still-open title (cod_status 1) of note wn_codigo, setting status 3 and
    ''' stamping today as both the payment and write-off date. Titles in other statuses are left
    ''' alone. If none are open, the update affects no rows and vf is still True.
    ''' </summary>
    Public Function frmTitulo_Pagar_Cancelar_em_Aberto(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim rt As New dsRetornoWeb.retornoDataTable()
        rt.Rows.Add()
        rt.Rows(0)("mensagem") = ""
        rt.Rows(0)("vf") = False
        Dim cm_titulo As New SqlCommand
        cm_titulo.Connection = cn
        cm_titulo.CommandText = "update cp_titulo set cod_status=3,dtpagamento=@pdtpagamento,dtbaixa=@pdtbaixa where cod_nota=@pcod_nota and cod_status=1"
        cm_titulo.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
        cm_titulo.Parameters.Add("pdtbaixa", SqlDbType.SmallDateTime)
        cm_titulo.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm_titulo.Parameters("pdtpagamento").Value = data12(Today)
        cm_titulo.Parameters("pdtbaixa").Value = data12(Today)
        cm_titulo.Parameters("pcod_nota").Value = wn_codigo
        Dim _Transacao As SqlTransaction
        Try
            abrir_cnSQL(cn)
            _Transacao = cn.BeginTransaction()
            cm_titulo.Transaction = _Transacao
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0)("vf") = False
            Return rt
        End Try
        Try
            cm_titulo.ExecuteNonQuery()
            _Transacao.Commit()
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = ""
            rt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                _Transacao.Rollback()
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0)("vf") = False
            Catch Exc As Exception
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0)("vf") = False
            End Try
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' Sets the padrao bit of row wn_codigo in the table named by wc_tabela. A table name cannot be
    ''' passed as a parameter, so it is checked against an identifier pattern before being spliced
    ''' into the SQL.
    ''' </summary>
    Public Function frmCP_LocalTitulo_CCusto_Padrao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_padrao As Boolean, ByVal wc_tabela As String) As DataTable
        Dim cn As New SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim rt As New dsRetornoWeb.retornoDataTable()
        rt.Rows.Add()
        rt.Rows(0)("mensagem") = ""
        rt.Rows(0)("vf") = False
        ' The pattern accepts a letter or underscore followed by letters, digits, underscores or
        ' dots. "cp_local" and "dbo.cp_ccusto" pass, while "cp local", an empty name or Nothing
        ' (turned into "" by If) return "Tabela inválida." without touching the database.
        If Not Regex.IsMatch(If(wc_tabela, ""), "^[A-Za-z_][A-Za-z0-9_.]*$") Then
            rt.Rows(0)("mensagem") = "Tabela inválida."
            rt.Rows(0)("vf") = False
            Return rt
        End If
        Dim cm_localcc As New SqlCommand With {
            .Connection = cn,
            .CommandText = "update " & wc_tabela & " set padrao=@ppadrao where codigo=@pcodigo"
        }
        ' Only the chosen row's flag is written; padrao on the table's other rows is left as it
        ' is.
        cm_localcc.Parameters.Add("ppadrao", SqlDbType.Bit)
        cm_localcc.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_localcc.Parameters("ppadrao").Value = wl_padrao
        cm_localcc.Parameters("pcodigo").Value = wn_codigo
        Dim _Transacao As SqlTransaction
        Try
            abrir_cnSQL(cn)
            _Transacao = cn.BeginTransaction()
            cm_localcc.Transaction = _Transacao
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0)("vf") = False
            Return rt
        End Try
        Try
            cm_localcc.ExecuteNonQuery()
            _Transacao.Commit()
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = ""
            rt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                _Transacao.Rollback()
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0)("vf") = False
            Catch Exc As Exception
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0)("vf") = False
            End Try
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' Saves a cost centre: a wn_codigo of 0 inserts a new cp_ccusto with the description, and any
    ''' other value renames that code. Both commands are built up front, but only one runs. An
    ''' update on a code that does not exist affects no rows and still reports success.
    ''' </summary>
    Public Function frmCP_Ccusto_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As DataTable
        Dim cn As New SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim rt As New dsRetornoWeb.retornoDataTable()
        rt.Rows.Add()
        rt.Rows(0)("mensagem") = ""
        rt.Rows(0)("vf") = False
        Dim cm_ccusto_i As New SqlCommand
        cm_ccusto_i.Connection = cn
        cm_ccusto_i.CommandText = "insert into cp_ccusto (descricao) values (@pdescricao)"
        cm_ccusto_i.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_ccusto_i.Parameters("pdescricao").Value = wc_descricao
        Dim cm_ccusto_u As New SqlCommand
        cm_ccusto_u.Connection = cn
        cm_ccusto_u.CommandText = "update cp_ccusto set descricao=@pdescricao where codigo=@pcodigo"
        cm_ccusto_u.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_ccusto_u.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_ccusto_u.Parameters("pdescricao").Value = wc_descricao
        cm_ccusto_u.Parameters("pcodigo").Value = wn_codigo
        Dim _Transacao As SqlTransaction
        Try
            abrir_cnSQL(cn)
            _Transacao = cn.BeginTransaction()
            cm_ccusto_i.Transaction = _Transacao
            cm_ccusto_u.Transaction = _Transacao
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0)("vf") = False
            Return rt
        End Try
        Try
            If wn_codigo = 0 Then
                cm_ccusto_i.ExecuteNonQuery()
            Else
                cm_ccusto_u.ExecuteNonQuery()
            End If
            _Transacao.Commit()
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = ""
            rt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                _Transacao.Rollback()
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0)("vf") = False
            Catch Exc As Exception
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0)("vf") = False
            End Try
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' Moves every note filed under the origin group and subgroup pair to the destination pair in
    ''' one update. The pair is matched as a whole, so notes with the origin subgroup under another
    ''' group stay put. When no notes match, vf is still True.
    ''' </summary>
    Public Function frmCP_TransferenciaSubgrupo(ByVal wc_registro As String, ByVal wn_GrupoOrigem As Integer, ByVal wn_SubgrupoOrigem As Integer, ByVal wn_GrupoDestino As Integer, ByVal wn_SubgrupoDestino As Integer) As DataTable
        Dim cn As New SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim rt As New dsRetornoWeb.retornoDataTable()
        rt.Rows.Add()
        rt.Rows(0)("mensagem") = ""
        rt.Rows(0)("vf") = False
        Dim cm_transferirsubgrupo As New SqlCommand
        cm_transferirsubgrupo.Connection = cn
        cm_transferirsubgrupo.CommandText = "update cp_nota set cod_grupo=@pgrupodestino,cod_subgrupo=@psubgrupodestino where cod_grupo=@pgrupoorigem and cod_subgrupo=@psubgrupoorigem"
        cm_transferirsubgrupo.Parameters.Add("pgrupodestino", SqlDbType.Int)
        cm_transferirsubgrupo.Parameters.Add("psubgrupodestino", SqlDbType.Int)
        cm_transferirsubgrupo.Parameters.Add("pgrupoorigem", SqlDbType.Int)
        cm_transferirsubgrupo.Parameters.Add("psubgrupoorigem", SqlDbType.Int)
        cm_transferirsubgrupo.Parameters("pgrupodestino").Value = wn_GrupoDestino
        cm_transferirsubgrupo.Parameters("psubgrupodestino").Value = wn_SubgrupoDestino
        cm_transferirsubgrupo.Parameters("pgrupoorigem").Value = wn_GrupoOrigem
        cm_transferirsubgrupo.Parameters("psubgrupoorigem").Value = wn_SubgrupoOrigem
        Dim _Transacao As SqlTransaction
        Try
            abrir_cnSQL(cn)
            _Transacao = cn.BeginTransaction()
            cm_transferirsubgrupo.Transaction = _Transacao
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0)("vf") = False
            Return rt
        End Try
        Try
            cm_transferirsubgrupo.ExecuteNonQuery()
            _Transacao.Commit()
            fechar_cn(cn)
            rt.Rows(0)("mensagem") = ""
            rt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                _Transacao.Rollback()
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0)("vf") = False
            Catch Exc As Exception
                fechar_cn(cn)
                rt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0)("vf") = False
            End Try
        End Try
        Return rt
    End Function
End Module
