' These functions read from or change the database behind several forms: the printing panel,
' computers, users, receipt printing and import ids for coverages, payment forms and insurers.
' Each call builds its own connection from string_conexao(wc_registro). The write functions follow
' one pattern: open with abrir_cnSQL, begin a transaction, run one parameterised command once or
' once per input row, then commit and close, or roll back and close. They return a one-row retorno
' table: vf tells success and mensagem carries the error text. The loaders do not report errors
' that way; they return an empty table or dataset instead. Calls share no state other than the
' database.
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Loads every imp_painel row sorted by nome, with an extra bit column ok placed first and set
    ''' to 0 on every row. cn is never opened here, so the adapter opens and closes it around Fill.
    ''' </summary>
    Public Function frmPainelImpressao_carregar(ByVal wc_registro As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New DataTable("retorno")
        Dim da As SqlDataAdapter

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        cmd.CommandText = "select cast(0 as bit) as ok,* from imp_painel order by nome"
        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            ' On any failure the columns are removed, so a caller sees a table with no columns
            ' instead of an exception. Any rows Fill had already loaded go with them.
            dt.Columns.Clear()
        End Try

        Return dt
    End Function
    ''' <summary>
    ''' Deletes each imp_painel row whose codigo appears in tbRegistros, all in one transaction, so
    ''' either every delete lands or none does. An empty tbRegistros runs no delete, commits, and
    ''' still returns vf True.
    ''' </summary>
    Public Function frmPainelImpressao_Excluir(ByVal wc_registro As String, ByVal tbRegistros As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        ' retorno starts as a failure with an empty message. Only the success branch sets vf to
        ' True, so any path that returns early reports failure.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from imp_painel where codigo=@pcodigo"
        ' One parameter object is reused for every row, and only its value changes inside the
        ' loop.
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction
        Dim ind As Integer
        ' Opening the connection and beginning the transaction sit in their own Try. If either
        ' fails, a fixed message is returned and no rollback is tried on a transaction that was
        ' never begun.
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try

            ' For example, three rows with codigo 4, 7 and 9 run the delete three times and then
            ' commit once. A codigo that no longer exists deletes zero rows and raises nothing,
            ' because the affected count is ignored.
            For ind = 0 To tbRegistros.Rows.Count - 1
                With tbRegistros.Rows(ind)
                    cmd.Parameters("pcodigo").Value = .Item("codigo")
                    cmd.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            Call fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' If any delete throws, the rollback also undoes the deletes already run in this call.
            ' The message then comes from mensagem_erro_comum, which is given the database error
            ' text.
            Try
                tr.Rollback()
                Call fechar_cn(cn)

                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Builds the dataset for the receipt form: the customer header, one address, phones and the
    ''' receipt layouts, plus payment forms and banks for parcel receipts only. criar_tabela creates
    ''' the six tables first, and each is then filled by name, so each name here must match the one
    ''' used in Fill.
    ''' </summary>
    Public Function frmImprimeRecibo_CarregaTabelas(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_reciboparcela As Boolean) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim ds As New DataSet
        Call criar_tabela("clientes", ds)
        Call criar_tabela("endereco", ds)
        Call criar_tabela("fones", ds)
        Call criar_tabela("recibos", ds)
        Call criar_tabela("cp_formapagto", ds)
        Call criar_tabela("a_banco", ds)

        Dim cmdCli As New SqlClient.SqlCommand
        cmdCli.Connection = cn
        ' Because of the inner join, a customer whose codtipodoc has no a_tipodoc row gives an
        ' empty clientes table.
        cmdCli.CommandText = "select nome,codpessoa,cpf,rg_numero,cnpj,a_tipodoc.descricao as descricao_tipodoc from clientes inner join a_tipodoc on clientes.codtipodoc=a_tipodoc.codigo where codcli=@pcodcli"
        ' Each command gets its own pcodcli parameter, because one SqlParameter object cannot
        ' belong to two commands at once.
        cmdCli.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdCli.Parameters.Item("pcodcli").Value = wn_codcli

        Dim cmdEnd As New SqlClient.SqlCommand
        cmdEnd.Connection = cn
        ' top 1 ordered by padrao desc takes the row with the highest padrao first. A customer
        ' with no address leaves endereco empty.
        cmdEnd.CommandText = "select top 1 endereco,bairro,cidade,estado,cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        cmdEnd.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdEnd.Parameters.Item("pcodcli").Value = wn_codcli

        Dim cmdFon As New SqlClient.SqlCommand
        cmdFon.Connection = cn
        cmdFon.CommandText = "select a_fone.descricao,clientes_fones.fone from clientes_fones inner join a_fone on clientes_fones.codtipofone=a_fone.codigo" &
                             " where codcli=@pcodcli order by clientes_fones.chave"
        cmdFon.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdFon.Parameters.Item("pcodcli").Value = wn_codcli

        Dim cmdRec As New SqlClient.SqlCommand
        cmdRec.Connection = cn
        ' reciboparcela is 1 when wl_reciboparcela is True and 0 otherwise, so only one set of
        ' layouts is returned.
        If wl_reciboparcela Then
            cmdRec.CommandText = "select * from recibos where reciboparcela=1 order by nomerecibo"
        Else
            cmdRec.CommandText = "select * from recibos where reciboparcela=0 order by nomerecibo"
        End If

        Dim cmdFPago As New SqlClient.SqlCommand
        cmdFPago.Connection = cn
        cmdFPago.CommandText = "select * from cp_formapagto order by descricao"

        Dim cmdBanco As New SqlClient.SqlCommand
        cmdBanco.Connection = cn
        cmdBanco.CommandText = "select * from a_banco order by descricao "

        ' All fills share one Try, so the first failure skips the rest. Clearing the tables then
        ' leaves an empty dataset, which is how a caller learns of the error.
        Try
            Dim da As SqlClient.SqlDataAdapter

            ' cn is never opened explicitly, so each adapter opens and closes it around its own
            ' Fill.
            da = New SqlClient.SqlDataAdapter(cmdCli)
            da.Fill(ds.Tables("clientes"))


            da = New SqlClient.SqlDataAdapter(cmdEnd)
            da.Fill(ds.Tables("endereco"))

            da = New SqlClient.SqlDataAdapter(cmdFon)
            da.Fill(ds.Tables("fones"))

            da = New SqlClient.SqlDataAdapter(cmdRec)
            da.Fill(ds.Tables("recibos"))

            ' When wl_reciboparcela is False, cp_formapagto and a_banco stay in the dataset with
            ' no rows.
            If wl_reciboparcela Then
                da = New SqlClient.SqlDataAdapter(cmdFPago)
                da.Fill(ds.Tables("cp_formapagto"))

                da = New SqlClient.SqlDataAdapter(cmdBanco)
                da.Fill(ds.Tables("a_banco"))
            End If

        Catch ex As Exception
            ds.Tables.Clear()
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Writes id_importacao onto each coberturas row matched by chave, all in one transaction.
    ''' Opening, commit, rollback and return values work as in frmPainelImpressao_Excluir.
    ''' </summary>
    Public Function frmImportaRCoberturas_salvar(ByVal wc_registro As String, ByVal tbCoberturas As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update coberturas set id_importacao=@pid_importacao where chave=@pchave"
        cmd.Parameters.Add("pid_importacao", SqlDbType.Int)
        cmd.Parameters.Add("pchave", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction
        Dim ind As Integer
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try

            ' tbCoberturas must have both id_importacao and chave columns. A missing column throws
            ' inside the loop, and every update already made in this call is rolled back.
            For ind = 0 To tbCoberturas.Rows.Count - 1
                With tbCoberturas.Rows(ind)
                    cmd.Parameters("pid_importacao").Value = .Item("id_importacao")
                    cmd.Parameters("pchave").Value = .Item("chave")
                    ' A chave with no matching row updates nothing and is not treated as an error.
                    cmd.ExecuteNonQuery()
                End With
            Next
            tr.Commit()
            Call fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Does the same for seg_formapag: each row of tbFormas sets id_importacao on the row matched
    ''' by codigo, all inside one transaction.
    ''' </summary>
    Public Function frmImportaRFormas_salvar(ByVal wc_registro As String, ByVal tbFormas As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update seg_formapag set id_importacao=@pid_importacao where codigo=@pcodigo"
        cmd.Parameters.Add("pid_importacao", SqlDbType.Int)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction
        Dim ind As Integer
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try

            ' As with the other batch writers, one bad row rolls back the whole batch, and an
            ' empty tbFormas commits nothing while still reporting vf True.
            For ind = 0 To tbFormas.Rows.Count - 1
                With tbFormas.Rows(ind)
                    cmd.Parameters("pid_importacao").Value = .Item("id_importacao")
                    cmd.Parameters("pcodigo").Value = .Item("codigo")
                    cmd.ExecuteNonQuery()
                End With
            Next
            tr.Commit()
            Call fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Copies codigosusep from each row of tbSeguradoras onto the seguradoras row with the same
    ''' codigo, all inside one transaction.
    ''' </summary>
    Public Function frmImportaRSeguradoras_salvar(ByVal wc_registro As String, ByVal tbSeguradoras As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update seguradoras set codigosusep=@pcodigosusep where codigo=@pcodigo"
        ' No size is given, so the parameter length is taken from each value assigned in the loop.
        cmd.Parameters.Add("pcodigosusep", SqlDbType.VarChar)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlClient.SqlTransaction
        Dim ind As Integer
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try

            For ind = 0 To tbSeguradoras.Rows.Count - 1
                With tbSeguradoras.Rows(ind)
                    cmd.Parameters("pcodigosusep").Value = .Item("codigosusep")
                    cmd.Parameters("pcodigo").Value = .Item("codigo")
                    cmd.ExecuteNonQuery()
                End With
            Next
            tr.Commit()
            Call fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Updates autorizado on a single computadores row in its own transaction. An unknown codigo
    ''' updates zero rows and still returns vf True.
    ''' </summary>
    Public Function frmComputadores_AlterarStatus(ByVal wc_registro As String, ByVal wl_autorizado As Boolean, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update computadores set autorizado=@pautorizado where codigo=@pcodigo"
        cmd.Parameters.Add("pautorizado", SqlDbType.Bit)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The value stored is the opposite of wl_autorizado: passing True stores 0 and passing
        ' False stores 1. A caller that passes the current state therefore flips it.
        cmd.Parameters.Item("pautorizado").Value = IIf(wl_autorizado, False, True)
        cmd.Parameters.Item("pcodigo").Value = wn_codigo

        Dim tr As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False

            Return retorno
        End Try

        Try
            cmd.ExecuteNonQuery()

            tr.Commit()
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)

                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Deletes a single computadores row by codigo in its own transaction. A codigo that does not
    ''' exist still returns vf True, because the affected count is not checked.
    ''' </summary>
    Public Function frmComputadores_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from computadores where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters.Item("pcodigo").Value = wn_codigo

        Dim tr As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False

            Return retorno
        End Try

        Try
            cmd.ExecuteNonQuery()

            tr.Commit()
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)

                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Inserts a new computer with nome and serie and decides whether it starts authorised. The
    ''' count of authorised computers and the insert run in the same transaction. Besides vf and
    ''' mensagem, retorno carries codigo, which tells the caller which way that decision went.
    ''' </summary>
    Public Function frmComputadoresManutencao_Confirma(ByVal wc_registro As String, ByVal wc_nome As String, ByVal wc_serie As String, ByVal wl_liberardireto As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        Dim qt_autorizados As Integer = 0
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False
        retorno.Rows(0).Item("codigo") = 0

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "insert into computadores (nome,serie,autorizado) values (@pnome,@pserie,@pautorizado)"
        cmd.Parameters.Add("pnome", SqlDbType.VarChar)
        cmd.Parameters.Add("pserie", SqlDbType.VarChar)
        cmd.Parameters.Add("pautorizado", SqlDbType.Bit)

        cmd.Parameters.Item("pnome").Value = wc_nome
        cmd.Parameters.Item("pserie").Value = wc_serie

        Dim cmdAut As New SqlClient.SqlCommand
        cmdAut.Connection = cn
        cmdAut.CommandText = "select count(codigo) from computadores where autorizado=1"

        Dim tr As SqlClient.SqlTransaction
        Dim wl_aut As Boolean
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
            cmdAut.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            retorno.Rows(0).Item("codigo") = 0

            Return retorno
        End Try

        Try
            ' ExecuteScalar returns an Object, and it is converted implicitly to Integer here.
            qt_autorizados = cmdAut.ExecuteScalar

            ' With wl_liberardireto True the computer is always authorised. Otherwise a count of 0
            ' or 1 authorises it and a count of 2 or more does not. For example, with two
            ' computers already authorised, a third is stored as not authorised.
            If wl_liberardireto Then
                wl_aut = True
            Else
                If qt_autorizados > 1 Then
                    wl_aut = False
                Else
                    wl_aut = True
                End If
            End If

            cmd.Parameters.Item("pautorizado").Value = wl_aut

            cmd.ExecuteNonQuery()

            tr.Commit()
            Call fechar_cn(cn)

            retorno.Rows(0).Item("vf") = True
            retorno.Rows(0).Item("mensagem") = ""

            ' codigo 1 means the computer was saved but not authorised, and 0 means it was
            ' authorised. Failure paths also set 0, so a caller must check vf first.
            If wl_aut Then
                retorno.Rows(0).Item("codigo") = 0
            Else
                retorno.Rows(0).Item("codigo") = 1
            End If

        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)

                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
            End Try
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Updates ativo on a single usuarios row in its own transaction, storing the opposite of
    ''' wl_ativo: True stores 0 and False stores 1. An unknown codigo changes nothing and still
    ''' returns vf True.
    ''' </summary>
    Public Function frmUsuarios_AlterarStatus(ByVal wc_registro As String, ByVal wl_ativo As Boolean, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update usuarios set ativo=@pativo where codigo=@pcodigo"
        cmd.Parameters.Add("pativo", SqlDbType.Bit)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters.Item("pativo").Value = IIf(wl_ativo, False, True)
        cmd.Parameters.Item("pcodigo").Value = wn_codigo

        Dim tr As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False

            Return retorno
        End Try

        Try
            cmd.ExecuteNonQuery()

            tr.Commit()
            Call fechar_cn(cn)

            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(cn)

                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function

End Module
