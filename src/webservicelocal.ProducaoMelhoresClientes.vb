' Serves reports and one batch update over insurance proposals, installments and commissions in
' SQL Server, with the connection for each call built from string_conexao(wc_registro).
' frmParcelasCliente_Status changes the status of a set of installments inside one transaction and
' reports the result in a one-row table holding mensagem and vf. The three report functions share
' one pattern: they append optional SQL fragments with named placeholders to wc_filtro, then bind
' a parameter for each fragment under the identical condition. They fill a DataTable through
' SqlDataAdapter and, on any failure, return that table with its columns cleared instead of
' throwing. dsProducaoMelhoresClientes also runs a second query per result row to add the totals
' of related clients.
Imports System.Data.SqlClient


Imports System.ServiceModel
Partial Module webservicelocal


    ''' <summary>
    ''' Updates every installment listed in tbParcelas, reading only its "codigo" column, and
    ''' reports the outcome in the single row of dsRetorno: vf True with an empty mensagem on
    ''' success, vf False with a message otherwise. Three commands are prepared, one per case. The
    ''' case is fixed for the whole call because wn_status and wn_tipodata do not change between
    ''' rows, so only pcodigo is set inside the loop.
    ''' </summary>
    Public Function frmParcelasCliente_Status(ByVal wc_registro As String,
                                              ByVal wn_status As Integer,
                                              ByVal wn_tipodata As Integer,
                                              ByVal wd_data As Date,
                                              ByVal tbParcelas As DataTable) As DataTable

        Dim cn As New SqlConnection
        ' Only the connection string is set here; the connection is opened later through
        ' abrir_cnSQL, inside the first Try.
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dsRetorno As New dsRetornoWeb.retornoDataTable
        ' The result row is created before anything can fail, with vf False, so every return path,
        ' including the early return after a failed open, has a row to write into.
        dsRetorno.Rows.Add()
        dsRetorno.Rows(0)("mensagem") = ""
        dsRetorno.Rows(0)("vf") = False

        ' Used only when wn_status is 1: it writes cod_status 1 and clears dtpagamento, so
        ' wn_tipodata and wd_data have no effect on that path.
        Dim cmdAtualizarParcelasNormal As New SqlCommand
        cmdAtualizarParcelasNormal.Connection = cn
        cmdAtualizarParcelasNormal.CommandText = "update seg_parcelas set " +
                                                 "cod_status=1," +
                                                 "dtpagamento=null " +
                                                 "where codigo=@pcodigo"
        cmdAtualizarParcelasNormal.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdAtualizarParcelasPerdido As New SqlCommand
        cmdAtualizarParcelasPerdido.Connection = cn
        ' Used when wn_status is not 1 and wn_tipodata is not 1. The status and the payment date
        ' come from wn_status and wd_data and are bound once here for all rows.
        cmdAtualizarParcelasPerdido.CommandText = "update seg_parcelas set " +
                                                  "cod_status=@pcod_status," +
                                                  "dtpagamento=@pdtpagamento " +
                                                  "where codigo=@pcodigo"
        cmdAtualizarParcelasPerdido.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdAtualizarParcelasPerdido.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
        cmdAtualizarParcelasPerdido.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdAtualizarParcelasPerdido.Parameters("pcod_status").Value = wn_status
        cmdAtualizarParcelasPerdido.Parameters("pdtpagamento").Value = wd_data


        Dim cmdAtualizarParcelasRecebido As New SqlCommand
        cmdAtualizarParcelasRecebido.Connection = cn
        ' Used when wn_status is not 1 and wn_tipodata is 1. dtpagamento is copied on the server
        ' from each row's own dtvencimento column, so each installment gets its own due date
        ' rather than one shared date.
        cmdAtualizarParcelasRecebido.CommandText = "update seg_parcelas set " +
                                                  "cod_status=@pcod_status," +
                                                  "dtpagamento=dtvencimento " +
                                                  "where codigo=@pcodigo"
        cmdAtualizarParcelasRecebido.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdAtualizarParcelasRecebido.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdAtualizarParcelasRecebido.Parameters("pcod_status").Value = wn_status

        Dim tr As SqlTransaction
        Dim n As Integer
        ' Opening the connection and beginning the transaction sit in their own Try. If either
        ' fails, the method returns a fixed connection message and never reaches the rollback
        ' code, which needs a transaction that was actually begun.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' All three commands must be enlisted. SqlClient refuses to execute a command on a
            ' connection that has a pending local transaction unless the command's Transaction
            ' property refers to that transaction.
            cmdAtualizarParcelasNormal.Transaction = tr
            cmdAtualizarParcelasPerdido.Transaction = tr
            cmdAtualizarParcelasRecebido.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            dsRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dsRetorno.Rows(0)("vf") = False
            Return dsRetorno
        End Try

        Try

            ' With an empty tbParcelas the loop does nothing and the empty transaction is still
            ' committed, so the call returns vf True. Example: wn_status 3, wn_tipodata 2 and rows
            ' with codigo 5 and 8 run the cmdAtualizarParcelasPerdido command twice, giving both
            ' rows cod_status 3 and dtpagamento equal to wd_data.
            For n = 0 To tbParcelas.Rows.Count - 1
                With tbParcelas.Rows(n)
                    If wn_status = 1 Then
                        cmdAtualizarParcelasNormal.Parameters("pcodigo").Value = .Item("codigo")
                        cmdAtualizarParcelasNormal.ExecuteNonQuery()
                    Else
                        If wn_tipodata = 1 Then
                            cmdAtualizarParcelasRecebido.Parameters("pcodigo").Value = .Item("codigo")
                            cmdAtualizarParcelasRecebido.ExecuteNonQuery()
                        Else
                            cmdAtualizarParcelasPerdido.Parameters("pcodigo").Value = .Item("codigo")
                            cmdAtualizarParcelasPerdido.ExecuteNonQuery()
                        End If
                    End If
                End With
            Next

            ' The commit happens only after every row has executed. Any exception in the loop
            ' jumps to the Catch, where Rollback undoes the rows already updated, so the batch
            ' applies completely or not at all.
            tr.Commit()
            fechar_cn(cn)

            dsRetorno.Rows(0)("mensagem") = ""
            dsRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            ' If the rollback itself throws, for example because the connection is already gone,
            ' the inner Catch still closes the connection. It then replaces the detailed message
            ' with a generic communication error.
            Try
                tr.Rollback()
                fechar_cn(cn)
                ' The message is built by mensagem_erro_comum from wc_registro and the text of the
                ' original exception.
                dsRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dsRetorno.Rows(0)("vf") = False
            Catch errx As Exception
                ' continua
                fechar_cn(cn)
                dsRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dsRetorno.Rows(0)("vf") = False
            End Try
        End Try



        Return dsRetorno


    End Function

    ''' <summary>
    ''' Totals commission per producer. One grouped query sums a value column per cod_produtor and
    ''' cod_tipolanca; the code then folds those rows into one row per producer, splitting the sums
    ''' into three parts by cod_tipolanca and adding them into comissao_total. wn_aberto selects
    ''' which installments count and which date and value columns are used. Every other argument
    ''' either switches on an optional filter (flag equal to 1, or code other than 0) or supplies
    ''' that filter's bound value.
    ''' </summary>
    Public Function dsComissoesProdutorAgrupado(ByVal wc_registro As String,
                                                ByVal wn_prevista1 As Integer,
                                                ByVal wn_prevista2 As Integer,
                                                ByVal wd_inicioprevista As Date,
                                                ByVal wd_finalprevista As Date,
                                                ByVal wn_ramo As Integer,
                                                ByVal wn_seguradora As Integer,
                                                ByVal wn_grupo As Integer,
                                                ByVal wn_cliente As Integer,
                                                ByVal wn_vigencia1 As Integer,
                                                ByVal wn_vigencia2 As Integer,
                                                ByVal wd_iniciovigencia As Date,
                                                ByVal wd_finalvigencia As Date,
                                                ByVal wn_emissao1 As Integer,
                                                ByVal wn_emissao2 As Integer,
                                                ByVal wd_inicioemissao As Date,
                                                ByVal wd_finalemissao As Date,
                                                ByVal wn_aberto As Integer,
                                                ByVal wn_status As Integer) As DataTable

        ' Every date is passed through primeira_hora or ultima_hora before binding, even when its
        ' flag leaves the filter off.
        wd_inicioprevista = primeira_hora(wd_inicioprevista)
        wd_finalprevista = ultima_hora(wd_finalprevista)
        wd_iniciovigencia = primeira_hora(wd_iniciovigencia)
        wd_finalvigencia = ultima_hora(wd_finalvigencia)
        wd_inicioemissao = primeira_hora(wd_inicioemissao)
        wd_finalemissao = ultima_hora(wd_finalemissao)

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtConsulta As New DataTable("comissoes")
        Dim dtRetorno As New DataTable("retorno")
        dtRetorno.Columns.Add("cod_produtor", GetType(Integer))
        dtRetorno.Columns.Add("data", GetType(Date))
        dtRetorno.Columns.Add("comissao_proposta", GetType(Decimal))
        dtRetorno.Columns.Add("comissao_extra", GetType(Decimal))
        dtRetorno.Columns.Add("comissao_livre", GetType(Decimal))
        dtRetorno.Columns.Add("comissao_total", GetType(Decimal))

        Dim da As SqlDataAdapter
        Dim n As Integer
        Dim i As Integer
        Dim achei As Boolean

        ' wc_filtro only ever receives fixed SQL text and @ placeholders. Caller values reach the
        ' server only as bound parameters.
        Dim wc_filtro As String = ""

        Dim campo_data As String = ""
        Dim campo_valor As String = ""
        ' wn_aberto 1 sums com_rateio.vlprevisto, dated by dtprevista, over installments with
        ' cod_status 1. Value 2 sums vlrecebido, dated by dtrecebe, over installments with
        ' cod_status other than 1. Value 3 sums vlprevisto, dated by dtprevista, over installments
        ' with cod_status other than 0. All three skip installments whose vlprevisto is zero.
        Select Case wn_aberto
            Case 1
                wc_filtro = "(com_parcelas.cod_status=1 and com_parcelas.vlprevisto<>0)"
                campo_data = "com_parcelas.dtprevista"
                campo_valor = "com_rateio.vlprevisto"
            Case 2
                wc_filtro = "(com_parcelas.cod_status<>1 and com_parcelas.vlprevisto<>0)"
                campo_data = "com_parcelas.dtrecebe"
                campo_valor = "com_rateio.vlrecebido"
            Case 3
                wc_filtro = "(com_parcelas.cod_status<>0 and com_parcelas.vlprevisto<>0)"
                campo_data = "com_parcelas.dtprevista"
                campo_valor = "com_rateio.vlprevisto"
        End Select

        ' The "prevista" range is applied to campo_data. With wn_aberto 2, the parameters named
        ' pdtinicioprevista and pdtfinalprevista therefore bound dtrecebe, not dtprevista.
        If wn_prevista1 = 1 Then
            wc_filtro = wc_filtro + " and " + campo_data + ">=@pdtinicioprevista"
        End If
        If wn_prevista2 = 1 Then
            wc_filtro = wc_filtro + " and " + campo_data + "<=@pdtfinalprevista"
        End If
        ' Each fragment added here is paired with a parameter bound under the same condition
        ' further down. A fragment whose parameter is not bound makes the server reject the query
        ' with an undeclared variable, and the method then returns the empty-schema result.
        If wn_ramo <> 0 Then
            wc_filtro = wc_filtro + " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_grupo <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_grupo=@pcod_grupo"
        End If
        ' seg_proposta, seg_pasta and clientes are reached through left joins. A filter on their
        ' columns compares NULL for installments with no matching proposal, and such a comparison
        ' is not true, so once any of these filters is on those installments drop out of the sums.
        If wn_cliente <> 0 Then
            wc_filtro = wc_filtro + " and seg_pasta.codcli=@pcodcli"
        End If
        If wn_vigencia1 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtiniciovig>=@pdtvigencia1"
        End If
        If wn_vigencia2 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtiniciovig<=@pdtvigencia2"
        End If
        If wn_emissao1 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtemissao>=@pdtemissao1"
        End If
        If wn_emissao2 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtemissao<=@pdtemissao2"
        End If
        If wn_status <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_status=@pcod_status"
        End If
        If wc_filtro <> "" Then
            ' The trailing space keeps the following "group by" text separate from the last
            ' condition.
            wc_filtro = "where " + wc_filtro + " "
        End If

        Dim cmdConsulta As New SqlCommand
        cmdConsulta.Connection = cn
        ' isnull turns an all-NULL group sum into 0, so the Decimal additions in the merge loop
        ' never meet DBNull. Grouping by both cod_produtor and cod_tipolanca gives at most one row
        ' per pair, which means a producer can appear in several rows.
        cmdConsulta.CommandText = "select isnull(sum(" + campo_valor + "),0) as total_comissao," +
                                                 "com_rateio.cod_produtor," +
                                                 "com_cabec.cod_tipolanca " +
                                                 "from com_rateio inner join com_parcelas on com_rateio.cod_parcela=com_parcelas.codigo " +
                                                 "inner join com_cabec on com_parcelas.cod_cabec=com_cabec.codigo " +
                                                 "left join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave " +
                                                 "left join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                                 "left join clientes on seg_pasta.codcli=clientes.codcli " +
                                                 wc_filtro +
                                                 "group by com_rateio.cod_produtor,com_cabec.cod_tipolanca"

        ' Dates are bound as SmallDateTime, which rounds to the minute and has a limited range. A
        ' date outside that range fails when the query runs, inside the Try, and ends in the
        ' empty-schema result.
        If wn_prevista1 = 1 Then
            cmdConsulta.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtinicioprevista").Value = wd_inicioprevista
        End If
        If wn_prevista2 = 1 Then
            cmdConsulta.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtfinalprevista").Value = wd_finalprevista
        End If
        If wn_ramo <> 0 Then
            cmdConsulta.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmdConsulta.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_grupo <> 0 Then
            cmdConsulta.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_grupo").Value = wn_grupo
        End If
        If wn_cliente <> 0 Then
            cmdConsulta.Parameters.Add("pcodcli", SqlDbType.Int)
            cmdConsulta.Parameters("pcodcli").Value = wn_cliente
        End If
        If wn_vigencia1 = 1 Then
            cmdConsulta.Parameters.Add("pdtvigencia1", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtvigencia1").Value = wd_iniciovigencia
        End If
        If wn_vigencia2 = 1 Then
            cmdConsulta.Parameters.Add("pdtvigencia2", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtvigencia2").Value = wd_finalvigencia
        End If
        If wn_emissao1 = 1 Then
            cmdConsulta.Parameters.Add("pdtemissao1", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtemissao1").Value = wd_inicioemissao
        End If
        If wn_emissao2 = 1 Then
            cmdConsulta.Parameters.Add("pdtemissao2", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtemissao2").Value = wd_finalemissao
        End If
        If wn_status <> 0 Then
            cmdConsulta.Parameters.Add("pcod_status", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_status").Value = wn_status
        End If

        Try
            ' SqlDataAdapter.Fill opens the connection itself when it is closed and closes it
            ' again afterwards, so this method never opens or closes cn explicitly.
            da = New SqlDataAdapter(cmdConsulta)
            da.Fill(dtConsulta)
            ' Each query row is matched to dtRetorno by a linear search on cod_produtor. Example:
            ' query rows (7, type 2, 100), (7, type 1, 300) and (9, type 4, 50) produce producer 7
            ' with proposta 300, extra 100, livre 0 and producer 9 with livre 50, proposta 0,
            ' extra 0.
            For n = 0 To dtConsulta.Rows.Count - 1
                With dtConsulta.Rows(n)
                    achei = False
                    For i = 0 To dtRetorno.Rows.Count - 1
                        ' The inner loop does not stop at a match. A producer row is only created
                        ' when no match exists, though, so at most one row can match.
                        If .Item("cod_produtor") = dtRetorno.Rows(i)("cod_produtor") Then
                            achei = True
                            ' cod_tipolanca 2 accumulates into comissao_extra, 4 into
                            ' comissao_livre, and every other value, including any code not
                            ' listed, into comissao_proposta.
                            Select Case .Item("cod_tipolanca")
                                Case 2
                                    dtRetorno.Rows(i)("comissao_extra") = dtRetorno.Rows(i)("comissao_extra") + .Item("total_comissao")
                                Case 4
                                    dtRetorno.Rows(i)("comissao_livre") = dtRetorno.Rows(i)("comissao_livre") + .Item("total_comissao")
                                Case Else
                                    dtRetorno.Rows(i)("comissao_proposta") = dtRetorno.Rows(i)("comissao_proposta") + .Item("total_comissao")
                            End Select
                        End If
                    Next
                    If achei = False Then
                        ' A new row gets all three parts set, with zeros for the two absent ones.
                        ' This keeps later additions and the final total from meeting DBNull.
                        dtRetorno.Rows.Add()
                        dtRetorno.Rows(dtRetorno.Rows.Count - 1)("cod_produtor") = .Item("cod_produtor")
                        Select Case .Item("cod_tipolanca")
                            Case 2
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_extra") = .Item("total_comissao")
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_livre") = 0
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_proposta") = 0
                            Case 4
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_extra") = 0
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_livre") = .Item("total_comissao")
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_proposta") = 0
                            Case Else
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_extra") = 0
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_livre") = 0
                                dtRetorno.Rows(dtRetorno.Rows.Count - 1)("comissao_proposta") = .Item("total_comissao")
                        End Select

                    End If
                End With
            Next
            ' The total is computed only after the merge, because a producer's parts can arrive in
            ' separate query rows. In the example above, producer 7 ends with comissao_total 400
            ' and producer 9 with 50.
            For n = 0 To dtRetorno.Rows.Count - 1
                With dtRetorno.Rows(n)
                    .Item("comissao_total") = .Item("comissao_proposta") + .Item("comissao_extra") + .Item("comissao_livre")
                End With
            Next
            ' AcceptChanges marks the added rows Unchanged, so callers that check row states see
            ' no pending additions.
            dtRetorno.AcceptChanges()
        Catch ex As Exception
            ' On any failure, clearing the columns signals the error: callers receive a table
            ' without the expected schema instead of an exception.
            dtRetorno.Columns.Clear()
        End Try

        Return dtRetorno

    End Function

    ''' <summary>
    ''' Ranks clients by production and returns the first wn_top of them. For each ranked client, it
    ''' also adds the production and commission of clients linked to that client through
    ''' clientes_relacao. wn_tipo chooses the source: 1 aggregates com_cabec directly, 2 goes
    ''' through seg_parcelas. The same filter string serves both the ranking query and the
    ''' per-client dependent query, so both apply the same criteria.
    ''' </summary>
    Public Function dsProducaoMelhoresClientes(ByVal wc_registro As String,
                                               ByVal wn_tipo As Integer,
                                               ByVal wn_prevista1 As Integer,
                                               ByVal wn_prevista2 As Integer,
                                               ByVal wd_inicioprevista As Date,
                                               ByVal wd_finalprevista As Date,
                                               ByVal wn_ramo As Integer,
                                               ByVal wn_seguradora As Integer,
                                               ByVal wn_produtor As Integer,
                                               ByVal wn_grupo As Integer,
                                               ByVal wn_status As Integer,
                                               ByVal wn_emitido As Integer,
                                               ByVal wn_vigencia1 As Integer,
                                               ByVal wn_vigencia2 As Integer,
                                               ByVal wd_iniciovigencia As Date,
                                               ByVal wd_finalvigencia As Date,
                                               ByVal wn_emissao1 As Integer,
                                               ByVal wn_emissao2 As Integer,
                                               ByVal wd_inicioemissao As Date,
                                               ByVal wd_finalemissao As Date,
                                               ByVal wn_top As Integer) As DataTable

        ' As in the other reports, each date is adjusted through primeira_hora or ultima_hora
        ' whether or not its filter is on.
        wd_inicioprevista = primeira_hora(wd_inicioprevista)
        wd_finalprevista = ultima_hora(wd_finalprevista)
        wd_iniciovigencia = primeira_hora(wd_iniciovigencia)
        wd_finalvigencia = ultima_hora(wd_finalvigencia)
        wd_inicioemissao = primeira_hora(wd_inicioemissao)
        wd_finalemissao = ultima_hora(wd_finalemissao)

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim n As Integer

        Dim wc_filtro As String = ""

        ' wn_tipo 1 keeps com_cabec rows with nonzero parcelacalculo and applies the "prevista"
        ' range to com_cabec.dtproducao. wn_tipo 2 keeps seg_parcelas rows with nonzero valor and
        ' applies the range to dtvencimento. In both, wn_emitido 0 accepts emitido 0 or 1, while 1
        ' and 2 accept only emitido 1 and only emitido 0 respectively.
        Select Case wn_tipo
            Case 1
                Select Case wn_emitido
                    Case 0
                        wc_filtro = "(seg_proposta.emitido=0 or seg_proposta.emitido=1) and com_cabec.parcelacalculo<>0"
                    Case 1
                        wc_filtro = "seg_proposta.emitido=1 and com_cabec.parcelacalculo<>0"
                    Case 2
                        wc_filtro = "seg_proposta.emitido=0 and com_cabec.parcelacalculo<>0"
                End Select
                If wn_prevista1 = 1 Then
                    wc_filtro = wc_filtro + " and com_cabec.dtproducao>=@pdtinicioprevista"
                End If
                If wn_prevista2 = 1 Then
                    wc_filtro = wc_filtro + " and com_cabec.dtproducao<=@pdtfinalprevista"
                End If
            Case 2
                Select Case wn_emitido
                    Case 0
                        wc_filtro = "(seg_proposta.emitido=0 or seg_proposta.emitido=1) and seg_parcelas.valor<>0"
                    Case 1
                        wc_filtro = "seg_proposta.emitido=1 and seg_parcelas.valor<>0"
                    Case 2
                        wc_filtro = "seg_proposta.emitido=0 and seg_parcelas.valor<>0"
                End Select
                If wn_prevista1 = 1 Then
                    wc_filtro = wc_filtro + " and seg_parcelas.dtvencimento>=@pdtinicioprevista"
                End If
                If wn_prevista2 = 1 Then
                    wc_filtro = wc_filtro + " and seg_parcelas.dtvencimento<=@pdtfinalprevista"
                End If
        End Select
        ' wc_filtro is shared by both queries. Every fragment added here therefore needs its
        ' parameter on cmdConsulta and on cmdConsulta_Dependente; the binding blocks below add
        ' each one to both commands.
        If wn_ramo <> 0 Then
            wc_filtro = wc_filtro + " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_produtor <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_produtor=@pcod_produtor"
        End If
        If wn_grupo <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_grupo=@pcod_grupo"
        End If
        If wn_status <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_status=@pcod_status"
        End If
        If wn_vigencia1 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtiniciovig>=@pdtvigencia1"
        End If
        If wn_vigencia2 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtiniciovig<=@pdtvigencia2"
        End If
        If wn_emissao1 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtemissao>=@pdtemissao1"
        End If
        If wn_emissao2 = 1 Then
            wc_filtro = wc_filtro + " and seg_proposta.dtemissao<=@pdtemissao2"
        End If
        If wc_filtro <> "" Then
            wc_filtro = "where " + wc_filtro + " "
        End If

        Dim cmdConsulta As New SqlCommand
        cmdConsulta.Connection = cn
        ' The dependent command uses the same connection and runs once per ranked client, with
        ' only pcodcli changing between runs.
        Dim cmdConsulta_Dependente As New SqlCommand
        cmdConsulta_Dependente.Connection = cn

        Select Case wn_tipo
            Case 1
                ' The cast(0 as decimal) columns exist only to give the filled table the
                ' parcela_total, dependent and final columns that the loop later overwrites. Only
                ' the first wn_top clients by summed parcelacalculo come back. A wn_top of 0
                ' returns no rows, and a negative one is rejected by the server, which ends in the
                ' empty-schema result.
                cmdConsulta.CommandText = "select top (@ptop) sum(com_cabec.parcelacalculo) as producao_total," +
                                                             "sum(com_cabec.valorcomissao) as comissao_total," +
                                                             "cast(0 as decimal) as parcela_total," +
                                                             "cast(0 as decimal) as producao_dependente," +
                                                             "cast(0 as decimal) as comissao_dependente," +
                                                             "cast(0 as decimal) as producao_final," +
                                                             "cast(0 as decimal) as comissao_final," +
                                                             "clientes.nome," +
                                                             "clientes.codcli " +
                                                             "from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave " +
                                                             "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                                             "inner join clientes on seg_pasta.codcli=clientes.codcli " +
                                                             wc_filtro +
                                                             "group by clientes.nome,clientes.codcli order by sum(com_cabec.parcelacalculo) desc"
                ' This query has no group by, so it always returns exactly one row, and isnull
                ' turns "no related proposals" into zeros; both facts let the loop read Rows(0)
                ' without checks. The join reaches proposals whose folder client is a
                ' codclirelacao linked to @pcodcli, excluding the link in which both codes are
                ' equal.
                cmdConsulta_Dependente.CommandText = "select isnull(sum(com_cabec.parcelacalculo),0) as producao_total," +
                                                                   "isnull(sum(com_cabec.valorcomissao),0) as comissao_total " +
                                                                   "from com_cabec inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave " +
                                                                   "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                                                   "inner join clientes_relacao on seg_pasta.codcli=clientes_relacao.codclirelacao " +
                                                                   wc_filtro +
                                                                   " and clientes_relacao.codcli=@pcodcli and clientes_relacao.codcli<>clientes_relacao.codclirelacao"
            Case 2
                ' wn_tipo 2 ranks by summed seg_parcelas.valor and returns that sum as
                ' parcela_total. Under wn_tipo 1, parcela_total stays 0.
                cmdConsulta.CommandText = "select top (@ptop) sum(com_cabec.parcelacalculo) as producao_total," +
                                                             "sum(com_cabec.valorcomissao) as comissao_total," +
                                                             "sum(seg_parcelas.valor) as parcela_total," +
                                                             "cast(0 as decimal) as producao_dependente," +
                                                             "cast(0 as decimal) as comissao_dependente," +
                                                             "cast(0 as decimal) as producao_final," +
                                                             "cast(0 as decimal) as comissao_final," +
                                                             "clientes.nome," +
                                                             "clientes.codcli " +
                                                             "from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo " +
                                                             "inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave " +
                                                             "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                                             "inner join clientes on seg_pasta.codcli=clientes.codcli " +
                                                             wc_filtro +
                                                             "group by clientes.nome,clientes.codcli order by sum(seg_parcelas.valor) desc"
                cmdConsulta_Dependente.CommandText = "select isnull(sum(com_cabec.parcelacalculo),0) as producao_total," +
                                                                   "isnull(sum(com_cabec.valorcomissao),0) as comissao_total " +
                                                                   "from seg_parcelas inner join com_cabec on seg_parcelas.cod_cabec=com_cabec.codigo " +
                                                                   "inner join seg_proposta on com_cabec.cod_proposta=seg_proposta.chave " +
                                                                   "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                                                   "inner join clientes_relacao on seg_pasta.codcli=clientes_relacao.codclirelacao " +
                                                                   wc_filtro +
                                                                   " and clientes_relacao.codcli=@pcodcli and clientes_relacao.codcli<>clientes_relacao.codclirelacao"
        End Select
        ' ptop is bound only on the ranking query; the dependent query has no TOP.
        cmdConsulta.Parameters.Add("ptop", SqlDbType.Int)
        cmdConsulta.Parameters("ptop").Value = wn_top
        If wn_prevista1 = 1 Then
            cmdConsulta.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtinicioprevista").Value = wd_inicioprevista
            cmdConsulta_Dependente.Parameters.Add("pdtinicioprevista", SqlDbType.SmallDateTime)
            cmdConsulta_Dependente.Parameters("pdtinicioprevista").Value = wd_inicioprevista
        End If
        If wn_prevista2 = 1 Then
            cmdConsulta.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtfinalprevista").Value = wd_finalprevista
            cmdConsulta_Dependente.Parameters.Add("pdtfinalprevista", SqlDbType.SmallDateTime)
            cmdConsulta_Dependente.Parameters("pdtfinalprevista").Value = wd_finalprevista
        End If
        If wn_ramo <> 0 Then
            cmdConsulta.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_ramo").Value = wn_ramo
            cmdConsulta_Dependente.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmdConsulta_Dependente.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmdConsulta.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_seguradora").Value = wn_seguradora
            cmdConsulta_Dependente.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmdConsulta_Dependente.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmdConsulta.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_produtor").Value = wn_produtor
            cmdConsulta_Dependente.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmdConsulta_Dependente.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            cmdConsulta.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_grupo").Value = wn_grupo
            cmdConsulta_Dependente.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cmdConsulta_Dependente.Parameters("pcod_grupo").Value = wn_grupo
        End If
        If wn_status <> 0 Then
            cmdConsulta.Parameters.Add("pcod_status", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_status").Value = wn_status
            cmdConsulta_Dependente.Parameters.Add("pcod_status", SqlDbType.Int)
            cmdConsulta_Dependente.Parameters("pcod_status").Value = wn_status
        End If
        If wn_vigencia1 = 1 Then
            cmdConsulta.Parameters.Add("pdtvigencia1", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtvigencia1").Value = wd_iniciovigencia
            cmdConsulta_Dependente.Parameters.Add("pdtvigencia1", SqlDbType.SmallDateTime)
            cmdConsulta_Dependente.Parameters("pdtvigencia1").Value = wd_iniciovigencia
        End If
        If wn_vigencia2 = 1 Then
            cmdConsulta.Parameters.Add("pdtvigencia2", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtvigencia2").Value = wd_finalvigencia
            cmdConsulta_Dependente.Parameters.Add("pdtvigencia2", SqlDbType.SmallDateTime)
            cmdConsulta_Dependente.Parameters("pdtvigencia2").Value = wd_finalvigencia
        End If
        If wn_emissao1 = 1 Then
            cmdConsulta.Parameters.Add("pdtemissao1", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtemissao1").Value = wd_inicioemissao
            cmdConsulta_Dependente.Parameters.Add("pdtemissao1", SqlDbType.SmallDateTime)
            cmdConsulta_Dependente.Parameters("pdtemissao1").Value = wd_inicioemissao
        End If
        If wn_emissao2 = 1 Then
            cmdConsulta.Parameters.Add("pdtemissao2", SqlDbType.SmallDateTime)
            cmdConsulta.Parameters("pdtemissao2").Value = wd_finalemissao
            cmdConsulta_Dependente.Parameters.Add("pdtemissao2", SqlDbType.SmallDateTime)
            cmdConsulta_Dependente.Parameters("pdtemissao2").Value = wd_finalemissao
        End If
        ' pcodcli is declared once without a value here and is given each client's codcli inside
        ' the loop before every fill.
        cmdConsulta_Dependente.Parameters.Add("pcodcli", SqlDbType.Int)

        ' dtAux is reused for every client. It receives its schema on the first fill and is
        ' emptied before each later one.
        Dim dtAux As New DataTable("aux")

        Try
            da = New SqlDataAdapter(cmdConsulta)
            da.Fill(dtRetorno)
            ' Example: a client with producao_total 5000 and comissao_total 500, whose related
            ' clients sum to 1200 and 150, ends with producao_dependente 1200, comissao_dependente
            ' 150, producao_final 6200 and comissao_final 650.
            For n = 0 To dtRetorno.Rows.Count - 1
                With dtRetorno.Rows(n)
                    cmdConsulta_Dependente.Parameters("pcodcli").Value = .Item("codcli")
                    ' Fill appends to existing rows. Without this clear, Rows(0) would keep
                    ' returning the first client's related totals for every later client.
                    dtAux.Rows.Clear()
                    ' Each client costs one more round trip, and the adapter opens and closes the
                    ' connection for each fill, so the work grows with wn_top.
                    da = New SqlDataAdapter(cmdConsulta_Dependente)
                    da.Fill(dtAux)
                    .Item("producao_dependente") = dtAux.Rows(0).Item("producao_total")
                    .Item("comissao_dependente") = dtAux.Rows(0).Item("comissao_total")
                    .Item("producao_final") = .Item("producao_total") + dtAux.Rows(0).Item("producao_total")
                    .Item("comissao_final") = .Item("comissao_total") + dtAux.Rows(0).Item("comissao_total")
                End With
            Next
            ' Accepting changes leaves the overwritten values as the rows' current, unchanged
            ' state.
            dtRetorno.AcceptChanges()
        Catch ex As Exception
            ' The failure convention matches the other reports: a table with no columns. If the
            ' ranking fill itself failed, no rows were added either.
            dtRetorno.Columns.Clear()
        End Try

        Return dtRetorno

    End Function

    ''' <summary>
    ''' Counts proposals with cod_status 1 and atual 1 for each client name, optionally narrowed by
    ''' ramo, seguradora, produtor and grupo, and orders the names by that count, highest first.
    ''' Unlike the ranking report there is no TOP, so every client with at least one matching
    ''' proposal is returned.
    ''' </summary>
    Public Function dsProducaoNegociosAtivos(ByVal wc_registro As String,
                                             ByVal wn_ramo As Integer,
                                             ByVal wn_seguradora As Integer,
                                             ByVal wn_produtor As Integer,
                                             ByVal wn_grupo As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        ' The fixed base condition means the filter is never empty. Each optional fragment below
        ' is paired with a parameter bound under the same condition further down.
        Dim wc_filtro As String = "seg_proposta.cod_status=1 and seg_proposta.atual=1"

        If wn_ramo <> 0 Then
            wc_filtro = wc_filtro + " and seg_pasta.cod_ramo=@pcod_ramo"
        End If
        If wn_seguradora <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_seguradora=@pcod_seguradora"
        End If
        If wn_produtor <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_produtor=@pcod_produtor"
        End If
        If wn_grupo <> 0 Then
            wc_filtro = wc_filtro + " and seg_proposta.cod_grupo=@pcod_grupo"
        End If

        ' Because the base condition is always present, "where" is prepended without the emptiness
        ' check the other reports use.
        wc_filtro = "where " + wc_filtro + " "

        Dim cmdConsulta As New SqlCommand
        cmdConsulta.Connection = cn
        ' The inner joins count only proposals that have both a seg_pasta row and a clientes row.
        ' The result columns are qtd_propostas and nome.
        cmdConsulta.CommandText = "select count(seg_proposta.chave) as qtd_propostas, " +
                                  "clientes.nome " +
                                  "from seg_proposta " +
                                  "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " +
                                  "inner join clientes on seg_pasta.codcli=clientes.codcli " +
                                  wc_filtro +
                                  "group by clientes.nome order by count(seg_proposta.chave) desc"
        If wn_ramo <> 0 Then
            cmdConsulta.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmdConsulta.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmdConsulta.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            cmdConsulta.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cmdConsulta.Parameters("pcod_grupo").Value = wn_grupo
        End If

        ' Fill opens and closes the connection itself. On failure, the columns are cleared so
        ' callers can recognise the error by the missing schema.
        Try
            da = New SqlDataAdapter(cmdConsulta)
            da.Fill(dtRetorno)
            dtRetorno.AcceptChanges()
        Catch ex As Exception
            dtRetorno.Columns.Clear()
        End Try

        Return dtRetorno

    End Function

End Module
