' Each public function reads or writes the accounts-payable data (titles, the account ledger
' cp_extrato, receivable installments and supplier records) through a SQL Server connection built
' from string_conexao for the given wc_registro. The read functions hand the command to a
' SqlDataAdapter, which opens and closes the connection itself. On any exception they return the
' table with no columns, or the DataSet with no tables, so callers detect failure by the empty
' schema. The two ledger writers open the connection explicitly and work inside one transaction.
' They report through a single-row retorno table whose vf becomes True only after commit. Both
' keep the running balance in the saldo column: posting adds to the saldo of the row with the
' highest codigo, while deletion recomputes every row's saldo from zero in data,codigo order.
Partial Module webservicelocal


    ''' <summary>
    ''' Returns one account's ledger rows whose data falls between the two bounds, both inclusive,
    ''' with the user's name and, for entries linked to a title, that title's payment date. The
    ''' inner join on usuarios drops entries with no matching user. The left join keeps entries
    ''' without a title, leaving dtpagamento null.
    ''' </summary>
    Public Function dsPagar_extrato_cc(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer) As DataTable
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)
        Dim cn As New SqlClient.SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand With {
            .Connection = cn,
            .CommandText = "select cp_extrato.*,usuarios.nome,cp_titulo.dtpagamento from cp_extrato inner join usuarios on cp_extrato.cod_usuario=usuarios.codigo left join cp_titulo on cp_extrato.cod_titulo=cp_titulo.codigo where cp_extrato.cod_cc=@pcod_cc and cp_extrato.data>=@pdtinicio and cp_extrato.data<=@pdtfinal order by cp_extrato.data,cp_extrato.codigo"
        }
        ' SmallDateTime only holds dates from 1900 to 2079 and rounds to the minute, so bounds
        ' outside that span make Fill fail and land in the catch below.
        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm.Parameters("pdtinicio").Value = wd_dtinicio
        cm.Parameters("pdtfinal").Value = wd_dtfinal
        cm.Parameters("pcod_cc").Value = wn_codcc
        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            ' A failed query is reported only by the missing columns; the exception text is
            ' discarded.
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Reads the title's cod_status first and picks the query from it: 1 runs the open-title query
    ''' and 2 runs the paid-title query. Any other status leaves the table unfilled and without
    ''' columns. A code with no title makes Rows(0) throw, which the catch turns into the same
    ''' columnless result.
    ''' </summary>
    Public Function dsPagar_consulta_titulo_aberto_pago(ByVal wc_registro As String, ByVal wl_pago As Boolean, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim tabela As New DataTable("retorno")
        Dim status As New DataTable("status")
        Dim da As SqlClient.SqlDataAdapter
        Dim codstatus = 1
        Dim cmStatus As New SqlClient.SqlCommand With {
            .Connection = cn,
            .CommandText = "select cod_status from cp_titulo where codigo=@pcodigo"
        }
        cmStatus.Parameters.Add("pcodigo", SqlDbType.Int)
        cmStatus.Parameters("pcodigo").Value = wn_codigo
        ' The open-title query selects empty strings as formapagto_descricao and
        ' contacorrente_descricao, so both branches return the same column names even though an
        ' open title is not joined to a payment form or an account.
        Dim cmAberto As New SqlClient.SqlCommand With {
            .Connection = cn,
            .CommandText = "select cp_titulo.*,fornecedor.fantasia,cp_ccusto.descricao as ccusto_descricao,cp_grupo.descricao as grupo_descricao,cp_subgrupo.descricao as subgrupo_descricao,cp_localtitulo.descricao as local_descricao,'' as formapagto_descricao,'' as contacorrente_descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo where cp_titulo.codigo=@pcodigo"
        }
        cmAberto.Parameters.Add("pcodigo", SqlDbType.Int)
        cmAberto.Parameters("pcodigo").Value = wn_codigo
        ' Every join here is an inner join, so a paid title whose cod_formapagto or cod_cc has no
        ' matching row comes back with zero rows rather than with blank descriptions.
        Dim cmPago As New SqlClient.SqlCommand With {
            .Connection = cn,
            .CommandText = "select cp_titulo.*,fornecedor.fantasia,cp_ccusto.descricao as ccusto_descricao,cp_grupo.descricao as grupo_descricao,cp_subgrupo.descricao as subgrupo_descricao,cp_localtitulo.descricao as local_descricao,cp_formapagto.descricao as formapagto_descricao,cp_contacorrente.descricao as contacorrente_descricao from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo inner join cp_formapagto on cp_titulo.cod_formapagto=cp_formapagto.codigo inner join cp_contacorrente on cp_titulo.cod_cc=cp_contacorrente.codigo where cp_titulo.codigo=@pcodigo"
        }
        cmPago.Parameters.Add("pcodigo", SqlDbType.Int)
        cmPago.Parameters("pcodigo").Value = wn_codigo
        Try
            da = New SqlClient.SqlDataAdapter(cmStatus)
            da.Fill(status)
            ' lstatus is typed Object, so the comparisons below are resolved late-bound at run
            ' time.
            Dim lstatus = status.Rows(0).Item("cod_status")
            If lstatus = 1 Then
                da = New SqlClient.SqlDataAdapter(cmAberto)
                da.Fill(tabela)
            ElseIf lstatus = 2 Then
                da = New SqlClient.SqlDataAdapter(cmPago)
                da.Fill(tabela)
            End If
        Catch ex As Exception
            tabela.Columns.Clear()
        End Try
        Return tabela
    End Function

    ''' <summary>
    ''' Deletes one ledger entry by its codigo and then rewrites saldo on every remaining entry of
    ''' account wn_codigocc, all in one transaction. The delete filters only on codigo, while the
    ''' rebuild uses the account code passed in.
    ''' </summary>
    Public Function frmContaCorrente_Excluir(ByVal wc_registro As String, ByVal wn_codigocc As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        ' The result row starts as failure with an empty message, and only the successful commit
        ' path sets vf to True.
        Dim rets As New dsRetornoWeb.retornoDataTable
        Dim extrato As New DataTable("extrato")
        rets.Rows.Add()
        rets.Rows.Item(0).Item("mensagem") = ""
        rets.Rows.Item(0).Item("vf") = False
        Dim da As SqlClient.SqlDataAdapter

        Dim cmExcluir As New SqlClient.SqlCommand
        cmExcluir.Connection = cn
        cmExcluir.CommandText = "delete from cp_extrato where codigo=@pcodigo"
        cmExcluir.Parameters.Add("pcodigo", SqlDbType.Int)
        cmExcluir.Parameters("pcodigo").Value = wn_codigo

        Dim cmExtrato As New SqlClient.SqlCommand
        cmExtrato.Connection = cn
        ' The order data,codigo matches dsPagar_extrato_cc, so each stored saldo is the cumulative
        ' balance in the order the extract shows.
        cmExtrato.CommandText = "select codigo,tipodc,valorc,valord from cp_extrato where cod_cc=@pcod_cc order by cp_extrato.data,cp_extrato.codigo"
        cmExtrato.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmExtrato.Parameters("pcod_cc").Value = wn_codigocc

        Dim cmUpdate As New SqlClient.SqlCommand
        cmUpdate.Connection = cn
        cmUpdate.CommandText = "update cp_extrato set saldo=@psaldo where codigo=@pcodigo"
        cmUpdate.Parameters.Add("psaldo", SqlDbType.Decimal)
        cmUpdate.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim contador As Integer
        Dim wn_saldo As Decimal = 0

        Dim trans As SqlClient.SqlTransaction
        ' Opening and BeginTransaction are guarded separately: if either fails, the function
        ' returns here, so the later Rollback never runs on an unassigned transaction.
        Try
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cmExcluir.Transaction = trans
            cmExtrato.Transaction = trans
            cmUpdate.Transaction = trans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            rets.Rows.Item(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rets.Rows.Item(0).Item("vf") = False
            Return rets
        End Try
        Try
            ' The reread runs in the same transaction after the delete, so the deleted row is
            ' already absent from the rebuild.
            cmExcluir.ExecuteNonQuery()
            da = New SqlClient.SqlDataAdapter(cmExtrato)
            da.Fill(extrato)
            ' The balance restarts at zero and accumulates over all rows. Example: C 100, D 30, C
            ' 50 gives saldo 100, 70 and 120. An account with no rows left leaves the loop
            ' unentered.
            For contador = 0 To extrato.Rows.Count - 1
                With extrato.Rows(contador)
                    ' Only the exact text "D" subtracts valord; any other tipodc value adds
                    ' valorc.
                    If .Item("tipodc") = "D" Then
                        wn_saldo = wn_saldo - .Item("valord")
                    Else
                        wn_saldo = wn_saldo + .Item("valorc")
                    End If
                    cmUpdate.Parameters("psaldo").Value = wn_saldo
                    cmUpdate.Parameters("pcodigo").Value = .Item("codigo")
                    cmUpdate.ExecuteNonQuery()
                End With
            Next
            ' The commit covers the delete and every saldo update together. An exception anywhere
            ' above rolls all of them back, so a half-rebuilt ledger is never stored.
            trans.Commit()
            Rotinas.fechar_cn(cn)
            rets.Rows.Item(0).Item("mensagem") = ""
            rets.Rows.Item(0).Item("vf") = True
        Catch ex As Exception
            ' If Rollback itself throws, for example because the connection is gone, the caller
            ' gets the generic communication message instead of the one built by
            ' mensagem_erro_comum.
            Try
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                rets.Rows.Item(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rets.Rows.Item(0).Item("vf") = False
            Catch exx As Exception
                Rotinas.fechar_cn(cn)
                rets.Rows.Item(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rets.Rows.Item(0).Item("vf") = False
            End Try
        End Try
        Return rets
    End Function

    ''' <summary>
    ''' Appends one debit or credit entry to account wn_codcc, stamped with today's date and the
    ''' current hour and minute. Its saldo is the previous balance plus or minus wn_valor. The
    ''' balance read and the insert share one transaction.
    ''' </summary>
    Public Function frmContaCorrente_Lancar(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim rets As New dsRetornoWeb.retornoDataTable
        rets.Rows.Add()
        rets.Rows.Item(0).Item("mensagem") = ""
        rets.Rows.Item(0).Item("vf") = False
        Dim wn_saldo As Decimal = 0
        Dim cmConsultarSaldo As New SqlClient.SqlCommand
        cmConsultarSaldo.Connection = cn
        ' "Previous balance" means the row with the highest codigo, not the latest data. It agrees
        ' with the balances frmContaCorrente_Excluir rebuilds only while entries are inserted in
        ' date order.
        cmConsultarSaldo.CommandText = "select top 1 saldo from cp_extrato where cod_cc=@pcod_cc order by codigo desc"
        cmConsultarSaldo.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmConsultarSaldo.Parameters("pcod_cc").Value = wn_codcc

        Dim cmIncluir As New SqlClient.SqlCommand
        cmIncluir.Connection = cn
        cmIncluir.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cmIncluir.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmIncluir.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmIncluir.Parameters.Add("phora", SqlDbType.VarChar)
        cmIncluir.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmIncluir.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmIncluir.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmIncluir.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmIncluir.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmIncluir.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim dr As SqlClient.SqlDataReader
        Dim trans As SqlClient.SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cmConsultarSaldo.Transaction = trans
            cmIncluir.Transaction = trans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            rets.Rows.Item(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rets.Rows.Item(0).Item("vf") = False
            Return rets
        End Try
        Try
            wn_saldo = 0
            dr = cmConsultarSaldo.ExecuteReader()
            ' With no earlier entry the balance stays 0. A null saldo makes GetDecimal throw,
            ' which rolls back and reports an error.
            If dr.Read Then
                wn_saldo = dr.GetDecimal(0)
            End If
            ' The reader must be closed before ExecuteNonQuery can run on the same connection.
            dr.Close()

            cmIncluir.Parameters("pdescricao").Value = wc_descricao
            ' Today and Now are read separately, so an entry posted exactly at midnight can store
            ' data and hora from different days.
            cmIncluir.Parameters("pdata").Value = data12(Today)
            cmIncluir.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cmIncluir.Parameters("pcod_cc").Value = wn_codcc
            cmIncluir.Parameters("pcod_usuario").Value = wn_codusuario
            cmIncluir.Parameters("ptipodc").Value = wc_tipodc
            ' Example: previous saldo 500 and a "D" entry of 120 store valorc 0, valord 120 and
            ' saldo 380. Any tipodc other than "D" is stored as a credit. wn_valor's sign is not
            ' checked, so a negative value moves the balance the opposite way.
            If wc_tipodc = "D" Then
                wn_saldo = wn_saldo - wn_valor
                cmIncluir.Parameters("pvalorc").Value = 0
                cmIncluir.Parameters("pvalord").Value = wn_valor
            Else
                wn_saldo = wn_saldo + wn_valor
                cmIncluir.Parameters("pvalorc").Value = wn_valor
                cmIncluir.Parameters("pvalord").Value = 0
            End If
            cmIncluir.Parameters("psaldo").Value = wn_saldo

            cmIncluir.ExecuteNonQuery()
            trans.Commit()
            Rotinas.fechar_cn(cn)
            rets.Rows.Item(0).Item("mensagem") = ""
            rets.Rows.Item(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                Rotinas.fechar_cn(cn)
                rets.Rows.Item(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rets.Rows.Item(0).Item("vf") = False
            Catch exx As Exception
                Rotinas.fechar_cn(cn)
                rets.Rows.Item(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rets.Rows.Item(0).Item("vf") = False
            End Try
        End Try
        Return rets
    End Function

    ''' <summary>
    ''' Builds a daily cash-flow table with the columns pagar, data, receber and diferenca. When
    ''' wl_recebidospagos is True it uses settled items (status 2), grouped by payment or receipt
    ''' date and summing the amounts actually paid or received. Otherwise it uses open items (status
    ''' 1), grouped by due or expected date and summing the original or forecast amounts.
    ''' </summary>
    Public Function dsPagar_Receber(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_recebidospagos As Boolean) As DataTable
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)
        Dim cn As New SqlClient.SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim tabela As New DataTable("retorno")
        Dim receber As New DataTable("receber")
        Dim contador, localizado, i As Integer
        Dim achou As Boolean
        Dim da As SqlClient.SqlDataAdapter
        Dim cmPagar As New SqlClient.SqlCommand
        cmPagar.Connection = cn
        If wl_recebidospagos = True Then
            ' The cast(0 as decimal) columns exist only to create receber and diferenca in the
            ' result schema; the merge below overwrites them.
            cmPagar.CommandText = "select sum(vlpago) as pagar,dtpagamento as data,cast(0 as decimal) as receber,cast(0 as decimal) as diferenca from cp_titulo where cod_status=2 and dtpagamento>=@pdtinicio and dtpagamento<=@pdtfinal group by dtpagamento order by dtpagamento"
        Else
            cmPagar.CommandText = "select sum(vloriginal) as pagar,dtvencimento as data,cast(0 as decimal) as receber,cast(0 as decimal) as diferenca from cp_titulo where cod_status=1 and dtvencimento>=@pdtinicio and dtvencimento<=@pdtfinal group by dtvencimento order by dtvencimento"
        End If
        cmPagar.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmPagar.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmPagar.Parameters("pdtinicio").Value = wd_dtinicio
        cmPagar.Parameters("pdtfinal").Value = wd_dtfinal

        Dim cmReceber As New SqlClient.SqlCommand
        cmReceber.Connection = cn
        If wl_recebidospagos = True Then
            cmReceber.CommandText = "select sum(vlrecebe) as receber,dtrecebe as data from com_parcelas where cod_status=2 and dtrecebe>=@pdtinicio and dtrecebe<=@pdtfinal group by dtrecebe order by dtrecebe"
        Else
            cmReceber.CommandText = "select sum(vlprevisto) as receber,dtprevista as data from com_parcelas where cod_status=1 and dtprevista>=@pdtinicio and dtprevista<=@pdtfinal group by dtprevista order by dtprevista"
        End If
        cmReceber.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmReceber.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmReceber.Parameters("pdtinicio").Value = wd_dtinicio
        cmReceber.Parameters("pdtfinal").Value = wd_dtfinal

        Try
            da = New SqlClient.SqlDataAdapter(cmPagar)
            da.Fill(tabela)
            da = New SqlClient.SqlDataAdapter(cmReceber)
            da.Fill(receber)
            ' Merges the receivables into the payables rows by exact date equality using a linear
            ' search. Example: pagar rows 01 = 100 and 03 = 50, with receber rows 01 = 80 and 02 =
            ' 40, give 01: 100/80/-20, 03: 50/0/-50 and 02: 0/40/40. Appended dates follow the
            ' payables rows, so the overall result is not sorted by date.
            For contador = 0 To receber.Rows.Count - 1
                With receber.Rows(contador)
                    achou = False
                    For i = 0 To tabela.Rows.Count - 1
                        ' Both queries group by the raw date column, so two values on the same day
                        ' but with different time parts count as different dates.
                        If .Item("data") = tabela.Rows(i).Item("data") Then
                            tabela.Rows(i).Item("receber") = .Item("receber")
                            achou = True
                            Exit For
                        End If
                    Next
                    If achou = False Then
                        tabela.Rows.Add()
                        localizado = tabela.Rows.Count - 1
                        tabela.Rows(localizado).Item("data") = .Item("data")
                        tabela.Rows(localizado).Item("pagar") = 0
                        tabela.Rows(localizado).Item("receber") = .Item("receber")
                    End If
                End With
            Next
            tabela.AcceptChanges()
            For contador = 0 To tabela.Rows.Count - 1
                With tabela.Rows(contador)
                    ' Payables dates with no receivable keep receber at 0, so their diferenca is
                    ' minus pagar.
                    .Item("diferenca") = .Item("receber") - .Item("pagar")
                End With
            Next
            tabela.AcceptChanges()
        Catch ex As Exception
            tabela.Columns.Clear()
        End Try
        Return tabela
    End Function

    ''' <summary>
    ''' Returns a DataSet with five lookup tables read in full and four tables of the supplier's
    ''' addresses, phones, internet entries and accounts filtered by wn_codfornecedor. The tables
    ''' are created by name before any Fill, because each Fill targets ds.Tables(name). A failure in
    ''' any query clears every table, including those already filled.
    ''' </summary>
    Public Function dsFornecedor_fichacompleta(ByVal wc_registro As String, ByVal wn_codfornecedor As Integer) As Data.DataSet
        Dim cn As New SqlClient.SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim ds As New DataSet
        Dim da As SqlClient.SqlDataAdapter
        criar_tabela("a_banco", ds)
        criar_tabela("a_endereco", ds)
        criar_tabela("a_fone", ds)
        criar_tabela("a_internet", ds)
        criar_tabela("a_pessoa", ds)
        criar_tabela("fornecedor_enderecos", ds)
        criar_tabela("fornecedor_fones", ds)
        criar_tabela("fornecedor_internet", ds)
        criar_tabela("fornecedor_contas", ds)

        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "select * from a_banco order by descricao"

        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "select * from a_endereco order by descricao"

        Dim cm3 As New SqlClient.SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "select * from a_fone order by descricao"

        Dim cm4 As New SqlClient.SqlCommand
        cm4.Connection = cn
        cm4.CommandText = "select * from a_internet order by descricao"

        Dim cm5 As New SqlClient.SqlCommand
        cm5.Connection = cn
        cm5.CommandText = "select * from a_pessoa order by codigo"

        Dim cm6 As New SqlClient.SqlCommand
        cm6.Connection = cn
        ' Addresses come with the highest padrao value first, then alphabetically by endereco.
        cm6.CommandText = "SELECT * FROM fornecedor_enderecos WHERE (cod_fornecedor = @pcod_fornecedor) ORDER BY padrao DESC, endereco"
        cm6.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm6.Parameters("pcod_fornecedor").Value = wn_codfornecedor

        Dim cm7 As New SqlClient.SqlCommand
        cm7.Connection = cn
        cm7.CommandText = "select * from fornecedor_fones where cod_fornecedor=@pcod_fornecedor"
        cm7.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm7.Parameters("pcod_fornecedor").Value = wn_codfornecedor

        Dim cm8 As New SqlClient.SqlCommand
        cm8.Connection = cn
        cm8.CommandText = "SELECT * FROM fornecedor_internet WHERE (cod_fornecedor = @pcod_fornecedor)"
        cm8.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm8.Parameters("pcod_fornecedor").Value = wn_codfornecedor

        Dim cm9 As New SqlClient.SqlCommand
        cm9.Connection = cn
        cm9.CommandText = "select * from fornecedor_contas where cod_fornecedor=@pcod_fornecedor order by chave"
        cm9.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm9.Parameters("pcod_fornecedor").Value = wn_codfornecedor

        Try
            da = New SqlClient.SqlDataAdapter(cm1)
            da.Fill(ds.Tables("a_banco"))
            da = New SqlClient.SqlDataAdapter(cm2)
            da.Fill(ds.Tables("a_endereco"))
            da = New SqlClient.SqlDataAdapter(cm3)
            da.Fill(ds.Tables("a_fone"))
            da = New SqlClient.SqlDataAdapter(cm4)
            da.Fill(ds.Tables("a_internet"))
            da = New SqlClient.SqlDataAdapter(cm5)
            da.Fill(ds.Tables("a_pessoa"))
            da = New SqlClient.SqlDataAdapter(cm6)
            da.Fill(ds.Tables("fornecedor_enderecos"))
            da = New SqlClient.SqlDataAdapter(cm7)
            da.Fill(ds.Tables("fornecedor_fones"))
            da = New SqlClient.SqlDataAdapter(cm8)
            da.Fill(ds.Tables("fornecedor_internet"))
            da = New SqlClient.SqlDataAdapter(cm9)
            da.Fill(ds.Tables("fornecedor_contas"))
        Catch ex As Exception
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Returns per-month totals for one year, in columns mes and totalpago. wn_tipo 1 sums
    ''' vloriginal of open titles by due month, and wn_tipo 2 sums vlpago of paid titles by payment
    ''' month. A zero wn_centro or wn_grupo means that filter is not applied. Months without titles
    ''' have no row.
    ''' </summary>
    Public Function dsPagar_grafico_anual(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wn_ano As Integer, ByVal wn_centro As Integer, ByVal wn_grupo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection With {
            .ConnectionString = string_conexao(wc_registro)
        }
        Dim da As SqlClient.SqlDataAdapter
        Dim tabela As New DataTable("retorno")
        Dim wc_select As String = ""

        ' The WHERE text is assembled only from fixed fragments; every value reaches the query as
        ' a parameter.
        If wn_tipo = 1 Then
            wc_select = "cp_titulo.cod_status = 1 and year(cp_titulo.dtvencimento)=@pano"
        Else
            wc_select = "cp_titulo.cod_status = 2 and year(cp_titulo.dtpagamento)=@pano"
        End If
        If wn_centro <> 0 Then
            wc_select = wc_select & " and cp_nota.cod_ccusto=@pcod_ccusto"
        End If
        If wn_grupo <> 0 Then
            wc_select = wc_select & " and cp_nota.cod_grupo=@pcod_grupo"
        End If

        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        ' A wn_tipo other than 1 or 2 leaves CommandText empty, so Fill fails and the caller
        ' receives the columnless table.
        If wn_tipo = 1 Then
            cm2.CommandText = "select month(cp_titulo.dtvencimento) as mes,sum(cp_titulo.vloriginal) as totalpago from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where " & wc_select & " group by month(dtvencimento)"
        ElseIf wn_tipo = 2 Then
            cm2.CommandText = "select month(cp_titulo.dtpagamento) as mes,sum(cp_titulo.vlpago) as totalpago from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where " & wc_select & " group by month(dtpagamento)"
        End If
        cm2.Parameters.Add("pano", SqlDbType.Int)
        cm2.Parameters("pano").Value = wn_ano
        ' Each optional parameter is added under the same condition that added its placeholder, so
        ' the text and the parameter list always match.
        If wn_centro <> 0 Then
            cm2.Parameters.Add("pcod_ccusto", SqlDbType.Int)
            cm2.Parameters("pcod_ccusto").Value = wn_centro
        End If
        If wn_grupo <> 0 Then
            cm2.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cm2.Parameters("pcod_grupo").Value = wn_grupo
        End If
        Try
            da = New SqlClient.SqlDataAdapter(cm2)
            da.Fill(tabela)
        Catch ex As Exception
            tabela.Columns.Clear()
        End Try
        Return tabela
    End Function

End Module
