' Builds chart and report data from an insurance database: counts of active proposals per
' category, per-producer production, commission and proposal counts over a date range, one
' client's production history with claim totals, and a filtered list of installments. Each
' function resolves a connection string from wc_registro. It then builds WHERE text from optional
' filters, where zero means "no filter", binds the matching named parameters, and fills tables
' with SqlDataAdapter. The adapter opens and closes the unopened connection around each Fill.
' Exceptions raised while querying are caught and empty the result (tables or columns removed), so
' callers detect failure by checking what is missing.
Imports System.Data.SqlClient
Partial Module webservicelocal
    ''' <summary>
    ''' Counts active proposals four ways, grouped by ramos.descricao, seguradoras.descricao,
    ''' produtores.nome and a_tipoproposta.descricao, all under the same optional filters, and
    ''' returns one table per grouping.
    ''' </summary>
    Public Function dsGrafico_seguros_ativos(ByVal wc_registro As String, ByVal wn_ramo As Integer,
                                 ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer,
                                 ByVal wn_tipo As Integer) As DataSet

        Dim conn As New SqlConnection

        ' The connection is never opened here; each SqlDataAdapter.Fill below opens it and closes
        ' it again.
        conn.ConnectionString = string_conexao(wc_registro)

        ' The base condition is always present, so every later filter can be appended with " and".
        ' For example, wn_ramo=3 and wn_tipo=2 give "where seg_proposta.cod_status=1 and
        ' seg_pasta.cod_ramo=@pcod_ramo and seg_proposta.cod_tipoproposta=@pcod_tipoproposta ".
        Dim ws_where = "where seg_proposta.cod_status=1"

        If wn_ramo <> 0 Then
            ws_where += " and seg_pasta.cod_ramo=@pcod_ramo"
        End If

        If wn_seguradora <> 0 Then
            ws_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If

        If wn_produtor <> 0 Then
            ws_where += " and seg_proposta.cod_produtor=@pcod_produtor"
        End If

        If wn_tipo <> 0 Then
            ws_where += " and seg_proposta.cod_tipoproposta=@pcod_tipoproposta"
        End If

        ' The trailing space keeps the clause from running into "group by" when the command text
        ' is concatenated.
        ws_where += " "

        Dim ds As New DataSet
        ' The tables are created up front because the Fill calls look them up by these exact
        ' names.
        criar_tabela("ramo", ds)
        criar_tabela("seguradora", ds)
        criar_tabela("produtor", ds)
        criar_tabela("tipo", ds)

        Dim cmd_ramo As New SqlCommand
        cmd_ramo.Connection = conn

        ' Every grouping query joins seg_pasta even when it does not group by it, because the
        ' shared ws_where may reference seg_pasta.cod_ramo. The empty descricao_original column
        ' gives all four tables the same qtd / descricao / descricao_original shape.
        cmd_ramo.CommandText = "select count(seg_proposta.chave) as qtd,ramos.descricao,cast('' as varchar) as descricao_original " +
           "FROM seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
           "inner join ramos on seg_pasta.cod_ramo=ramos.codigo " +
           ws_where +
           "group by ramos.descricao " +
           "order by ramos.descricao"
        Dim cmd_seguradora As New SqlCommand
        cmd_seguradora.Connection = conn

        cmd_seguradora.CommandText = "select count(seg_proposta.chave) as qtd,seguradoras.descricao,cast('' as varchar) as descricao_original " +
           "FROM seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
           "inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " +
           ws_where +
           "group by seguradoras.descricao " +
           "order by seguradoras.descricao"

        Dim cmd_produtor As New SqlCommand
        cmd_produtor.Connection = conn

        cmd_produtor.CommandText = "select count(seg_proposta.chave) as qtd,produtores.nome as descricao,cast('' as varchar) as descricao_original " +
           "FROM seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
           "inner join produtores on seg_proposta.cod_produtor=produtores.codprod " +
           ws_where +
           "group by produtores.nome " +
           "order by produtores.nome"

        Dim cmd_tipo As New SqlCommand
        cmd_tipo.Connection = conn

        cmd_tipo.CommandText = "select count(seg_proposta.chave) as qtd,a_tipoproposta.descricao,cast('' as varchar) as descricao_original " +
           "FROM seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
           "inner join a_tipoproposta on seg_proposta.cod_tipoproposta=a_tipoproposta.codigo " +
           ws_where +
           "group by a_tipoproposta.descricao " +
           "order by a_tipoproposta.descricao"

        ' All four commands share ws_where, so each active filter's parameter must be added to
        ' every command. A command whose text references @pcod_ramo without that parameter fails
        ' at execution. SqlClient matches the name "pcod_ramo" to @pcod_ramo.
        If wn_ramo <> 0 Then
            cmd_ramo.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_ramo.Parameters("pcod_ramo").Value = wn_ramo
            cmd_seguradora.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_seguradora.Parameters("pcod_ramo").Value = wn_ramo
            cmd_produtor.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_produtor.Parameters("pcod_ramo").Value = wn_ramo
            cmd_tipo.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_tipo.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cmd_ramo.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_ramo.Parameters("pcod_seguradora").Value = wn_seguradora
            cmd_seguradora.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_seguradora.Parameters("pcod_seguradora").Value = wn_seguradora
            cmd_produtor.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_produtor.Parameters("pcod_seguradora").Value = wn_seguradora
            cmd_tipo.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_tipo.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        If wn_produtor <> 0 Then
            cmd_ramo.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd_ramo.Parameters("pcod_produtor").Value = wn_produtor
            cmd_seguradora.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd_seguradora.Parameters("pcod_produtor").Value = wn_produtor
            cmd_produtor.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd_produtor.Parameters("pcod_produtor").Value = wn_produtor
            cmd_tipo.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd_tipo.Parameters("pcod_produtor").Value = wn_produtor
        End If

        If wn_tipo <> 0 Then
            cmd_ramo.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            cmd_ramo.Parameters("pcod_tipoproposta").Value = wn_tipo
            cmd_seguradora.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            cmd_seguradora.Parameters("pcod_tipoproposta").Value = wn_tipo
            cmd_produtor.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            cmd_produtor.Parameters("pcod_tipoproposta").Value = wn_tipo
            cmd_tipo.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            cmd_tipo.Parameters("pcod_tipoproposta").Value = wn_tipo
        End If

        ' The four fills run in sequence. If any one throws, the catch discards all tables,
        ' including those already filled, so the caller receives either all four tables or none.
        Try
            Dim da_ramo As New SqlDataAdapter(cmd_ramo)
            da_ramo.Fill(ds.Tables("ramo"))
            da_ramo = New SqlDataAdapter(cmd_seguradora)
            da_ramo.Fill(ds.Tables("seguradora"))
            da_ramo = New SqlDataAdapter(cmd_produtor)
            da_ramo.Fill(ds.Tables("produtor"))
            da_ramo = New SqlDataAdapter(cmd_tipo)
            da_ramo.Fill(ds.Tables("tipo"))
        Catch ex As Exception
            ' After Clear, ds.Tables("ramo") returns Nothing, so callers must check Tables.Count
            ' before indexing by name.
            ds.Tables.Clear()
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Compares producers over a date range in four tables: summed parcelacalculo, summed
    ''' com_rateio.vlprevisto, and proposal counts by emission date and by start-of-validity date,
    ''' each grouped by producer name.
    ''' </summary>
    Public Function dsGraficoComparativoProdutores(ByVal wc_registro As String,
                                                ByVal wd_dtinicio As Date,
                                                ByVal wd_dtfinal As Date,
                                                ByVal wn_data As Integer,
                                                ByVal wn_ramo As Integer,
                                                ByVal wn_seguradora As Integer,
                                                ByVal wl_comparacorretora As Boolean) As DataSet
        Dim conn As New SqlConnection
        ' Both bounds are bound as SmallDateTime, which only covers 1900-01-01 to 2079-06-06 at
        ' minute precision. Dates outside that range make execution fail, and the catch then
        ' clears every table.
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        conn.ConnectionString = string_conexao(wc_registro)

        Dim ds As New DataSet

        criar_tabela("producao", ds)
        criar_tabela("comissao", ds)
        criar_tabela("qtd_emissao", ds)
        criar_tabela("qtd_vigencia", ds)

        Dim da As SqlDataAdapter

        Dim ws_where_producao As String = ""
        Dim ws_where_emissao As String = ""
        Dim ws_where_vigencia As String = ""
        Dim ws_campo = ""

        ' wn_data selects the date column that bounds production and commission, and must be 1, 2
        ' or 3. Any other value leaves ws_campo empty, so the condition begins with ">=", the
        ' queries cannot run, and the catch returns no tables.
        Select Case wn_data
            Case 1
                ws_campo = "com_cabec.dtproducao"
            Case 2
                ws_campo = "seg_proposta.dtemissao"
            Case 3
                ws_campo = "seg_proposta.dtiniciovig"
        End Select

        ws_where_producao = ws_campo + ">=@pdtinicio and " + ws_campo + "<=@pdtfinal"
        ' The two count filters always use their own date column, whatever wn_data is, and both
        ' exclude proposals with cod_tipoproposta 4.
        ws_where_emissao = "seg_proposta.dtemissao>=@pdtinicio and seg_proposta.dtemissao<=@pdtfinal and seg_proposta.cod_tipoproposta<>4"
        ws_where_vigencia = "seg_proposta.dtiniciovig>=@pdtinicio and seg_proposta.dtiniciovig<=@pdtfinal and seg_proposta.cod_tipoproposta<>4"

        If wn_ramo <> 0 Then
            ws_where_producao += " and seg_pasta.cod_ramo=@pcod_ramo"
            ws_where_emissao += " and seg_pasta.cod_ramo=@pcod_ramo"
            ws_where_vigencia += " and seg_pasta.cod_ramo=@pcod_ramo"
        End If

        If wn_seguradora <> 0 Then
            ws_where_producao += " and seg_proposta.cod_seguradora=@pcod_seguradora"
            ws_where_emissao += " and seg_proposta.cod_seguradora=@pcod_seguradora"
            ws_where_vigencia += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If

        ' When wl_comparacorretora is False, producers with corretora=1 are left out of all four
        ' results.
        If wl_comparacorretora = False Then
            ws_where_producao += " and produtores.corretora<>1"
            ws_where_emissao += " and produtores.corretora<>1"
            ws_where_vigencia += " and produtores.corretora<>1"
        End If

        ' For example, wn_data=2 with wn_ramo=5 gives "where seg_proposta.dtemissao>=@pdtinicio
        ' and seg_proposta.dtemissao<=@pdtfinal and seg_pasta.cod_ramo=@pcod_ramo ".
        ws_where_producao = "where " + ws_where_producao + " "
        ws_where_emissao = "where " + ws_where_emissao + " "
        ws_where_vigencia = "where " + ws_where_vigencia + " "

        Dim cmd_producao As New SqlCommand
        cmd_producao.Connection = conn
        ' Rows are grouped by produtores.nome, so two producers with the same name merge into one
        ' row. The constant quantidade column gives this table the same column names as the count
        ' tables.
        cmd_producao.CommandText = "select sum(com_cabec.parcelacalculo) as valor,produtores.nome as descricao,cast(0 as int) as quantidade from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave " +
          "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
          "inner join produtores on seg_proposta.cod_produtor=produtores.codprod " +
           ws_where_producao +
           "group by produtores.nome " +
           "order by produtores.nome"

        cmd_producao.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmd_producao.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmd_producao.Parameters("pdtinicio").Value = wd_dtinicio
        cmd_producao.Parameters("pdtfinal").Value = wd_dtfinal

        If wn_ramo <> 0 Then
            cmd_producao.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_producao.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cmd_producao.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_producao.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        Dim cmd_comissao As New SqlCommand
        cmd_comissao.Connection = conn
        ' The producer is joined through com_rateio.cod_produtor rather than the proposal's
        ' producer, so each share is credited to the producer named in com_rateio, and the
        ' corretora filter tests that producer. This query reuses the production WHERE text, so
        ' wn_data governs it too.
        cmd_comissao.CommandText = "select sum(com_rateio.vlprevisto) as valor,produtores.nome as descricao,cast(0 as int) as quantidade from com_rateio inner join com_cabec on com_rateio.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave " +
          "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
          "inner join produtores on com_rateio.cod_produtor=produtores.codprod " +
           ws_where_producao +
           "group by produtores.nome " +
           "order by produtores.nome"

        cmd_comissao.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmd_comissao.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmd_comissao.Parameters("pdtinicio").Value = wd_dtinicio
        cmd_comissao.Parameters("pdtfinal").Value = wd_dtfinal

        If wn_ramo <> 0 Then
            cmd_comissao.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_comissao.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cmd_comissao.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_comissao.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        Dim cmd_vigencia As New SqlCommand
        cmd_vigencia.Connection = conn
        ' This command filters on emission date and fills the qtd_emissao table.
        cmd_vigencia.CommandText = "select count(seg_proposta.chave) as quantidade, produtores.nome as descricao,cast(0 as int) as valor " +
           "FROM seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
           "inner join produtores on seg_proposta.cod_produtor=produtores.codprod " +
           ws_where_emissao +
           "group by produtores.nome " +
           "order by produtores.nome"

        cmd_vigencia.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmd_vigencia.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmd_vigencia.Parameters("pdtinicio").Value = wd_dtinicio
        cmd_vigencia.Parameters("pdtfinal").Value = wd_dtfinal

        If wn_ramo <> 0 Then
            cmd_vigencia.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_vigencia.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cmd_vigencia.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_vigencia.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        Dim cmd_quantidade As New SqlCommand
        cmd_quantidade.Connection = conn
        ' This command filters on start-of-validity date and fills the qtd_vigencia table.
        cmd_quantidade.CommandText = "select count(seg_proposta.chave) as quantidade, produtores.nome as descricao,cast(0 as int) as valor " +
           "FROM seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
           "inner join produtores on seg_proposta.cod_produtor=produtores.codprod " +
           ws_where_vigencia +
           "group by produtores.nome " +
           "order by produtores.nome"

        cmd_quantidade.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmd_quantidade.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmd_quantidade.Parameters("pdtinicio").Value = wd_dtinicio
        cmd_quantidade.Parameters("pdtfinal").Value = wd_dtfinal

        If wn_ramo <> 0 Then
            cmd_quantidade.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd_quantidade.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cmd_quantidade.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd_quantidade.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        ' A failure in any fill discards every table, including those already filled.
        Try
            da = New SqlDataAdapter(cmd_producao)
            da.Fill(ds.Tables("producao"))
            da = New SqlDataAdapter(cmd_comissao)
            da.Fill(ds.Tables("comissao"))
            da = New SqlDataAdapter(cmd_vigencia)
            da.Fill(ds.Tables("qtd_emissao"))
            da = New SqlDataAdapter(cmd_quantidade)
            da.Fill(ds.Tables("qtd_vigencia"))
        Catch ex As Exception
            ds.Tables.Clear()
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Builds one client's profile: active proposal counts per ramos.descricao, production rows
    ''' from a start date onward, and claim count and indemnified sum attached to each proposal's
    ''' row. When wl_relacionamentos is True, clients listed in clientes_relacao for wn_codcli are
    ''' included as well.
    ''' </summary>
    Public Function dsScoreCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_datainicio As Date, ByVal wn_tipodata As Integer, ByVal wl_relacionamentos As Boolean) As DataSet
        Dim conn As New SqlConnection
        ' Only a lower date bound is applied; production has no end date.
        wd_datainicio = primeira_hora(wd_datainicio)
        conn.ConnectionString = string_conexao(wc_registro)

        Dim ds As New DataSet
        criar_tabela("ramo", ds)
        criar_tabela("producao", ds)
        Dim da As SqlDataAdapter

        Dim dt_relacionamentos As New DataTable("relacionamentos")
        Dim dt_sinistros As New DataTable("sinistros")

        Dim cmd_relacionametos As New SqlCommand
        cmd_relacionametos.Connection = conn
        cmd_relacionametos.CommandText = "select codclirelacao from clientes_relacao where codcli=@pcodcli"
        cmd_relacionametos.Parameters.Add("pcodcli", SqlDbType.Int)
        cmd_relacionametos.Parameters("pcodcli").Value = wn_codcli

        Dim i, k As Integer
        Dim dr As DataRow

        Dim ws_where As String = ""
        ' The client code is written into the text as a number, and related codes are appended the
        ' same way. For example, client 10 related to 20 and 30 yields "(seg_pasta.codcli=10 or
        ' seg_pasta.codcli=20 or seg_pasta.codcli=30)".
        ws_where = "seg_pasta.codcli=" & wn_codcli

        Try
            If wl_relacionamentos Then
                da = New SqlDataAdapter(cmd_relacionametos)
                da.Fill(dt_relacionamentos)
                For i = 0 To dt_relacionamentos.Rows.Count - 1
                    dr = dt_relacionamentos.Rows(i)
                    ' CInt on a null codclirelacao throws, which lands in the catch and clears
                    ' both result tables.
                    ws_where = ws_where & " or seg_pasta.codcli=" & CInt(dr("codclirelacao"))
                    dr = Nothing
                Next
            End If

            ' The parentheses make the later " and ..." conditions apply to the whole OR group;
            ' without them those conditions would bind only to the last client code.
            ws_where = "(" + ws_where + ")"

            Dim cmd_ramo As New SqlCommand
            cmd_ramo.Connection = conn
            ' This count ignores wd_datainicio and wn_tipodata; it covers every active proposal of
            ' the selected clients.
            cmd_ramo.CommandText = "select count(seg_proposta.chave) as qtd,ramos.descricao,cast('' as varchar) as descricao_original " +
           "FROM seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
           "inner join ramos on seg_pasta.cod_ramo=ramos.codigo " +
           "where " + ws_where + " and seg_proposta.cod_status=1 " +
           "group by ramos.descricao " +
           "order by ramos.descricao"

            da = New SqlDataAdapter(cmd_ramo)
            da.Fill(ds.Tables("ramo"))

            Dim ws_wherep As String = "where " + ws_where
            ' A wn_tipodata other than 1, 2 or 3 adds no date condition. The @pdtinicio parameter
            ' is still supplied but goes unused, so all production rows of the selected clients
            ' are returned.
            Select Case wn_tipodata
                Case 1
                    ws_wherep += " and com_cabec.dtproducao>=@pdtinicio"
                Case 2
                    ws_wherep += " and seg_proposta.dtemissao>=@pdtinicio"
                Case 3
                    ws_wherep += " and seg_proposta.dtiniciovig>=@pdtinicio"
            End Select
            ws_wherep += " "

            Dim cmd_producao As New SqlCommand
            cmd_producao.Connection = conn
            ' qtdsinistros and valorsinistros start at 0 and are overwritten by the claim merge
            ' below; rows are ordered by dtproducao.
            cmd_producao.CommandText = "select com_cabec.dtproducao,com_cabec.qtd_parcelas,com_cabec.qtd_comissao," +
                                       "com_cabec.comissaotrab,com_cabec.premioliquido,com_cabec.parcelacalculo," +
                                       "com_cabec.valorcomissao,seg_proposta.chave as chaveproposta,seg_proposta.descricaoseguro," +
                                       "seg_proposta.dtemissao,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta," +
                                       "seg_proposta.napolice,clientes.nome,cast(0 as int) as qtdsinistros,cast(0 as decimal) as valorsinistros from com_cabec " +
                                       "inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave " +
                                       "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                       "inner join clientes on seg_pasta.codcli=clientes.codcli " + ws_wherep +
                                       "order by com_cabec.dtproducao"
            cmd_producao.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cmd_producao.Parameters("pdtinicio").Value = wd_datainicio

            da = New SqlDataAdapter(cmd_producao)
            da.Fill(ds.Tables("producao"))

            Dim cmd_sinistro As New SqlCommand
            cmd_sinistro.Connection = conn
            ' Claims are filtered by client only, with no date bound, and grouped per proposal.
            ' Claim groups whose proposal has no row in the production table are dropped by the
            ' merge. The closing parenthesis of ws_where separates it from "group by".
            cmd_sinistro.CommandText = "select count(codigo) as qtdsinistros,sum(vlindenizado) as valorsinistros,chaveproposta " +
                                       "FROM sinistro_processo inner join seg_proposta on seg_proposta.chave=sinistro_processo.chaveproposta " +
                                       "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                       "where " + ws_where + "group by chaveproposta"

            da = New SqlDataAdapter(cmd_sinistro)
            da.Fill(dt_sinistros)

            ' For each claim group, the loop scans the production rows for the same chaveproposta
            ' and copies the totals into the first match only (Exit For). For example, if proposal
            ' 77 has 2 claims totalling 5000 and production rows at positions 3 and 8, row 3 gets
            ' 2/5000 and row 8 keeps 0/0. The cost is claims times rows.
            For i = 0 To dt_sinistros.Rows.Count - 1
                For k = 0 To ds.Tables("producao").Rows.Count - 1
                    dr = ds.Tables("producao").Rows(k)
                    If dr("chaveproposta") = dt_sinistros.Rows(i)("chaveproposta") Then
                        dr("qtdsinistros") = dt_sinistros.Rows(i)("qtdsinistros")
                        dr("valorsinistros") = dt_sinistros.Rows(i)("valorsinistros")
                        Exit For
                    End If
                    dr = Nothing
                Next
            Next
            ' AcceptChanges marks the merged rows Unchanged, so the copied claim totals do not
            ' show up as pending modifications.
            ds.Tables("producao").AcceptChanges()

        Catch ex As Exception
            ' Both tables are discarded, including any already filled, so callers get a DataSet
            ' with no tables.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Lists installments from seg_parcelas, joined to commission header, proposal, folder and
    ''' client, with up to eight optional filters, ordered by due date.
    ''' </summary>
    Public Function dsParcelas_cliente(ByVal wc_registro As String, ByVal wn_data1 As Integer, ByVal wn_data2 As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer) As DataTable
        Dim conn As New SqlConnection
        wd_iniciovenc = primeira_hora(wd_iniciovenc)
        wd_finalvenc = ultima_hora(wd_finalvenc)
        conn.ConnectionString = string_conexao(wc_registro)

        Dim dt_retorno As New DataTable("retorno")

        ' Each filter starts the text when it is still empty and otherwise appends " and ...". The
        ' date bounds apply only when wn_data1 or wn_data2 equals exactly 1; the other filters
        ' apply for any nonzero value. With no filters there is no WHERE, so every installment is
        ' returned. For example, wn_data2=1 with wn_status=2 gives "where
        ' seg_parcelas.dtvencimento<=@pdtfinalvenc and seg_parcelas.cod_status=@pcod_status ".
        Dim ws_where = ""

        If wn_data1 = 1 Then
            If ws_where = "" Then
                ws_where = "seg_parcelas.dtvencimento>=@pdtiniciovenc"
            Else
                ws_where += " and seg_parcelas.dtvencimento>=@pdtiniciovenc"
            End If
        End If

        If wn_data2 = 1 Then
            If ws_where = "" Then
                ws_where = "seg_parcelas.dtvencimento<=@pdtfinalvenc"
            Else
                ws_where += " and seg_parcelas.dtvencimento<=@pdtfinalvenc"
            End If
        End If

        If wn_ramo <> 0 Then
            If ws_where = "" Then
                ws_where = "seg_pasta.cod_ramo=@pcod_ramo"
            Else
                ws_where += " and seg_pasta.cod_ramo=@pcod_ramo"
            End If
        End If

        If wn_seguradora <> 0 Then
            If ws_where = "" Then
                ws_where = "seg_proposta.cod_seguradora=@pcod_seguradora"
            Else
                ws_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"
            End If
        End If

        If wn_produtor <> 0 Then
            If ws_where = "" Then
                ws_where = "seg_proposta.cod_produtor=@pcod_produtor"
            Else
                ws_where += " and seg_proposta.cod_produtor=@pcod_produtor"
            End If
        End If

        If wn_status <> 0 Then
            If ws_where = "" Then
                ws_where = "seg_parcelas.cod_status=@pcod_status"
            Else
                ws_where += " and seg_parcelas.cod_status=@pcod_status"
            End If
        End If

        If wn_pessoa <> 0 Then
            If ws_where = "" Then
                ws_where = "clientes.codpessoa=@pcodpessoa"
            Else
                ws_where += " and clientes.codpessoa=@pcodpessoa"
            End If
        End If

        If wn_parcela <> 0 Then
            If ws_where = "" Then
                ws_where = "seg_parcelas.nparcela=@pnparcela"
            Else
                ws_where += " and seg_parcelas.nparcela=@pnparcela"
            End If
        End If

        If wn_formapag <> 0 Then
            If ws_where = "" Then
                ws_where = "seg_parcelas.cod_formapagto=@pcod_formapagto"
            Else
                ws_where += " and seg_parcelas.cod_formapagto=@pcod_formapagto"
            End If
        End If

        If ws_where <> "" Then
            ws_where = "where " + ws_where + " "
        End If

        Dim cmd As New SqlCommand
        cmd.Connection = conn
        ' ok is a false bit on every row, and email_cliente turns a null email into ''.
        ' valortotalseguro is qtd_parcelas times this installment's value, for example 10 × 150.00
        ' = 1500.00. ultimaparcela is 'SIM' when nparcela equals qtd_parcelas (such as 10 of 10)
        ' and 'NÃO' otherwise.
        cmd.CommandText = "select cast(0 as bit) as ok,clientes.codcli as clientes_codcli,clientes.nome,isnull(clientes.email,'') as email_cliente,clientes.codpessoa,clientes.codtipo,clientes.cpf,clientes.cnpj,com_cabec.qtd_parcelas,com_cabec.comissaotrab,com_cabec.valorcomissao,com_cabec.qtd_parcelas * seg_parcelas.valor As valortotalseguro,iif(seg_parcelas.nparcela=com_cabec.qtd_parcelas,'SIM','NÃO') as ultimaparcela,seg_parcelas.codigo,seg_parcelas.nparcela,seg_parcelas.dtvencimento,seg_parcelas.dtpagamento,seg_parcelas.valor,seg_parcelas.cod_formapagto,seg_parcelas.cod_banco,seg_parcelas.cod_bandeira,seg_parcelas.ncartao,seg_proposta.chave as proposta_chave,seg_proposta.descricaoseguro,seg_proposta.cod_produtor,seg_proposta.cod_seguradora,seg_proposta.napolice,seg_proposta.nproposta,seg_proposta.nendosso,seg_proposta.cod_grupo,seg_proposta.emitido,seg_proposta.cod_tipoproposta,seg_parcelas.cod_status,seg_pasta.cod_ramo from seg_parcelas " +
                              "inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo " +
                              "inner join seg_proposta on seg_parcelas.cod_proposta=seg_proposta.chave " +
                              "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                              "inner join clientes on seg_pasta.codcli=clientes.codcli " +
                              ws_where + "order by seg_parcelas.dtvencimento"

        ' These parameter blocks mirror the filter blocks condition for condition. Changing a test
        ' in one without the other leaves a referenced parameter unbound, and the query then fails
        ' into the catch.
        If wn_data1 = 1 Then
            cmd.Parameters.Add("pdtiniciovenc", SqlDbType.SmallDateTime)
            cmd.Parameters("pdtiniciovenc").Value = wd_iniciovenc

        End If

        If wn_data2 = 1 Then
            cmd.Parameters.Add("pdtfinalvenc", SqlDbType.SmallDateTime)
            cmd.Parameters("pdtfinalvenc").Value = wd_finalvenc

        End If

        If wn_ramo <> 0 Then
            cmd.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmd.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cmd.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmd.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        If wn_produtor <> 0 Then
            cmd.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd.Parameters("pcod_produtor").Value = wn_produtor

        End If

        If wn_status <> 0 Then
            cmd.Parameters.Add("pcod_status", SqlDbType.Int)
            cmd.Parameters("pcod_status").Value = wn_status

        End If


        If wn_pessoa <> 0 Then
            cmd.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cmd.Parameters("pcodpessoa").Value = wn_pessoa

        End If

        If wn_parcela <> 0 Then
            cmd.Parameters.Add("pnparcela", SqlDbType.Int)
            cmd.Parameters("pnparcela").Value = wn_parcela
        End If

        If wn_formapag <> 0 Then
            cmd.Parameters.Add("pcod_formapagto", SqlDbType.Int)
            cmd.Parameters("pcod_formapagto").Value = wn_formapag
        End If


        Try
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt_retorno)
        Catch ex As Exception
            ' On failure the columns are removed and a table with no schema is returned; callers
            ' can test Columns.Count to detect it.
            dt_retorno.Columns.Clear()
        End Try

        Return dt_retorno
    End Function

End Module
