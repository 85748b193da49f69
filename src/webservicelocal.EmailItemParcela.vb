' Loads the candidate rows for email sending screens from SQL Server, in three queries: auto
' insurance items filtered by client, policy, vehicle and plate criteria, insurance installments
' due within a date range, and active mail text templates for a given usage location. Each
' function builds its connection from the wc_registro key through string_conexao and assembles a
' WHERE clause from optional filters, where zero or an empty string means "no filter". It then
' adds the matching named parameters in a second pass and fills a DataTable named "retorno"
' through a SqlDataAdapter. The condition pass and the parameter pass must stay in step, because a
' placeholder with no bound parameter makes the query fail. Any exception is swallowed by clearing
' the table's columns, so callers get a column-less table instead of an error.
Imports System.Management
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports System.Net.Mime.MediaTypeNames
Imports DevExpress.ClipboardSource.SpreadsheetML

Partial Module webservicelocal
    ''' <summary>
    ''' Returns one row per auto insurance item, with its client, proposal and vehicle data, and an
    ''' "ok" bit column that starts at 0. Every integer filter is skipped when it is 0, and
    ''' wc_modelo is skipped when empty. wn_vigencia and wn_emissao switch on their date ranges only
    ''' when they equal exactly 1. tbPlacas must not be Nothing, because its Rows.Count is read
    ''' before the Try block and a Nothing value would throw to the caller.
    ''' </summary>
    Public Function frmMailItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_rastreador As Integer, ByVal tbPlacas As DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' The four range bounds are adjusted through Rotinas before anything else. The adjusted
        ' values are what the >= and <= comparisons below receive. The validity bounds are
        ' adjusted even when wn_vigencia is not 1, in which case they are never used.
        wd_iniciovig = Rotinas.primeira_hora(wd_iniciovig)
        wd_finalvig = Rotinas.ultima_hora(wd_finalvig)
        wd_inicioemissao = Rotinas.primeira_hora(wd_inicioemissao)
        wd_finalemissao = Rotinas.ultima_hora(wd_finalemissao)
        Dim dt As New DataTable("retorno")
        Dim wc_where_item As String = ""
        ' isnull turns a NULL email into '', so clients with a NULL email fail the test just as
        ' clients with a blank one do.
        If wl_emailcadastrado Then wc_where_item = "isnull(clientes.email,'')<>'' and clientes.email<>''"
        ' Each optional filter either starts the clause or is appended with " and ", so the clause
        ' never begins with a dangling "and". For example, wn_tipocliente=3 and wn_seguradora=5
        ' with the other filters off produce "clientes.codtipo=@pcodtipo and
        ' seg_proposta.cod_seguradora=@pcod_seguradora".
        If wn_tipocliente <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "clientes.codtipo=@pcodtipo"
            Else
                wc_where_item += " and clientes.codtipo=@pcodtipo"
            End If
        End If
        If wn_statuscliente <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "clientes.codstatus=@pcodstatus"
            Else
                wc_where_item += " and clientes.codstatus=@pcodstatus"
            End If
        End If
        If wn_seguradora <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_proposta.cod_seguradora=@pcod_seguradora"
            Else
                wc_where_item += " and seg_proposta.cod_seguradora=@pcod_seguradora"
            End If
        End If
        If wn_produtor <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_proposta.cod_produtor=@pcod_produtor"
            Else
                wc_where_item += " and seg_proposta.cod_produtor=@pcod_produtor"
            End If
        End If
        If wn_status <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_proposta.cod_status=@pcod_status"
            Else
                wc_where_item += " and seg_proposta.cod_status=@pcod_status"
            End If
        End If
        If wn_pessoa <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "clientes.codpessoa=@pcodpessoa"
            Else
                wc_where_item += " and clientes.codpessoa=@pcodpessoa"
            End If
        End If
        If wn_rastreador <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_itensauto.rastreador=@prastreador"
            Else
                wc_where_item += " and seg_itensauto.rastreador=@prastreador"
            End If
        End If
        ' The % wildcards are concatenated inside SQL, so the parameter carries the raw text and
        ' the match is a "contains" search. A % or _ typed into wc_modelo still acts as a LIKE
        ' wildcard.
        If wc_modelo <> "" Then
            If wc_where_item = "" Then
                wc_where_item = "seg_itensauto.descricao like '%' + @pDescricaoModelo + '%'"
            Else
                wc_where_item += " and seg_itensauto.descricao like '%' + @pDescricaoModelo + '%'"
            End If
        End If
        If wn_anofabricacao <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_itensauto.anofab=@panofab"
            Else
                wc_where_item += " and seg_itensauto.anofab=@panofab"
            End If
        End If
        If wn_anomodelo <> 0 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_itensauto.anomod=@panomod"
            Else
                wc_where_item += " and seg_itensauto.anomod=@panomod"
            End If
        End If
        ' Keeps proposals whose final validity date falls inside the range and whose renovar
        ' column is 1. renovar is unqualified, so it must stay unambiguous across the joined
        ' tables. Any value of wn_vigencia other than 1 leaves this filter off.
        If wn_vigencia = 1 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            Else
                wc_where_item += " and seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            End If
        End If
        ' Keeps proposals issued within the emission range. As with validity, only the value 1
        ' turns this filter on.
        If wn_emissao = 1 Then
            If wc_where_item = "" Then
                wc_where_item = "seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            Else
                wc_where_item += " and seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            End If
        End If
        ' Each row of tbPlacas adds one OR branch. The branch compares the 8th character of placa
        ' with that row's finalplaca, and compares licenciamento with that row's automovel or
        ' caminhao value. Only row indexes 0 to 9 have a Case, so any rows beyond the tenth add no
        ' condition. The suffix digit in the names keeps the parameters of each row distinct.
        Dim wc_where_placa As String = ""
        Dim i As Integer
        ' tbPlacas must supply the columns finalplaca, automovel and caminhao, which the parameter
        ' pass below reads by name.
        If tbPlacas.Rows.Count <> 0 Then
            For i = 0 To tbPlacas.Rows.Count - 1
                With tbPlacas.Rows(i)
                    Select Case i
                        Case 0
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca0 and (licenciamento=@automovel0 or licenciamento=@caminhao0)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca0 and (licenciamento=@automovel0 or licenciamento=@caminhao0)"
                            End If
                        Case 1
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca1 and (licenciamento=@automovel1 or licenciamento=@caminhao1)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca1 and (licenciamento=@automovel1 or licenciamento=@caminhao1)"
                            End If
                        Case 2
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca2 and (licenciamento=@automovel2 or licenciamento=@caminhao2)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca2 and (licenciamento=@automovel2 or licenciamento=@caminhao2)"
                            End If
                        Case 3
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca3 and (licenciamento=@automovel3 or licenciamento=@caminhao3)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca3 and (licenciamento=@automovel3 or licenciamento=@caminhao3)"
                            End If
                        Case 4
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca4 and (licenciamento=@automovel4 or licenciamento=@caminhao4)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca4 and (licenciamento=@automovel4 or licenciamento=@caminhao4)"
                            End If
                        Case 5
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca5 and (licenciamento=@automovel5 or licenciamento=@caminhao5)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca5 and (licenciamento=@automovel5 or licenciamento=@caminhao5)"
                            End If
                        Case 6
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca6 and (licenciamento=@automovel6 or licenciamento=@caminhao6)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca6 and (licenciamento=@automovel6 or licenciamento=@caminhao6)"
                            End If
                        Case 7
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca7 and (licenciamento=@automovel7 or licenciamento=@caminhao7)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca7 and (licenciamento=@automovel7 or licenciamento=@caminhao7)"
                            End If
                        Case 8
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca8 and (licenciamento=@automovel8 or licenciamento=@caminhao8)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca8 and (licenciamento=@automovel8 or licenciamento=@caminhao8)"
                            End If
                        Case 9
                            If wc_where_placa = "" Then
                                wc_where_placa = "substring(placa,8,1)=@pplaca9 and (licenciamento=@automovel9 or licenciamento=@caminhao9)"
                            Else
                                wc_where_placa += " or substring(placa,8,1)=@pplaca9 and (licenciamento=@automovel9 or licenciamento=@caminhao9)"
                            End If
                    End Select
                End With
            Next
        End If
        ' The OR branches are wrapped in parentheses so that they stay inside the AND chain. In
        ' SQL, AND binds tighter than OR, so within a branch "substring(...)=@pplaca0 and (...)"
        ' already groups correctly. Without the outer parentheses, though, the first branch would
        ' absorb every earlier filter and the later branches would ignore them. For example, two
        ' rows give "... and (branch0 or branch1)".
        If wc_where_placa <> "" Then
            If wc_where_item = "" Then
                wc_where_item = "(" & wc_where_placa & ")"
            Else
                wc_where_item = wc_where_item & " and (" & wc_where_placa & ")"
            End If
        End If
        ' The trailing space matters because CommandText appends "order by" directly after this
        ' clause. When there are no filters the string stays empty, and the base query's own
        ' trailing space separates it from the ORDER BY.
        If wc_where_item <> "" Then wc_where_item = "where " & wc_where_item & " "
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' The inner joins run from auto item to item, proposal, folder and client, so an item
        ' missing any link in that chain is dropped. cpfcnpj comes back as an empty varchar, and
        ' this query never fills it. Rows are ordered by client name.
        cmd.CommandText = "select cast(0 as bit) as ok,clientes.codcli as clientes_codcli,clientes.nome,clientes.apelidocliente,isnull(clientes.email,'') as email_cliente,clientes.codpessoa,clientes.codtipo,clientes.fonesms,clientes.cpf,clientes.cnpj,cast('' as varchar) as cpfcnpj,seg_itens.chave  as chaveitem,seg_itens.descricaoseguro,seg_itensauto.placa,seg_itensauto.chassi,seg_itensauto.rastreador,seg_itensauto.codigofipestring,seg_proposta.chave as proposta_chave,seg_proposta.cod_produtor,seg_proposta.cod_seguradora,seg_proposta.cod_status,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.dtemissao,seg_proposta.napolice from seg_itensauto inner join seg_itens on seg_itensauto.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli " & wc_where_item & "order by clientes.nome"
        ' Parameters are added under exactly the same conditions as the clause fragments above. If
        ' a filter is changed on one side only, the query either references an unbound @name or
        ' carries an unused parameter. The names here omit the @ that appears in the SQL text.
        If wn_tipocliente <> 0 Then
            cmd.Parameters.Add("pcodtipo", SqlDbType.Int)
            cmd.Parameters("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            cmd.Parameters.Add("pcodstatus", SqlDbType.Int)
            cmd.Parameters("pcodstatus").Value = wn_statuscliente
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
        If wn_rastreador <> 0 Then
            cmd.Parameters.Add("prastreador", SqlDbType.Int)
            cmd.Parameters("prastreador").Value = wn_rastreador
        End If
        ' VarChar is added without a size, so the size is taken from the assigned value.
        If wc_modelo <> "" Then
            cmd.Parameters.Add("pDescricaoModelo", SqlDbType.VarChar)
            cmd.Parameters("pDescricaoModelo").Value = wc_modelo
        End If
        If wn_anofabricacao <> 0 Then
            cmd.Parameters.Add("panofab", SqlDbType.Int)
            cmd.Parameters("panofab").Value = wn_anofabricacao
        End If
        If wn_anomodelo <> 0 Then
            cmd.Parameters.Add("panomod", SqlDbType.Int)
            cmd.Parameters("panomod").Value = wn_anomodelo
        End If
        ' Both validity bounds are bound only in the same wn_vigencia = 1 case that put them into
        ' the clause.
        If wn_vigencia = 1 Then
            cmd.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
            cmd.Parameters.Add("pdtfinalvig", SqlDbType.Date)
            cmd.Parameters("pdtiniciovig").Value = wd_iniciovig
            cmd.Parameters("pdtfinalvig").Value = wd_finalvig
        End If
        ' SmallDateTime accepts only the range 1900-01-01 to 2079-06-06. A bound outside that
        ' range makes execution fail, which ends in the empty, column-less result.
        If wn_emissao = 1 Then
            cmd.Parameters.Add("pdtinicioemissao", SqlDbType.SmallDateTime)
            cmd.Parameters.Add("pdtfinalemissao", SqlDbType.SmallDateTime)
            cmd.Parameters("pdtinicioemissao").Value = wd_inicioemissao
            cmd.Parameters("pdtfinalemissao").Value = wd_finalemissao
        End If
        ' This second loop over tbPlacas must use the same 0 to 9 indexes as the clause loop, so
        ' that each @pplacaN, @automovelN and @caminhaoN is bound. Row values are passed as they
        ' are. A DBNull becomes a SQL NULL, and the equality tests on that branch then never
        ' match.
        If tbPlacas.Rows.Count <> 0 Then
            For i = 0 To tbPlacas.Rows.Count - 1
                With tbPlacas.Rows(i)
                    Select Case i
                        Case 0
                            cmd.Parameters.Add("pplaca0", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel0", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao0", SqlDbType.Int)
                            cmd.Parameters("pplaca0").Value = .Item("finalplaca")
                            cmd.Parameters("automovel0").Value = .Item("automovel")
                            cmd.Parameters("caminhao0").Value = .Item("caminhao")
                        Case 1
                            cmd.Parameters.Add("pplaca1", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel1", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao1", SqlDbType.Int)
                            cmd.Parameters("pplaca1").Value = .Item("finalplaca")
                            cmd.Parameters("automovel1").Value = .Item("automovel")
                            cmd.Parameters("caminhao1").Value = .Item("caminhao")
                        Case 2
                            cmd.Parameters.Add("pplaca2", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel2", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao2", SqlDbType.Int)
                            cmd.Parameters("pplaca2").Value = .Item("finalplaca")
                            cmd.Parameters("automovel2").Value = .Item("automovel")
                            cmd.Parameters("caminhao2").Value = .Item("caminhao")
                        Case 3
                            cmd.Parameters.Add("pplaca3", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel3", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao3", SqlDbType.Int)
                            cmd.Parameters("pplaca3").Value = .Item("finalplaca")
                            cmd.Parameters("automovel3").Value = .Item("automovel")
                            cmd.Parameters("caminhao3").Value = .Item("caminhao")
                        Case 4
                            cmd.Parameters.Add("pplaca4", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel4", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao4", SqlDbType.Int)
                            cmd.Parameters("pplaca4").Value = .Item("finalplaca")
                            cmd.Parameters("automovel4").Value = .Item("automovel")
                            cmd.Parameters("caminhao4").Value = .Item("caminhao")
                        Case 5
                            cmd.Parameters.Add("pplaca5", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel5", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao5", SqlDbType.Int)
                            cmd.Parameters("pplaca5").Value = .Item("finalplaca")
                            cmd.Parameters("automovel5").Value = .Item("automovel")
                            cmd.Parameters("caminhao5").Value = .Item("caminhao")
                        Case 6
                            cmd.Parameters.Add("pplaca6", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel6", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao6", SqlDbType.Int)
                            cmd.Parameters("pplaca6").Value = .Item("finalplaca")
                            cmd.Parameters("automovel6").Value = .Item("automovel")
                            cmd.Parameters("caminhao6").Value = .Item("caminhao")
                        Case 7
                            cmd.Parameters.Add("pplaca7", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel7", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao7", SqlDbType.Int)
                            cmd.Parameters("pplaca7").Value = .Item("finalplaca")
                            cmd.Parameters("automovel7").Value = .Item("automovel")
                            cmd.Parameters("caminhao7").Value = .Item("caminhao")
                        Case 8
                            cmd.Parameters.Add("pplaca8", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel8", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao8", SqlDbType.Int)
                            cmd.Parameters("pplaca8").Value = .Item("finalplaca")
                            cmd.Parameters("automovel8").Value = .Item("automovel")
                            cmd.Parameters("caminhao8").Value = .Item("caminhao")
                        Case 9
                            cmd.Parameters.Add("pplaca9", SqlDbType.VarChar)
                            cmd.Parameters.Add("automovel9", SqlDbType.Int)
                            cmd.Parameters.Add("caminhao9", SqlDbType.Int)
                            cmd.Parameters("pplaca9").Value = .Item("finalplaca")
                            cmd.Parameters("automovel9").Value = .Item("automovel")
                            cmd.Parameters("caminhao9").Value = .Item("caminhao")
                    End Select
                End With
            Next
        End If
        ' Fill opens and closes the connection itself, so no explicit Open is needed. A failure
        ' from a bad connection, SQL error or type conversion clears the columns. Callers can
        ' detect the failure from Columns.Count = 0.
        Try
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch err As Exception
            dt.Columns.Clear()
        End Try
        ' The result is returned by assigning to the function name. On failure it is the same
        ' table with no columns.
        frmMailItemAuto_carregar = dt
    End Function
    ''' <summary>
    ''' Returns open installments, those with seg_parcelas.cod_status = 1, due between the two
    ''' dates, with client, proposal and folder data and an "ok" bit column at 0. Unlike the item
    ''' query, the due-date range is always applied. Each optional integer filter is skipped when it
    ''' is 0.
    ''' </summary>
    Public Function frmMailParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_statuscliente As Integer) As DataTable
        ' Both due-date bounds are adjusted through Rotinas before being bound as the inclusive
        ' limits of the range.
        wd_iniciovenc = Rotinas.primeira_hora(wd_iniciovenc)
        wd_finalvenc = Rotinas.ultima_hora(wd_finalvenc)
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        ' The base clause is never empty, so every optional filter can simply be appended with "
        ' and ". For example, wn_ramo=2 adds " and seg_pasta.cod_ramo=@pcod_ramo" after the date
        ' and status terms.
        Dim wc_where_parcela As String = "seg_parcelas.dtvencimento>=@pdtiniciovenc and seg_parcelas.dtvencimento<=@pdtfinalvenc and seg_parcelas.cod_status=1"
        ' NULL and blank emails both fail this test, because isnull maps NULL to ''.
        If wl_emailcadastrado Then wc_where_parcela += " and isnull(clientes.email,'')<>'' and clientes.email<>''"
        If wn_tipocliente <> 0 Then wc_where_parcela += " and clientes.codtipo=@pcodtipo"
        If wn_statuscliente <> 0 Then wc_where_parcela += " and clientes.codstatus=@pcodstatus"
        If wn_ramo <> 0 Then wc_where_parcela += " and seg_pasta.cod_ramo=@pcod_ramo"
        If wn_seguradora <> 0 Then wc_where_parcela += " and seg_proposta.cod_seguradora=@pcod_seguradora"
        If wn_produtor <> 0 Then wc_where_parcela += " and seg_proposta.cod_produtor=@pcod_produtor"
        If wn_status <> 0 Then wc_where_parcela += " and seg_proposta.cod_status=@pcod_status"
        If wn_pessoa <> 0 Then wc_where_parcela += " and clientes.codpessoa=@pcodpessoa"
        If wn_parcela <> 0 Then wc_where_parcela += " and seg_parcelas.nparcela=@pnparcela"
        If wn_formapag <> 0 Then wc_where_parcela += " and seg_parcelas.cod_formapagto=@pcod_formapagto"
        ' The clause always holds the base condition, so "where " is always prepended. The
        ' trailing space separates it from the appended "order by".
        If wc_where_parcela <> "" Then wc_where_parcela = "where " & wc_where_parcela & " "
        Dim da As SqlDataAdapter
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' The joins run from installment to proposal, folder and client, so installments whose
        ' chain to a client is broken are excluded. Rows are ordered by due date, earliest first.
        cmd.CommandText = "select cast(0 as bit) as ok,clientes.codcli as clientes_codcli,clientes.nome,clientes.apelidocliente,isnull(clientes.email,'') as email_cliente,clientes.codpessoa,clientes.codtipo,clientes.fonesms,seg_parcelas.nparcela,seg_parcelas.dtvencimento,seg_parcelas.valor,seg_parcelas.cod_formapagto,seg_parcelas.cod_banco,seg_parcelas.cod_bandeira,seg_proposta.chave as proposta_chave,seg_proposta.descricaoseguro,seg_proposta.cod_produtor,seg_proposta.cod_seguradora,seg_proposta.cod_status,seg_proposta.napolice,seg_pasta.cod_ramo from seg_parcelas inner join seg_proposta on seg_parcelas.cod_proposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli " & wc_where_parcela & "order by seg_parcelas.dtvencimento"
        ' The two date parameters are bound unconditionally because the base clause always
        ' references them. Each later parameter mirrors one optional condition above.
        cmd.Parameters.Add("pdtiniciovenc", SqlDbType.SmallDateTime)
        cmd.Parameters.Add("pdtfinalvenc", SqlDbType.SmallDateTime)
        cmd.Parameters("pdtiniciovenc").Value = wd_iniciovenc
        cmd.Parameters("pdtfinalvenc").Value = wd_finalvenc
        If wn_tipocliente <> 0 Then
            cmd.Parameters.Add("pcodtipo", SqlDbType.Int)
            cmd.Parameters("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            cmd.Parameters.Add("pcodstatus", SqlDbType.Int)
            cmd.Parameters("pcodstatus").Value = wn_statuscliente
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
        ' As in the item query, any exception clears the columns instead of propagating, so a
        ' failed load looks like a table with no columns.
        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch err As Exception
            dt.Columns.Clear()
        End Try
        frmMailParcela_carregar = dt
    End Function
    ''' <summary>
    ''' Lists the active mail templates (mail_texto.ativo = 1) whose type has localuso equal to
    ''' wn_localseleciona, ordered by type code and then by subject. wl_carregartexto chooses
    ''' whether the texto column is included. When it is False, only the descriptive columns and
    ''' alinhamento come back.
    ''' </summary>
    Public Function dsCarregaTextoSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer, ByVal wl_carregartexto As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' The two SELECTs differ only in the texto column. Any other change to columns, joins or
        ' filters has to be made in both branches to keep their results consistent.
        If wl_carregartexto Then
            cmd.CommandText = "select mail_tipo.descricao as tipo_descricao,mail_texto.assunto,mail_texto.titulo,mail_texto.codigo,mail_texto.cod_tipo,mail_texto.texto,mail_texto.alinhamento from mail_texto inner join mail_tipo on mail_texto.cod_tipo=mail_tipo.codigo where mail_texto.ativo=1 and mail_tipo.localuso=@plocaluso order by mail_tipo.codigo,mail_texto.assunto"
        Else
            cmd.CommandText = "select mail_tipo.descricao as tipo_descricao,mail_texto.assunto,mail_texto.titulo,mail_texto.codigo,mail_texto.cod_tipo,mail_texto.alinhamento from mail_texto inner join mail_tipo on mail_texto.cod_tipo=mail_tipo.codigo where mail_texto.ativo=1 and mail_tipo.localuso=@plocaluso order by mail_tipo.codigo,mail_texto.assunto"
        End If
        ' wn_localseleciona is always bound, because both query variants filter on @plocaluso.
        cmd.Parameters.Add("plocaluso", SqlDbType.Int)
        cmd.Parameters("plocaluso").Value = wn_localseleciona
        ' A failure yields the same column-less table as the other two functions, and callers can
        ' test for it the same way.
        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch err As Exception
            dt.Columns.Clear()
        End Try
        dsCarregaTextoSeleciona = dt
    End Function
End Module
