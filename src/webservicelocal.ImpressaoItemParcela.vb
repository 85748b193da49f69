' Builds two listing tables for printing from a SQL Server database: insured vehicle items, and
' insurance instalments. Each function assembles a WHERE clause in the local swhere from whichever
' filters are set, then binds one parameter for each placeholder it wrote. It fills a DataTable
' named retorno in one pass on the connection from string_conexao, then uses a second command on
' that connection to fill each row's blank address columns from the client's top-ranked
' clientes_enderecos row. Any exception is caught, and the caller gets a table with its columns
' cleared instead of an error.
Partial Module webservicelocal
    Public Function frmImpItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_rastreador As Integer, _
                                            ByVal tbPlacas As DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As DataTable
        ' The connection string is chosen per call from wc_registro, so one module serves
        ' whichever database the caller names.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' Both date ranges go through primeira_hora and ultima_hora before use. They later become
        ' inclusive >= and <= bounds, so the adjusted values, not the raw arguments, decide which
        ' boundary rows match.
        wd_iniciovig = primeira_hora(wd_iniciovig)
        wd_finalvig = ultima_hora(wd_finalvig)
        wd_inicioemissao = primeira_hora(wd_inicioemissao)
        wd_finalemissao = ultima_hora(wd_finalemissao)

        ' This table is returned whether the query succeeds or fails; on failure its columns are
        ' cleared in the Catch block.
        Dim tb As New DataTable("retorno")
        ' swhere collects conditions joined by " and ". Each block first tests for an empty string
        ' so that only the first active filter is written without a leading and. For example,
        ' seguradora 3 and anofabricacao 2010 with nothing else set give
        ' "seg_proposta.cod_seguradora=@pcod_seguradora and seg_itensauto.anofab=@panofab".
        Dim swhere As String = ""


        ' This is the first possible condition, so it is assigned directly with no emptiness test.
        ' It keeps only clients that have at least one row in clientes_enderecos.
        If wl_enderecocadastrado = True Then swhere = "clientes.codcli in (select codcli from clientes_enderecos)"

        ' The isnull test already treats NULL and '' alike, so a client with either value in email
        ' passes this filter.
        If wl_sememailcadastrado = True Then
            If swhere = "" Then
                swhere = "(isnull(clientes.email,'')='' or clientes.email='')"
            Else
                swhere = swhere & " and (isnull(clientes.email,'')='' or clientes.email='')"
            End If
        End If

        ' For every integer filter below, 0 means "no filter"; a nonzero value adds an equality
        ' test against a named parameter bound later.
        If Not wn_tipocliente = 0 Then
            If swhere = "" Then
                swhere = "clientes.codtipo=@pcodtipo"
            Else
                swhere = swhere & " and clientes.codtipo=@pcodtipo"
            End If
        End If

        If Not wn_statuscliente = 0 Then
            If swhere = "" Then
                swhere = "clientes.codstatus=@pcodstatus"
            Else
                swhere = swhere & " and clientes.codstatus=@pcodstatus"
            End If
        End If

        If Not wn_seguradora = 0 Then
            If swhere = "" Then
                swhere = "seg_proposta.cod_seguradora=@pcod_seguradora"
            Else
                swhere = swhere & " and seg_proposta.cod_seguradora=@pcod_seguradora"
            End If
        End If

        If Not wn_produtor = 0 Then
            If swhere = "" Then
                swhere = "seg_proposta.cod_produtor=@pcod_produtor"
            Else
                swhere = swhere & " and seg_proposta.cod_produtor=@pcod_produtor"
            End If
        End If

        If Not wn_status = 0 Then
            If swhere = "" Then
                swhere = "seg_proposta.cod_status=@pcod_status"
            Else
                swhere = swhere & " and seg_proposta.cod_status=@pcod_status"
            End If
        End If

        If Not wn_pessoa = 0 Then
            If swhere = "" Then
                swhere = "clientes.codpessoa=@pcodpessoa"
            Else
                swhere = swhere & " and clientes.codpessoa=@pcodpessoa"
            End If
        End If

        If Not wn_rastreador = 0 Then
            If swhere = "" Then
                swhere = "seg_itensauto.rastreador=@prastreador"
            Else
                swhere = swhere & " and seg_itensauto.rastreador=@prastreador"
            End If
        End If

        ' The model text is matched anywhere inside the item description. Because it is
        ' concatenated inside SQL with % on both sides, any % or _ typed by the user still acts as
        ' a LIKE wildcard.
        If Not wc_modelo = "" Then
            If swhere = "" Then
                swhere = "seg_itensauto.descricao like '%' + @pDescricaoModelo + '%'"
            Else
                swhere = swhere & " and seg_itensauto.descricao like '%' + @pDescricaoModelo + '%'"
            End If
        End If

        If Not wn_anofabricacao = 0 Then
            If swhere = "" Then
                swhere = "seg_itensauto.anofab=@panofab"
            Else
                swhere = swhere & " and seg_itensauto.anofab=@panofab"
            End If
        End If

        If Not wn_anomodelo = 0 Then
            If swhere = "" Then
                swhere = "seg_itensauto.anomod=@panomod"
            Else
                swhere = swhere & " and seg_itensauto.anomod=@panomod"
            End If
        End If

        ' The validity filter applies only when wn_vigencia is exactly 1; any other value ignores
        ' the vigência dates. It tests the end of validity, not the start, against both bounds,
        ' and also requires renovar=1.
        If wn_vigencia = 1 Then
            If swhere = "" Then
                swhere = "seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            Else
                swhere = swhere & " and seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            End If
        End If

        ' As with validity, only the value 1 turns this on; it bounds the emission date
        ' inclusively by the adjusted emission range.
        If wn_emissao = 1 Then
            If swhere = "" Then
                swhere = "seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            Else
                swhere = swhere & " and seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            End If
        End If

        Dim i As Integer

        ' strPlaca gathers one OR-alternative per row of tbPlacas. It is kept apart from swhere so
        ' the whole group can be parenthesised before being ANDed in.
        Dim strPlaca As String = ""

        ' tbPlacas must not be Nothing, because this test sits outside the Try. Its rows must
        ' carry finalplaca, automovel and caminhao columns, which the second loop reads.
        If tbPlacas.Rows.Count <> 0 Then

            For i = 0 To tbPlacas.Rows.Count - 1
                With tbPlacas.Rows(i)
                    ' Only row indexes 0 to 9 have a Case, so a table with more than ten rows
                    ' silently contributes just its first ten. The parameter loop further down
                    ' uses the same ten cases, and both must stay in step.
                    Select Case i
                        Case 0
                            ' strPlaca is empty only on the first row, so row 0 always takes the
                            ' first branch and every later row takes the " or " branch.
                            If strPlaca = "" Then
                                ' In SQL, AND binds tighter than OR, so each alternative reads as
                                ' a unit: the 8th character of placa (SQL substring is 1-based)
                                ' equals the row's value, and licenciamento equals either of that
                                ' row's two numbers.
                                strPlaca = "substring(placa,8,1)=@pplaca0 and (licenciamento=@automovel0 or licenciamento=@caminhao0)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca0 and (licenciamento=@automovel0 or licenciamento=@caminhao0)"
                            End If

                        Case 1
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca1 and (licenciamento=@automovel1 or licenciamento=@caminhao1)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca1 and (licenciamento=@automovel1 or licenciamento=@caminhao1)"
                            End If

                        Case 2
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca2 and (licenciamento=@automovel2 or licenciamento=@caminhao2)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca2 and (licenciamento=@automovel2 or licenciamento=@caminhao2)"
                            End If

                        Case 3
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca3 and (licenciamento=@automovel3 or licenciamento=@caminhao3)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca3 and (licenciamento=@automovel3 or licenciamento=@caminhao3)"
                            End If

                        Case 4
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca4 and (licenciamento=@automovel4 or licenciamento=@caminhao4)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca4 and (licenciamento=@automovel4 or licenciamento=@caminhao4)"
                            End If

                        Case 5
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca5 and (licenciamento=@automovel5 or licenciamento=@caminhao5)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca5 and (licenciamento=@automovel5 or licenciamento=@caminhao5)"
                            End If


                        Case 6
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca6 and (licenciamento=@automovel6 or licenciamento=@caminhao6)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca6 and (licenciamento=@automovel6 or licenciamento=@caminhao6)"
                            End If

                        Case 7
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca7 and (licenciamento=@automovel7 or licenciamento=@caminhao7)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca7 and (licenciamento=@automovel7 or licenciamento=@caminhao7)"
                            End If

                        Case 8
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca8 and (licenciamento=@automovel8 or licenciamento=@caminhao8)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca8 and (licenciamento=@automovel8 or licenciamento=@caminhao8)"
                            End If

                        Case 9
                            If strPlaca = "" Then
                                strPlaca = "substring(placa,8,1)=@pplaca9 and (licenciamento=@automovel9 or licenciamento=@caminhao9)"
                            Else
                                strPlaca += " or substring(placa,8,1)=@pplaca9 and (licenciamento=@automovel9 or licenciamento=@caminhao9)"
                            End If
                    End Select
                End With
            Next

        End If

        ' The parentheses keep the OR list from escaping the AND chain. With two plate rows,
        ' swhere ends in " and (alt0 or alt1)", so the other filters apply to every alternative.
        If strPlaca <> "" Then
            If swhere = "" Then
                swhere = "(" & strPlaca & ")"
            Else
                swhere = swhere & " and (" & strPlaca & ")"
            End If
        End If

        ' The trailing space is required because the SELECT text appends "order by" directly after
        ' swhere. With no filters at all, swhere stays empty and the query returns every joined
        ' row.
        If swhere <> "" Then swhere = "where " & swhere & " "


        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' The query walks item auto to item to proposal to folder to client, so only items with a
        ' full chain up to a client appear. ok starts as 0 for every row. The empty varchar
        ' columns are placeholders; only the five address columns are filled below, and cpfcnpj
        ' and anofabmod stay empty here. Rows are sorted by client name.
        cm.CommandText = "select cast(0 as bit) as ok,clientes.codcli as clientes_codcli,clientes.nome,clientes.codpessoa,clientes.codtipo,clientes.fonesms,clientes.cpf,clientes.cnpj,clientes.fonesms,cast('' as varchar) as cpfcnpj,cast('' as varchar) as endereco,cast('' as varchar) as bairro,cast('' as varchar) as cidade,cast('' as varchar) as estado,cast('' as varchar) as cep,cast('' as varchar) as anofabmod,seg_itens.chave as chaveitem,seg_itens.descricaoseguro,seg_itensauto.placa,seg_itensauto.chassi,seg_itensauto.rastreador,seg_itensauto.codigofipestring,seg_itensauto.anofab,seg_itensauto.anomod,seg_itensauto.bonus,seg_proposta.chave as proposta_chave,seg_proposta.cod_produtor,seg_proposta.cod_seguradora,seg_proposta.cod_status,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.dtemissao,seg_proposta.napolice from seg_itensauto inner join seg_itens on seg_itensauto.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli " & swhere & "order by clientes.nome"

        ' Each parameter is added under exactly the same condition that wrote its placeholder
        ' above. A placeholder without a bound parameter makes SQL Server reject the query, which
        ' lands in the Catch and returns an empty-column table.
        If Not wn_tipocliente = 0 Then
            cm.Parameters.Add("pcodtipo", SqlDbType.Int)
            cm.Parameters("pcodtipo").Value = wn_tipocliente
        End If

        If Not wn_statuscliente = 0 Then
            cm.Parameters.Add("pcodstatus", SqlDbType.Int)
            cm.Parameters("pcodstatus").Value = wn_statuscliente
        End If


        If Not wn_seguradora = 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        If Not wn_produtor = 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters("pcod_produtor").Value = wn_produtor
        End If

        If Not wn_status = 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters("pcod_status").Value = wn_status
        End If

        If Not wn_pessoa = 0 Then
            cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cm.Parameters("pcodpessoa").Value = wn_pessoa
        End If

        If Not wn_rastreador = 0 Then
            cm.Parameters.Add("prastreador", SqlDbType.Int)
            cm.Parameters("prastreador").Value = wn_rastreador
        End If

        If Not wc_modelo = "" Then
            cm.Parameters.Add("pDescricaoModelo", SqlDbType.VarChar)
            cm.Parameters("pDescricaoModelo").Value = wc_modelo
        End If

        If Not wn_anofabricacao = 0 Then
            cm.Parameters.Add("panofab", SqlDbType.Int)
            cm.Parameters("panofab").Value = wn_anofabricacao
        End If

        If Not wn_anomodelo = 0 Then
            cm.Parameters.Add("panomod", SqlDbType.Int)
            cm.Parameters("panomod").Value = wn_anomodelo
        End If

        ' Both validity bounds are bound together because the validity condition references both.
        If wn_vigencia = 1 Then
            cm.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinalvig", SqlDbType.Date)
            cm.Parameters("pdtiniciovig").Value = wd_iniciovig
            cm.Parameters("pdtfinalvig").Value = wd_finalvig
        End If

        If wn_emissao = 1 Then
            cm.Parameters.Add("pdtinicioemissao", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinalemissao", SqlDbType.SmallDateTime)
            cm.Parameters("pdtinicioemissao").Value = wd_inicioemissao
            cm.Parameters("pdtfinalemissao").Value = wd_finalemissao
        End If

        ' This loop re-walks the same first ten rows in the same order, so the
        ' pplaca/automovel/caminhao suffix N always matches the Nth OR-alternative written into
        ' strPlaca.
        If tbPlacas.Rows.Count <> 0 Then

            For i = 0 To tbPlacas.Rows.Count - 1
                With tbPlacas.Rows(i)
                    Select Case i
                        Case 0
                            cm.Parameters.Add("pplaca0", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel0", SqlDbType.Int)
                            cm.Parameters.Add("caminhao0", SqlDbType.Int)
                            ' Values are copied straight from the row with no conversion.
                            ' finalplaca is compared to a single character in SQL, so a longer
                            ' string will not match.
                            cm.Parameters("pplaca0").Value = .Item("finalplaca")
                            cm.Parameters("automovel0").Value = .Item("automovel")
                            cm.Parameters("caminhao0").Value = .Item("caminhao")

                        Case 1
                            cm.Parameters.Add("pplaca1", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel1", SqlDbType.Int)
                            cm.Parameters.Add("caminhao1", SqlDbType.Int)
                            cm.Parameters("pplaca1").Value = .Item("finalplaca")
                            cm.Parameters("automovel1").Value = .Item("automovel")
                            cm.Parameters("caminhao1").Value = .Item("caminhao")

                        Case 2
                            cm.Parameters.Add("pplaca2", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel2", SqlDbType.Int)
                            cm.Parameters.Add("caminhao2", SqlDbType.Int)
                            cm.Parameters("pplaca2").Value = .Item("finalplaca")
                            cm.Parameters("automovel2").Value = .Item("automovel")
                            cm.Parameters("caminhao2").Value = .Item("caminhao")

                        Case 3
                            cm.Parameters.Add("pplaca3", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel3", SqlDbType.Int)
                            cm.Parameters.Add("caminhao3", SqlDbType.Int)
                            cm.Parameters("pplaca3").Value = .Item("finalplaca")
                            cm.Parameters("automovel3").Value = .Item("automovel")
                            cm.Parameters("caminhao3").Value = .Item("caminhao")

                        Case 4
                            cm.Parameters.Add("pplaca4", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel4", SqlDbType.Int)
                            cm.Parameters.Add("caminhao4", SqlDbType.Int)
                            cm.Parameters("pplaca4").Value = .Item("finalplaca")
                            cm.Parameters("automovel4").Value = .Item("automovel")
                            cm.Parameters("caminhao4").Value = .Item("caminhao")


                        Case 5
                            cm.Parameters.Add("pplaca5", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel5", SqlDbType.Int)
                            cm.Parameters.Add("caminhao5", SqlDbType.Int)
                            cm.Parameters("pplaca5").Value = .Item("finalplaca")
                            cm.Parameters("automovel5").Value = .Item("automovel")
                            cm.Parameters("caminhao5").Value = .Item("caminhao")

                        Case 6
                            cm.Parameters.Add("pplaca6", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel6", SqlDbType.Int)
                            cm.Parameters.Add("caminhao6", SqlDbType.Int)
                            cm.Parameters("pplaca6").Value = .Item("finalplaca")
                            cm.Parameters("automovel6").Value = .Item("automovel")
                            cm.Parameters("caminhao6").Value = .Item("caminhao")

                        Case 7
                            cm.Parameters.Add("pplaca7", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel7", SqlDbType.Int)
                            cm.Parameters.Add("caminhao7", SqlDbType.Int)
                            cm.Parameters("pplaca7").Value = .Item("finalplaca")
                            cm.Parameters("automovel7").Value = .Item("automovel")
                            cm.Parameters("caminhao7").Value = .Item("caminhao")

                        Case 8
                            cm.Parameters.Add("pplaca8", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel8", SqlDbType.Int)
                            cm.Parameters.Add("caminhao8", SqlDbType.Int)
                            cm.Parameters("pplaca8").Value = .Item("finalplaca")
                            cm.Parameters("automovel8").Value = .Item("automovel")
                            cm.Parameters("caminhao8").Value = .Item("caminhao")

                        Case 9
                            cm.Parameters.Add("pplaca9", SqlDbType.VarChar)
                            cm.Parameters.Add("automovel9", SqlDbType.Int)
                            cm.Parameters.Add("caminhao9", SqlDbType.Int)
                            cm.Parameters("pplaca9").Value = .Item("finalplaca")
                            cm.Parameters("automovel9").Value = .Item("automovel")
                            cm.Parameters("caminhao9").Value = .Item("caminhao")
                    End Select
                End With
            Next

        End If

        ' Ordering by padrao descending returns the row with the highest padrao value, so a client
        ' with several addresses gets that one. The command is reused for every result row by
        ' changing only pcodcli.
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "select top 1 endereco,bairro,cidade,estado,cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        cm1.Parameters.Add("pcodcli", SqlDbType.Int)

        Dim da As SqlClient.SqlDataAdapter
        Dim dr As SqlClient.SqlDataReader

        ' Opening, filling and enriching all run inside one Try, so a failure at any step,
        ' including one address lookup, discards the whole result.
        Try
            abrir_cnSQL(cn)
            da = New SqlClient.SqlDataAdapter(cm)
            ' Fill leaves the already-open connection open and closes its own reader, which lets
            ' cm1 run on the same connection afterwards.
            da.Fill(tb)

            ' One address query runs per result row, even when the same client repeats across
            ' several items.
            For i = 0 To tb.Rows.Count - 1
                With tb.Rows(i)
                    cm1.Parameters("pcodcli").Value = .Item("clientes_codcli")
                    ' A connection without multiple active result sets allows one open reader at a
                    ' time, so each reader must be closed before the next iteration executes cm1
                    ' again.
                    dr = cm1.ExecuteReader
                    ' A client with no address row keeps the empty strings from the SELECT.
                    If dr.Read Then
                        ' GetString throws on a NULL column, so any NULL in a client's chosen
                        ' address row aborts the whole load through the Catch.
                        .Item("endereco") = dr.GetString(0)
                        .Item("bairro") = dr.GetString(1)
                        .Item("cidade") = dr.GetString(2)
                        .Item("estado") = dr.GetString(3)
                        .Item("cep") = dr.GetString(4)
                    End If
                    dr.Close()
                End With
            Next
            ' The address writes are accepted so that the returned rows carry no pending
            ' modifications, as if they had come from the query unchanged.
            tb.AcceptChanges()
            fechar_cn(cn)

        Catch ex As Exception
            ' fechar_cn is called on both the success and failure paths.
            fechar_cn(cn)
            ' No exception escapes. A caller distinguishes failure only by the returned table
            ' having no columns.
            tb.Columns.Clear()
        End Try
        frmImpItemAuto_carregar = tb
    End Function
    ''' <summary>
    ''' Same flow as the item loader, but over instalments: the due-date range and the
    ''' open-instalment condition are always applied, and the other filters narrow it.
    ''' </summary>
    Public Function frmImpParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean) As DataTable
        ' The due-date bounds are adjusted before use, just as the validity and emission dates are
        ' in the item loader, and are compared inclusively.
        wd_iniciovenc = primeira_hora(wd_iniciovenc)
        wd_finalvenc = ultima_hora(wd_finalvenc)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")


        ' swhere starts non-empty with the due-date range and only instalments whose own
        ' cod_status is 1. That lets every filter below be appended with a leading " and ".
        Dim swhere As String = "seg_parcelas.dtvencimento>=@pdtiniciovenc and seg_parcelas.dtvencimento<=@pdtfinalvenc and seg_parcelas.cod_status=1"

        ' Unlike the item loader, this appends rather than assigns, because the base condition
        ' already occupies swhere.
        If wl_enderecocadastrado = True Then swhere = swhere & " and clientes.codcli in (select codcli from clientes_enderecos)"

        ' swhere already holds the base condition at this point, so only the Else branch can run.
        If wl_sememailcadastrado = True Then
            If swhere = "" Then
                swhere = "(isnull(clientes.email,'')='' or clientes.email='')"
            Else
                swhere = swhere & " and (isnull(clientes.email,'')='' or clientes.email='')"
            End If
        End If

        ' For each numeric filter here, 0 skips it. Each condition still needs its own parameter
        ' bound below under the same test.
        If Not wn_tipocliente = 0 Then swhere = swhere & " and clientes.codtipo=@pcodtipo"

        If Not wn_statuscliente = 0 Then swhere = swhere & " and clientes.codstatus=@pcodstatus"

        ' The insurance line filter is read from seg_pasta, the folder joined between proposal and
        ' client.
        If Not wn_ramo = 0 Then swhere = swhere & " and seg_pasta.cod_ramo=@pcod_ramo"

        If Not wn_seguradora = 0 Then swhere = swhere & " and seg_proposta.cod_seguradora=@pcod_seguradora"

        If Not wn_produtor = 0 Then swhere = swhere & " and seg_proposta.cod_produtor=@pcod_produtor"

        ' This tests the proposal's status; the instalment's own status is fixed at 1 by the base
        ' condition.
        If Not wn_status = 0 Then swhere = swhere & " and seg_proposta.cod_status=@pcod_status"


        If Not wn_pessoa = 0 Then swhere = swhere & " and clientes.codpessoa=@pcodpessoa"

        If Not wn_parcela = 0 Then swhere = swhere & " and seg_parcelas.nparcela=@pnparcela"


        If Not wn_formapag = 0 Then swhere = swhere & " and seg_parcelas.cod_formapagto=@pcod_formapagto"

        ' The test is always true here, since swhere never becomes empty. The trailing space again
        ' separates it from "order by".
        If swhere <> "" Then swhere = "where " & swhere & " "


        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Rows come from instalments joined through proposal and folder to client, sorted by due
        ' date. As in the item loader, ok starts at 0 and the address columns start empty.
        cm.CommandText = "select cast(0 as bit) as ok,clientes.codcli as clientes_codcli,clientes.nome,clientes.codpessoa,clientes.codtipo,clientes.fonesms,cast('' as varchar) as endereco,cast('' as varchar) as bairro,cast('' as varchar) as cidade,cast('' as varchar) as estado,cast('' as varchar) as cep,seg_parcelas.nparcela,seg_parcelas.dtvencimento,seg_parcelas.valor,seg_parcelas.cod_formapagto,seg_parcelas.cod_banco,seg_parcelas.cod_bandeira,seg_proposta.chave as proposta_chave,seg_proposta.descricaoseguro,seg_proposta.cod_produtor,seg_proposta.cod_seguradora,seg_proposta.cod_status,seg_proposta.napolice,seg_pasta.cod_ramo from seg_parcelas inner join seg_proposta on seg_parcelas.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli " & swhere & "order by seg_parcelas.dtvencimento"

        ' The two due-date parameters are bound unconditionally because the base condition always
        ' references them.
        cm.Parameters.Add("pdtiniciovenc", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinalvenc", SqlDbType.SmallDateTime)
        cm.Parameters("pdtiniciovenc").Value = wd_iniciovenc
        cm.Parameters("pdtfinalvenc").Value = wd_finalvenc

        ' Parameters mirror the appended conditions one for one; a mismatch surfaces only as an
        ' empty-column result from the Catch.
        If Not wn_tipocliente = 0 Then
            cm.Parameters.Add("pcodtipo", SqlDbType.Int)
            cm.Parameters("pcodtipo").Value = wn_tipocliente
        End If

        If Not wn_statuscliente = 0 Then
            cm.Parameters.Add("pcodstatus", SqlDbType.Int)
            cm.Parameters("pcodstatus").Value = wn_statuscliente
        End If

        If Not wn_ramo = 0 Then
            cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If Not wn_seguradora = 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        If Not wn_produtor = 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters("pcod_produtor").Value = wn_produtor
        End If

        If Not wn_status = 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters("pcod_status").Value = wn_status
        End If

        If Not wn_pessoa = 0 Then
            cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cm.Parameters("pcodpessoa").Value = wn_pessoa
        End If

        If Not wn_parcela = 0 Then
            cm.Parameters.Add("pnparcela", SqlDbType.Int)
            cm.Parameters("pnparcela").Value = wn_parcela
        End If

        If Not wn_formapag = 0 Then
            cm.Parameters.Add("pcod_formapagto", SqlDbType.Int)
            cm.Parameters("pcod_formapagto").Value = wn_formapag
        End If

        ' The same default-address lookup as in the item loader, run once per instalment row, so a
        ' client with many instalments is queried repeatedly.
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "select top 1 endereco,bairro,cidade,estado,cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        cm1.Parameters.Add("pcodcli", SqlDbType.Int)

        Dim da As SqlClient.SqlDataAdapter
        Dim dr As SqlClient.SqlDataReader


        Try
            abrir_cnSQL(cn)
            da = New SqlClient.SqlDataAdapter(cm)
            ' Fill runs first and finishes before any address query starts on the shared
            ' connection.
            da.Fill(tb)
            Dim i As Integer
            For i = 0 To tb.Rows.Count - 1
                With tb.Rows(i)
                    cm1.Parameters("pcodcli").Value = .Item("clientes_codcli")
                    ' Each reader is closed before the next iteration, because the connection
                    ' allows only one open reader.
                    dr = cm1.ExecuteReader
                    If dr.Read Then
                        ' A NULL in any of the five columns makes GetString throw, and the whole
                        ' result falls to the Catch.
                        .Item("endereco") = dr.GetString(0)
                        .Item("bairro") = dr.GetString(1)
                        .Item("cidade") = dr.GetString(2)
                        .Item("estado") = dr.GetString(3)
                        .Item("cep") = dr.GetString(4)
                    End If
                    dr.Close()
                End With
            Next

            ' Accepting the changes leaves every row in the Unchanged state after the address
            ' fill.
            tb.AcceptChanges()
            fechar_cn(cn)

        Catch ex As Exception
            ' On failure the connection is closed and the columns are cleared, so callers receive
            ' a column-less table rather than an exception.
            fechar_cn(cn)
            tb.Columns.Clear()
        End Try
        frmImpParcela_carregar = tb
    End Function

End Module
