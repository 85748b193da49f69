' Builds the data behind commission and installment charts by running grouped SQL Server queries
' and returning their rows as DataTables or a DataSet. Each public function turns its integer and
' flag arguments into WHERE text plus matching named parameters. It points SqlCommands at a
' connection from string_conexao and fills tables through SqlDataAdapter, which opens and closes
' the connection for each Fill. dsGraficosProducaoOpcoesFatura runs four queries and merges their
' results by the descricao column into one table. dsGraficoEvolucaoParcelas reruns one query over
' the same range shifted back up to three years, and dsGraficosExtrato runs a single credit or
' debit total. On any exception each function returns its table emptied of columns, or its set
' emptied of tables, instead of throwing.
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Returns one row per descricao, with the grouping chosen by wn_tipo: 1 ramos, 2 seguradoras,
    ''' 3 produtores, 4 seg_grupo. Each row carries summed parcelacalculo and valorcomissao and a
    ''' document count. Totals come from two passes: com_cabec entries whose cod_tipolanca is not 3,
    ''' and cod_tipolanca 3 entries reached through their seg_parcelas rows. The second pass is
    ''' folded into the first. With a wn_tipo outside 1 to 4 no CommandText is assigned, so the
    ''' first Fill throws and the column-less table comes back.
    ''' </summary>
    Public Function dsGraficosProducaoOpcoesFatura(wc_registro As String, wn_dtinicio As Integer, wn_dtfinal As Integer, wd_dtinicio As Date, wd_dtfinal As Date,
                       wn_data As Integer, wn_tipo As Integer, wn_status As Integer, wl_datapessoas As Boolean, wl_primeiraparcela As Boolean,
                       wn_ramo As Integer, wn_seguradora As Integer, wn_produtor As Integer, wn_grupo As Integer, wn_documentos As Integer, wn_tipoproposta As Integer) As DataTable
        ' Both dates are adjusted before binding, but they reach SQL only when wn_dtinicio or
        ' wn_dtfinal equals 1.
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        Dim mycn As New SqlConnection

        mycn.ConnectionString = string_conexao(wc_registro)
        ' dt receives the main totals and is the table returned; dt1, dt2 and dt3 only feed the
        ' merge loops below.
        Dim dt As New DataTable("retorno")
        Dim dt1 As New DataTable("produtivo")
        Dim dt2 As New DataTable("fatura")
        Dim dt3 As New DataTable("faturaprodutivo")
        Dim myda As SqlDataAdapter

        ' Base filter for the first pair of queries: a nonzero calculated installment and a
        ' cod_tipolanca other than 3. This keeps these com_cabec rows disjoint from the
        ' cod_tipolanca=3 rows the second pass selects.
        Dim wc_ajuste As String = "com_cabec.parcelacalculo<>0 and com_cabec.cod_tipolanca<>3"
        Dim wc_ajuste1 As String = ""
        Dim wc_data As String = ""
        ' wn_data picks the column the date range applies to: 1 com_cabec.dtproducao, 2
        ' seg_proposta.dtemissao, 3 seg_proposta.dtiniciovig. The column name is spliced into the
        ' SQL text, while the date values themselves travel as parameters.
        Select Case wn_data
            Case 1
                wc_data = "com_cabec.dtproducao"
            Case 2
                wc_data = "seg_proposta.dtemissao"
            Case 3
                wc_data = "seg_proposta.dtiniciovig"
        End Select

        ' Start and end bounds are independent. A 1 in only one of them gives an open-ended range,
        ' and any other value omits that bound and its parameter.
        If wn_dtinicio = 1 Then
            wc_ajuste += " and " + wc_data + ">=@pdtinicio"
        End If
        If wn_dtfinal = 1 Then
            wc_ajuste += " and " + wc_data + "<=@pdtfinal"
        End If
        ' Status filter: 1 applies none, 2 keeps cod_status 1, and every other value, including 0,
        ' keeps cod_status 2.
        Select Case wn_status
            Case 1
            Case 2
                wc_ajuste += " and seg_proposta.cod_status=1"
            Case Else
                wc_ajuste += " and seg_proposta.cod_status=2"
        End Select
        ' Each optional filter treats 0 as no restriction. A nonzero code adds a named placeholder
        ' whose parameter is added to the commands further down, so the text condition and the
        ' parameter block must stay in step.
        If wn_ramo <> 0 Then
            wc_ajuste += " and seg_pasta.cod_ramo=@pcodramo"
        End If
        If wn_seguradora <> 0 Then
            wc_ajuste += " and seg_proposta.cod_seguradora=@pcodseguradora"
        End If
        If wn_produtor <> 0 Then
            wc_ajuste += " and seg_proposta.cod_produtor=@pcodprodutor"
        End If
        If wn_grupo <> 0 Then
            wc_ajuste += " and seg_proposta.cod_grupo=@pcodgrupo"
        End If
        If wn_tipoproposta <> 0 Then
            wc_ajuste += " and seg_proposta.cod_tipoproposta=@pcod_tipoproposta"
        End If

        ' wc_ajuste always starts with the base condition, so this test always passes and every
        ' query gets a WHERE clause. The trailing space separates it from the GROUP BY appended
        ' later.
        If wc_ajuste <> "" Then
            wc_ajuste = "where " + wc_ajuste + " "
        End If
        ' wc_ajuste1 feeds only the count queries that end up in doc_produtivo. A value of 1
        ' narrows to cod_tipoproposta 1, 2 to cod_tipoproposta 2, and anything else to either. It
        ' is appended to wc_ajuste, so a nonzero wn_tipoproposta filter still applies on top of
        ' it.
        Select Case wn_documentos
            Case 1
                wc_ajuste1 = wc_ajuste + "and (seg_proposta.cod_tipoproposta=1) "
            Case 2
                wc_ajuste1 = wc_ajuste + "and (seg_proposta.cod_tipoproposta=2) "
            Case Else
                wc_ajuste1 = wc_ajuste + "and (seg_proposta.cod_tipoproposta=1 or seg_proposta.cod_tipoproposta=2) "
        End Select
        Dim i As Integer
        Dim j As Integer
        Dim mycmd As New SqlCommand
        mycmd.Connection = mycn
        ' Every command in this function gets a 600-second timeout instead of the 30-second
        ' SqlCommand default.
        mycmd.CommandTimeout = 600
        Dim mycmd1 As New SqlCommand
        mycmd1.Connection = mycn
        mycmd1.CommandTimeout = 600

        ' Each branch produces a pair of queries with the same joins and the grouping key aliased
        ' as descricao, which is the key the merge loops match on. The main query also emits
        ' legenda, porcentagem, doc_produtivo, valorsinistro and sinistropremio as cast constants,
        ' so dt gets those typed columns. This function fills only doc_produtivo and the rows it
        ' appends.
        Select Case wn_tipo
            Case 1
                mycmd.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                    "ramos.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo," +
                    "cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio" +
                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + wc_ajuste + "group by ramos.descricao"

                ' The count query returns only the count and the key. Because it is grouped by
                ' descricao, each key appears once, so the first match found during the merge is
                ' the only one.
                mycmd1.CommandText = "select count(seg_proposta.chave) as totaldocumentos,ramos.descricao as descricao" +
                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + wc_ajuste1 + "group by ramos.descricao"
            Case 2
                mycmd.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                    "seguradoras.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo," +
                    "cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio" +
                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " + wc_ajuste + "group by seguradoras.descricao"
                mycmd1.CommandText = "select count(seg_proposta.chave) as totaldocumentos,seguradoras.descricao as descricao" +
                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " + wc_ajuste1 + "group by seguradoras.descricao"
            Case 3
                mycmd.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                    "produtores.nome as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo," +
                    "cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio" +
                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join produtores on seg_proposta.cod_produtor=produtores.codprod " + wc_ajuste + "group by produtores.nome"
                mycmd1.CommandText = "select count(seg_proposta.chave) as totaldocumentos,produtores.nome as descricao" +
                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join produtores on seg_proposta.cod_produtor=produtores.codprod " + wc_ajuste1 + "group by produtores.nome"
            Case 4
                mycmd.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                                    "seg_grupo.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo," +
                                    "cast(0 as decimal) as valorsinistro,cast(0 as decimal) as sinistropremio" +
                                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " + wc_ajuste + "group by seg_grupo.descricao"
                mycmd1.CommandText = "select count(seg_proposta.chave) as totaldocumentos,seg_grupo.descricao as descricao" +
                    " from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " + wc_ajuste1 + "group by seg_grupo.descricao"
        End Select
        ' A parameter collection belongs to a single command, so each parameter is added to both
        ' commands of the pair separately. SmallDateTime keeps minute precision and has a narrower
        ' range than Date, so a value outside that range fails at execution and ends in the catch.
        If wn_dtinicio = 1 Then
            mycmd.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            mycmd.Parameters("pdtinicio").Value = wd_dtinicio
            mycmd1.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            mycmd1.Parameters("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            mycmd.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            mycmd.Parameters("pdtfinal").Value = wd_dtfinal
            mycmd1.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            mycmd1.Parameters("pdtfinal").Value = wd_dtfinal
        End If

        ' Second pass, for installment-based commissions: only cod_tipolanca 3, and seg_parcelas
        ' rows with cod_status 3 are left out. The same string variables are reused, which works
        ' only because mycmd and mycmd1 already hold their finished CommandText.
        wc_ajuste = "com_cabec.parcelacalculo<>0 and com_cabec.cod_tipolanca=3 and seg_parcelas.cod_status<>3"
        wc_ajuste1 = ""
        Select Case wn_data
            Case 1
                wc_data = "com_cabec.dtproducao"
            Case 2
                wc_data = "seg_proposta.dtemissao"
            Case 3
                wc_data = "seg_proposta.dtiniciovig"
        End Select

        ' wl_datapessoas moves this pass's date range from the wn_data column to
        ' seg_parcelas.dtvencimento, so installments are selected by due date. The first pass
        ' keeps the wn_data column either way.
        If wn_dtinicio = 1 Then
            If wl_datapessoas Then
                wc_ajuste += " and seg_parcelas.dtvencimento>=@pdtinicio"
            Else
                wc_ajuste = wc_ajuste + " and " + wc_data + ">=@pdtinicio"
            End If

        End If
        If wn_dtfinal = 1 Then
            If wl_datapessoas Then
                wc_ajuste += " and seg_parcelas.dtvencimento<=@pdtfinal"
            Else
                wc_ajuste += " and " + wc_data + "<=@pdtfinal"
            End If
        End If
        If wn_ramo <> 0 Then
            wc_ajuste += " and seg_pasta.cod_ramo=@pcodramo"
        End If
        If wn_seguradora <> 0 Then
            wc_ajuste += " and seg_proposta.cod_seguradora=@pcodseguradora"
        End If
        If wn_produtor <> 0 Then
            wc_ajuste += " and seg_proposta.cod_produtor=@pcodprodutor"
        End If
        If wn_grupo <> 0 Then
            wc_ajuste += " and seg_proposta.cod_grupo=@pcodgrupo"
        End If
        If wn_tipoproposta <> 0 Then
            wc_ajuste += " and seg_proposta.cod_tipoproposta=@pcod_tipoproposta"
        End If

        ' wl_primeiraparcela restricts this pass to installment number 1; the first pass has no
        ' such filter.
        If wl_primeiraparcela Then
            wc_ajuste += " and seg_parcelas.nparcela=1"
        End If
        ' Same status mapping as the first pass: 1 none, 2 cod_status 1, everything else
        ' cod_status 2.
        Select Case wn_status
            Case 1
            Case 2
                wc_ajuste += " and seg_proposta.cod_status=1"
            Case Else
                wc_ajuste += " and seg_proposta.cod_status=2"
        End Select

        If wc_ajuste <> "" Then
            wc_ajuste = "where " + wc_ajuste + " "
        End If
        ' Unlike the first pass, wn_documentos is not consulted here. The count that feeds this
        ' pass's doc_produtivo always accepts cod_tipoproposta 1 or 2.
        wc_ajuste1 = wc_ajuste + "and (seg_proposta.cod_tipoproposta=1 or seg_proposta.cod_tipoproposta=2) "
        'e agora parcelas
        Dim mycmd2 As New SqlCommand
        mycmd2.Connection = mycn
        mycmd2.CommandTimeout = 600
        Dim mycmd3 As New SqlCommand
        mycmd3.Connection = mycn
        mycmd3.CommandTimeout = 600

        ' Same four groupings as above, but starting from seg_parcelas and joining com_cabec by
        ' cod_cabec, so an entry is counted once per matching installment row. These queries have
        ' no valorsinistro or sinistropremio columns, which matters when their rows are appended
        ' to dt.
        Select Case wn_tipo
            Case 1
                mycmd2.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                    "ramos.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + wc_ajuste + "group by ramos.descricao"

                mycmd3.CommandText = "select count(seg_proposta.chave) as totaldocumentos,ramos.descricao as descricao" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + wc_ajuste1 + "group by ramos.descricao"
            Case 2
                mycmd2.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                    "seguradoras.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " + wc_ajuste + "group by seguradoras.descricao"
                mycmd3.CommandText = "select count(seg_proposta.chave) as totaldocumentos,seguradoras.descricao as descricao" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " + wc_ajuste1 + "group by seguradoras.descricao"
            Case 3
                mycmd2.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                    "produtores.nome as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join produtores on seg_proposta.cod_produtor=produtores.codprod " + wc_ajuste + "group by produtores.nome"
                mycmd3.CommandText = "select count(seg_proposta.chave) as totaldocumentos,produtores.nome as descricao" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join produtores on seg_proposta.cod_produtor=produtores.codprod " + wc_ajuste1 + "group by produtores.nome"
            Case 4
                mycmd2.CommandText = "select sum(com_cabec.parcelacalculo) as totalcomissao,sum(com_cabec.valorcomissao) as totalcomissaoreal,count(seg_proposta.chave) as totaldocumentos," +
                    "seg_grupo.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem,cast(0 as int) as doc_produtivo" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " + wc_ajuste + "group by seg_grupo.descricao"
                mycmd3.CommandText = "select count(seg_proposta.chave) as totaldocumentos,seg_grupo.descricao as descricao" +
                    " from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" +
                    " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " + wc_ajuste1 + "group by seg_grupo.descricao"
        End Select
        ' The second pair's parameters are added before the first pair's filter parameters. The
        ' order is irrelevant because SqlClient binds by name, but every placeholder must be
        ' present before the Fill calls.
        If wn_dtinicio = 1 Then
            mycmd2.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            mycmd2.Parameters("pdtinicio").Value = wd_dtinicio
            mycmd3.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            mycmd3.Parameters("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            mycmd2.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            mycmd2.Parameters("pdtfinal").Value = wd_dtfinal
            mycmd3.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            mycmd3.Parameters("pdtfinal").Value = wd_dtfinal
        End If
        If wn_ramo <> 0 Then
            mycmd2.Parameters.Add("pcodramo", SqlDbType.Int)
            mycmd2.Parameters("pcodramo").Value = wn_ramo
            mycmd3.Parameters.Add("pcodramo", SqlDbType.Int)
            mycmd3.Parameters("pcodramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            mycmd2.Parameters.Add("pcodseguradora", SqlDbType.Int)
            mycmd2.Parameters("pcodseguradora").Value = wn_seguradora
            mycmd3.Parameters.Add("pcodseguradora", SqlDbType.Int)
            mycmd3.Parameters("pcodseguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            mycmd2.Parameters.Add("pcodprodutor", SqlDbType.Int)
            mycmd2.Parameters("pcodprodutor").Value = wn_produtor
            mycmd3.Parameters.Add("pcodprodutor", SqlDbType.Int)
            mycmd3.Parameters("pcodprodutor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            mycmd2.Parameters.Add("pcodgrupo", SqlDbType.Int)
            mycmd2.Parameters("pcodgrupo").Value = wn_grupo
            mycmd3.Parameters.Add("pcodgrupo", SqlDbType.Int)
            mycmd3.Parameters("pcodgrupo").Value = wn_grupo
        End If

        If wn_tipoproposta <> 0 Then
            mycmd2.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            mycmd2.Parameters("pcod_tipoproposta").Value = wn_tipoproposta
            mycmd3.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            mycmd3.Parameters("pcod_tipoproposta").Value = wn_tipoproposta
        End If

        ' The filter parameters for mycmd and mycmd1 are bound only here; their date parameters
        ' were bound earlier.
        If wn_ramo <> 0 Then
            mycmd.Parameters.Add("pcodramo", SqlDbType.Int)
            mycmd.Parameters("pcodramo").Value = wn_ramo
            mycmd1.Parameters.Add("pcodramo", SqlDbType.Int)
            mycmd1.Parameters("pcodramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            mycmd.Parameters.Add("pcodseguradora", SqlDbType.Int)
            mycmd.Parameters("pcodseguradora").Value = wn_seguradora
            mycmd1.Parameters.Add("pcodseguradora", SqlDbType.Int)
            mycmd1.Parameters("pcodseguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            mycmd.Parameters.Add("pcodprodutor", SqlDbType.Int)
            mycmd.Parameters("pcodprodutor").Value = wn_produtor
            mycmd1.Parameters.Add("pcodprodutor", SqlDbType.Int)
            mycmd1.Parameters("pcodprodutor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            mycmd.Parameters.Add("pcodgrupo", SqlDbType.Int)
            mycmd.Parameters("pcodgrupo").Value = wn_grupo
            mycmd1.Parameters.Add("pcodgrupo", SqlDbType.Int)
            mycmd1.Parameters("pcodgrupo").Value = wn_grupo
        End If

        If wn_tipoproposta <> 0 Then
            mycmd.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            mycmd.Parameters("pcod_tipoproposta").Value = wn_tipoproposta
            mycmd1.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
            mycmd1.Parameters("pcod_tipoproposta").Value = wn_tipoproposta
        End If

        ' The four fills run in order. Each adapter opens and closes the connection, and the first
        ' failure skips the remaining fills and the merge.
        Try
            myda = New SqlDataAdapter(mycmd)
            myda.Fill(dt)

            myda = New SqlDataAdapter(mycmd1)
            myda.Fill(dt1)

            myda = New SqlDataAdapter(mycmd2)
            myda.Fill(dt2)

            myda = New SqlDataAdapter(mycmd3)
            myda.Fill(dt3)

            ' Copies each first-pass count into doc_produtivo of the main row with the same
            ' descricao. Main rows without a match keep the 0 from the query, and count rows
            ' without a main row are dropped. The work is the row count of dt times that of dt1.
            For i = 0 To dt.Rows.Count - 1
                With dt.Rows(i)
                    For j = 0 To dt1.Rows.Count - 1
                        If .Item("descricao") = dt1.Rows(j).Item("descricao") Then
                            .Item("doc_produtivo") = dt1.Rows(j).Item("totaldocumentos")
                            Exit For
                        End If
                    Next
                End With
            Next

            ' Same lookup for the installment tables. It fills dt2's doc_produtivo from dt3 before
            ' dt2 is merged, so the merged counts include both passes.
            For i = 0 To dt2.Rows.Count - 1
                With dt2.Rows(i)
                    For j = 0 To dt3.Rows.Count - 1
                        If .Item("descricao") = dt3.Rows(j).Item("descricao") Then
                            .Item("doc_produtivo") = dt3.Rows(j).Item("totaldocumentos")
                            Exit For
                        End If
                    Next
                End With
            Next
            ' Set for each dt2 row to record whether its key already exists in dt.
            Dim wl_achou As Boolean


            ' Folds installment totals into the main table. Example: a dt row 'X' with
            ' totalcomissao 100, totaldocumentos 5 and doc_produtivo 3, merged with a dt2 row 'X'
            ' holding 40, 2 and 2, ends at 140, 7 and 5. The inner loop has no Exit For, so it
            ' would add into every dt row sharing the key; grouping keeps those keys unique.
            For i = 0 To dt2.Rows.Count - 1
                With dt2.Rows(i)
                    wl_achou = False
                    For j = 0 To dt.Rows.Count - 1
                        If .Item("descricao") = dt.Rows(j).Item("descricao") Then
                            wl_achou = True
                            dt.Rows(j).Item("totalcomissao") += .Item("totalcomissao")
                            dt.Rows(j).Item("totalcomissaoreal") += .Item("totalcomissaoreal")
                            dt.Rows(j).Item("totaldocumentos") += .Item("totaldocumentos")
                            dt.Rows(j).Item("doc_produtivo") += .Item("doc_produtivo")
                        End If
                    Next
                End With
                If Not wl_achou Then
                    ' Keys found only in the installment pass become new rows at the end of dt.
                    ' valorsinistro and sinistropremio are not set on them, so they hold DBNull,
                    ' whereas rows from the query hold 0.
                    dt.Rows.Add()
                    With dt.Rows(dt.Rows.Count - 1)
                        .Item("totalcomissao") = dt2.Rows(i).Item("totalcomissao")
                        .Item("totalcomissaoreal") = dt2.Rows(i).Item("totalcomissaoreal")
                        .Item("totaldocumentos") = dt2.Rows(i).Item("totaldocumentos")
                        .Item("descricao") = dt2.Rows(i).Item("descricao")
                        .Item("legenda") = ""
                        .Item("porcentagem") = 0
                        .Item("doc_produtivo") = dt2.Rows(i).Item("doc_produtivo")
                    End With
                End If
            Next

            ' Marks every row unchanged, so the returned table carries no Added or Modified states
            ' from the merge.
            dt.AcceptChanges()
        Catch ex As Exception
            ' On any failure the columns are removed and the table, still named retorno, is
            ' returned. Callers detect failure by finding zero columns, not by catching an
            ' exception.
            dt.Columns.Clear()
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Returns a DataSet with tables atual, menos1, menos2 and menos3. Each holds the monthly sum
    ''' of seg_parcelas.valor by due year and month, for the given range and for the same range one,
    ''' two and three years earlier. One command is built once, and only its two date values change
    ''' between fills.
    ''' </summary>
    Public Function dsGraficoEvolucaoParcelas(wc_registro As String, wd_dtinicio As Date, wd_dtfinal As Date, wn_ramo As Integer, wn_seguradora As Integer, wn_produtor As Integer) As DataSet

        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        Dim mycn As New SqlConnection

        mycn.ConnectionString = string_conexao(wc_registro)

        Dim dsretorno As New DataSet
        ' The four tables are created by criar_tabela before any fill, and each Fill loads rows
        ' into the existing table of that name.
        criar_tabela("atual", dsretorno)
        criar_tabela("menos1", dsretorno)
        criar_tabela("menos2", dsretorno)
        criar_tabela("menos3", dsretorno)

        Dim myda As SqlDataAdapter
        Dim wc_comando As String = ""
        Dim wd_dtinicio1, wd_dtinicio2, wd_dtinicio3 As Date
        Dim wd_dtfinal1, wd_dtfinal2, wd_dtfinal3 As Date
        ' AddYears keeps the day and the time of day, so the adjusted hours carry over to the
        ' earlier periods. A February 29 bound becomes February 28 in a non-leap year.
        wd_dtinicio1 = wd_dtinicio.AddYears(-1)
        wd_dtinicio2 = wd_dtinicio.AddYears(-2)
        wd_dtinicio3 = wd_dtinicio.AddYears(-3)
        wd_dtfinal1 = wd_dtfinal.AddYears(-1)
        wd_dtfinal2 = wd_dtfinal.AddYears(-2)
        wd_dtfinal3 = wd_dtfinal.AddYears(-3)

        ' Parcels with cod_status 3 are excluded, as in the other function's second pass. Both
        ' date bounds always apply here; no flag can drop them.
        wc_comando = "seg_parcelas.dtvencimento>=@pdtinicio and seg_parcelas.dtvencimento<=@pdtfinal and seg_parcelas.cod_status<>3"
        If wn_ramo <> 0 Then
            wc_comando += " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_comando += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_produtor <> 0 Then
            wc_comando += " and seg_proposta.cod_produtor=@pcod_produtor"
        End If

        ' The base condition is never empty, so the WHERE is added unconditionally.
        wc_comando = "where " + wc_comando + " "

        Dim mycmd As New SqlCommand
        mycmd.Connection = mycn
        ' Joins seg_parcelas to seg_proposta directly through cod_proposta, not through com_cabec,
        ' so parcels count regardless of commission entries. A month with no parcel in range
        ' produces no row, so a table can have gaps and fewer months than the range spans.
        mycmd.CommandText = "select sum(seg_parcelas.valor) as valor,month(seg_parcelas.dtvencimento) as mes,year(seg_parcelas.dtvencimento) as ano" +
                            " from seg_parcelas inner join seg_proposta on seg_parcelas.cod_proposta=seg_proposta.chave" +
                            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " + wc_comando +
                            "group by year(seg_parcelas.dtvencimento),month(seg_parcelas.dtvencimento) order by year(seg_parcelas.dtvencimento),month(seg_parcelas.dtvencimento)"
        ' The two date parameters are declared without values; their values are set inside the Try
        ' before each fill. The filter names here (pcod_ramo, pcod_seguradora, pcod_produtor)
        ' differ from the first function's and must match the text above.
        mycmd.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        mycmd.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)

        If wn_ramo <> 0 Then
            mycmd.Parameters.Add("pcod_ramo", SqlDbType.Int)
            mycmd.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            mycmd.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            mycmd.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            mycmd.Parameters.Add("pcod_produtor", SqlDbType.Int)
            mycmd.Parameters("pcod_produtor").Value = wn_produtor
        End If
        ' Every fill reuses mycmd after changing only the two date values, so the filters are
        ' identical across the four periods. No CommandTimeout is set, so each query has the
        ' 30-second default.
        Try
            mycmd.Parameters("pdtinicio").Value = wd_dtinicio
            mycmd.Parameters("pdtfinal").Value = wd_dtfinal
            myda = New SqlDataAdapter(mycmd)
            myda.Fill(dsretorno.Tables("atual"))

            ' Example: a range from the first of March to the end of June is queried again for the
            ' same days one, two and three years back.
            mycmd.Parameters("pdtinicio").Value = wd_dtinicio1
            mycmd.Parameters("pdtfinal").Value = wd_dtfinal1
            myda = New SqlDataAdapter(mycmd)
            myda.Fill(dsretorno.Tables("menos1"))

            mycmd.Parameters("pdtinicio").Value = wd_dtinicio2
            mycmd.Parameters("pdtfinal").Value = wd_dtfinal2
            myda = New SqlDataAdapter(mycmd)
            myda.Fill(dsretorno.Tables("menos2"))

            mycmd.Parameters("pdtinicio").Value = wd_dtinicio3
            mycmd.Parameters("pdtfinal").Value = wd_dtfinal3
            myda = New SqlDataAdapter(mycmd)
            myda.Fill(dsretorno.Tables("menos3"))
        Catch ex As Exception
            ' Any failure drops all four tables, including those already filled, so callers
            ' receive an empty DataSet.
            dsretorno.Tables.Clear()
        End Try
        Return dsretorno
    End Function

    ''' <summary>
    ''' Returns com_extrato totals per produtores.nome. wc_tipo "C" selects the valorc column with
    ''' tipodc 'C'. Any other value, including Nothing, selects valord with tipodc 'D'.
    ''' </summary>
    Public Function dsGraficosExtrato(wc_registro As String, wn_dtinicio As Integer, wn_dtfinal As Integer, wd_dtinicio As Date, wd_dtfinal As Date, wc_tipo As String) As DataTable
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        Dim mycn As New SqlConnection

        mycn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")

        Dim myda As SqlDataAdapter

        Dim wc_comando As String = ""
        Dim wc_valor As String = ""
        If wc_tipo = "C" Then
            wc_valor = "com_extrato.valorc"
            wc_comando = "com_extrato.tipodc='C'"
        Else
            wc_valor = "com_extrato.valord"
            wc_comando = "com_extrato.tipodc='D'"
        End If

        ' The bounds apply to a column named data that is not qualified by table, so SQL Server
        ' resolves it from the two joined tables.
        If wn_dtinicio = 1 Then
            wc_comando += " and data>=@pdtinicio"
        End If
        If wn_dtfinal = 1 Then
            wc_comando += " and data<=@pdtfinal"
        End If
        ' wc_comando always holds the tipodc condition at this point, so the WHERE is always
        ' added.
        If wc_comando <> "" Then
            wc_comando = "where " + wc_comando + " "
        End If

        Dim mycmd As New SqlCommand
        mycmd.Connection = mycn
        ' The summed column comes only from the two fixed names chosen above. legenda and
        ' porcentagem are returned as an empty string and 0, in the same shape as the other chart
        ' tables.
        mycmd.CommandText = "select sum(" + wc_valor + ") as totalcomissao,produtores.nome as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem" +
        " from com_extrato inner join produtores on com_extrato.cod_produtor=produtores.codprod " + wc_comando + "group by produtores.nome"
        If wn_dtinicio = 1 Then
            mycmd.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            mycmd.Parameters("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            mycmd.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            mycmd.Parameters("pdtfinal").Value = wd_dtfinal
        End If

        ' No CommandTimeout is set here either, so the 30-second default applies.
        Try
            myda = New SqlDataAdapter(mycmd)
            myda.Fill(dt)

        Catch ex As Exception
            ' Failure empties the schema and still returns the table, as in
            ' dsGraficosProducaoOpcoesFatura.
            dt.Columns.Clear()
        End Try
        Return dt
    End Function


End Module
