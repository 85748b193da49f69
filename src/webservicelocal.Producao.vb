' Builds production report and chart data from commission rows (com_cabec) joined to proposals,
' folders, clients and lookup tables, using the connection string that string_conexao returns for
' wc_registro. Each public function follows the same path: it builds a WHERE clause from flag and
' code arguments, binds only the parameters whose placeholders were added, and fills a DataTable
' or DataSet. dsProducaoDetalhada returns one row per commission entry and can add each client's
' address and phones. dsGraficosProducao returns totals per group, and dsGraficoEvolucaoProducao
' returns monthly series for the chosen window and the three years before it. None of them throws
' on a query failure: each catches the exception and returns the table or set with its columns or
' tables removed.
Imports System.Data.SqlClient
Imports System.Management
Imports System.Math
Partial Module webservicelocal
    ''' <summary>
    ''' Returns the detailed production list ordered by production date and client name. The date
    ''' filters are switched on by a flag equal to 1, each paired with a date argument. The code
    ''' filters (ramo, seguradora, produtor, grupo, status) are skipped when their argument is 0, so
    ''' 0 means "any". Address and phone columns are filled only when wn_enderecotelefone is 2.
    ''' </summary>
    Public Function dsProducaoDetalhada(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As DataTable

        ' The start dates go through Rotinas.primeira_hora and the end dates through
        ' Rotinas.ultima_hora before any of them is bound. Each is still used only when its
        ' matching flag is 1.
        wd_inicioprevista = Rotinas.primeira_hora(wd_inicioprevista)
        wd_finalprevista = Rotinas.ultima_hora(wd_finalprevista)
        wd_iniciovigencia = Rotinas.primeira_hora(wd_iniciovigencia)
        wd_finalvigencia = Rotinas.ultima_hora(wd_finalvigencia)
        wd_inicioemissao = Rotinas.primeira_hora(wd_inicioemissao)
        wd_finalemissao = Rotinas.ultima_hora(wd_finalemissao)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' ds_clientes is the returned table. ds_fones is scratch space that is refilled once per
        ' client in the phone loop.
        Dim dr As SqlClient.SqlDataReader, ds_clientes As New DataTable("retorno"), ds_fones As New DataTable("fones")
        Dim da As SqlClient.SqlDataAdapter
        Dim wc_cmd_where As String = ""


        ' 0 accepts emitted and non-emitted proposals, 1 keeps only emitido=1, and 2 keeps only
        ' emitido=0. All three exclude entries whose parcelacalculo is zero, and every later
        ' condition is appended to this text with " and".
        Select Case wn_emitido
            Case 0
                wc_cmd_where = "(seg_proposta.emitido=0 or seg_proposta.emitido=1) and com_cabec.parcelacalculo<>0"
            Case 1
                wc_cmd_where = "seg_proposta.emitido=1 and com_cabec.parcelacalculo<>0"
            Case 2
                wc_cmd_where = "seg_proposta.emitido=0 and com_cabec.parcelacalculo<>0"
        End Select

        ' Each condition added here must be matched by the parameter block below under the same
        ' test. A placeholder with no bound parameter makes SQL Server reject the command, which
        ' lands in the Catch.
        If wn_prevista1 = 1 Then
            wc_cmd_where = wc_cmd_where & " and com_cabec.dtproducao>=@pdtinicioprevista"
        End If
        If wn_prevista2 = 1 Then
            wc_cmd_where = wc_cmd_where & " and com_cabec.dtproducao<=@pdtfinalprevista"
        End If
        If wn_ramo <> 0 Then
            wc_cmd_where = wc_cmd_where & " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_produtor <> 0 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.cod_produtor=@pcod_produtor"
        End If
        If wn_grupo <> 0 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.cod_grupo=@pcod_grupo"
        End If
        If wn_status <> 0 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.cod_status=@pcod_status"

        End If
        ' Any nonzero value restricts the rows to proposals whose atual bit is set; atual=0 cannot
        ' be selected through this argument.
        If wn_ultimaproposta <> 0 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.atual=@patual"
        End If

        If wn_vigencia1 = 1 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.dtiniciovig>=@pdtvigencia1"
        End If
        If wn_vigencia2 = 1 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.dtiniciovig<=@pdtvigencia2"
        End If

        If wn_emissao1 = 1 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.dtemissao>=@pdtemissao1"
        End If
        If wn_emissao2 = 1 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.dtemissao<=@pdtemissao2"
        End If

        If wn_finalvig1 = 1 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.dtfinalvig>=@pdtfinalvig1"
        End If
        If wn_finalvig2 = 1 Then
            wc_cmd_where = wc_cmd_where & " and seg_proposta.dtfinalvig<=@pdtfinalvig2"
        End If


        ' The trailing space matters because the SELECT text appends "order by" directly after
        ' this clause.
        If wc_cmd_where <> "" Then
            wc_cmd_where = "where " & wc_cmd_where & " "
        End If

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn

        ' The telefones and address columns start as empty strings from the casts, so the rows
        ' already have those columns when the optional loops write into them. chaveproposta
        ' renames seg_proposta.chave.
        cm.CommandText = "select com_cabec.dtproducao,com_cabec.qtd_parcelas,com_cabec.qtd_comissao,com_cabec.comissaotrab,com_cabec.premioliquido,com_cabec.parcelacalculo,com_cabec.cod_tipolanca,com_cabec.valorcomissao,com_cabec.obs,com_cabec.impostoretido,com_cabec.custoapolice,com_cabec.adicional,com_cabec.iof,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.cod_intermedio,clientes.codcli,cast('' as varchar) as telefones,cast('' as varchar) as endereco,cast('' as varchar) as bairro,cast('' as varchar) as cidade,cast('' as varchar) as estado,cast('' as varchar) as cep,seg_proposta.chave as chaveproposta,seg_proposta.descricaoseguro,seg_proposta.cod_seguradora,seg_proposta.cod_produtor,seg_proposta.napolice,seg_proposta.nproposta,seg_proposta.nendosso,seg_proposta.cod_grupo,seg_proposta.dtemissao,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.cod_tipoproposta,seg_proposta.cod_tipoendosso,seg_proposta.cod_status,seg_proposta.emitido,seg_pasta.cod_ramo from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli " & wc_cmd_where & "order by com_cabec.dtproducao,clientes.nome"
        ' Parameter names are given without the "@" used in the SQL text; SqlClient adds it. Dates
        ' are sent as SmallDateTime, so values outside 1900-01-01 to 2079-06-06 make execution
        ' fail.
        If wn_prevista1 = 1 Then
            cm.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
            cm.Parameters("pdtinicioprevista").Value = wd_inicioprevista
        End If
        If wn_prevista2 = 1 Then
            cm.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
            cm.Parameters("pdtfinalprevista").Value = wd_finalprevista
        End If
        If wn_ramo <> 0 Then
            cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            cm.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cm.Parameters("pcod_grupo").Value = wn_grupo
        End If
        If wn_status <> 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters("pcod_status").Value = wn_status
        End If

        ' The value is always True, matching the "atual=@patual" condition added for any nonzero
        ' wn_ultimaproposta.
        If wn_ultimaproposta <> 0 Then
            cm.Parameters.Add("patual", SqlDbType.Bit)
            cm.Parameters("patual").Value = True
        End If

        If wn_vigencia1 = 1 Then
            cm.Parameters.Add("pdtvigencia1", SqlDbType.SmallDateTime)
            cm.Parameters("pdtvigencia1").Value = wd_iniciovigencia
        End If
        If wn_vigencia2 = 1 Then
            cm.Parameters.Add("pdtvigencia2", SqlDbType.SmallDateTime)
            cm.Parameters("pdtvigencia2").Value = wd_finalvigencia
        End If
        If wn_emissao1 = 1 Then
            cm.Parameters.Add("pdtemissao1", SqlDbType.SmallDateTime)
            cm.Parameters("pdtemissao1").Value = wd_inicioemissao
        End If
        If wn_emissao2 = 1 Then
            cm.Parameters.Add("pdtemissao2", SqlDbType.SmallDateTime)
            cm.Parameters("pdtemissao2").Value = wd_finalemissao
        End If
        If wn_finalvig1 = 1 Then
            cm.Parameters.Add("pdtfinalvig1", SqlDbType.SmallDateTime)
            cm.Parameters("pdtfinalvig1").Value = wd_finalvig1
        End If
        If wn_finalvig2 = 1 Then
            cm.Parameters.Add("pdtfinalvig2", SqlDbType.SmallDateTime)
            cm.Parameters("pdtfinalvig2").Value = wd_finalvig2
        End If
        'pegar endereco e fones
        Dim cm_ende As New SqlClient.SqlCommand
        cm_ende.Connection = cn
        ' Takes one address per client, preferring the row with the highest padrao value. The same
        ' command and its pcodcli parameter are reused for every row, with only the value
        ' changing.
        cm_ende.CommandText = "select top 1 isnull(endereco,'') as endereco,isnull(bairro,'') as bairro,isnull(cidade,'') as cidade,isnull(estado,'') as estado,isnull(cep,'') as cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        cm_ende.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cm_fones As New SqlClient.SqlCommand
        cm_fones.Connection = cn
        ' Phones come back in chave order, and that order is kept when they are joined into the
        ' telefones text.
        cm_fones.CommandText = "select isnull(fone,'') as fone from clientes_fones where codcli=@pcodcli order by chave"
        cm_fones.Parameters.Add("pcodcli", SqlDbType.Int)

        Dim i As Integer, j As Integer
        Try
            ' The connection is opened explicitly because ExecuteReader needs an open connection,
            ' unlike SqlDataAdapter.Fill, which opens a closed one itself.
            Rotinas.abrir_cnSQL(cn)
            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(ds_clientes)
            ' Any other value skips both loops, so the address and telefones columns stay as the
            ' empty strings from the query.
            If wn_enderecotelefone = 2 Then
                For i = 0 To ds_clientes.Rows.Count - 1
                    Dim dr_cliente = ds_clientes.Rows(i)
                    ' codcli comes from the main query, so a client listed on several commission
                    ' rows is looked up once per row.
                    cm_ende.Parameters("pcodcli").Value = dr_cliente("codcli")
                    dr = cm_ende.ExecuteReader
                    ' A client with no address row gets no Read, and that row keeps its empty
                    ' placeholders.
                    If dr.Read Then
                        ' GetString throws on a NULL column, so the address query turns NULL
                        ' into an empty string.
                        dr_cliente("endereco") = dr.GetString(0)
                        dr_cliente("bairro") = dr.GetString(1)
                        dr_cliente("cidade") = dr.GetString(2)
                        dr_cliente("estado") = dr.GetString(3)
                        dr_cliente("cep") = dr.GetString(4)
                    End If
                    ' The reader must be closed before the next ExecuteReader or Fill on the same
                    ' connection. SqlClient refuses a second command while a reader is still open,
                    ' unless multiple active result sets are enabled.
                    dr.Close()
                Next
                For i = 0 To ds_clientes.Rows.Count - 1
                    Dim dr_cliente = ds_clientes.Rows(i)
                    ' Fill appends to a table that already has rows. Without this Clear, the
                    ' previous client's phones would be joined into the next client's telefones.
                    ds_fones.Rows.Clear()
                    cm_fones.Parameters("pcodcli").Value = dr_cliente("codcli")
                    da = New SqlClient.SqlDataAdapter(cm_fones)
                    da.Fill(ds_fones)
                    For j = 0 To ds_fones.Rows.Count - 1
                        ' The placeholder starts as "", so the first phone goes in without a
                        ' separator and later ones follow a line break. For example, phones " 1111
                        ' " and "2222" produce "1111", a newline, then "2222".
                        If dr_cliente("telefones") = "" Then
                            dr_cliente("telefones") = Trim(ds_fones.Rows(j)("fone"))
                        Else
                            dr_cliente("telefones") = dr_cliente("telefones") & vbNewLine & Trim(ds_fones.Rows(j)("fone"))
                        End If
                    Next

                Next
            End If
            ' The connection is closed on the success path here and on the failure path in the
            ' Catch.
            Rotinas.fechar_cn(cn)
            ' The address and phone edits leave rows marked Modified. AcceptChanges marks them
            ' Unchanged so the returned table carries no pending edits.
            ds_clientes.AcceptChanges()
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            ' On any failure the caller gets the "retorno" table with its columns cleared instead
            ' of an exception, so a missing column signals the error.
            ds_clientes.Columns.Clear()
        End Try
        Return ds_clientes
    End Function
    ''' <summary>
    ''' Returns one row per group (ramo, seguradora, produtor or grupo, chosen by wn_tipo) with
    ''' commission sums and document counts. doc_produtivo is filled from a second, narrower count
    ''' query whose filter also applies wn_documentos. wn_data picks which date column the range
    ''' filters use.
    ''' </summary>
    Public Function dsGraficosProducao(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_status As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_documentos As Integer, ByVal wn_tipoproposta As Integer) As DataTable

        wd_dtinicio = Rotinas.primeira_hora(wd_dtinicio)
        wd_dtfinal = Rotinas.ultima_hora(wd_dtfinal)
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim da As SqlClient.SqlDataAdapter
        Dim ds_graficos As New DataTable("retorno"), ds_prod As New DataTable("produtivo")
        Dim campo_data As String

        ' Because this starting condition is never empty, the "where" wrap below always applies,
        ' and later conditions can always start with " and".
        Dim wccmdwhere As String = "com_cabec.parcelacalculo<>0"
        Dim wccmdwhere_producao As String = ""

        campo_data = ""
        ' 1 filters on production date, 2 on issue date and 3 on start of cover. Any other value
        ' leaves campo_data empty, so a date flag of 1 produces invalid SQL and ends in the Catch.
        Select Case wn_data
            Case 1
                campo_data = "com_cabec.dtproducao"
            Case 2
                campo_data = "seg_proposta.dtemissao"
            Case 3
                campo_data = "seg_proposta.dtiniciovig"
        End Select

        If wn_dtinicio = 1 Then
            wccmdwhere = wccmdwhere & " and " & campo_data & ">=@pdtinicio"
        End If
        If wn_dtfinal = 1 Then
            wccmdwhere = wccmdwhere & " and " & campo_data & "<=@pdtfinal"
        End If
        ' The mapping is not direct. 1 adds no status filter, 2 filters cod_status=1, and every
        ' other value, including 0, filters cod_status=2.
        If wn_status = 1 Then

        ElseIf wn_status = 2 Then
            wccmdwhere = wccmdwhere & " and seg_proposta.cod_status=1"
        Else
            wccmdwhere = wccmdwhere & " and seg_proposta.cod_status=2"
        End If
        If wn_ramo <> 0 Then
            wccmdwhere = wccmdwhere & " and seg_pasta.cod_ramo=@pcodramo"
        End If
        If wn_seguradora <> 0 Then
            wccmdwhere = wccmdwhere & " and seg_proposta.cod_seguradora=@pcodseguradora"
        End If
        If wn_produtor <> 0 Then
            wccmdwhere = wccmdwhere & " and seg_proposta.cod_produtor=@pcodprodutor"
        End If
        If wn_grupo <> 0 Then
            wccmdwhere = wccmdwhere & " and seg_proposta.cod_grupo=@pcodgrupo"
        End If

        If wn_tipoproposta <> 0 Then
            wccmdwhere = wccmdwhere & " and seg_proposta.cod_tipoproposta=@pcod_tipoproposta"
        End If
        If wccmdwhere <> "" Then
            wccmdwhere = "where " & wccmdwhere & " "
        End If

        ' Only the productive-count query gets this extra condition. wccmdwhere already ends with
        ' a space, so "and" can follow it. For example, with wn_tipoproposta=2 and
        ' wn_documentos=1, that query needs cod_tipoproposta to be 2 and 1 at once, so every
        ' doc_produtivo stays 0.
        Select Case wn_documentos
            Case 1
                wccmdwhere_producao = wccmdwhere & "and (seg_proposta.cod_tipoproposta=1) "

            Case 2
                wccmdwhere_producao = wccmdwhere & "and (seg_proposta.cod_tipoproposta=2) "

            Case Else
                wccmdwhere_producao = wccmdwhere & "and (seg_proposta.cod_tipoproposta=1 or seg_proposta.cod_tipoproposta=2) "

        End Select

        Dim i As Integer, j As Integer
        Dim cm_producao As New SqlClient.SqlCommand
        cm_producao.Connection = cn
        ' Both commands allow 600 seconds, which is ten minutes, instead of SqlCommand's 30-second
        ' default.
        cm_producao.CommandTimeout = 600

        Dim cm_prod As New SqlClient.SqlCommand
        cm_prod.Connection = cn
        cm_prod.CommandTimeout = 600

        ' Each case pairs a totals query with a count query grouped by the same description
        ' column, so the loop below can match them. A wn_tipo outside 1–4 leaves both texts empty,
        ' so Fill fails and the Catch runs.
        Select Case wn_tipo
            Case 1

                ' legenda, porcentagem, valorsinistro and sinistropremio come back as blank or
                ' zero. In this function only doc_produtivo is overwritten after the fill.
                cm_producao.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos,ramos.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo,cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo " & wccmdwhere & "group by ramos.descricao"
                cm_prod.CommandText = "select count(seg_proposta.chave) as totaldocumentos,ramos.descricao as descricao from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo " & wccmdwhere_producao & "group by ramos.descricao"
            Case 2
                cm_producao.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos,seguradoras.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo,cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " & wccmdwhere & "group by seguradoras.descricao"
                cm_prod.CommandText = "select count(seg_proposta.chave) as totaldocumentos,seguradoras.descricao as descricao from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " & wccmdwhere_producao & "group by seguradoras.descricao"

            Case 3
                cm_producao.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos,produtores.nome as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo,cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join produtores on seg_proposta.cod_produtor=produtores.codprod " & wccmdwhere & "group by produtores.nome"
                cm_prod.CommandText = "select count(seg_proposta.chave) as totaldocumentos,produtores.nome as descricao from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join produtores on seg_proposta.cod_produtor=produtores.codprod " & wccmdwhere_producao & "group by produtores.nome"

            Case 4
                cm_producao.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos,seg_grupo.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo,cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " & wccmdwhere & "group by seg_grupo.descricao"
                cm_prod.CommandText = "select count(seg_proposta.chave) as totaldocumentos,seg_grupo.descricao as descricao from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " & wccmdwhere_producao & "group by seg_grupo.descricao"
        End Select

        ' Both commands get every parameter, because both WHERE clauses contain the same
        ' placeholders from wccmdwhere.
        If wn_dtinicio = 1 Then
            cm_producao.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm_producao.Parameters("pdtinicio").Value = wd_dtinicio

            cm_prod.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm_prod.Parameters("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            cm_producao.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm_producao.Parameters("pdtfinal").Value = wd_dtfinal

            cm_prod.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm_prod.Parameters("pdtfinal").Value = wd_dtfinal
        End If

        If wn_ramo <> 0 Then
            cm_producao.Parameters.Add("pcodramo", SqlDbType.Int)
            cm_producao.Parameters("pcodramo").Value = wn_ramo


            cm_prod.Parameters.Add("pcodramo", SqlDbType.Int)
            cm_prod.Parameters("pcodramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cm_producao.Parameters.Add("pcodseguradora", SqlDbType.Int)
            cm_producao.Parameters("pcodseguradora").Value = wn_seguradora

            cm_prod.Parameters.Add("pcodseguradora", SqlDbType.Int)
            cm_prod.Parameters("pcodseguradora").Value = wn_seguradora
        End If

        If wn_produtor <> 0 Then
            cm_producao.Parameters.Add("pcodprodutor", SqlDbType.Int)
            cm_producao.Parameters("pcodprodutor").Value = wn_produtor

            cm_prod.Parameters.Add("pcodprodutor", SqlDbType.Int)
            cm_prod.Parameters("pcodprodutor").Value = wn_produtor
        End If

        If wn_grupo <> 0 Then
            cm_producao.Parameters.Add("pcodgrupo", SqlDbType.Int)
            cm_producao.Parameters("pcodgrupo").Value = wn_grupo

            cm_prod.Parameters.Add("pcodgrupo", SqlDbType.Int)
            cm_prod.Parameters("pcodgrupo").Value = wn_grupo
        End If

        If wn_tipoproposta <> 0 Then
            cm_producao.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            cm_producao.Parameters("pcod_tipoproposta").Value = wn_tipoproposta

            cm_prod.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            cm_prod.Parameters("pcod_tipoproposta").Value = wn_tipoproposta
        End If

        Try
            ' cn is never opened here, so each Fill opens the connection and closes it again. That
            ' is why the Catch does not close it.
            da = New SqlClient.SqlDataAdapter(cm_producao)
            da.Fill(ds_graficos)
            da = New SqlClient.SqlDataAdapter(cm_prod)
            da.Fill(ds_prod)
            ' Rows are matched by description text, and the first match wins. A group that has no
            ' productive documents keeps the 0 cast in the query.
            For i = 0 To ds_graficos.Rows.Count - 1
                Dim dr_graficos = ds_graficos.Rows(i)
                For j = 0 To ds_prod.Rows.Count - 1
                    If dr_graficos("descricao") = ds_prod.Rows(j)("descricao") Then
                        dr_graficos("doc_produtivo") = ds_prod.Rows(j)("totaldocumentos")
                        Exit For
                    End If
                Next
            Next

            ' The doc_produtivo writes are accepted so the returned rows are marked Unchanged.
            ds_graficos.AcceptChanges()
        Catch ex As Exception
            ' After a failure the caller gets "retorno" with no columns.
            ds_graficos.Columns.Clear()
        End Try

        Return ds_graficos

    End Function
    ''' <summary>
    ''' Returns a DataSet of four monthly series: "atual" for the given window, and "menos1",
    ''' "menos2" and "menos3" for the same window shifted back one, two and three years. wn_tipo
    ''' picks the measure, and wn_data picks the date column that both the filter and the month
    ''' grouping use.
    ''' </summary>
    Public Function dsGraficoEvolucaoProducao(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_ultimaproposta As Integer) As DataSet

        wd_dtinicio = Rotinas.primeira_hora(wd_dtinicio)
        wd_dtfinal = Rotinas.ultima_hora(wd_dtfinal)
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim da As SqlClient.SqlDataAdapter
        Dim ds_graficos As New DataSet
        ' The four tables are created before the queries run, so each Fill adds its rows to a
        ' table that already exists under that name.
        Rotinas.criar_tabela("atual", ds_graficos)
        Rotinas.criar_tabela("menos1", ds_graficos)
        Rotinas.criar_tabela("menos2", ds_graficos)
        Rotinas.criar_tabela("menos3", ds_graficos)

        Dim wc_where As String = ""
        Dim wc_campo_data As String = ""
        ' The shifts are applied after the hour adjustment, and AddYears keeps the time of day.
        ' For example, 2023-03-01 to 2023-03-31 gives 2022-03-01 to 2022-03-31 for menos1.
        ' AddYears turns a 29 February into 28 February in a non-leap year.
        Dim wd_dtinicio1 As Date = wd_dtinicio.AddYears(-1)
        Dim wd_dtinicio2 As Date = wd_dtinicio.AddYears(-2)
        Dim wd_dtinicio3 As Date = wd_dtinicio.AddYears(-3)

        Dim wd_dtfinal1 As Date = wd_dtfinal.AddYears(-1)
        Dim wd_dtfinal2 As Date = wd_dtfinal.AddYears(-2)
        Dim wd_dtfinal3 As Date = wd_dtfinal.AddYears(-3)

        Select Case wn_data
            Case 1
                ' Type 3 reads no com_cabec and seg_proposta has no production date, so there it
                ' counts by issue date, as frmEvolucaoProducao then shows.
                wc_campo_data = IIf(wn_tipo = 3, "seg_proposta.dtemissao", "com_cabec.dtproducao")
            Case 2
                wc_campo_data = "seg_proposta.dtemissao"
            Case 3
                wc_campo_data = "seg_proposta.dtiniciovig"
        End Select

        ' The date range is always present, so the clause is always wrapped with "where". An
        ' unmatched wn_data leaves wc_campo_data empty and the SQL invalid.
        wc_where = wc_campo_data & ">=@pdtinicio and " & wc_campo_data & "<=@pdtfinal"

        If wn_ramo <> 0 Then
            wc_where = wc_where & " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_where = wc_where & " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_produtor <> 0 Then
            wc_where = wc_where & " and seg_proposta.cod_produtor=@pcod_produtor"
        End If
        ' Unlike dsGraficosProducao, the status code here is used directly, and 0 means no status
        ' filter.
        If wn_status <> 0 Then
            wc_where = wc_where & " and seg_proposta.cod_status=@pcod_status"
        End If
        If wn_ultimaproposta <> 0 Then
            wc_where = wc_where & " and seg_proposta.atual=@patual"
        End If

        wc_where = "where " & wc_where & " "

        Dim cm_grafico As New SqlClient.SqlCommand
        cm_grafico.Connection = cn
        ' 1 sums parcelacalculo, 2 sums valorcomissao and 3 counts proposals. Rows are grouped by
        ' year and month, so a month with no rows is missing from the series rather than shown as
        ' zero.
        Select Case wn_tipo
            Case 1
                cm_grafico.CommandText = "select sum(com_cabec.parcelacalculo) as valor,month(" & wc_campo_data & ") as mes,year(" & wc_campo_data & ") as ano from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " & wc_where & "group by year(" & wc_campo_data & "),month(" & wc_campo_data & ") order by year(" & wc_campo_data & "),month(" & wc_campo_data & ")"
            Case 2
                cm_grafico.CommandText = "select sum(com_cabec.valorcomissao) as valor,month(" & wc_campo_data & ") as mes,year(" & wc_campo_data & ") as ano from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " & wc_where & "group by year(" & wc_campo_data & "),month(" & wc_campo_data & ") order by year(" & wc_campo_data & "),month(" & wc_campo_data & ")"
            Case 3
                ' This query leaves out com_cabec, so a proposal is counted once however many
                ' commission entries it has.
                cm_grafico.CommandText = "select count(seg_proposta.chave) as valor,month(" & wc_campo_data & ") as mes,year(" & wc_campo_data & ") as ano from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " & wc_where & "group by year(" & wc_campo_data & "),month(" & wc_campo_data & ") order by year(" & wc_campo_data & "),month(" & wc_campo_data & ")"

        End Select
        ' The two date parameters are always added because the WHERE clause always references
        ' them. Their values are set for each of the four runs inside the Try.
        cm_grafico.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm_grafico.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        If wn_ramo <> 0 Then
            cm_grafico.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm_grafico.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cm_grafico.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm_grafico.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm_grafico.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm_grafico.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_status <> 0 Then
            cm_grafico.Parameters.Add("pcod_status", SqlDbType.Int)
            cm_grafico.Parameters("pcod_status").Value = wn_status
        End If
        If wn_ultimaproposta <> 0 Then
            cm_grafico.Parameters.Add("patual", SqlDbType.Bit)
            cm_grafico.Parameters("patual").Value = True
        End If

        Try
            ' The same command runs four times, and only the two date values change between runs.
            ' Each Fill opens and closes the connection itself.
            cm_grafico.Parameters("pdtinicio").Value = wd_dtinicio
            cm_grafico.Parameters("pdtfinal").Value = wd_dtfinal
            da = New SqlClient.SqlDataAdapter(cm_grafico)
            da.Fill(ds_graficos.Tables("atual"))

            cm_grafico.Parameters("pdtinicio").Value = wd_dtinicio1
            cm_grafico.Parameters("pdtfinal").Value = wd_dtfinal1
            da = New SqlClient.SqlDataAdapter(cm_grafico)
            da.Fill(ds_graficos.Tables("menos1"))

            cm_grafico.Parameters("pdtinicio").Value = wd_dtinicio2
            cm_grafico.Parameters("pdtfinal").Value = wd_dtfinal2
            da = New SqlClient.SqlDataAdapter(cm_grafico)
            da.Fill(ds_graficos.Tables("menos2"))

            cm_grafico.Parameters("pdtinicio").Value = wd_dtinicio3
            cm_grafico.Parameters("pdtfinal").Value = wd_dtfinal3
            da = New SqlClient.SqlDataAdapter(cm_grafico)
            da.Fill(ds_graficos.Tables("menos3"))

        Catch ex As Exception
            ' Removing every table, including any already filled, means a failure in any of the
            ' four runs gives the caller an empty DataSet.
            ds_graficos.Tables.Clear()
        End Try

        Return ds_graficos

    End Function
End Module
