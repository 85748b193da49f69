' Builds and runs SQL Server queries over commission installments (com_parcelas), their header
' (com_cabec), their per-producer split (com_rateio) and the related proposal, folder and client,
' and returns each result as a DataTable named "retorno". Each function follows the same path: it
' passes start dates through primeira_hora and end dates through ultima_hora, builds a WHERE
' clause from flag arguments, binds a named parameter for each placeholder that clause uses, and
' then fills the table. The condition that adds a placeholder and the one that binds it must stay
' identical, because a placeholder with no bound value fails when the query runs. Errors are
' swallowed and shown only by returning the table with its columns removed.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports DevExpress.XtraScheduler
Imports MimeTypes
Imports DevExpress.XtraPrinting.Export.Pdf
Imports DevExpress.Pdf
Imports DevExpress.XtraRichEdit.Layout

Partial Module webservicelocal
#Region "comissao"
    '----comissoes
    Public Function dsComissoesGeral(wc_registro As String, wn_prevista1 As Integer, wn_prevista2 As Integer, wd_inicioprevista As Date, wd_finalprevista As Date, wn_ramo As Integer, wn_seguradora As Integer, wn_produtor As Integer, wn_grupo As Integer, wn_cliente As Integer, wn_vigencia1 As Integer, wn_vigencia2 As Integer, wd_iniciovigencia As Date, wd_finalvigencia As Date, wn_emissao1 As Integer, wn_emissao2 As Integer, wd_inicioemissao As Date, wd_finalemissao As Date, wn_aberto As Integer, wn_produtorsepara As Integer, wn_pessoa As Integer, wn_status As Integer, wl_extra As Boolean, wl_canceladas As Boolean, wn_movimento1 As Integer, wn_movimento2 As Integer, wd_dtMovimento1 As Date, wd_dtMovimento2 As Date) As DataTable
        ' Returns one row per installment that matches the filters, with computed installment
        ' labels. When wn_produtorsepara is nonzero, each row also carries that installment's
        ' split between one producer and all the others. A date bound takes effect only when its
        ' paired flag is 1, so the date value is ignored otherwise. Reassigning the Date arguments
        ' changes only the local copies.
        wd_inicioprevista = primeira_hora(wd_inicioprevista)
        wd_finalprevista = ultima_hora(wd_finalprevista)
        wd_iniciovigencia = primeira_hora(wd_iniciovigencia)
        wd_finalvigencia = ultima_hora(wd_finalvigencia)
        wd_inicioemissao = primeira_hora(wd_inicioemissao)
        wd_finalemissao = ultima_hora(wd_finalemissao)
        wd_dtMovimento1 = primeira_hora(wd_dtMovimento1)
        wd_dtMovimento2 = ultima_hora(wd_dtMovimento2)

        ' The connection is never opened here. SqlDataAdapter.Fill opens a closed connection for
        ' the length of the fill and closes it again, and both fills below depend on that.
        Dim cm As New SqlConnection
        cm.ConnectionString = string_conexao(wc_registro)

        Dim dt As New DataTable("retorno")
        ' Receives the flat rateio rows from cm2 and is filled only when a producer split is
        ' requested.
        Dim dt2 As New DataTable("ProdutorSepara")

        Dim ad As SqlDataAdapter
        Dim wc_where As String = ""

        Dim wc_campodt As String = ""
        ' wn_aberto picks the installment state and the date column that the "prevista" bounds
        ' use. 1 is status 1 with a nonzero vlprevisto, filtered on dtprevista. 2 is received
        ' values filtered on dtrecebe, where wl_canceladas widens status 2 to any status except 1.
        ' 3 excludes status 3, or excludes status 0 instead when wl_canceladas is set. Every later
        ' filter is appended with a leading " and ", so it assumes one of these cases has already
        ' seeded the clause.
        Select Case wn_aberto
            Case 1
                wc_where = "(com_parcelas.cod_status=1 and com_parcelas.vlprevisto<>0)"
                wc_campodt = "com_parcelas.dtprevista"
            Case 2
                If wl_canceladas = True Then
                    wc_where = "(com_parcelas.cod_status<>1 and com_parcelas.vlrecebe<>0)"
                Else
                    wc_where = "(com_parcelas.cod_status=2 and com_parcelas.vlrecebe<>0)"
                End If
                wc_campodt = "com_parcelas.dtrecebe"
            Case 3
                If wl_canceladas Then
                    wc_where = "(com_parcelas.cod_status<>0)"
                Else
                    wc_where = "(com_parcelas.cod_status<>3)"
                End If
                wc_campodt = "com_parcelas.dtprevista"
        End Select

        ' Despite the parameter names, these bounds compare against wc_campodt. With wn_aberto = 2
        ' and a range of 1 to 31 March, the query selects installments received in March, not ones
        ' forecast for March.
        If wn_prevista1 = 1 Then
            wc_where += " and " + wc_campodt + ">=@pdtinicioprevista"
        End If
        If wn_prevista2 = 1 Then
            wc_where += " and " + wc_campodt + "<=@pdtfinalprevista"
        End If
        ' Numeric filters treat 0 as "no filter", so a real code of 0 cannot be selected through
        ' them.
        If wn_ramo <> 0 Then
            wc_where += " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        ' Filters on the proposal's producer, not on the commission split; dsComissoesProdutor
        ' filters on com_rateio instead.
        If wn_produtor <> 0 Then
            wc_where += " and seg_proposta.cod_produtor=@pcod_produtor"
        End If
        If wn_grupo <> 0 Then
            wc_where += " and seg_proposta.cod_grupo=@pcod_grupo"
        End If
        If wn_cliente <> 0 Then
            wc_where += " and seg_pasta.codcli=@pcodcli"
        End If
        ' Both vigência bounds test dtiniciovig; dtfinalvig plays no part in filtering.
        If wn_vigencia1 = 1 Then
            wc_where += " and seg_proposta.dtiniciovig>=@pdtvigencia1"
        End If
        If wn_vigencia2 = 1 Then
            wc_where += " and seg_proposta.dtiniciovig<=@pdtvigencia2"
        End If
        If wn_emissao1 = 1 Then
            wc_where += " and seg_proposta.dtemissao>=@pdtemissao1"
        End If
        If wn_emissao2 = 1 Then
            wc_where += " and seg_proposta.dtemissao<=@pdtemissao2"
        End If
        ' wn_pessoa = 1 keeps clients with codpessoa 1, and any other nonzero value keeps
        ' codpessoa 2, so 5 behaves like 2. These subqueries take no parameters, so nothing is
        ' bound for them.
        If wn_pessoa <> 0 Then
            If wn_pessoa = 1 Then
                wc_where += " and seg_pasta.codcli in (select codcli from clientes where codpessoa=1)"
            Else
                wc_where += " and seg_pasta.codcli in (select codcli from clientes where codpessoa=2)"
            End If
        End If
        ' This is the proposal's status, which is separate from the installment status chosen
        ' through wn_aberto.
        If wn_status <> 0 Then
            wc_where += " and seg_proposta.cod_status=@pcod_status"
        End If
        If wn_movimento1 = 1 Then
            wc_where += " and com_parcelas.dtmovimento>=@pdtmovimento1"
        End If
        If wn_movimento2 = 1 Then
            wc_where += " and com_parcelas.dtmovimento<=@pdtmovimento2"
        End If

        ' Turns the collected conditions into a WHERE clause. The same string is reused unchanged
        ' by cm1 and cm2, so every table it names must be joined in both queries.
        If wc_where <> "" Then
            wc_where = "where " + wc_where + " "
        End If

        ' wl_extra switches the proposal, folder and client joins to left joins, which keeps
        ' installments that lack those rows and gives them null columns. Any active filter on
        ' seg_proposta or seg_pasta still drops such rows, because a comparison with null is never
        ' true.
        Dim wc_join As String = "inner"
        If wl_extra Then
            wc_join = "left"
        End If

        ' vlrecebe is grossed up from the net received value by the withheld tax rate: 90 received
        ' with impostoretido 10 gives 90 / (1 - 0.1) = 100, and the raw 90 stays available as
        ' vlrecebeliquido. A rate of 100 makes the divisor zero. dtfinalvig is returned only when
        ' renovar is nonzero. The cast columns are placeholders so that Fill creates them; the
        ' loops below write their values.
        Dim cm1 As New SqlCommand
        cm1.Connection = cm
        cm1.CommandText = "select com_parcelas.codigo as cod_parcela," +
                                        "com_parcelas.dtprevista," +
                                        "com_parcelas.vlprevisto," +
                                        "com_parcelas.dtrecebe," +
                                        "com_parcelas.vlrecebe as vlrecebeliquido," +
                                        "com_parcelas.vlrecebe / (1 - com_cabec.impostoretido / 100) as vlrecebe," +
                                        "com_parcelas.nparcela," +
                                        "com_parcelas.cod_status," +
                                        "com_parcelas.faturaseguradora," +
                                        "com_parcelas.datafaturaseguradora," +
                                        "com_parcelas.dtmovimento," +
                                        "com_cabec.qtd_parcelas," +
                                        "com_cabec.qtd_comissao," +
                                        "com_cabec.comissaotrab," +
                                        "com_cabec.premioliquido," +
                                        "com_cabec.parcelacalculo," +
                                        "com_cabec.cod_tipolanca," +
                                        "com_cabec.valorcomissao," +
                                        "com_cabec.obs," +
                                        "com_cabec.impostoretido," +
                                        "clientes.nome," +
                                        "clientes.cpf," +
                                        "clientes.cnpj," +
                                        "clientes.cod_intermedio," +
                                        "seg_proposta.chave as chaveproposta," +
                                        "seg_proposta.descricaoseguro," +
                                        "seg_proposta.cod_seguradora," +
                                        "seg_proposta.cod_produtor," +
                                        "seg_proposta.napolice," +
                                        "seg_proposta.nproposta," +
                                        "seg_proposta.nendosso," +
                                        "seg_proposta.cod_grupo," +
                                        "seg_proposta.dtemissao," +
                                        "seg_proposta.dtiniciovig," +
                                        "iif(renovar=0,null,seg_proposta.dtfinalvig) as dtfinalvig," +
                                        "seg_proposta.cod_tipoproposta," +
                                        "seg_pasta.cod_ramo," +
                                        "cast(0 as decimal) as vlaberto1," +
                                        "cast(0 as decimal) as vlaberto2," +
                                        "cast(0 as decimal) as vlrecebido1," +
                                        "cast(0 as decimal) as vlrecebido2," +
                                        "cast('' as varchar) as parcelamento_cliente," +
                                        "cast('' as varchar) as parcelamento_comissao" +
                                        " from com_parcelas inner join com_cabec on com_parcelas.cod_cabec=com_cabec.codigo " + wc_join + " join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave " + wc_join + " join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " + wc_join + " join clientes on seg_pasta.codcli=clientes.codcli " + wc_where
        ' Each binding mirrors the condition that added its placeholder to wc_where, so adding a
        ' filter means changing both places and the copy for cm2. SmallDateTime keeps only minute
        ' precision and a limited date range, so bounds are rounded and dates outside that range
        ' cannot be sent.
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
        If wn_cliente <> 0 Then
            cm1.Parameters.Add("pcodcli", SqlDbType.Int)
            cm1.Parameters("pcodcli").Value = wn_cliente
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

        If wn_status <> 0 Then
            cm1.Parameters.Add("pcod_status", SqlDbType.Int)
            cm1.Parameters("pcod_status").Value = wn_status
        End If
        If wn_movimento1 = 1 Then
            cm1.Parameters.Add("pdtmovimento1", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtmovimento1").Value = wd_dtMovimento1
        End If
        If wn_movimento2 = 1 Then
            cm1.Parameters.Add("pdtmovimento2", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtmovimento2").Value = wd_dtMovimento2
        End If

        ' Returns one row per rateio entry of each installment the shared WHERE clause selects,
        ' using only inner joins and reading null amounts as 0. Installments that cm1 keeps only
        ' through wl_extra's left joins have no rows here, so their split totals end at zero.
        Dim cm2 As New SqlCommand
        cm2.Connection = cm
        cm2.CommandText = "select com_parcelas.codigo as cod_parcela,isnull(com_rateio.vlprevisto,0) as vlprevisto,isnull(com_rateio.vlrecebido,0) as vlrecebido,com_rateio.cod_produtor from com_rateio inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo inner join com_cabec on com_parcelas.cod_cabec=com_cabec.codigo inner join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " + wc_where
        ' cm2 needs its own parameter objects, with the same names and values as cm1's, because it
        ' runs the same wc_where.
        If wn_prevista1 = 1 Then
            cm2.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
            cm2.Parameters("pdtinicioprevista").Value = wd_inicioprevista
        End If
        If wn_prevista2 = 1 Then
            cm2.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
            cm2.Parameters("pdtfinalprevista").Value = wd_finalprevista
        End If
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
        If wn_cliente <> 0 Then
            cm2.Parameters.Add("pcodcli", SqlDbType.Int)
            cm2.Parameters("pcodcli").Value = wn_cliente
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

        If wn_status <> 0 Then
            cm2.Parameters.Add("pcod_status", SqlDbType.Int)
            cm2.Parameters("pcod_status").Value = wn_status
        End If
        If wn_movimento1 = 1 Then
            cm2.Parameters.Add("pdtmovimento1", SqlDbType.SmallDateTime)
            cm2.Parameters("pdtmovimento1").Value = wd_dtMovimento1
        End If
        If wn_movimento2 = 1 Then
            cm2.Parameters.Add("pdtmovimento2", SqlDbType.SmallDateTime)
            cm2.Parameters("pdtmovimento2").Value = wd_dtMovimento2
        End If

        ' Running totals for one installment: w1 and w3 hold the forecast and received amounts for
        ' the selected producer, and w2 and w4 hold them for every other producer.
        Dim w1 As Decimal = 0
        Dim w2 As Decimal = 0
        Dim w3 As Decimal = 0
        Dim w4 As Decimal = 0
        Try

            ad = New SqlDataAdapter(cm1)
            ad.Fill(dt)

            Dim x As Integer
            Dim y As Integer
            ' Builds "installment/count" labels. For example, nparcela 3 with qtd_parcelas 12 and
            ' qtd_comissao 4 gives "3/12" and "3/4". A null value turns into an empty side, as in
            ' "/12".
            For x = 0 To dt.Rows.Count - 1
                With dt.Rows(x)
                    .Item("parcelamento_cliente") = .Item("nparcela").ToString + "/" + .Item("qtd_parcelas").ToString
                    .Item("parcelamento_comissao") = .Item("nparcela").ToString + "/" + .Item("qtd_comissao").ToString
                End With
            Next

            ' With wn_produtorsepara 0, cm2 never runs and the four split columns keep their
            ' placeholder 0. Otherwise the split is computed in memory by scanning all of dt2 for
            ' each installment, so the work grows with the product of both row counts.
            If wn_produtorsepara <> 0 Then
                ad = New SqlDataAdapter(cm2)
                ad.Fill(dt2)
                For x = 0 To dt.Rows.Count - 1
                    With dt.Rows(x)
                        ' Totals are reset for each installment so that no amounts carry over from
                        ' the previous row.
                        w1 = 0
                        w2 = 0
                        w3 = 0
                        w4 = 0
                        For y = 0 To dt2.Rows.Count - 1
                            ' Example: split on producer 5, where installment 7 has rateio rows
                            ' (producer 5, 40 forecast, 0 received) and (producer 9, 60 forecast,
                            ' 0 received). The result is vlaberto1 40, vlaberto2 60, and 0 in both
                            ' received columns.
                            If .Item("cod_parcela") = dt2.Rows(y).Item("cod_parcela") Then
                                If dt2.Rows(y).Item("cod_produtor") = wn_produtorsepara Then
                                    w1 += dt2.Rows(y).Item("vlprevisto")
                                    w3 += dt2.Rows(y).Item("vlrecebido")
                                Else
                                    w2 += dt2.Rows(y).Item("vlprevisto")
                                    w4 += dt2.Rows(y).Item("vlrecebido")
                                End If
                            End If
                        Next
                        ' An installment with no rateio rows gets zero in all four columns.
                        .Item("vlaberto1") = w1
                        .Item("vlaberto2") = w2
                        .Item("vlrecebido1") = w3
                        .Item("vlrecebido2") = w4
                    End With
                Next
            End If
            ' Marks the computed values as original data so that the table reports no pending
            ' changes.
            dt.AcceptChanges()
        Catch ex As Exception
            ' On any failure, such as an unreachable database or an error while filling, the
            ' exception is discarded and the table is returned with its columns cleared.
            dt.Columns.Clear()
        End Try
        Return dt
    End Function
    Public Function dsComissoesProdutor(wc_registro As String, wn_prevista1 As Integer, wn_prevista2 As Integer, wd_inicioprevista As Date, wd_finalprevista As Date, wn_ramo As Integer, wn_seguradora As Integer, wn_produtor As Integer, wn_grupo As Integer, wn_cliente As Integer, wn_vigencia1 As Integer, wn_vigencia2 As Integer, wd_iniciovigencia As Date, wd_finalvigencia As Date, wn_emissao1 As Integer, wn_emissao2 As Integer, wd_inicioemissao As Date, wd_finalemissao As Date, wn_aberto As Integer, wn_pessoa As Integer, wn_status As Integer, wl_canceladas As Boolean, wn_movimento1 As Integer, wn_movimento2 As Integer, wd_dtMovimento1 As Date, wd_dtMovimento2 As Date) As DataTable
        ' Returns one row per rateio entry that belongs to wn_produtor, so the amounts are that
        ' producer's share rather than the whole installment. The filter set is the same as in
        ' dsComissoesGeral, without the proposal-producer filter and without the wl_extra join
        ' switch.
        wd_inicioprevista = primeira_hora(wd_inicioprevista)
        wd_finalprevista = ultima_hora(wd_finalprevista)
        wd_iniciovigencia = primeira_hora(wd_iniciovigencia)
        wd_finalvigencia = ultima_hora(wd_finalvigencia)
        wd_inicioemissao = primeira_hora(wd_inicioemissao)
        wd_finalemissao = ultima_hora(wd_finalemissao)
        wd_dtMovimento1 = primeira_hora(wd_dtMovimento1)
        wd_dtMovimento2 = ultima_hora(wd_dtMovimento2)

        Dim cm As New SqlConnection
        cm.ConnectionString = string_conexao(wc_registro)

        Dim dt As New DataTable("retorno")

        Dim ad As SqlDataAdapter
        Dim wc_where As String = ""

        Dim wc_campodt As String = ""
        Select Case wn_aberto
            Case 1
                wc_where = "(com_parcelas.cod_status=1 and com_parcelas.vlprevisto<>0)"
                wc_campodt = "com_parcelas.dtprevista"
            Case 2
                If wl_canceladas = True Then
                    wc_where = "(com_parcelas.cod_status<>1 and com_parcelas.vlrecebe<>0)"
                Else
                    wc_where = "(com_parcelas.cod_status=2 and com_parcelas.vlrecebe<>0)"
                End If
                wc_campodt = "com_parcelas.dtrecebe"
            Case 3
                If wl_canceladas Then
                    wc_where = "(com_parcelas.cod_status<>0)"
                Else
                    wc_where = "(com_parcelas.cod_status<>3)"
                End If
                wc_campodt = "com_parcelas.dtprevista"
        End Select
        ' This producer condition is always added and always bound, so wn_produtor = 0 does not
        ' mean "all": it returns only rateio rows whose cod_produtor is 0. Because this line
        ' always adds text, the later non-empty check always passes.
        wc_where += " and com_rateio.cod_produtor=@pcod_produtor"
        If wn_prevista1 = 1 Then
            wc_where += " and " + wc_campodt + ">=@pdtinicioprevista"
        End If
        If wn_prevista2 = 1 Then
            wc_where += " and " + wc_campodt + "<=@pdtfinalprevista"
        End If
        If wn_ramo <> 0 Then
            wc_where += " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_grupo <> 0 Then
            wc_where += " and seg_proposta.cod_grupo=@pcod_grupo"
        End If
        If wn_cliente <> 0 Then
            wc_where += " and seg_pasta.codcli=@pcodcli"
        End If
        If wn_vigencia1 = 1 Then
            wc_where += " and seg_proposta.dtiniciovig>=@pdtvigencia1"
        End If
        If wn_vigencia2 = 1 Then
            wc_where += " and seg_proposta.dtiniciovig<=@pdtvigencia2"
        End If
        If wn_emissao1 = 1 Then
            wc_where += " and seg_proposta.dtemissao>=@pdtemissao1"
        End If
        If wn_emissao2 = 1 Then
            wc_where += " and seg_proposta.dtemissao<=@pdtemissao2"
        End If
        If wn_pessoa <> 0 Then
            If wn_pessoa = 1 Then
                wc_where += " and seg_pasta.codcli in (select codcli from clientes where codpessoa=1)"
            Else
                wc_where += " and seg_pasta.codcli in (select codcli from clientes where codpessoa=2)"
            End If
        End If
        If wn_status <> 0 Then
            wc_where += " and seg_proposta.cod_status=@pcod_status"
        End If
        If wn_movimento1 = 1 Then
            wc_where += " and com_parcelas.dtmovimento>=@pdtmovimento1"
        End If
        If wn_movimento2 = 1 Then
            wc_where += " and com_parcelas.dtmovimento<=@pdtmovimento2"
        End If

        If wc_where <> "" Then
            wc_where = "where " + wc_where + " "
        End If

        Dim cm1 As New SqlCommand
        cm1.Connection = cm
        ' Starting from com_rateio, the proposal, folder, client and cancellation joins are left
        ' joins, so a rateio row survives missing proposal data unless a seg_* filter is active.
        ' An installment with two com_cancelada rows appears twice. vlrecebe is grossed up from
        ' the producer's received share in the same way as in dsComissoesGeral.
        cm1.CommandText = "select com_parcelas.dtprevista," +
                                        "com_parcelas.faturaseguradora," +
                                        "com_parcelas.datafaturaseguradora," +
                                        "com_parcelas.dtmovimento," +
                                        "com_rateio.vlprevisto," +
                                        "com_parcelas.dtrecebe," +
                                        "com_rateio.vlrecebido / (1 - com_cabec.impostoretido / 100) as vlrecebe," +
                                        "com_rateio.vlrecebido as vlrecebeliquido," +
                                        "com_rateio.rateio," +
                                        "com_parcelas.nparcela," +
                                        "com_parcelas.cod_status," +
                                        "com_cancelada.motivocancela," +
                                        "com_cabec.qtd_parcelas," +
                                        "com_cabec.qtd_comissao," +
                                        "com_cabec.comissaotrab," +
                                        "com_cabec.premioliquido," +
                                        "com_cabec.parcelacalculo," +
                                        "com_cabec.cod_tipolanca," +
                                        "com_cabec.valorcomissao," +
                                        "com_cabec.obs," +
                                        "clientes.nome," +
                                        "clientes.cpf," +
                                        "clientes.cnpj," +
                                        "clientes.cod_intermedio," +
                                        "seg_proposta.chave as chaveproposta," +
                                        "seg_proposta.descricaoseguro," +
                                        "seg_proposta.cod_seguradora," +
                                        "seg_proposta.cod_produtor," +
                                        "seg_proposta.napolice," +
                                        "seg_proposta.nproposta," +
                                        "seg_proposta.nendosso," +
                                        "seg_proposta.dtemissao," +
                                        "seg_proposta.dtiniciovig," +
                                        "iif(renovar=0,null,seg_proposta.dtfinalvig) as dtfinalvig," +
                                        "seg_proposta.cod_grupo," +
                                        "seg_proposta.cod_tipoproposta," +
                                        "seg_pasta.cod_ramo," +
                                        "cast('' as varchar) as parcelamento_cliente," +
                                        "cast('' as varchar) as parcelamento_comissao" +
                                        " from com_rateio inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo inner join com_cabec on com_parcelas.cod_cabec=com_cabec.codigo left join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave left join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave left join clientes on seg_pasta.codcli=clientes.codcli left join com_cancelada on com_parcelas.codigo=com_cancelada.cod_parcela " + wc_where
        ' Bound unconditionally to match the producer condition that is always added to the
        ' clause.
        cm1.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cm1.Parameters("pcod_produtor").Value = wn_produtor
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
        If wn_grupo <> 0 Then
            cm1.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cm1.Parameters("pcod_grupo").Value = wn_grupo
        End If
        If wn_cliente <> 0 Then
            cm1.Parameters.Add("pcodcli", SqlDbType.Int)
            cm1.Parameters("pcodcli").Value = wn_cliente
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

        If wn_status <> 0 Then
            cm1.Parameters.Add("pcod_status", SqlDbType.Int)
            cm1.Parameters("pcod_status").Value = wn_status
        End If
        If wn_movimento1 = 1 Then
            cm1.Parameters.Add("pdtmovimento1", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtmovimento1").Value = wd_dtMovimento1
        End If
        If wn_movimento2 = 1 Then
            cm1.Parameters.Add("pdtmovimento2", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtmovimento2").Value = wd_dtMovimento2
        End If

        Try
            ad = New SqlDataAdapter(cm1)
            ad.Fill(dt)
            Dim x As Integer
            ' Uses the same "nparcela/quantity" labels as dsComissoesGeral; this result has no
            ' split columns.
            For x = 0 To dt.Rows.Count - 1
                With dt.Rows(x)
                    .Item("parcelamento_cliente") = .Item("nparcela").ToString + "/" + .Item("qtd_parcelas").ToString
                    .Item("parcelamento_comissao") = .Item("nparcela").ToString + "/" + .Item("qtd_comissao").ToString
                End With
            Next
            dt.AcceptChanges()
        Catch ex As Exception
            ' Errors are swallowed the same way, and the caller receives a table with no columns.
            dt.Columns.Clear()
        End Try
        Return dt
    End Function
    Public Function dsGraficosComissao(wc_registro As String, wn_dtinicio As Integer, wn_dtfinal As Integer, wd_dtinicio As Date, wd_dtfinal As Date, wl_aberto As Boolean, wn_tipo As Integer) As DataTable
        ' Returns one row per category with the summed commission, grouped by line of business,
        ' insurer, producer or group. Only the date range and the open-or-received choice filter
        ' the data.
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)

        Dim cm As New SqlConnection
        cm.ConnectionString = string_conexao(wc_registro)

        Dim dt As New DataTable("retorno")

        Dim ad As SqlDataAdapter
        Dim wc_where As String = ""
        Dim wc_campodt As String = ""
        Dim wc_campoValor As String = ""
        ' With wl_aberto True, the query sums forecast values of status-1 installments dated by
        ' dtprevista. With False, it sums received values of status-2 installments dated by
        ' dtrecebe. For wn_tipo 3 the amounts come from com_rateio, so each producer is credited
        ' only with their share. Received values here are the raw vlrecebe, without the tax
        ' gross-up used in dsComissoesGeral.
        If wl_aberto = True Then
            wc_where += "com_parcelas.cod_status=1"
            wc_campodt = "com_parcelas.dtprevista"
            If wn_tipo = 3 Then
                wc_campoValor = "com_rateio.vlprevisto"
            Else
                wc_campoValor = "com_parcelas.vlprevisto"
            End If
        Else
            wc_where += "com_parcelas.cod_status=2"
            wc_campodt = "com_parcelas.dtrecebe"
            If wn_tipo = 3 Then
                wc_campoValor = "com_rateio.vlrecebido"
            Else
                wc_campoValor = "com_parcelas.vlrecebe"
            End If

        End If
        If wn_dtinicio = 1 Then
            wc_where += " and " + wc_campodt + ">=@pdtinicio"
        End If
        If wn_dtfinal = 1 Then
            wc_where += " and " + wc_campodt + "<=@pdtfinal"
        End If
        ' The clause always holds a status condition, and its trailing space keeps "group by"
        ' separated from the last condition.
        If wc_where <> "" Then
            wc_where = "where " + wc_where + " "
        End If

        Dim cm1 As New SqlCommand
        cm1.Connection = cm
        ' Inner joins drop installments whose proposal or category row is missing. Any wn_tipo
        ' other than 1 to 4 leaves CommandText empty, so Fill throws and the catch returns a table
        ' with no columns. legenda and porcentagem come back as "" and 0, and nothing here fills
        ' them.
        Select Case wn_tipo
            Case 1 'ramo
                ' Grouping is by description text, so two codes that share a description are
                ' summed together.
                cm1.CommandText = "select sum(" + wc_campoValor + ") as totalcomissao,ramos.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem from com_parcelas inner join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + wc_where + "group by ramos.descricao"
            Case 2 'seguradora
                cm1.CommandText = "select sum(" + wc_campoValor + ") as totalcomissao,seguradoras.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem from com_parcelas inner join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo " + wc_where + "group by seguradoras.descricao"
            ' The producer query reaches the proposal through com_rateio.cod_proposta rather than
            ' through the installment.
            Case 3 'produtor
                cm1.CommandText = "select sum(" + wc_campoValor + ") as totalcomissao,produtores.nome as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem from com_rateio inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo inner join seg_proposta on com_rateio.cod_proposta=seg_proposta.chave inner join produtores on com_rateio.cod_produtor=produtores.codprod " + wc_where + "group by produtores.nome"
            Case 4 'grupo
                cm1.CommandText = "select sum(" + wc_campoValor + ") as totalcomissao,seg_grupo.descricao as descricao,cast('' as varchar) as legenda,cast(0 as decimal) as porcentagem from com_parcelas inner join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave inner join seg_grupo on seg_proposta.cod_grupo=seg_grupo.codigo " + wc_where + "group by seg_grupo.descricao"
        End Select
        ' Only the two date bounds need binding; the status condition is literal text.
        If wn_dtinicio = 1 Then
            cm1.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtinicio").Value = wd_dtinicio
        End If
        If wn_dtfinal = 1 Then
            cm1.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cm1.Parameters("pdtfinal").Value = wd_dtfinal
        End If

        Try
            ad = New SqlDataAdapter(cm1)
            ad.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

#End Region

End Module
