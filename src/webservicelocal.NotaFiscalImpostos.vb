' Reads and writes data for several screens, each public function opening its own SqlClient
' connection from string_conexao(wc_registro). The save functions build their insert and update
' commands first, then open the connection and begin one transaction. They insert when the passed
' key is 0 and update otherwise, committing on success and rolling back on any exception. They
' report through a one-row retornoDataTable whose mensagem, vf and, where set, codigo columns
' carry the error text, the success flag and the saved key. The query functions fill a plain
' DataTable named retorno and, on failure, return it with its columns cleared rather than
' throwing. No state is shared between calls, and the save functions close their connection
' through fechar_cn on every exit path.
Partial Module webservicelocal

    ''' <summary>
    ''' Saves one RPS row. With wn_codigorps = 0 it inserts into nfe_rps and records wn_nrps as the
    ''' provider's ultimo_recibo; otherwise it updates the row whose chave equals wn_codigorps.
    ''' Example: codigorps 0, nrps 15, cod_prestador 3 gives a new nfe_rps row, nfe_prestadores row
    ''' 3 with ultimo_recibo 15, and a return of vf True with codigo set to the new chave.
    ''' </summary>
    Public Function frmNFE_RPS_Salvar(ByVal wc_registro As String, ByVal wn_codigorps As Integer, ByVal wn_nrps As Integer, ByVal wc_serie As String, ByVal wd_dtemissao As Date,
                                      ByVal wn_mesref As Integer, ByVal wn_anoref As Integer, ByVal wn_valor As Decimal, ByVal wn_cod_prestador As Integer,
                                      ByVal wn_cod_tomador As Integer, ByVal wn_cod_servico As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)


        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        ' The return row starts out as a failure (empty mensagem, vf False, codigo 0) and is
        ' switched to success only after the commit, so every early return already reports
        ' failure.
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("codigo") = 0


        Dim cm_ins As New SqlClient.SqlCommand
        cm_ins.Connection = cn
        ' The trailing select in the same batch makes ExecuteScalar return the identity created by
        ' this insert; scope_identity ignores identities generated by triggers in other scopes.
        cm_ins.CommandText = "insert into nfe_rps (nrps,serie,dtemissao,mesref,anoref,valor,cod_prestador,cod_tomador,cod_servico) " &
                             "values (@pnrps,@pserie,@pdtemissao,@pmesref,@panoref,@pvalor,@pcod_prestador,@pcod_tomador,@pcod_servico); " &
                             "select cast(scope_identity() as int)"
        cm_ins.Parameters.Add("pnrps", SqlDbType.Int)
        cm_ins.Parameters.Add("pserie", SqlDbType.VarChar)
        cm_ins.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cm_ins.Parameters.Add("pmesref", SqlDbType.Int)
        cm_ins.Parameters.Add("panoref", SqlDbType.Int)
        cm_ins.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm_ins.Parameters.Add("pcod_prestador", SqlDbType.Int)
        cm_ins.Parameters.Add("pcod_tomador", SqlDbType.Int)
        cm_ins.Parameters.Add("pcod_servico", SqlDbType.Int)
        cm_ins.Parameters("pnrps").Value = wn_nrps
        cm_ins.Parameters("pserie").Value = wc_serie
        ' The emission date goes through data12 here and again for the update command, so both
        ' paths bind the date in the same way.
        cm_ins.Parameters("pdtemissao").Value = data12(wd_dtemissao)
        cm_ins.Parameters("pmesref").Value = wn_mesref
        cm_ins.Parameters("panoref").Value = wn_anoref
        cm_ins.Parameters("pvalor").Value = wn_valor
        cm_ins.Parameters("pcod_prestador").Value = wn_cod_prestador
        cm_ins.Parameters("pcod_tomador").Value = wn_cod_tomador
        cm_ins.Parameters("pcod_servico").Value = wn_cod_servico

        Dim cm_upd As New SqlClient.SqlCommand
        cm_upd.Connection = cn
        ' The update rewrites every column except cod_prestador, which keeps the value stored at
        ' insert.
        cm_upd.CommandText = "update nfe_rps set nrps=@pnrps,serie=@pserie,dtemissao=@pdtemissao,mesref=@pmesref,anoref=@panoref,valor=@pvalor," &
                             "cod_tomador=@pcod_tomador,cod_servico=@pcod_servico where chave=@pchave"
        cm_upd.Parameters.Add("pnrps", SqlDbType.Int)
        cm_upd.Parameters.Add("pserie", SqlDbType.VarChar)
        cm_upd.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cm_upd.Parameters.Add("pmesref", SqlDbType.Int)
        cm_upd.Parameters.Add("panoref", SqlDbType.Int)
        cm_upd.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm_upd.Parameters.Add("pcod_tomador", SqlDbType.Int)
        cm_upd.Parameters.Add("pcod_servico", SqlDbType.Int)
        cm_upd.Parameters.Add("pchave", SqlDbType.Int)
        cm_upd.Parameters("pnrps").Value = wn_nrps
        cm_upd.Parameters("pserie").Value = wc_serie
        cm_upd.Parameters("pdtemissao").Value = data12(wd_dtemissao)
        cm_upd.Parameters("pmesref").Value = wn_mesref
        cm_upd.Parameters("panoref").Value = wn_anoref
        cm_upd.Parameters("pvalor").Value = wn_valor
        cm_upd.Parameters("pcod_tomador").Value = wn_cod_tomador
        cm_upd.Parameters("pcod_servico").Value = wn_cod_servico
        cm_upd.Parameters("pchave").Value = wn_codigorps

        Dim cmAtualizarultimo_recibo_cnpj As New SqlClient.SqlCommand
        cmAtualizarultimo_recibo_cnpj.Connection = cn
        ' Used only on the insert path: it overwrites ultimo_recibo of the provider whose chave is
        ' wn_cod_prestador with wn_nrps, without comparing it to the stored value.
        cmAtualizarultimo_recibo_cnpj.CommandText = "update nfe_prestadores set ultimo_recibo=@pultimo_recibo where chave=@pchave"
        cmAtualizarultimo_recibo_cnpj.Parameters.Add("pultimo_recibo", SqlDbType.Int)
        cmAtualizarultimo_recibo_cnpj.Parameters.Add("pchave", SqlDbType.Int)
        cmAtualizarultimo_recibo_cnpj.Parameters("pultimo_recibo").Value = wn_nrps
        cmAtualizarultimo_recibo_cnpj.Parameters("pchave").Value = wn_cod_prestador

        Dim trans As SqlClient.SqlTransaction

        ' Opening the connection and beginning the transaction are tried apart from the writes, so
        ' a connection failure returns a fixed message without trying to roll back a transaction
        ' that was never created.
        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            ' SqlClient refuses to execute a command on a connection with a pending local
            ' transaction unless the command's Transaction is set, so all three commands are
            ' attached even though only one or two of them run.
            cm_ins.Transaction = trans
            cm_upd.Transaction = trans
            cmAtualizarultimo_recibo_cnpj.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            tbRetorno.Rows(0)("codigo") = 0
            Return tbRetorno
        End Try

        Try
            If wn_codigorps = 0 Then
                ' Reads the chave generated by this insert in the same batch. That value becomes
                ' the key returned in codigo.
                wn_codigorps = cm_ins.ExecuteScalar

                ' Runs after the insert and inside the same transaction, so if it throws, the
                ' rollback below also removes the inserted RPS.
                cmAtualizarultimo_recibo_cnpj.ExecuteNonQuery()
            Else
                ' No affected-row count is checked, so a wn_codigorps that matches no row still
                ' commits and reports vf True with that same codigo.
                cm_upd.ExecuteScalar()
            End If

            ' Commit runs before the success fields are written, so an exception thrown by Commit
            ' lands in the catch and reports failure.
            trans.Commit()
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            tbRetorno.Rows(0)("codigo") = wn_codigorps


        Catch ex As Exception

            ' Rollback can itself throw, for example after the connection has dropped. The inner
            ' catch still closes the connection and returns a generic message in place of the
            ' detailed one from mensagem_erro_comum.
            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            End Try

        End Try

        Return tbRetorno

    End Function

    ''' <summary>
    ''' Returns impostos rows whose data lies between the two bounds, inclusive at both ends and
    ''' ordered by data. A wn_seguradora of 0 means all insurers; any other value adds an equality
    ''' filter on cod_seguradora.
    ''' </summary>
    Public Function frmImpostos_filtrar(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer) As DataTable


        ' The bounds are adjusted by primeira_hora and ultima_hora before they are bound to the
        ' SmallDateTime parameters of either query.
        wd_inicio = primeira_hora(wd_inicio)
        wd_final = ultima_hora(wd_final)


        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn

        If wn_seguradora = 0 Then
            cm.CommandText = "select * from impostos where data >= @pdtinicio and data <= @pdtfinal order by data"
            cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm.Parameters("pdtinicio").Value = wd_inicio
            cm.Parameters("pdtfinal").Value = wd_final
        Else
            cm.CommandText = "select * from impostos where data >= @pdtinicio and data <= @pdtfinal and cod_seguradora=@pcod_seguradora order by data"
            cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters("pdtinicio").Value = wd_inicio
            cm.Parameters("pdtfinal").Value = wd_final
            cm.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        ' The connection is never opened explicitly here, because SqlDataAdapter.Fill opens a
        ' closed connection and closes it again afterwards. On any error the columns are cleared,
        ' so a failure shows up as a table with zero columns, while an empty result still carries
        ' the impostos columns.
        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb

    End Function

    ''' <summary>
    ''' Inserts an impostos row when wn_codigo is 0 and returns its new codigo; otherwise it
    ''' overwrites all eight value columns of the row with that codigo and echoes wn_codigo back.
    ''' Unlike the RPS save, no second table is touched, so the transaction wraps a single
    ''' statement. Example: wn_codigo 0 with bruto 1000 and ir 15 stores those values and returns vf
    ''' True with the generated codigo.
    ''' </summary>
    Public Function frmImpostos_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_data As Date, ByVal wn_seguradora As Integer, ByVal wn_bruto As Decimal,
                                        ByVal wn_ir As Decimal, ByVal wn_iss As Decimal, ByVal wn_inss As Decimal, ByVal wn_debito As Decimal, ByVal wn_credito As Decimal) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)


        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("codigo") = 0


        Dim cm_ins As New SqlClient.SqlCommand
        cm_ins.Connection = cn
        cm_ins.CommandText = "insert into impostos (data,cod_seguradora,bruto,ir,iss,inss,debito,credito) values (@pdata,@pcod_seguradora,@pbruto,@pir,@piss,@pinss,@pdebito,@pcredito); select cast(scope_identity() as int)"
        cm_ins.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_ins.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cm_ins.Parameters.Add("pbruto", SqlDbType.Decimal)
        cm_ins.Parameters.Add("pir", SqlDbType.Decimal)
        cm_ins.Parameters.Add("piss", SqlDbType.Decimal)
        cm_ins.Parameters.Add("pinss", SqlDbType.Decimal)
        cm_ins.Parameters.Add("pdebito", SqlDbType.Decimal)
        cm_ins.Parameters.Add("pcredito", SqlDbType.Decimal)
        cm_ins.Parameters("pdata").Value = data12(wd_data)
        cm_ins.Parameters("pcod_seguradora").Value = wn_seguradora
        cm_ins.Parameters("pbruto").Value = wn_bruto
        cm_ins.Parameters("pir").Value = wn_ir
        cm_ins.Parameters("piss").Value = wn_iss
        cm_ins.Parameters("pinss").Value = wn_inss
        cm_ins.Parameters("pdebito").Value = wn_debito
        cm_ins.Parameters("pcredito").Value = wn_credito

        Dim cm_upd As New SqlClient.SqlCommand
        cm_upd.Connection = cn
        cm_upd.CommandText = "update impostos set data=@pdata,cod_seguradora=@pcod_seguradora,bruto=@pbruto,ir=@pir,iss=@piss," &
                                "inss=@pinss,debito=@pdebito,credito=@pcredito where codigo=@pcodigo"
        cm_upd.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_upd.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cm_upd.Parameters.Add("pbruto", SqlDbType.Decimal)
        cm_upd.Parameters.Add("pir", SqlDbType.Decimal)
        cm_upd.Parameters.Add("piss", SqlDbType.Decimal)
        cm_upd.Parameters.Add("pinss", SqlDbType.Decimal)
        cm_upd.Parameters.Add("pdebito", SqlDbType.Decimal)
        cm_upd.Parameters.Add("pcredito", SqlDbType.Decimal)
        cm_upd.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_upd.Parameters("pdata").Value = data12(wd_data)
        cm_upd.Parameters("pcod_seguradora").Value = wn_seguradora
        cm_upd.Parameters("pbruto").Value = wn_bruto
        cm_upd.Parameters("pir").Value = wn_ir
        cm_upd.Parameters("piss").Value = wn_iss
        cm_upd.Parameters("pinss").Value = wn_inss
        cm_upd.Parameters("pdebito").Value = wn_debito
        cm_upd.Parameters("pcredito").Value = wn_credito
        cm_upd.Parameters("pcodigo").Value = wn_codigo

        Dim trans As SqlClient.SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm_ins.Transaction = trans
            cm_upd.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            tbRetorno.Rows(0)("codigo") = 0
            Return tbRetorno
        End Try

        Try
            If wn_codigo = 0 Then

                ' Takes the codigo generated by this insert as the new key. It is read in the
                ' same batch as the insert.
                wn_codigo = cm_ins.ExecuteScalar
            Else
                ' As with the RPS update, a codigo that matches no row changes nothing, yet the
                ' call still commits and reports success.
                cm_upd.ExecuteScalar()
            End If

            trans.Commit()
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            tbRetorno.Rows(0)("codigo") = wn_codigo


        Catch ex As Exception

            Try
                ' This uses the same two-level failure handling as the RPS save: if the rollback
                ' fails, the caller gets the generic communication message.
                trans.Rollback()
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            End Try

        End Try

        Return tbRetorno

    End Function


    ''' <summary>
    ''' Inserts a cp_subgrupo when wn_codigo is 0; otherwise it updates that subgroup's descricao
    ''' and cod_grupo. The return row carries only mensagem and vf, because the key of a new
    ''' subgroup is never read back.
    ''' </summary>
    Public Function frmCP_SubgrupoManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String,
                                                ByVal wn_codgrupo As Integer, ByVal wl_alterougrupo As Boolean) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)


        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False


        Dim cm_ins As New SqlClient.SqlCommand
        cm_ins.Connection = cn
        cm_ins.CommandText = "insert into cp_subgrupo (descricao,cod_grupo) values (@pdescricao,@pcod_grupo)"
        cm_ins.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_ins.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_ins.Parameters("pdescricao").Value = wc_descricao
        cm_ins.Parameters("pcod_grupo").Value = wn_codgrupo

        Dim cm_upd As New SqlClient.SqlCommand
        cm_upd.Connection = cn
        cm_upd.CommandText = "update cp_subgrupo set descricao=@pdescricao,cod_grupo=@pcod_grupo where codigo=@pcodigo"
        cm_upd.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_upd.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_upd.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_upd.Parameters("pdescricao").Value = wc_descricao
        cm_upd.Parameters("pcod_grupo").Value = wn_codgrupo
        cm_upd.Parameters("pcodigo").Value = wn_codigo


        Dim cm_updFatura As New SqlClient.SqlCommand
        cm_updFatura.Connection = cn
        ' Keeps cp_nota in line with a regrouped subgroup. Example: moving subgroup 7 to group 2
        ' with wl_alterougrupo True sets cod_grupo = 2 on every cp_nota row with cod_subgrupo 7;
        ' with the flag False, those rows keep their old group.
        cm_updFatura.CommandText = "update cp_nota set cod_grupo=@pcod_grupo where cod_subgrupo=@pcod_subgrupo"
        cm_updFatura.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_updFatura.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm_updFatura.Parameters("pcod_grupo").Value = wn_codgrupo
        cm_updFatura.Parameters("pcod_subgrupo").Value = wn_codigo

        Dim trans As SqlClient.SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm_ins.Transaction = trans
            cm_upd.Transaction = trans
            cm_updFatura.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            If wn_codigo = 0 Then

                cm_ins.ExecuteNonQuery()

            Else
                cm_upd.ExecuteNonQuery()
                ' The cp_nota rewrite shares the transaction with the subgroup update, so both
                ' change together or neither does. The caller decides through wl_alterougrupo
                ' whether it runs, and the flag has no effect on the insert path.
                If wl_alterougrupo Then cm_updFatura.ExecuteNonQuery()
            End If

            trans.Commit()
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True


        Catch ex As Exception

            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try

        End Try

        Return tbRetorno

    End Function

    ''' <summary>
    ''' Uses the same insert-or-update pattern for cp_localtitulo, keyed by codigo with 0 meaning
    ''' insert. Only descricao is written, and as with subgroups no key is returned.
    ''' </summary>
    Public Function frmCP_LocalTituloManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)


        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False


        Dim cm_ins As New SqlClient.SqlCommand
        cm_ins.Connection = cn
        cm_ins.CommandText = "insert into cp_localtitulo (descricao) values (@pdescricao)"
        cm_ins.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_ins.Parameters("pdescricao").Value = wc_descricao

        Dim cm_upd As New SqlClient.SqlCommand
        cm_upd.Connection = cn
        cm_upd.CommandText = "update cp_localtitulo set descricao=@pdescricao where codigo=@pcodigo"
        cm_upd.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_upd.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_upd.Parameters("pdescricao").Value = wc_descricao
        cm_upd.Parameters("pcodigo").Value = wn_codigo


        Dim trans As SqlClient.SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm_ins.Transaction = trans
            cm_upd.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            If wn_codigo = 0 Then

                cm_ins.ExecuteNonQuery()

            Else
                cm_upd.ExecuteNonQuery()
            End If

            trans.Commit()
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True


        Catch ex As Exception

            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try

        End Try

        Return tbRetorno

    End Function

    ''' <summary>
    ''' Moves every title listed in tbTitulos to the location wn_codigolocal, reading each title's
    ''' key from the row's codigo column. All updates run in one transaction, so after any failure
    ''' none of the listed titles keep the new location.
    ''' </summary>
    Public Function frmCP_TituloAlterarLocalMarcados(ByVal wc_registro As String, ByVal wn_codigolocal As Integer, ByVal tbTitulos As DataTable) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)


        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False


        Dim cm_upd As New SqlClient.SqlCommand
        cm_upd.Connection = cn
        cm_upd.CommandText = "update cp_titulo set cod_local=@pcod_local where codigo=@pcodigo"
        cm_upd.Parameters.Add("pcod_local", SqlDbType.Int)
        cm_upd.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The location is bound once, and only pcodigo changes inside the loop, so one command
        ' object serves every row.
        cm_upd.Parameters("pcod_local").Value = wn_codigolocal


        Dim trans As SqlClient.SqlTransaction

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm_upd.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Dim i As Integer

        Try

            ' An empty tbTitulos skips the loop and still commits, returning vf True. A repeated
            ' codigo simply runs the same update again, and a codigo matching no title changes
            ' nothing. A table without a codigo column makes Item throw inside the Try, which
            ' rolls back every update already made.
            For i = 0 To tbTitulos.Rows.Count - 1
                With tbTitulos.Rows(i)
                    cm_upd.Parameters("pcodigo").Value = .Item("codigo")
                    cm_upd.ExecuteNonQuery()
                End With
            Next

            trans.Commit()
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True


        Catch ex As Exception

            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try

        End Try

        Return tbRetorno

    End Function

    ''' <summary>
    ''' Returns fornecedor rows whose razao or fantasia contains wc_Nome anywhere, ordered by
    ''' fantasia.
    ''' </summary>
    Public Function dsFornecedor_fornecedor_partenome(ByVal wc_registro As String, ByVal wc_Nome As String) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' The % wildcards are concatenated in SQL around the bound parameter, but any % or _
        ' inside wc_Nome still acts as a LIKE wildcard. An empty wc_Nome becomes '%%' and matches
        ' every row with a non-null razao or fantasia.
        cm.CommandText = "select * from fornecedor where  (razao LIKE '%' + @pNome + '%') or  (fantasia LIKE '%' + @pNome + '%') order by fantasia"
        cm.Parameters.Add("pNome", SqlDbType.VarChar)
        cm.Parameters("pNome").Value = wc_Nome

        Try
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' As in frmImpostos_filtrar, a failure is signalled by a returned table with no
            ' columns, not by an exception.
            tb.Columns.Clear()
        End Try

        Return tb

    End Function

End Module
