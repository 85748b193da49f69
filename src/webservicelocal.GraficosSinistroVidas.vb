' Builds chart and report data for producer commissions, insurance claims and insured lives by
' running parameterised SQL Server queries and returning the filled DataTable or DataSet. Every
' function follows the same path. It passes the date bounds through primeira_hora and ultima_hora
' and builds a connection from string_conexao(wc_registro), which it never opens itself:
' SqlDataAdapter.Fill opens and closes it. It then assembles a where clause from optional filters
' and adds to each command exactly the parameters that clause names. A filter given as 0, or a
' date switch left off, adds neither the predicate nor its parameter, so those two steps must stay
' in step. Any exception while filling is swallowed and signalled by emptying the result instead
' of rethrowing.
Imports System.Data.SqlClient
Partial Module webservicelocal
    ''' <summary>
    ''' Returns one row per producer and grouping value with the summed commission, then one extra
    ''' row per producer, labelled EXTRA, for entries whose header has cod_tipolanca=4. wl_aberto
    ''' picks between open and received instalments. That choice decides the status code, the date
    ''' column the range applies to and the value column summed. wn_tipo chooses the grouping: 1 by
    ''' ramos, 2 by seguradoras, 4 by seg_grupo.
    ''' </summary>
    Public Function dsGraficosComissaoProdutor(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_aberto As Boolean, ByVal wn_tipo As Integer) As DataTable

        ' Both dates are normalised here but bound to the query only when their matching wn_dt
        ' flag equals exactly 1.
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        ' The connection is never opened explicitly; each SqlDataAdapter.Fill opens it if closed
        ' and closes it again, which lets both commands share it.
        Dim sqlconn As New SqlConnection
        sqlconn.ConnectionString = string_conexao(wc_registro)
        ' loTable is what the caller receives. loTable2 only holds the EXTRA query result until
        ' its rows are copied across.
        Dim loTable As New DataTable("retorno")
        Dim loTable2 As New DataTable("extra")
        Dim da As SqlDataAdapter
        Dim lc_where As String = ""
        Dim lc_where2 As String = ""
        Dim lc_valor As String = ""

        ' The three strings chosen here are spliced into every query below. Open items use status
        ' 1, the expected date and the expected value; otherwise status 2, the receipt date and
        ' the received value are used.
        If wl_aberto Then
            lc_where = "com_parcelas.cod_status=1"
            lc_where2 = "com_parcelas.dtprevista"
            lc_valor = "com_rateio.vlprevisto"
        Else
            lc_where = "com_parcelas.cod_status=2"
            lc_where2 = "com_parcelas.dtrecebe"
            lc_valor = "com_rateio.vlrecebido"
        End If

        ' Example: wl_aberto True, wn_dtinicio 1 and wn_dtfinal 0 give "com_parcelas.cod_status=1
        ' and com_parcelas.dtprevista>=@pdtinicio", so only the lower bound is applied.
        If wn_dtinicio = 1 Then
            lc_where += " and " & lc_where2 & ">=@pdtinicio"
        End If
        If wn_dtfinal = 1 Then
            lc_where += " and " & lc_where2 & "<=@pdtfinal"
        End If


        ' lc_where is always non-empty here because both branches above set a status test, so the
        ' where keyword is always added. The trailing space keeps it apart from the group by that
        ' follows.
        If lc_where <> "" Then lc_where = "where " & lc_where & " "

        ' cm and cmextra share the connection, but each has its own parameter collection, which is
        ' why the date parameters are added to both below.
        Dim cm As New SqlCommand
        cm.Connection = sqlconn

        Dim cmextra As New SqlCommand
        cmextra.Connection = sqlconn

        ' Every case returns the same five columns so the EXTRA rows can be appended uniformly;
        ' porcentagem is a constant 0 that nothing in this method fills in. Any wn_tipo other than
        ' 1, 2 or 4 leaves cm without command text, so the first Fill throws and the catch clears
        ' the columns.
        Select Case wn_tipo
            Case 1
                ' Rows start from commission splits in com_rateio and are joined through
                ' instalment, proposal and folder to the line of business; the inner joins drop
                ' any split whose chain of rows is incomplete.
                cm.CommandText = "select sum(" & lc_valor & ") as totalcomissao,produtores.nome as produtor,produtores.codprod," +
                                "ramos.descricao as descricao,cast(0 as decimal) as porcentagem" +
                                " from com_rateio inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo" +
                                " inner join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave" +
                                " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" +
                                " inner join ramos on seg_pasta.cod_ramo=ramos.codigo" +
                                " inner join produtores on com_rateio.cod_produtor=produtores.codprod " + lc_where +
                                "group by produtores.nome,produtores.codprod,ramos.descricao"
            Case 2
                ' Same as case 1, but grouped by insurer through seg_proposta and without the
                ' seg_pasta join.
                cm.CommandText = "select sum(" & lc_valor & ") as totalcomissao,produtores.nome as produtor,produtores.codprod," +
               "seguradoras.descricao as descricao,cast(0 as decimal) as porcentagem" +
               " from com_rateio inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo" +
               " inner join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave" +
               " inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo" +
               " inner join produtores on com_rateio.cod_produtor=produtores.codprod " + lc_where +
               "group by produtores.nome,produtores.codprod,seguradoras.descricao"
            Case 4
                ' Grouped by seg_grupo through the proposal's cod_grupo.
                cm.CommandText = "select sum(" & lc_valor & ") as totalcomissao,produtores.nome as produtor,produtores.codprod," +
                                "seg_grupo.descricao as descricao,cast(0 as decimal) as porcentagem" +
                                " from com_rateio inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo" +
                                " inner join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave" +
                                " inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo" +
                                " inner join produtores on com_rateio.cod_produtor=produtores.codprod " + lc_where +
                                "group by produtores.nome,produtores.codprod,seg_grupo.descricao"
        End Select

        ' Parameters are added only when the matching predicate was appended above. The flags must
        ' be tested here exactly as when lc_where was built, or the query would reference an
        ' undeclared parameter.
        If wn_dtinicio = 1 Then
            cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtfinal").Value = wd_dtfinal
        End If
        ' The EXTRA query reuses lc_where and adds the cod_tipolanca=4 test on the commission
        ' header. It joins no proposal, so these entries are grouped per producer only. The
        ' literal EXTRA matches the value written again in the copy loop.
        cmextra.CommandText = "select sum(" & lc_valor & ") as totalcomissao,produtores.nome as produtor,produtores.codprod," +
         "cast('EXTRA' as varchar) as descricao,cast(0 as decimal) as porcentagem" +
         " from com_rateio inner join com_cabec on com_rateio.cod_cabec=com_cabec.codigo" +
         " inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo" +
         " inner join produtores on com_rateio.cod_produtor=produtores.codprod " + lc_where + " and com_cabec.cod_tipolanca=4 " +
         "group by produtores.nome,produtores.codprod"
        If wn_dtinicio = 1 Then
            cmextra.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cmextra.Parameters.Item("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            cmextra.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cmextra.Parameters.Item("pdtfinal").Value = wd_dtfinal
        End If

        ' Both fills share one Try, so a failure in either leaves loTable with its columns
        ' cleared, even if the first fill had already succeeded.
        Try

            da = New SqlDataAdapter(cm)
            da.Fill(loTable)

            ' A new adapter wraps the second command; this Fill opens and closes the shared
            ' connection again.
            da = New SqlDataAdapter(cmextra)
            da.Fill(loTable2)

            ' EXTRA rows are appended after the grouped rows, so one producer can appear several
            ' times: once per grouping value and once more under EXTRA. With no EXTRA rows the
            ' loop does nothing.
            For i As Integer = 0 To loTable2.Rows.Count - 1
                ' Rows.Add() with no arguments appends a blank row using the schema loaded by the
                ' first fill. The With block then fills the last row, which is the one just added.
                loTable.Rows.Add()
                With loTable.Rows(loTable.Rows.Count - 1)
                    .Item("totalcomissao") = loTable2.Rows(i).Item("totalcomissao")
                    .Item("produtor") = loTable2.Rows(i).Item("produtor")
                    .Item("codprod") = loTable2.Rows(i).Item("codprod")
                    .Item("descricao") = "EXTRA"
                    .Item("porcentagem") = 0
                End With
            Next

            ' AcceptChanges marks the loaded and appended rows as Unchanged, so the caller
            ' receives no pending added rows.
            loTable.AcceptChanges()

        Catch ex As Exception
            ' Errors are not rethrown; a table without columns is the failure signal to the
            ' caller.
            loTable.Columns.Clear()
        End Try

        Return loTable

    End Function
    ''' <summary>
    ''' Builds a claims summary by line of business in table resumo and a finer breakdown by line,
    ''' insurer and producer in table detalhe, both under the same filters. wn_tipo picks the
    ''' measure: 1 counts claim processes, 2 sums vltotal, 3 sums vlcoberto and 4 sums vlindenizado.
    ''' Every measure comes back in a column named totalcomissao.
    ''' </summary>
    Public Function dsGraficosSinistro(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_tipo As Integer, ByVal wn_codpessoa As Integer) As DataSet

        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        Dim sqlconn As New SqlConnection
        sqlconn.ConnectionString = string_conexao(wc_registro)
        Dim loTable As New DataSet
        ' The Fill calls later look these tables up by name, so the names here and there must
        ' agree.
        criar_tabela("resumo", loTable)
        criar_tabela("detalhe", loTable)
        Dim da As SqlDataAdapter
        Dim lc_where As String = ""
        Dim lc_select As String = ""
        Dim lc_select_detalhe As String = ""

        ' Any other wn_tipo leaves both select lists empty, which produces invalid SQL; the Fill
        ' then fails and the catch returns a DataSet with no tables. legenda and porcentagem are
        ' constant placeholders, '' and 0, that this method never computes.
        Select Case wn_tipo
            Case 1
                lc_select = "count(sinistro_processo.codigo) as totalcomissao,ramos.descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
                lc_select_detalhe = "count(sinistro_processo.codigo) as totalcomissao,ramos.descricao,seguradoras.descricao as descricao_seguradora,produtores.nome,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
            Case 2
                lc_select = "sum(sinistro_processo.vltotal) as totalcomissao,ramos.descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
                lc_select_detalhe = "sum(sinistro_processo.vltotal) as totalcomissao,ramos.descricao,seguradoras.descricao as descricao_seguradora,produtores.nome,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
            Case 3
                lc_select = "sum(sinistro_processo.vlcoberto) as totalcomissao,ramos.descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
                lc_select_detalhe = "sum(sinistro_processo.vlcoberto) as totalcomissao,ramos.descricao,seguradoras.descricao as descricao_seguradora,produtores.nome,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
            Case 4
                lc_select = "sum(sinistro_processo.vlindenizado) as totalcomissao,ramos.descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
                lc_select_detalhe = "sum(sinistro_processo.vlindenizado) as totalcomissao,ramos.descricao,seguradoras.descricao as descricao_seguradora,produtores.nome,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem "
        End Select

        ' Seeding with the codigo<>0 test means lc_where is never empty, so each optional filter
        ' can be appended with a leading and.
        lc_where = "sinistro_processo.codigo<>0"
        If wn_dtinicio = 1 Then
            lc_where += " and dtaviso>=@pdtinicio"
        End If
        If wn_dtfinal = 1 Then
            lc_where += " and dtaviso<=@pdtfinal"
        End If
        If wn_seguradora <> 0 Then
            lc_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_produtor <> 0 Then
            lc_where += " and seg_proposta.cod_produtor=@pcod_produtor"
        End If
        If wn_status <> 0 Then
            lc_where += " and sinistro_processo.cod_status=@pcod_status"
        End If
        ' The clientes join is present in both queries so this codpessoa filter can always apply.
        ' As a side effect, claims whose folder has no matching client row are excluded.
        If wn_codpessoa <> 0 Then
            lc_where += " and clientes.codpessoa=@pcodpessoa"
        End If
        ' Example: wn_seguradora 5, wn_status 2 and the other filters 0 give "where
        ' sinistro_processo.codigo<>0 and seg_proposta.cod_seguradora=@pcod_seguradora and
        ' sinistro_processo.cod_status=@pcod_status ".
        lc_where = "where " & lc_where & " "

        Dim cm As New SqlCommand
        cm.Connection = sqlconn
        ' The summary groups and orders by line description only; the date bounds test dtaviso.
        cm.CommandText = "select " & lc_select + "from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave " +
                        "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                        "inner join clientes on seg_pasta.codcli=clientes.codcli " +
                        "inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + lc_where + "group by ramos.descricao order by ramos.descricao"

        Dim cmdetalhe As New SqlCommand
        cmdetalhe.Connection = sqlconn
        ' The detail query adds inner joins to seguradoras and produtores. A claim whose proposal
        ' lacks a matching insurer or producer row therefore counts in resumo but not in detalhe.
        ' There is no order by, so row order is left to the server.
        cmdetalhe.CommandText = "select " & lc_select_detalhe + "from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave " +
                        "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                        "inner join clientes on seg_pasta.codcli=clientes.codcli " +
                        "inner join ramos on seg_pasta.cod_ramo=ramos.codigo " +
                        "inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " +
                        "inner join produtores on seg_proposta.cod_produtor=produtores.codprod " +
                        lc_where + "group by ramos.descricao,seguradoras.descricao,produtores.nome"
        ' Each parameter goes into both commands because each command only sees its own
        ' collection; the conditions mirror those that built lc_where.
        If wn_dtinicio = 1 Then
            cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtinicio").Value = wd_dtinicio
            cmdetalhe.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cmdetalhe.Parameters.Item("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtfinal").Value = wd_dtfinal
            cmdetalhe.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cmdetalhe.Parameters.Item("pdtfinal").Value = wd_dtfinal
        End If
        If wn_seguradora <> 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters.Item("pcod_seguradora").Value = wn_seguradora
            cmdetalhe.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmdetalhe.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters.Item("pcod_produtor").Value = wn_produtor
            cmdetalhe.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmdetalhe.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_status <> 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters.Item("pcod_status").Value = wn_status
            cmdetalhe.Parameters.Add("pcod_status", SqlDbType.Int)
            cmdetalhe.Parameters.Item("pcod_status").Value = wn_status
        End If
        If wn_codpessoa <> 0 Then
            cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cm.Parameters.Item("pcodpessoa").Value = wn_codpessoa
            cmdetalhe.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cmdetalhe.Parameters.Item("pcodpessoa").Value = wn_codpessoa
        End If

        Try

            ' resumo is filled before detalhe; if this first Fill throws, detalhe is never
            ' attempted.
            da = New SqlDataAdapter(cm)
            da.Fill(loTable.Tables("resumo"))

            da = New SqlDataAdapter(cmdetalhe)
            da.Fill(loTable.Tables("detalhe"))

        Catch ex As Exception
            ' Tables.Clear removes both tables, so callers get an empty DataSet rather than a
            ' half-filled one.
            loTable.Tables.Clear()
        End Try

        Return loTable

    End Function
    ''' <summary>
    ''' Counts active insured holders and dependents on proposals with status 1, grouped both by
    ''' line, insurer and producer and by client. It also returns their birth dates and sex codes
    ''' together with the faixa_etaria table, in one DataSet of seven named tables. Holders come
    ''' from seg_itenspessoas and dependents from seg_itensdependente. Both are reached through
    ''' seg_itens, seg_proposta and seg_pasta and share the same optional filters.
    ''' </summary>
    Public Function dsConsultaVidas(
        ByVal wc_registro As String,
        ByVal wn_ramo As Integer,
        ByVal wn_seguradora As Integer,
        ByVal wn_produtor As Integer,
        ByVal wn_cliente As Integer,
        ByVal wl_dataemissao As Boolean,
        ByVal wd_inicio As Date,
        ByVal wd_final As Date) As DataSet
        ' The dates are bound only when wl_dataemissao is True; otherwise they are normalised but
        ' unused.
        wd_inicio = primeira_hora(wd_inicio)
        wd_final = ultima_hora(wd_final)

        Dim sqlconn As New SqlConnection
        sqlconn.ConnectionString = string_conexao(wc_registro)
        Dim loTable As New DataSet
        ' All seven tables are created up front and filled in this order inside the Try; the names
        ' must match those used in the Fill calls.
        criar_tabela("titulares", loTable)
        criar_tabela("dependentes", loTable)
        criar_tabela("idadetitulares", loTable)
        criar_tabela("idadedependentes", loTable)
        criar_tabela("faixaetaria", loTable)
        criar_tabela("clititulares", loTable)
        criar_tabela("clidependentes", loTable)
        Dim da As SqlDataAdapter
        ' Two parallel clauses are kept because the active flag lives on a different table for
        ' holders and for dependents. Every optional filter below is appended to both so the two
        ' sets of counts stay comparable.
        Dim lc_where As String = "seg_itenspessoas.ativo=1 and seg_proposta.cod_status=1"
        Dim lc_where_dependente As String = "seg_itensdependente.ativo=1 and seg_proposta.cod_status=1"

        If wn_ramo <> 0 Then
            lc_where += " and seg_pasta.cod_ramo=@pcod_ramo"
            lc_where_dependente += " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            lc_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"
            lc_where_dependente += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_produtor <> 0 Then
            lc_where += " and seg_proposta.cod_produtor=@pcod_produtor"
            lc_where_dependente += " and seg_proposta.cod_produtor=@pcod_produtor"
        End If
        If wn_cliente <> 0 Then
            lc_where += " and seg_pasta.codcli=@pcodcli"
            lc_where_dependente += " and seg_pasta.codcli=@pcodcli"
        End If
        ' The emission date range is inclusive at both ends and always uses both dates; unlike the
        ' other methods, there is no separate switch for each bound.
        If wl_dataemissao Then
            lc_where += " and seg_proposta.dtemissao>=@pinicio and seg_proposta.dtemissao<=@pfinal"
            lc_where_dependente += " and seg_proposta.dtemissao>=@pinicio and seg_proposta.dtemissao<=@pfinal"
        End If
        ' Both clauses already start with the active and status tests, so these checks always pass
        ' and the where keyword is always added.
        If lc_where <> "" Then lc_where = "where " & lc_where & " "
        If lc_where_dependente <> "" Then lc_where_dependente = "where " & lc_where_dependente & " "

        Dim cm As New SqlCommand
        cm.Connection = sqlconn
        ' Returns totalvidas per combination of cod_ramo, cod_seguradora and cod_produtor as raw
        ' codes; no description tables are joined.
        cm.CommandText = "select count(seg_itenspessoas.chave) as totalvidas,seg_pasta.cod_ramo,seg_proposta.cod_seguradora,seg_proposta.cod_produtor" +
            " from seg_itenspessoas inner join seg_itens on seg_itens.chave=seg_itenspessoas.chaveitem" +
            " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" +
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " + lc_where +
            "group by seg_pasta.cod_ramo,seg_proposta.cod_seguradora,seg_proposta.cod_produtor"
        ' This block, repeated for each of the six filtered commands, must add exactly the
        ' parameters named in the clause that command uses, under the same names.
        If wn_ramo <> 0 Then
            cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm.Parameters.Item("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_cliente <> 0 Then
            cm.Parameters.Add("pcodcli", SqlDbType.Int)
            cm.Parameters.Item("pcodcli").Value = wn_cliente
        End If
        If wl_dataemissao Then
            cm.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pinicio").Value = wd_inicio
            cm.Parameters.Item("pfinal").Value = wd_final
        End If

        ' Same shape as the holders query, but counting seg_itensdependente rows under the
        ' dependent clause.
        Dim cm_dependente As New SqlCommand
        cm_dependente.Connection = sqlconn
        cm_dependente.CommandText = "select count(seg_itensdependente.chave) as totalvidas,seg_pasta.cod_ramo,seg_proposta.cod_seguradora,seg_proposta.cod_produtor" +
            " from seg_itensdependente inner join seg_itens on seg_itens.chave=seg_itensdependente.chaveitem" +
            " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" +
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " + lc_where_dependente +
            "group by seg_pasta.cod_ramo,seg_proposta.cod_seguradora,seg_proposta.cod_produtor"
        If wn_ramo <> 0 Then
            cm_dependente.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm_dependente.Parameters.Item("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cm_dependente.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm_dependente.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm_dependente.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm_dependente.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_cliente <> 0 Then
            cm_dependente.Parameters.Add("pcodcli", SqlDbType.Int)
            cm_dependente.Parameters.Item("pcodcli").Value = wn_cliente
        End If
        If wl_dataemissao Then
            cm_dependente.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
            cm_dependente.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
            cm_dependente.Parameters.Item("pinicio").Value = wd_inicio
            cm_dependente.Parameters.Item("pfinal").Value = wd_final
        End If

        ' Returns one ungrouped row per matching holder with nascimento and codsexo; nothing in
        ' this method turns these dates into ages or bands.
        Dim cmidadetitular As New SqlCommand
        cmidadetitular.Connection = sqlconn
        cmidadetitular.CommandText = "select seg_itenspessoas.nascimento,seg_itenspessoas.codsexo" +
            " from seg_itenspessoas inner join seg_itens on seg_itens.chave=seg_itenspessoas.chaveitem" +
            " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" +
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " + lc_where
        If wn_ramo <> 0 Then
            cmidadetitular.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmidadetitular.Parameters.Item("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmidadetitular.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmidadetitular.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmidadetitular.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmidadetitular.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_cliente <> 0 Then
            cmidadetitular.Parameters.Add("pcodcli", SqlDbType.Int)
            cmidadetitular.Parameters.Item("pcodcli").Value = wn_cliente
        End If
        If wl_dataemissao Then
            cmidadetitular.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
            cmidadetitular.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
            cmidadetitular.Parameters.Item("pinicio").Value = wd_inicio
            cmidadetitular.Parameters.Item("pfinal").Value = wd_final
        End If

        ' Dependent counterpart of the query above, built on lc_where_dependente.
        Dim cmidadedependente As New SqlCommand
        cmidadedependente.Connection = sqlconn
        cmidadedependente.CommandText = "select seg_itensdependente.nascimento,seg_itensdependente.codsexo" +
            " from seg_itensdependente inner join seg_itens on seg_itens.chave=seg_itensdependente.chaveitem" +
            " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" +
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " + lc_where_dependente
        If wn_ramo <> 0 Then
            cmidadedependente.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmidadedependente.Parameters.Item("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmidadedependente.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmidadedependente.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmidadedependente.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmidadedependente.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_cliente <> 0 Then
            cmidadedependente.Parameters.Add("pcodcli", SqlDbType.Int)
            cmidadedependente.Parameters.Item("pcodcli").Value = wn_cliente
        End If
        If wl_dataemissao Then
            cmidadedependente.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
            cmidadedependente.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
            cmidadedependente.Parameters.Item("pinicio").Value = wd_inicio
            cmidadedependente.Parameters.Item("pfinal").Value = wd_final
        End If

        ' The age-band table is loaded whole, ordered by inicial, with no filter or parameters, so
        ' it is identical on every call.
        Dim cmfaixaetaria As New SqlCommand
        cmfaixaetaria.Connection = sqlconn
        cmfaixaetaria.CommandText = "select * from faixa_etaria order by inicial"

        ' Counts holders per client; grouping by both codcli and nome keeps two clients with the
        ' same name apart.
        Dim cmclititulares As New SqlCommand
        cmclititulares.Connection = sqlconn
        cmclititulares.CommandText = "select count(seg_itenspessoas.chave) as totalvidas,clientes.codcli,clientes.nome" +
            " from seg_itenspessoas inner join seg_itens on seg_itens.chave=seg_itenspessoas.chaveitem" +
             " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" +
             " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" +
             " inner join clientes on seg_pasta.codcli=clientes.codcli " + lc_where +
             "group by clientes.codcli,clientes.nome"
        If wn_ramo <> 0 Then
            cmclititulares.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmclititulares.Parameters.Item("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmclititulares.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmclititulares.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmclititulares.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmclititulares.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_cliente <> 0 Then
            cmclititulares.Parameters.Add("pcodcli", SqlDbType.Int)
            cmclititulares.Parameters.Item("pcodcli").Value = wn_cliente
        End If
        If wl_dataemissao Then
            cmclititulares.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
            cmclititulares.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
            cmclititulares.Parameters.Item("pinicio").Value = wd_inicio
            cmclititulares.Parameters.Item("pfinal").Value = wd_final
        End If

        ' Dependent counterpart of the per-client count, built from lc_where_dependente.
        Dim cmclidependentes As New SqlCommand
        cmclidependentes.Connection = sqlconn
        cmclidependentes.CommandText = "select count(seg_itensdependente.chave) as totalvidas,clientes.codcli,clientes.nome" +
            " from seg_itensdependente inner join seg_itens on seg_itens.chave=seg_itensdependente.chaveitem" +
            " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" +
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" +
            " inner join clientes on seg_pasta.codcli=clientes.codcli " + lc_where_dependente +
             "group by clientes.codcli,clientes.nome"
        If wn_ramo <> 0 Then
            cmclidependentes.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmclidependentes.Parameters.Item("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmclidependentes.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmclidependentes.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmclidependentes.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmclidependentes.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_cliente <> 0 Then
            cmclidependentes.Parameters.Add("pcodcli", SqlDbType.Int)
            cmclidependentes.Parameters.Item("pcodcli").Value = wn_cliente
        End If
        If wl_dataemissao Then
            cmclidependentes.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
            cmclidependentes.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
            cmclidependentes.Parameters.Item("pinicio").Value = wd_inicio
            cmclidependentes.Parameters.Item("pfinal").Value = wd_final
        End If

        ' A failure in any of the seven fills clears every table, including those already filled,
        ' so the caller sees either all seven tables or none.
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(loTable.Tables("titulares"))

            da = New SqlDataAdapter(cm_dependente)
            da.Fill(loTable.Tables("dependentes"))

            da = New SqlDataAdapter(cmidadetitular)
            da.Fill(loTable.Tables("idadetitulares"))

            da = New SqlDataAdapter(cmidadedependente)
            da.Fill(loTable.Tables("idadedependentes"))

            da = New SqlDataAdapter(cmfaixaetaria)
            da.Fill(loTable.Tables("faixaetaria"))

            da = New SqlDataAdapter(cmclititulares)
            da.Fill(loTable.Tables("clititulares"))

            da = New SqlDataAdapter(cmclidependentes)
            da.Fill(loTable.Tables("clidependentes"))

        Catch ex As Exception
            loTable.Tables.Clear()
        End Try


        Return loTable

    End Function
    ''' <summary>
    ''' Sums vlindenizado over claims and groups the totals by the dimension picked in wn_tipo: 1
    ''' line, 2 insurer, 3 producer, 4 group. Claims can be limited by dtaviso bounds and by
    ''' optional line, insurer, producer, group and proposal type.
    ''' </summary>
    Public Function dsGraficosProducaoSinistros(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_tipoproposta As Integer) As DataTable

        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        Dim sqlconn As New SqlConnection
        sqlconn.ConnectionString = string_conexao(wc_registro)
        Dim loTable As New DataTable("retorno")
        Dim da As SqlDataAdapter
        ' The clause starts with the where keyword and every added predicate ends with a space, so
        ' the pieces concatenate directly before group by.
        Dim lc_where As String = "where sinistro_processo.codigo <> 0 "

        If wn_dtinicio = 1 Then
            lc_where += "and sinistro_processo.dtaviso>=@pdtinicio "
        End If
        If wn_dtfinal = 1 Then
            lc_where += "and sinistro_processo.dtaviso<=@pdtfinal "
        End If
        ' The same code filters as the production totals, so each share's claims match its commissions.
        If wn_ramo <> 0 Then
            lc_where += "and seg_pasta.cod_ramo=@pcodramo "
        End If
        If wn_seguradora <> 0 Then
            lc_where += "and seg_proposta.cod_seguradora=@pcodseguradora "
        End If
        If wn_produtor <> 0 Then
            lc_where += "and seg_proposta.cod_produtor=@pcodprodutor "
        End If
        If wn_grupo <> 0 Then
            lc_where += "and seg_proposta.cod_grupo=@pcodgrupo "
        End If
        If wn_tipoproposta <> 0 Then
            lc_where += "and seg_proposta.cod_tipoproposta=@pcod_tipoproposta "
        End If

        Dim cm As New SqlCommand
        cm.Connection = sqlconn
        ' Every case joins seg_pasta even when grouping by something else, because lc_where may
        ' refer to seg_pasta.cod_ramo. Any wn_tipo other than 1 to 4 leaves CommandText empty; the
        ' Fill then fails and the catch clears the columns.
        Select Case wn_tipo
            Case 1
                cm.CommandText = "select sum(vlindenizado) as valorsinistro,ramos.descricao as descricao" +
                                " from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave" +
                                " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" +
                                " inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + lc_where +
                                "group by ramos.descricao"
            Case 2
                cm.CommandText = "select sum(vlindenizado) as valorsinistro,seguradoras.descricao as descricao" +
                                " from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave" +
                                " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" +
                                " inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " + lc_where +
                                "group by seguradoras.descricao"
            Case 3
                ' This case groups on produtores.nome only, so producers sharing a name are summed
                ' into a single row.
                cm.CommandText = "select sum(vlindenizado) as valorsinistro,produtores.nome as descricao" +
                                " from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave" +
                                " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" +
                                " inner join produtores on seg_proposta.cod_produtor=produtores.codprod " + lc_where +
                                "group by produtores.nome"
            Case 4
                cm.CommandText = "select sum(vlindenizado) as valorsinistro,seg_grupo.descricao as descricao" +
                                " from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave" +
                                " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" +
                                " inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " + lc_where +
                                "group by seg_grupo.descricao"
        End Select
        ' The parameter names used here, such as pcodramo and pcodgrupo, differ from those in the
        ' other methods; they must match the ones written into lc_where above.
        If wn_dtinicio = 1 Then
            cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtfinal").Value = wd_dtfinal
        End If
        If wn_ramo <> 0 Then
            cm.Parameters.Add("pcodramo", SqlDbType.Int)
            cm.Parameters.Item("pcodramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cm.Parameters.Add("pcodseguradora", SqlDbType.Int)
            cm.Parameters.Item("pcodseguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm.Parameters.Add("pcodprodutor", SqlDbType.Int)
            cm.Parameters.Item("pcodprodutor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            cm.Parameters.Add("pcodgrupo", SqlDbType.Int)
            cm.Parameters.Item("pcodgrupo").Value = wn_grupo
        End If
        If wn_tipoproposta <> 0 Then
            cm.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            cm.Parameters.Item("pcod_tipoproposta").Value = wn_tipoproposta
        End If
        ' On failure the table is returned with no columns, the same signal
        ' dsGraficosComissaoProdutor gives.
        Try

            da = New SqlDataAdapter(cm)
            da.Fill(loTable)

        Catch ex As Exception
            loTable.Columns.Clear()
        End Try

        Return loTable

    End Function
End Module
