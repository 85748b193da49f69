' Performs SQL Server reads and writes for finance and commission records. It covers cascading
' deletes of a com_cabec or com_calculocabec record with its dependent rows, single-row updates of
' an installment and of a production date, an insert-or-update of a commission calculation header,
' and a load of calculation items into a DataSet. Every writer builds its parameterized commands
' first, then opens the connection with abrir_cnSQL, starts a transaction, runs its statements,
' commits and closes with fechar_cn. Results come back as a one-row retornoDataTable whose vf flag
' and mensagem text tell success from failure. wc_registro is passed to string_conexao to get the
' connection string, and to mensagem_erro_comum when an error is formatted.
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Deletes one com_cabec row and all com_parcelas, com_rateio and seg_parcelas rows whose
    ''' cod_cabec matches it, inside one transaction, so either all four deletes take effect or none
    ''' does.
    ''' </summary>
    Public Function frmFinanceiroSeguro_Excluir(ByVal wc_registro As String, ByVal wn_codigocabec As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        ' The single result row starts out as a failure with an empty message, and every exit path
        ' writes row 0 again, so callers only ever need to read row 0.
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = cn
        sSQL.CommandText = "delete from com_cabec where codigo=@pcodigo"
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        sSQL.Parameters("pcodigo").Value = wn_codigocabec

        Dim sSQL2 As New SqlCommand
        sSQL2.Connection = cn
        sSQL2.CommandText = "delete from com_parcelas where cod_cabec=@pcod_cabec"
        sSQL2.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sSQL2.Parameters("pcod_cabec").Value = wn_codigocabec

        Dim sSQL3 As New SqlCommand
        sSQL3.Connection = cn
        sSQL3.CommandText = "delete from com_rateio where cod_cabec=@pcod_cabec"
        sSQL3.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sSQL3.Parameters("pcod_cabec").Value = wn_codigocabec

        Dim sSQL4 As New SqlCommand
        sSQL4.Connection = cn
        sSQL4.CommandText = "delete from seg_parcelas where cod_cabec=@pcod_cabec"
        sSQL4.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sSQL4.Parameters("pcod_cabec").Value = wn_codigocabec

        ' Tran stays unassigned if BeginTransaction throws, but that path returns early, so the
        ' second Try only runs with an open transaction bound to all four commands.
        Dim Tran As SqlTransaction

        Try
            ' Opening the connection and starting the transaction share one handler, so a failure
            ' in either closes the connection and returns the fixed connection message without
            ' running any statement.
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            sSQL.Transaction = Tran
            sSQL2.Transaction = Tran
            sSQL3.Transaction = Tran
            sSQL4.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try
        Try
            ' Dependent rows in com_rateio, com_parcelas and seg_parcelas are removed before the
            ' com_cabec row itself. Keep the header last if tables are added, because a reference
            ' from a child to the header would make an earlier header delete fail. A code with no
            ' matching rows deletes nothing, raises no error and still commits with vf True.
            sSQL3.ExecuteNonQuery()
            sSQL2.ExecuteNonQuery()
            sSQL4.ExecuteNonQuery()
            sSQL.ExecuteNonQuery()
            ' Committing before fechar_cn makes all four deletes permanent together. An exception
            ' in any earlier statement skips the commit and lands in the rollback handler.
            Tran.Commit()

            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try

                ' Rollback can itself throw, for example when the connection has already dropped.
                ' The inner handler then discards the original exception text and reports the
                ' generic communication message instead.
                Tran.Rollback()
                fechar_cn(cn)
                ' The raw exception message goes through mensagem_erro_comum with the same
                ' wc_registro used for the connection, and its result becomes the message returned
                ' to the caller.
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch e_sql As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dtRetorno

    End Function
    ''' <summary>
    ''' Rewrites one seg_parcelas row, chosen by wn_codigo, from the first row of tbParcela inside a
    ''' transaction. wc_tipodado decides which payment-detail columns come from that row: "N" takes
    ''' none, "B" takes the bank, person and account fields, and "C" takes the card fields; the rest
    ''' become NULL codes or empty strings. Any other wc_tipodado leaves nine parameters without a
    ''' value, so the update is rejected at execution and the call returns vf False after a
    ''' rollback.
    ''' </summary>
    Public Function frmAlteraParcela_Salvar(ByVal wc_registro As String, ByVal wc_tipodado As String, ByVal wn_codigo As Integer, ByVal tbParcela As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = cn
        sSQL.CommandText = "update seg_parcelas set cod_formapagto=@pcod_formapagto,cod_banco=@pcod_banco,cod_bandeira=@pcod_bandeira,cod_pessoa=@pcod_pessoa," &
                           "dtvencimento=@pdtvencimento,valor=@pvalor,agencia=@pagencia,conta=@pconta,cpfcnpj=@pcpfcnpj,ncartao=@pncartao,validade=@pvalidade," &
                           "obscartao=@pobscartao where codigo=@pcodigo"

        sSQL.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        sSQL.Parameters.Add("pcod_banco", SqlDbType.Int)
        sSQL.Parameters.Add("pcod_bandeira", SqlDbType.Int)
        sSQL.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        sSQL.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        sSQL.Parameters.Add("pvalor", SqlDbType.Decimal)
        sSQL.Parameters.Add("pagencia", SqlDbType.VarChar)
        sSQL.Parameters.Add("pconta", SqlDbType.VarChar)
        sSQL.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        sSQL.Parameters.Add("pncartao", SqlDbType.VarChar)
        sSQL.Parameters.Add("pvalidade", SqlDbType.VarChar)
        sSQL.Parameters.Add("pobscartao", SqlDbType.VarChar)
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim dtlinha As DataRow
        ' Only row 0 of tbParcela is read, and any extra rows are ignored. This read and the ones
        ' below run before any Try, so an empty table or a missing column throws straight to the
        ' caller instead of coming back in dtRetorno.
        dtlinha = tbParcela.Rows(0)
        sSQL.Parameters("pcod_formapagto").Value = dtlinha("cod_formapagto")
        ' The due date passes through data12 and is bound as SmallDateTime, which SQL Server
        ' limits to 1900-01-01 through 2079-06-06 at minute precision. A date outside that range
        ' fails at execution and is rolled back.
        sSQL.Parameters("pdtvencimento").Value = data12(dtlinha("dtvencimento"))
        sSQL.Parameters("pvalor").Value = dtlinha("valor")

        Select Case wc_tipodado
            Case "N"
                ' For "N" the three codes become NULL, while the six text columns become empty
                ' strings rather than NULL, so a row switched to this type stores '' in agencia,
                ' conta and the card fields.
                sSQL.Parameters("pcod_banco").Value = DBNull.Value
                sSQL.Parameters("pcod_pessoa").Value = DBNull.Value
                sSQL.Parameters("pcod_bandeira").Value = DBNull.Value
                sSQL.Parameters("pagencia").Value = ""
                sSQL.Parameters("pconta").Value = ""
                sSQL.Parameters("pcpfcnpj").Value = ""
                sSQL.Parameters("pncartao").Value = ""
                sSQL.Parameters("pvalidade").Value = ""
                sSQL.Parameters("pobscartao").Value = ""
            Case "B"
                ' For "B" the card brand code is nulled and the card texts are emptied, so
                ' switching an installment from card to bank clears its stored card data in the
                ' same update.
                sSQL.Parameters("pcod_banco").Value = dtlinha("cod_banco")
                sSQL.Parameters("pcod_pessoa").Value = dtlinha("cod_pessoa")
                sSQL.Parameters("pcod_bandeira").Value = DBNull.Value
                sSQL.Parameters("pagencia").Value = dtlinha("agencia")
                sSQL.Parameters("pconta").Value = dtlinha("conta")
                sSQL.Parameters("pcpfcnpj").Value = dtlinha("cpfcnpj")
                sSQL.Parameters("pncartao").Value = ""
                sSQL.Parameters("pvalidade").Value = ""
                sSQL.Parameters("pobscartao").Value = ""
            Case "C"
                ' For "C" the reverse happens: the bank and person codes become NULL, and agencia,
                ' conta and cpfcnpj are emptied.
                sSQL.Parameters("pcod_banco").Value = DBNull.Value
                sSQL.Parameters("pcod_pessoa").Value = DBNull.Value
                sSQL.Parameters("pcod_bandeira").Value = dtlinha("cod_bandeira")
                sSQL.Parameters("pagencia").Value = ""
                sSQL.Parameters("pconta").Value = ""
                sSQL.Parameters("pcpfcnpj").Value = ""
                sSQL.Parameters("pncartao").Value = dtlinha("ncartao")
                sSQL.Parameters("pvalidade").Value = dtlinha("validade")
                sSQL.Parameters("pobscartao").Value = dtlinha("obscartao")
        End Select

        ' The target row comes from wn_codigo, not from tbParcela. An unknown code updates nothing
        ' and still returns vf True.
        sSQL.Parameters("pcodigo").Value = wn_codigo
        dtlinha = Nothing

        Dim Tran As SqlTransaction

        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            sSQL.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try
        Try
            sSQL.ExecuteNonQuery()
            Tran.Commit()

            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try

                Tran.Rollback()
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch e_sql As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dtRetorno

    End Function
    ''' <summary>
    ''' Sets dtproducao on the com_cabec row with code wn_codigo through a one-statement
    ''' transaction. The result reports vf True even when no row matches, because an update that
    ''' affects zero rows is not an error.
    ''' </summary>
    Public Function frmAlteraDataProducao_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataproducao As Date) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = cn
        sSQL.CommandText = "update com_cabec set dtproducao=@pdtproducao where codigo=@pcodigo"
        sSQL.Parameters.Add("pdtproducao", SqlDbType.SmallDateTime)
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The value from data12 is bound as SmallDateTime, so any time part is stored only to the
        ' minute.
        sSQL.Parameters("pdtproducao").Value = data12(wd_dataproducao)
        sSQL.Parameters("pcodigo").Value = wn_codigo

        Dim Tran As SqlTransaction
        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            sSQL.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try
        Try
            sSQL.ExecuteNonQuery()
            Tran.Commit()

            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try

                Tran.Rollback()
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch e_sql As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dtRetorno


    End Function
    ''' <summary>
    ''' Saves a com_calculocabec header. When wn_codigo is 0 it inserts a new row with cod_tipo,
    ''' cod_seguradora, cod_ramo, cod_produto and the commission settings; any other value updates
    ''' only the commission settings of that row. The resulting code is returned in the codigo
    ''' column of the result row.
    ''' </summary>
    Public Function frmConfiguraComissaoCabec_IU(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer,
                                                 ByVal wn_produto As Integer, ByVal wn_comissao As Single, ByVal wn_ca As Single, ByVal wc_desconto As String,
                                                 ByVal wc_caprimeira As String, ByVal wc_esgotamentodif As String, ByVal wc_pliquidadif As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False
        ' Only this function fills codigo in its result row. It starts at 0 and is reset to 0 on
        ' every failure path, so a nonzero value means the save committed.
        dtRetorno.Rows(0).Item("codigo") = 0

        Dim sSQL As New SqlCommand
        sSQL.Connection = cn
        ' The trailing select cast(scope_identity() as int) returns the identity created by this
        ' insert in the current scope, so ExecuteScalar yields the new header code. Identities
        ' generated by triggers in other tables do not leak into it.
        sSQL.CommandText = "insert into com_calculocabec (cod_tipo,comissaobase,custoapolice,tipodesconto,ca_primeira,pliquidadif,esgotamentodif,cod_seguradora,cod_ramo,cod_produto," &
                           "configurado) values (@pcod_tipo,@pcomissaobase,@pcustoapolice,@ptipodesconto,@pca_primeira,@ppliquidadif,@pesgotamentodif,@pcod_seguradora," &
                           "@pcod_ramo,@pcod_produto,@pconfigurado); select cast(scope_identity() as int)"
        sSQL.Parameters.Add("pcod_tipo", SqlDbType.Int)
        sSQL.Parameters.Add("pcomissaobase", SqlDbType.Decimal)
        sSQL.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        sSQL.Parameters.Add("ptipodesconto", SqlDbType.VarChar)
        sSQL.Parameters.Add("pca_primeira", SqlDbType.VarChar)
        sSQL.Parameters.Add("ppliquidadif", SqlDbType.VarChar)
        sSQL.Parameters.Add("pesgotamentodif", SqlDbType.VarChar)
        sSQL.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        sSQL.Parameters.Add("pcod_ramo", SqlDbType.Int)
        sSQL.Parameters.Add("pcod_produto", SqlDbType.Int)
        sSQL.Parameters.Add("pconfigurado", SqlDbType.Bit)
        sSQL.Parameters("pcod_tipo").Value = wn_tipo
        sSQL.Parameters("pcomissaobase").Value = wn_comissao
        sSQL.Parameters("pcustoapolice").Value = wn_ca
        sSQL.Parameters("ptipodesconto").Value = wc_desconto
        sSQL.Parameters("pca_primeira").Value = wc_caprimeira
        sSQL.Parameters("ppliquidadif").Value = wc_pliquidadif
        sSQL.Parameters("pesgotamentodif").Value = wc_esgotamentodif
        sSQL.Parameters("pcod_seguradora").Value = wn_seguradora
        sSQL.Parameters("pcod_ramo").Value = wn_ramo
        sSQL.Parameters("pcod_produto").Value = wn_produto
        ' New headers always start with configurado False. The update statement does not set that
        ' column, so an existing header keeps its current value.
        sSQL.Parameters("pconfigurado").Value = False

        Dim sSQLUpd As New SqlCommand
        sSQLUpd.Connection = cn
        ' cod_tipo, cod_seguradora, cod_ramo and cod_produto are absent here, so this function
        ' never changes them after the insert. The matching arguments are ignored whenever
        ' wn_codigo is nonzero.
        sSQLUpd.CommandText = "update com_calculocabec set comissaobase=@pcomissaobase,custoapolice=@pcustoapolice,tipodesconto=@ptipodesconto," &
                           "ca_primeira=@pca_primeira,pliquidadif=@ppliquidadif,esgotamentodif=@pesgotamentodif where codigo=@pcodigo"
        sSQLUpd.Parameters.Add("pcomissaobase", SqlDbType.Decimal)
        sSQLUpd.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        sSQLUpd.Parameters.Add("ptipodesconto", SqlDbType.VarChar)
        sSQLUpd.Parameters.Add("pca_primeira", SqlDbType.VarChar)
        sSQLUpd.Parameters.Add("ppliquidadif", SqlDbType.VarChar)
        sSQLUpd.Parameters.Add("pesgotamentodif", SqlDbType.VarChar)
        sSQLUpd.Parameters.Add("pcodigo", SqlDbType.Int)
        sSQLUpd.Parameters("pcomissaobase").Value = wn_comissao
        sSQLUpd.Parameters("pcustoapolice").Value = wn_ca
        sSQLUpd.Parameters("ptipodesconto").Value = wc_desconto
        sSQLUpd.Parameters("pca_primeira").Value = wc_caprimeira
        sSQLUpd.Parameters("ppliquidadif").Value = wc_pliquidadif
        sSQLUpd.Parameters("pesgotamentodif").Value = wc_esgotamentodif
        sSQLUpd.Parameters("pcodigo").Value = wn_codigo

        Dim Tran As SqlTransaction
        ' nret holds the code reported back to the caller: the new identity after an insert, or
        ' wn_codigo after an update.
        Dim nret As Integer = 0
        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            sSQL.Transaction = Tran
            sSQLUpd.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            dtRetorno.Rows(0).Item("codigo") = 0
            Return dtRetorno
        End Try
        Try
            ' The statement is picked when the code runs, although both commands were already bound
            ' to the transaction.
            If wn_codigo = 0 Then
                ' Example: a call with wn_codigo 0 whose insert gets identity 57 commits and
                ' returns codigo 57. A later call with wn_codigo 57 runs the update and returns 57
                ' again. A nonzero code with no matching row also returns that code with vf True,
                ' because the update simply affects zero rows.
                nret = CInt(sSQL.ExecuteScalar)
            Else
                sSQLUpd.ExecuteNonQuery()
                nret = wn_codigo
            End If

            Tran.Commit()

            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True
            dtRetorno.Rows(0).Item("codigo") = nret
        Catch ex As Exception
            Try

                Tran.Rollback()
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
                dtRetorno.Rows(0).Item("codigo") = 0
            Catch e_sql As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
                dtRetorno.Rows(0).Item("codigo") = 0
            End Try
        End Try
        Return dtRetorno


    End Function
    ''' <summary>
    ''' Deletes a com_calculocabec header together with its com_calculoitem and com_calculoitemdif
    ''' rows in one transaction. It follows the same connection, commit and error-reporting path as
    ''' the other writers, but returns no codigo.
    ''' </summary>
    Public Function frmConfiguraComissaoCabec_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim sSQL As New SqlCommand
        sSQL.Connection = cn
        sSQL.CommandText = "delete from com_calculocabec where codigo=@pcodigo"
        sSQL.Parameters.Add("pcodigo", SqlDbType.Int)
        sSQL.Parameters("pcodigo").Value = wn_codigo

        Dim sSQL2 As New SqlCommand
        sSQL2.Connection = cn
        sSQL2.CommandText = "delete from com_calculoitem where cod_cabec=@pcod_cabec"
        sSQL2.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sSQL2.Parameters("pcod_cabec").Value = wn_codigo

        Dim sSQL3 As New SqlCommand
        sSQL3.Connection = cn
        sSQL3.CommandText = "delete from com_calculoitemdif where cod_cabec=@pcod_cabec"
        sSQL3.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sSQL3.Parameters("pcod_cabec").Value = wn_codigo

        Dim Tran As SqlTransaction
        Dim nret As Integer = 0
        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            sSQL.Transaction = Tran
            sSQL2.Transaction = Tran
            sSQL3.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try
        Try
            ' The two item tables keyed by cod_cabec are cleared before the header, in the same
            ' child-first order used for com_cabec. If any delete fails, none of the three takes
            ' effect.
            sSQL3.ExecuteNonQuery()
            sSQL2.ExecuteNonQuery()
            sSQL.ExecuteNonQuery()

            Tran.Commit()

            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try

                Tran.Rollback()
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch e_sql As Exception
                fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dtRetorno


    End Function
    ''' <summary>
    ''' Reads everything needed for one header's items into a single DataSet: its com_calculoitem
    ''' rows ordered by qtdpcliente, its com_calculoitemdif rows ordered by parcela, and the whole
    ''' com_calculotipofluxo table. No transaction or explicit open is used, because
    ''' SqlDataAdapter.Fill opens a closed connection and closes it again after each fill.
    ''' </summary>
    Public Function dsCalculoItemParcelas(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet

        ' The three tables must already exist in ds under these exact names, because each Fill
        ' below looks up its target by name.
        criar_tabela("com_calculoitem", ds)
        criar_tabela("com_calculoitemdif", ds)
        criar_tabela("com_calculotipofluxo", ds)

        Dim da As SqlDataAdapter
        Dim sSQLItem As New SqlCommand
        sSQLItem.Connection = cn
        sSQLItem.CommandText = "select * from com_calculoitem where cod_cabec=@pcod_cabec order by qtdpcliente"
        sSQLItem.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sSQLItem.Parameters("pcod_cabec").Value = wn_codigo

        Dim sSQLItemDif As New SqlCommand
        sSQLItemDif.Connection = cn
        ' controleparcela is not a stored column; the query adds it as an int set to 0 on every
        ' row.
        sSQLItemDif.CommandText = "select *,cast(0 as int) as controleparcela from com_calculoitemdif where cod_cabec=@pcod_cabec order by parcela"
        sSQLItemDif.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sSQLItemDif.Parameters("pcod_cabec").Value = wn_codigo

        Dim sSQLTipoFluxo As New SqlCommand
        sSQLTipoFluxo.Connection = cn
        ' com_calculotipofluxo is not filtered by wn_codigo, so every call returns the full table.
        sSQLTipoFluxo.CommandText = "select * from com_calculotipofluxo"

        Try
            da = New SqlDataAdapter(sSQLItem)
            da.Fill(ds.Tables("com_calculoitem"))

            da = New SqlDataAdapter(sSQLItemDif)
            da.Fill(ds.Tables("com_calculoitemdif"))

            da = New SqlDataAdapter(sSQLTipoFluxo)
            da.Fill(ds.Tables("com_calculotipofluxo"))

        Catch ex As Exception
            ' On any failure every table is removed, so the caller receives an empty DataSet
            ' rather than a partly filled one and can test Tables.Count for zero. The exception
            ' text itself is dropped.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

End Module
