' Builds one DataTable of com_cabec entries, joined to their proposal (seg_proposta), folder
' (seg_pasta) and client, from a SQL Server database chosen by a registry key.
' dsProducaoDetalhadaOpcoesFatura turns the same filter arguments into two parameterized queries.
' cm1 reads entries whose cod_tipolanca is not 3, and cm2 reads the seg_parcelas installments of
' entries whose cod_tipolanca is 3. cm1's rows fill retorno and set its schema, and cm2's rows are
' copied into it by column name. When wn_enderecotelefone is 2, every row then gets one client
' address and a newline-joined phone list from two lookups per row. Any exception closes the
' connection and returns the table stripped of its columns.
Imports System.ServiceModel
Imports System.Linq
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraPrinting.Native
Imports MimeTypes
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Docking2010.Customization
Imports System.Security.Cryptography
Imports System.Net.Mime.MediaTypeNames
Imports DevExpress.XtraEditors
Imports DevExpress.Compression

Partial Module webservicelocal

    ''' <summary>
    ''' Date-pair flags (wn_prevista1/2, wn_vigencia1/2, wn_emissao1/2, wn_finalvig1/2) turn on a
    ''' bound only when they equal exactly 1. The code filters (ramo, seguradora, produtor, grupo,
    ''' status) apply only when they are nonzero. wn_emitido picks the issued state, wl_datapessoas
    ''' and wn_dataconsiderar change how installments are dated, wl_primeiraparcela keeps only first
    ''' installments, and wn_enderecotelefone = 2 turns on the address and phone lookups.
    ''' </summary>
    Public Function dsProducaoDetalhadaOpcoesFatura(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wl_datapessoas As Boolean, ByVal wl_primeiraparcela As Boolean, ByVal wn_dataconsiderar As Integer, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As DataTable

        ' The previsto, vigencia and emissao bounds pass through primeira_hora and ultima_hora
        ' before they are bound. wd_finalvig1 and wd_finalvig2 are bound exactly as received.
        wd_inicioprevista = primeira_hora(wd_inicioprevista)
        wd_finalprevista = ultima_hora(wd_finalprevista)

        wd_iniciovigencia = primeira_hora(wd_iniciovigencia)
        wd_finalvigencia = ultima_hora(wd_finalvigencia)

        wd_inicioemissao = primeira_hora(wd_inicioemissao)
        wd_finalemissao = ultima_hora(wd_finalemissao)

        Dim cn As New SqlClient.SqlConnection

        ' The connection is only configured here. It is opened inside the Try block, so a failure
        ' to open also ends in the catch path.
        cn.ConnectionString = string_conexao(wc_registro)

        ' retorno is the returned table. ds holds the installment rows only until they are copied
        ' into retorno, and dsfones is reused for each client's phone list.
        Dim retorno As New DataTable("retorno")
        Dim ds As New DataTable("fatura")
        Dim dsfones As New DataTable("fones")

        Dim da As SqlClient.SqlDataAdapter

        Dim w_where As String

        ' The base condition leaves out cod_tipolanca 3, which cm2 handles, so no com_cabec row
        ' reaches retorno through both queries.
        w_where = "com_cabec.cod_tipolanca<>3"

        ' With 0 either issued state passes, with 1 only emitido=1 passes, and with 2 only
        ' emitido=0 passes. Any other value adds neither the emitido test nor the
        ' parcelacalculo<>0 test.
        Select Case wn_emitido
            Case 0

                w_where += " and (seg_proposta.emitido=0 or seg_proposta.emitido=1) and com_cabec.parcelacalculo<>0"

            Case 1

                w_where += " and seg_proposta.emitido=1 and com_cabec.parcelacalculo<>0"
            Case 2

                w_where += " and seg_proposta.emitido=0 and com_cabec.parcelacalculo<>0"
        End Select

        ' Each side of a date range is optional. For example, wn_prevista1=1 with wn_prevista2=0
        ' keeps every entry from wd_inicioprevista onward, with no upper limit.
        If wn_prevista1 = 1 Then

            w_where += " and com_cabec.dtproducao>=@pdtinicioprevista"

        End If

        If wn_prevista2 = 1 Then

            w_where += " and com_cabec.dtproducao<=@pdtfinalprevista"

        End If

        ' A code of 0 means no filter on that column. Any other value must match exactly.
        If wn_ramo <> 0 Then

            w_where += " and seg_pasta.cod_ramo=@pcod_ramo"

        End If

        If wn_seguradora <> 0 Then

            w_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"

        End If

        If wn_produtor <> 0 Then

            w_where += " and seg_proposta.cod_produtor=@pcod_produtor"

        End If

        If wn_grupo <> 0 Then

            w_where += " and seg_proposta.cod_grupo=@pcod_grupo"

        End If

        If wn_status <> 0 Then

            w_where += " and seg_proposta.cod_status=@pcod_status"

        End If

        ' Only whether wn_ultimaproposta is zero matters here. When it is nonzero, @patual is
        ' bound to True below, so only proposals with atual set are kept.
        If wn_ultimaproposta <> 0 Then

            w_where += " and seg_proposta.atual=@patual"

        End If

        If wn_vigencia1 = 1 Then

            w_where += " and seg_proposta.dtiniciovig>=@pdtvigencia1"
        End If

        If wn_vigencia2 = 1 Then

            w_where += " and seg_proposta.dtiniciovig<=@pdtvigencia2"
        End If

        If wn_emissao1 = 1 Then

            w_where += " and seg_proposta.dtemissao>=@pdtemissao1"
        End If

        If wn_emissao2 = 1 Then

            w_where += " and seg_proposta.dtemissao<=@pdtemissao2"
        End If

        If wn_finalvig1 = 1 Then

            w_where += " and seg_proposta.dtfinalvig>=@pdtfinalvig1"
        End If

        If wn_finalvig2 = 1 Then

            w_where += " and seg_proposta.dtfinalvig<=@pdtfinalvig2"
        End If

        ' w_where always holds at least the cod_tipolanca test, so this branch always runs and the
        ' query always has a where clause.
        If w_where <> "" Then

            w_where = "where " + w_where + " "

        End If

        Dim cm1 As New SqlClient.SqlCommand

        cm1.Connection = cn

        ' The empty cast columns exist only so retorno has telefones and address fields to fill
        ' later. Only this query selects them, so retorno's schema comes from cm1 alone.
        cm1.CommandText = "select com_cabec.dtproducao,com_cabec.qtd_parcelas,com_cabec.qtd_comissao,com_cabec.comissaotrab,com_cabec.premioliquido,com_cabec.parcelacalculo,com_cabec.cod_tipolanca,com_cabec.valorcomissao,com_cabec.obs,com_cabec.impostoretido,isnull(com_cabec.custoapolice,0) as custoapolice,isnull(com_cabec.adicional,0) as adicional,isnull(com_cabec.iof,0) as iof,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.cod_intermedio,clientes.codcli,cast('' as varchar) as telefones,cast('' as varchar) as endereco,cast('' as varchar) as bairro,cast('' as varchar) as cidade,cast('' as varchar) as estado,cast('' as varchar) as cep" + ",seg_proposta.chave as chaveproposta,seg_proposta.descricaoseguro,seg_proposta.cod_seguradora,seg_proposta.cod_produtor,seg_proposta.napolice,seg_proposta.nproposta,seg_proposta.nendosso,seg_proposta.cod_grupo,seg_proposta.dtemissao,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig" + ",seg_proposta.cod_tipoproposta,seg_proposta.cod_tipoendosso,seg_proposta.cod_status,seg_proposta.emitido,seg_proposta.cod_tipoproposta,seg_pasta.cod_ramo" + " from com_cabec" + " inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" + " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" + " inner join clientes on seg_pasta.codcli=clientes.codcli " + w_where


        ' Each parameter below is added under the same condition that put its placeholder into
        ' w_where. If a placeholder is added without its parameter, SQL Server rejects the query
        ' and the caller gets the column-less table.
        If wn_prevista1 = 1 Then

            cm1.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtinicioprevista").Value = wd_inicioprevista

        End If

        If wn_prevista2 = 1 Then

            cm1.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtfinalprevista").Value = wd_finalprevista

        End If

        If wn_ramo <> 0 Then

            cm1.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm1.Parameters("pcod_ramo").Value = wn_ramo

        End If

        If wn_seguradora <> 0 Then

            cm1.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm1.Parameters("pcod_seguradora").Value = wn_seguradora

        End If

        If wn_produtor <> 0 Then

            cm1.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm1.Parameters("pcod_produtor").Value = wn_produtor

        End If

        If wn_grupo <> 0 Then

            cm1.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cm1.Parameters("pcod_grupo").Value = wn_grupo

        End If

        If wn_status <> 0 Then

            cm1.Parameters.Add("pcod_status", SqlDbType.Int)
            cm1.Parameters("pcod_status").Value = wn_status

        End If

        If wn_ultimaproposta <> 0 Then

            cm1.Parameters.Add("patual", SqlDbType.Bit)
            cm1.Parameters("patual").Value = True

        End If

        If wn_vigencia1 = 1 Then

            cm1.Parameters.Add("pdtvigencia1", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtvigencia1").Value = wd_iniciovigencia

        End If

        If wn_vigencia2 = 1 Then

            cm1.Parameters.Add("pdtvigencia2", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtvigencia2").Value = wd_finalvigencia

        End If

        If wn_emissao1 = 1 Then

            cm1.Parameters.Add("pdtemissao1", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtemissao1").Value = wd_inicioemissao

        End If

        If wn_emissao2 = 1 Then

            cm1.Parameters.Add("pdtemissao2", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtemissao2").Value = wd_finalemissao

        End If

        If wn_finalvig1 = 1 Then

            cm1.Parameters.Add("pdtfinalvig1", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtfinalvig1").Value = wd_finalvig1

        End If

        If wn_finalvig2 = 1 Then

            cm1.Parameters.Add("pdtfinalvig2", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtfinalvig2").Value = wd_finalvig2

        End If

        ' Installment rows come only from entries with cod_tipolanca 3, and only installments
        ' whose own cod_status is not 3 are kept.
        Dim wh2 As String = "com_cabec.cod_tipolanca=3 and seg_parcelas.cod_status<>3 and seg_parcelas.cod_status<>3"


        ' This uses the same issued-state mapping as cm1, including the case where values other
        ' than 0, 1 and 2 add no test.
        Select Case wn_emitido
            Case 0

                wh2 += " and (seg_proposta.emitido=0 or seg_proposta.emitido=1) and com_cabec.parcelacalculo<>0"

            Case 1

                wh2 += " and seg_proposta.emitido=1 and com_cabec.parcelacalculo<>0"
            Case 2

                wh2 += " and seg_proposta.emitido=0 and com_cabec.parcelacalculo<>0"
        End Select

        ' With wl_datapessoas, installments are filtered by their due date (dtvencimento) instead
        ' of entry or proposal dates. wn_dataconsiderar chooses which flag pair switches each
        ' bound on. All three cases reuse the placeholder names @pdtinicioprevista and
        ' @pdtfinalprevista.
        If wl_datapessoas = True Then

            ' A value other than 1, 2 or 3 adds no date filter at all. The final-vigência flags
            ' are never applied in this branch.
            Select Case wn_dataconsiderar
                Case 1
                    If wn_prevista1 = 1 Then

                        wh2 += " and seg_parcelas.dtvencimento>=@pdtinicioprevista"

                    End If

                    If wn_prevista2 = 1 Then

                        wh2 += " and seg_parcelas.dtvencimento<=@pdtfinalprevista"

                    End If

                Case 2
                    If wn_vigencia1 = 1 Then

                        wh2 += " and seg_parcelas.dtvencimento>=@pdtinicioprevista"

                    End If

                    If wn_vigencia2 = 1 Then

                        wh2 += " and seg_parcelas.dtvencimento<=@pdtfinalprevista"

                    End If

                Case 3
                    If wn_emissao1 = 1 Then

                        wh2 += " and seg_parcelas.dtvencimento>=@pdtinicioprevista"

                    End If

                    If wn_emissao2 = 1 Then

                        wh2 += " and seg_parcelas.dtvencimento<=@pdtfinalprevista"

                    End If
            End Select

        Else

            ' Without wl_datapessoas, installments are filtered by the same entry and proposal
            ' dates as cm1, with the same placeholder names.
            If wn_prevista1 = 1 Then

                wh2 += " and com_cabec.dtproducao>=@pdtinicioprevista"

            End If

            If wn_prevista2 = 1 Then

                wh2 += " and com_cabec.dtproducao<=@pdtfinalprevista"

            End If

            If wn_vigencia1 = 1 Then

                wh2 += " and seg_proposta.dtiniciovig>=@pdtvigencia1"
            End If

            If wn_vigencia2 = 1 Then

                wh2 += " and seg_proposta.dtiniciovig<=@pdtvigencia2"
            End If

            If wn_emissao1 = 1 Then

                wh2 += " and seg_proposta.dtemissao>=@pdtemissao1"
            End If

            If wn_emissao2 = 1 Then

                wh2 += " and seg_proposta.dtemissao<=@pdtemissao2"
            End If

            If wn_finalvig1 = 1 Then

                wh2 += " and seg_proposta.dtfinalvig>=@pdtfinalvig1"
            End If

            If wn_finalvig2 = 1 Then

                wh2 += " and seg_proposta.dtfinalvig<=@pdtfinalvig2"
            End If

        End If

        ' Keeps only the installment numbered 1, so each entry contributes at most one installment
        ' row.
        If wl_primeiraparcela = True Then

            wh2 += " and seg_parcelas.nparcela=1"

        End If

        ' The code filters match cm1's so both halves of the result are restricted in the same
        ' way.
        If wn_ramo <> 0 Then

            wh2 += " and seg_pasta.cod_ramo=@pcod_ramo"

        End If

        If wn_seguradora <> 0 Then

            wh2 += " and seg_proposta.cod_seguradora=@pcod_seguradora"

        End If

        If wn_produtor <> 0 Then

            wh2 += " and seg_proposta.cod_produtor=@pcod_produtor"

        End If

        If wn_grupo <> 0 Then

            wh2 += " and seg_proposta.cod_grupo=@pcod_grupo"

        End If

        If wn_status <> 0 Then

            wh2 += " and seg_proposta.cod_status=@pcod_status"

        End If

        If wn_ultimaproposta <> 0 Then

            wh2 += " and seg_proposta.atual=@patual"

        End If

        ' wh2 always starts with the cod_tipolanca test, so the where prefix is always added.
        If wh2 <> "" Then

            wh2 = "where " + wh2 + " "

        End If


        Dim cm2 As New SqlClient.SqlCommand

        cm2.Connection = cn

        ' Installment due dates are aliased to dtproducao so the copy loop can read one column
        ' name whatever date was chosen.
        Dim ww As String = ""

        If wl_datapessoas = True Then

            ww = "seg_parcelas.dtvencimento as dtproducao,"

        Else

            ww = "com_cabec.dtproducao,"

        End If

        ' cm2 yields one row per matching installment, so an entry with three kept installments
        ' adds three rows. Its column names must match retorno's, because the copy loop reads them
        ' by name.
        cm2.CommandText = "select " + ww + "com_cabec.qtd_parcelas,com_cabec.qtd_comissao,com_cabec.comissaotrab,com_cabec.premioliquido,com_cabec.parcelacalculo,com_cabec.cod_tipolanca,com_cabec.valorcomissao,isnull(com_cabec.custoapolice,0) as custoapolice,isnull(com_cabec.adicional,0) as adicional,isnull(com_cabec.iof,0) as iof,com_cabec.obs,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.cod_intermedio,clientes.codcli" + ",seg_proposta.chave as chaveproposta,seg_proposta.descricaoseguro,seg_proposta.cod_seguradora,seg_proposta.cod_produtor,seg_proposta.napolice,seg_proposta.nproposta,seg_proposta.nendosso,seg_proposta.cod_grupo,seg_proposta.dtemissao,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig" + ",seg_proposta.cod_tipoproposta,seg_proposta.cod_tipoendosso,seg_proposta.cod_status,seg_proposta.emitido,seg_proposta.cod_tipoproposta,seg_pasta.cod_ramo" + " from seg_parcelas" + " inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo" + " inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave" + " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" + " inner join clientes on seg_pasta.codcli=clientes.codcli " + wh2

        ' Binding follows the same branches that built wh2. Under wl_datapessoas, cases 2 and 3
        ' bind vigência or emissão dates to the previsto names. For example, wn_dataconsiderar=2
        ' with wn_vigencia1=1 binds wd_iniciovigencia to @pdtinicioprevista, giving
        ' dtvencimento>=that date.
        If wl_datapessoas = True Then

            Select Case wn_dataconsiderar
                Case 1
                    If wn_prevista1 = 1 Then

                        cm2.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
                        cm2.Parameters("pdtinicioprevista").Value = wd_inicioprevista

                    End If

                    If wn_prevista2 = 1 Then

                        cm2.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
                        cm2.Parameters("pdtfinalprevista").Value = wd_finalprevista

                    End If

                Case 2
                    If wn_vigencia1 = 1 Then

                        cm2.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
                        cm2.Parameters("pdtinicioprevista").Value = wd_iniciovigencia

                    End If

                    If wn_vigencia2 = 1 Then

                        cm2.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
                        cm2.Parameters("pdtfinalprevista").Value = wd_finalvigencia

                    End If

                Case 3
                    If wn_emissao1 = 1 Then

                        cm2.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
                        cm2.Parameters("pdtinicioprevista").Value = wd_inicioemissao

                    End If

                    If wn_emissao2 = 1 Then

                        cm2.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
                        cm2.Parameters("pdtfinalprevista").Value = wd_finalemissao

                    End If

            End Select

        Else

            If wn_prevista1 = 1 Then

                cm2.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtinicioprevista").Value = wd_inicioprevista

            End If

            If wn_prevista2 = 1 Then

                cm2.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtfinalprevista").Value = wd_finalprevista

            End If

            If wn_vigencia1 = 1 Then

                cm2.Parameters.Add("pdtvigencia1", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtvigencia1").Value = wd_iniciovigencia

            End If

            If wn_vigencia2 = 1 Then

                cm2.Parameters.Add("pdtvigencia2", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtvigencia2").Value = wd_finalvigencia

            End If

            If wn_emissao1 = 1 Then

                cm2.Parameters.Add("pdtemissao1", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtemissao1").Value = wd_inicioemissao

            End If

            If wn_emissao2 = 1 Then

                cm2.Parameters.Add("pdtemissao2", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtemissao2").Value = wd_finalemissao

            End If

            If wn_finalvig1 = 1 Then

                cm2.Parameters.Add("pdtfinalvig1", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtfinalvig1").Value = wd_finalvig1

            End If

            If wn_finalvig2 = 1 Then

                cm2.Parameters.Add("pdtfinalvig2", SqlDbType.SmallDateTime)
                cm2.Parameters("pdtfinalvig2").Value = wd_finalvig2

            End If

        End If

        ' The code-filter parameters do not depend on the date branch, because their placeholders
        ' are always added to wh2 when their value is nonzero.
        If wn_ramo <> 0 Then

            cm2.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm2.Parameters("pcod_ramo").Value = wn_ramo

        End If

        If wn_seguradora <> 0 Then

            cm2.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm2.Parameters("pcod_seguradora").Value = wn_seguradora

        End If

        If wn_produtor <> 0 Then

            cm2.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm2.Parameters("pcod_produtor").Value = wn_produtor

        End If

        If wn_grupo <> 0 Then

            cm2.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cm2.Parameters("pcod_grupo").Value = wn_grupo

        End If

        If wn_status <> 0 Then

            cm2.Parameters.Add("pcod_status", SqlDbType.Int)
            cm2.Parameters("pcod_status").Value = wn_status

        End If

        If wn_ultimaproposta <> 0 Then

            cm2.Parameters.Add("patual", SqlDbType.Bit)
            cm2.Parameters("patual").Value = True

        End If

        ' One reader variable is shared by every address lookup. It must be closed before the next
        ' command runs on cn.
        Dim dr As SqlClient.SqlDataReader


        Dim cm3 As New SqlClient.SqlCommand

        cm3.Connection = cn

        ' At most one address per client is read, and the row with the highest padrao value comes
        ' first. pcodcli gets its value for each row in the loop.
        cm3.CommandText = "select top 1 endereco,bairro,cidade,estado,cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        cm3.Parameters.Add("pcodcli", SqlDbType.Int)

        Dim cm4 As New SqlClient.SqlCommand

        cm4.Connection = cn

        ' Reads every phone of a client in chave order. That order becomes the line order in the
        ' telefones column.
        cm4.CommandText = "select fone from clientes_fones where codcli=@pcodcli order by chave"
        cm4.Parameters.Add("pcodcli", SqlDbType.Int)

        Try

            abrir_cnSQL(cn)

            da = New SqlClient.SqlDataAdapter(cm1)

            ' cm1's rows come first and the installment rows are appended after them. Nothing
            ' re-sorts the combined table.
            da.Fill(retorno)

            da = New SqlClient.SqlDataAdapter(cm2)

            da.Fill(ds)

            Dim i, j As Integer

            ' Copies each installment row into retorno by column name. If a name is missing from
            ' either query, an exception is thrown and the call ends with the column-less table.
            For i = 0 To ds.Rows.Count - 1

                ' Rows.Add() with no values creates a row with every column DBNull. Any column not
                ' copied below stays DBNull for installment rows, including the address columns;
                ' telefones starts empty, as in cm1's rows, so phones can be appended to it.
                retorno.Rows.Add()

                With retorno.Rows(retorno.Rows.Count - 1)

                    .Item("dtproducao") = ds.Rows(i)("dtproducao")
                    .Item("qtd_parcelas") = ds.Rows(i)("qtd_parcelas")
                    .Item("qtd_comissao") = ds.Rows(i)("qtd_comissao")
                    .Item("comissaotrab") = ds.Rows(i)("comissaotrab")
                    .Item("premioliquido") = ds.Rows(i)("premioliquido")
                    .Item("custoapolice") = ds.Rows(i)("custoapolice")
                    .Item("adicional") = ds.Rows(i)("adicional")
                    .Item("iof") = ds.Rows(i)("iof")

                    .Item("parcelacalculo") = ds.Rows(i)("parcelacalculo")
                    .Item("cod_tipolanca") = ds.Rows(i)("cod_tipolanca")
                    .Item("valorcomissao") = ds.Rows(i)("valorcomissao")
                    .Item("obs") = ds.Rows(i)("obs")
                    .Item("nome") = ds.Rows(i)("nome")
                    .Item("codpessoa") = ds.Rows(i)("codpessoa")
                    .Item("cpf") = ds.Rows(i)("cpf")
                    .Item("cnpj") = ds.Rows(i)("cnpj")
                    .Item("cod_intermedio") = ds.Rows(i)("cod_intermedio")
                    .Item("codcli") = ds.Rows(i)("codcli")
                    .Item("telefones") = ""

                    .Item("chaveproposta") = ds.Rows(i)("chaveproposta")
                    .Item("descricaoseguro") = ds.Rows(i)("descricaoseguro")
                    .Item("cod_seguradora") = ds.Rows(i)("cod_seguradora")
                    .Item("cod_produtor") = ds.Rows(i)("cod_produtor")
                    .Item("napolice") = ds.Rows(i)("napolice")
                    .Item("nproposta") = ds.Rows(i)("nproposta")
                    .Item("nendosso") = ds.Rows(i)("nendosso")
                    .Item("cod_grupo") = ds.Rows(i)("cod_grupo")
                    .Item("dtemissao") = ds.Rows(i)("dtemissao")
                    .Item("dtiniciovig") = ds.Rows(i)("dtiniciovig")
                    .Item("dtfinalvig") = ds.Rows(i)("dtfinalvig")
                    .Item("cod_tipoproposta") = ds.Rows(i)("cod_tipoproposta")
                    .Item("cod_tipoendosso") = ds.Rows(i)("cod_tipoendosso")
                    .Item("cod_status") = ds.Rows(i)("cod_status")
                    .Item("emitido") = ds.Rows(i)("emitido")
                    .Item("cod_ramo") = ds.Rows(i)("cod_ramo")

                End With

            Next

            ' Only the value 2 turns on the lookups. Otherwise the address columns stay '' for cm1
            ' rows and DBNull for installment rows, and telefones stays ''.
            If wn_enderecotelefone = 2 Then

                ' Each row makes its own address query, even when several rows share a codcli.
                For i = 0 To retorno.Rows.Count - 1

                    With retorno.Rows(i)

                        cm3.Parameters("pcodcli").Value = .Item("codcli")

                        dr = cm3.ExecuteReader

                        ' When a client has no address row, the columns keep their earlier values.
                        ' A NULL in any of the five fields makes GetString throw, which sends the
                        ' whole call into the catch.
                        If dr.Read Then

                            .Item("endereco") = dr.GetString(0)
                            .Item("bairro") = dr.GetString(1)
                            .Item("cidade") = dr.GetString(2)
                            .Item("estado") = dr.GetString(3)
                            .Item("cep") = dr.GetString(4)

                        End If

                        ' A SqlConnection allows only one open reader at a time. Without this
                        ' Close, the next ExecuteReader and the cm4 fills on cn would fail.
                        dr.Close()

                    End With

                Next

                For i = 0 To retorno.Rows.Count - 1

                    With retorno.Rows(i)

                        ' Fill appends to existing rows, so clearing first keeps one client's
                        ' phones from carrying over into the next row. The first Fill creates the
                        ' fone column.
                        dsfones.Rows.Clear()

                        cm4.Parameters("pcodcli").Value = .Item("codcli")

                        da = New SqlClient.SqlDataAdapter(cm4)

                        da.Fill(dsfones)

                        ' The first phone is stored as it is, and each later phone is added on a
                        ' new line, all trimmed. For example, " 1111 " and "2222" become "1111", a
                        ' newline, then "2222".
                        For j = 0 To dsfones.Rows.Count - 1

                            If .Item("telefones") = "" Then

                                .Item("telefones") = Trim(dsfones.Rows(j)("fone"))

                            Else

                                .Item("telefones") = .Item("telefones") & vbNewLine & Trim(dsfones.Rows(j)("fone"))

                            End If

                        Next

                    End With

                Next
            End If

            ' The connection is closed once all queries are done. The remaining work uses only
            ' in-memory tables.
            fechar_cn(cn)

            ' Rows added with Rows.Add and rows edited by the lookups carry Added or Modified
            ' state. AcceptChanges marks them all Unchanged, so the caller gets a table with no
            ' pending changes.
            retorno.AcceptChanges()

        Catch ex As Exception

            ' The connection is closed on every failure path. The exception itself goes no further
            ' than this method.
            fechar_cn(cn)

            ' With its columns removed, retorno still comes back. A caller can tell a failure by
            ' the missing columns, while a successful search with no matches still has columns but
            ' zero rows.
            retorno.Columns.Clear()

        End Try

        Return retorno

    End Function


End Module
