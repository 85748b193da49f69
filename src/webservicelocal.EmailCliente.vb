' Builds the client list for an e-mail selection screen from a set of optional filters and returns
' it as one DataTable. frmMailCliente_carregar turns each non-zero or flagged argument into a SQL
' condition joined with "and". It then runs three queries with that same condition: one for the
' clients, one for their phone rows and one for their extra e-mail rows. Each of the three
' commands gets its own copy of the parameters, because the shared condition text names them in
' all three. After filling, the phone and e-mail rows are folded into text columns of the matching
' client row, and on any failure the table comes back without columns.
Imports DevExpress.Utils.Drawing.Helpers
Imports Google.Apis.Auth.OAuth2.Requests
Imports Google.Apis.Requests
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Management
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Xml.Serialization

Partial Module webservicelocal

#Region "Seleção de Cliente"

    ''' <summary>
    ''' Zero in an integer code argument means "no filter". The date ranges only count when their
    ''' flag (wn_cnh, wn_cadastro, wn_extra) selects them. wl_emailcadastrado True keeps only
    ''' clients with a non-empty main e-mail. wc_registro is passed to string_conexao to get the
    ''' connection string. Every active filter must hold at once, since conditions are only ever
    ''' combined with "and".
    ''' </summary>
    Public Function frmMailCliente_carregar(wc_registro As String, wn_tipocliente As Integer, wn_cnh As Integer, wd_iniciocnh As Date, wd_finalcnh As Date, wn_mes As Integer, wn_dia As Integer, wn_ramo As Integer, wn_seguradora As Integer, wn_produtor As Integer, wn_naoramo As Integer, wn_pessoa As Integer, wn_sexo As Integer, wn_extra As Integer, wc_extratexto As String, wd_dtinicioextra As Date, wd_dtfinalextra As Date, wl_emailcadastrado As Boolean, wn_statuscliente As Integer, wn_profissao As Integer, wn_intermedio As Integer, wn_cadastro As Integer, wd_iniciocadastro As Date, wd_finalcadastro As Date) As DataTable

        '----------------------------------------------------------------------------------------------------
        wd_iniciocnh = Rotinas.primeira_hora(wd_iniciocnh)
        ' All six bounds pass through the Rotinas helpers before any parameter is bound, whether
        ' or not their range is in use, so every command below receives the adjusted values.
        wd_finalcnh = Rotinas.ultima_hora(wd_finalcnh)
        wd_dtinicioextra = Rotinas.primeira_hora(wd_dtinicioextra)
        wd_dtfinalextra = Rotinas.ultima_hora(wd_dtfinalextra)
        wd_iniciocadastro = Rotinas.primeira_hora(wd_iniciocadastro)
        wd_finalcadastro = Rotinas.ultima_hora(wd_finalcadastro)
        '----------------------------------------------------------------------------------------------------
        Dim sqlconnect As New System.Data.SqlClient.SqlConnection

        ' The connection is never opened here; each SqlDataAdapter.Fill below opens it when it is
        ' closed and closes it again afterwards.
        sqlconnect.ConnectionString = string_conexao(wc_registro)
        '----------------------------------------------------------------------------------------------------
        Dim dtretorno As New System.Data.DataTable("retorno")
        ' dtfones and dtemails are only staging tables for the merge loops; only dtretorno is
        ' returned.
        Dim dtfones As New DataTable("fones")
        Dim dtemails As New DataTable("emails")
        Dim i As Integer
        Dim ii As Integer
        ' wc_filtro collects the conditions without the "where" keyword. An empty string means no
        ' condition yet, and each block below uses that to decide between starting the text and
        ' appending " and ".
        Dim wc_filtro As String = ""
        '----------------------------------------------------------------------------------------------------
        If wl_emailcadastrado = True Then
            ' Rejects both NULL and empty main e-mails, so a client with only secondary addresses
            ' is left out.
            wc_filtro = "isnull(clientes.email,'')<>'' and clientes.email<>''"
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_tipocliente <> 0 Then
            ' Every filter block follows this pattern. A new filter must copy it and also bind its
            ' parameter on scmd, cmdfones and cmdemails, or the queries fail because the SQL
            ' variable is undeclared.
            If wc_filtro = "" Then
                wc_filtro = "clientes.codtipo=@pcodtipo"
            Else
                wc_filtro = wc_filtro & " and clientes.codtipo=@pcodtipo"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_statuscliente <> 0 Then
            If wc_filtro = "" Then
                wc_filtro = "clientes.codstatus=@pcodstatus"
            Else
                wc_filtro = wc_filtro & " and clientes.codstatus=@pcodstatus"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_cnh = 1 Then
            ' Only wn_cnh exactly 1 turns this range on; any other value, including 2, leaves
            ' licence dates unfiltered. The same holds for wn_cadastro below.
            If wc_filtro = "" Then
                wc_filtro = "clientes.cnh_validade>=@pdtiniciocnh and clientes.cnh_validade<=@pdtfinalcnh"
            Else
                wc_filtro = wc_filtro & " and clientes.cnh_validade>=@pdtiniciocnh and clientes.cnh_validade<=@pdtfinalcnh"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_cadastro = 1 Then
            If wc_filtro = "" Then
                wc_filtro = "clientes.datacadastro>=@pdtiniciocadastro and clientes.datacadastro<=@pdtfinalcadastro"
            Else
                wc_filtro = wc_filtro & " and clientes.datacadastro>=@pdtiniciocadastro and clientes.datacadastro<=@pdtfinalcadastro"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_mes <> 0 Then
            ' Month and day are tested separately against nascimento. So wn_mes 3 with wn_dia 0
            ' selects every client born in March of any year, and wn_dia 15 alone selects the 15th
            ' of every month.
            If wc_filtro = "" Then
                wc_filtro = "month(clientes.nascimento)=@pmes"
            Else
                wc_filtro = wc_filtro & " and month(clientes.nascimento)=@pmes"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_dia <> 0 Then
            If wc_filtro = "" Then
                wc_filtro = "day(clientes.nascimento)=@pdia"
            Else
                wc_filtro = wc_filtro & " and day(clientes.nascimento)=@pdia"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_ramo <> 0 Then
            If wc_filtro = "" Then
                ' A client passes when at least one of their proposals with cod_status 1 sits in a
                ' folder of the chosen ramo; the client's other proposals don't matter.
                wc_filtro = "clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_ramo)"
            Else
                wc_filtro = wc_filtro & " and clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_ramo)"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_seguradora <> 0 Then
            ' Here the insurer is read from the status-1 proposal itself, not from the folder.
            If wc_filtro = "" Then
                wc_filtro = "clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_proposta.cod_seguradora=@pcod_seguradora)"
            Else
                wc_filtro = wc_filtro & " and clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_proposta.cod_seguradora=@pcod_seguradora)"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_produtor <> 0 Then
            If wc_filtro = "" Then
                ' Unlike the ramo and insurer filters, the produtor code is compared directly on
                ' the client row, with no subquery.
                wc_filtro = "clientes.codprodutor=@pcod_produtor"
            Else
                wc_filtro = wc_filtro & " and clientes.codprodutor=@pcod_produtor"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_naoramo <> 0 Then
            If wc_filtro = "" Then
                ' This is the negative form: a client is dropped if any status-1 proposal is in
                ' that ramo, and clients with no proposals at all pass. If wn_ramo is set to the
                ' same code, no client can pass.
                wc_filtro = "clientes.codcli not in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_naoramo)"
            Else
                wc_filtro = wc_filtro & " and clientes.codcli not in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_naoramo)"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_pessoa <> 0 Then
            If wc_filtro = "" Then
                wc_filtro = "clientes.codpessoa=@pcodpessoa"
            Else
                wc_filtro = wc_filtro & " and clientes.codpessoa=@pcodpessoa"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_sexo <> 0 Then
            If wc_filtro = "" Then
                wc_filtro = "clientes.codsexo=@pcodsexo"
            Else
                wc_filtro = wc_filtro & " and clientes.codsexo=@pcodsexo"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_profissao <> 0 Then
            If wc_filtro = "" Then
                wc_filtro = "clientes.codprofissao=@pcodprofissao"
            Else
                wc_filtro = wc_filtro & " and clientes.codprofissao=@pcodprofissao"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_intermedio <> 0 Then
            If wc_filtro = "" Then
                wc_filtro = "clientes.cod_intermedio=@pcod_intermedio"
            Else
                wc_filtro = wc_filtro & " and clientes.cod_intermedio=@pcod_intermedio"
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wn_extra <> 0 Then
            ' wn_extra 1 searches the text of clientes_campos.descricao; any other non-zero value
            ' filters by its date column instead, using the extra start and end dates.
            If wn_extra = 1 Then
                If wc_filtro = "" Then
                    ' The text is wrapped in % on both sides, so it matches anywhere in the
                    ' description. Any % or _ typed in wc_extratexto acts as a LIKE wildcard, and
                    ' an empty text matches every non-null description.
                    wc_filtro = "clientes.codcli in (select codcli from clientes_campos where descricao like '%' + @pDescricaoCampo + '%')"
                Else
                    wc_filtro = wc_filtro & " and clientes.codcli in (select codcli from clientes_campos where descricao like '%' + @pDescricaoCampo + '%')"
                End If
            Else
                If wc_filtro = "" Then
                    wc_filtro = "clientes.codcli in (select codcli from clientes_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                Else
                    wc_filtro = wc_filtro & " and clientes.codcli in (select codcli from clientes_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                End If
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        If wc_filtro <> "" Then
            ' The trailing space matters because all three queries put wc_filtro directly before
            ' "order by" or "group by". With no filters the text stays empty and every client is
            ' read.
            wc_filtro = "where " & wc_filtro & " "
        End If
        '--------------------------------------------------------------------------------------------------
        Dim sqldata As System.Data.SqlClient.SqlDataAdapter
        '----------------------------------------------------------------------------------------------------
        Dim scmd As New System.Data.SqlClient.SqlCommand
        '----------------------------------------------------------------------------------------------------
        scmd.Connection = sqlconnect
        ' ok starts false, and telefones and outros_emails start as empty strings so the merge
        ' loops can test for "" and append. codcli is selected twice, once as clientes_codcli and
        ' once under its own name; the merge loops match on the plain codcli column.
        scmd.CommandText = "select " _
                            & "cast(0 as bit) as ok," _
                            & "cast('' as varchar) as telefones," _
                            & "cast('' as varchar) as outros_emails," _
                            & "cast('' as varchar) as mesano," _
                            & "cast(0 as int) as idade," _
                            & "clientes.codcli as clientes_codcli," _
                            & "clientes.nome," _
                            & "clientes.apelidocliente," _
                            & "isnull(clientes.email,'') as email_cliente," _
                            & "isnull(clientes.rg_numero,'') as rgcliente, " _
                            & "clientes.codpessoa,clientes.codtipo,clientes.codprodutor," _
                            & "clientes.cnh_validade," _
                            & "clientes.nascimento," _
                            & "clientes.fonesms," _
                            & "clientes.codsexo," _
                            & "clientes.codecivil," _
                            & "clientes.codprofissao," _
                            & "clientes.codatividade," _
                            & "clientes.datacadastro," _
                            & "clientes.cpf," _
                            & "clientes.cnpj," _
                            & "clientes.contato," _
                            & "clientes.cod_intermedio," _
                            & "clientes.codigocliente," _
                            & "clientes.codcli " _
                            & "from clientes " & wc_filtro & "order by clientes.nome"
        '----------------------------------------------------------------------------------------------------
        If wn_tipocliente <> 0 Then
            ' These blocks mirror the filter blocks above one by one, under the same conditions,
            ' so each placeholder in wc_filtro gets a value exactly when it appears in the text.
            scmd.Parameters.Add("pcodtipo", SqlDbType.Int)
            scmd.Parameters("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            scmd.Parameters.Add("pcodstatus", SqlDbType.Int)
            scmd.Parameters("pcodstatus").Value = wn_statuscliente
        End If
        If wn_cnh = 1 Then
            ' smalldatetime only holds dates from 1900-01-01 to 2079-06-06 and rounds to the
            ' nearest minute, so the end bounds (23:59:59) go as datetime, or they would become
            ' 00:00 of the next day. Dates are bound only when their flag is set, so unused default
            ' dates never reach these types.
            scmd.Parameters.Add("pdtiniciocnh", SqlDbType.SmallDateTime)
            scmd.Parameters.Add("pdtfinalcnh", SqlDbType.DateTime)
            scmd.Parameters("pdtiniciocnh").Value = wd_iniciocnh
            scmd.Parameters("pdtfinalcnh").Value = wd_finalcnh
        End If
        ' Registration dates use the same type split as the licence dates above.
        If wn_cadastro = 1 Then
            scmd.Parameters.Add("pdtiniciocadastro", SqlDbType.SmallDateTime)
            scmd.Parameters.Add("pdtfinalcadastro", SqlDbType.DateTime)
            scmd.Parameters("pdtiniciocadastro").Value = wd_iniciocadastro
            scmd.Parameters("pdtfinalcadastro").Value = wd_finalcadastro
        End If
        If wn_mes <> 0 Then
            scmd.Parameters.Add("pmes", SqlDbType.Int)
            scmd.Parameters("pmes").Value = wn_mes
        End If
        If wn_dia <> 0 Then
            scmd.Parameters.Add("pdia", SqlDbType.Int)
            scmd.Parameters("pdia").Value = wn_dia
        End If
        ' The same pcod_ramo value serves the whole subquery, so only one ramo can be chosen per
        ' call.
        If wn_ramo <> 0 Then
            scmd.Parameters.Add("pcod_ramo", SqlDbType.Int)
            scmd.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            scmd.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            scmd.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            scmd.Parameters.Add("pcod_produtor", SqlDbType.Int)
            scmd.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_naoramo <> 0 Then
            scmd.Parameters.Add("pcod_naoramo", SqlDbType.Int)
            scmd.Parameters("pcod_naoramo").Value = wn_naoramo
        End If
        If wn_pessoa <> 0 Then
            scmd.Parameters.Add("pcodpessoa", SqlDbType.Int)
            scmd.Parameters("pcodpessoa").Value = wn_pessoa
        End If
        If wn_sexo <> 0 Then
            scmd.Parameters.Add("pcodsexo", SqlDbType.Int)
            scmd.Parameters("pcodsexo").Value = wn_sexo
        End If
        If wn_profissao <> 0 Then
            scmd.Parameters.Add("pcodprofissao", SqlDbType.Int)
            scmd.Parameters("pcodprofissao").Value = wn_profissao
        End If
        If wn_intermedio <> 0 Then
            scmd.Parameters.Add("pcod_intermedio", SqlDbType.Int)
            scmd.Parameters("pcod_intermedio").Value = wn_intermedio
        End If
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                ' No size is given, so the parameter takes its length from the text that is
                ' assigned.
                scmd.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                scmd.Parameters("pDescricaoCampo").Value = wc_extratexto
            Else
                ' Unlike the licence and registration ranges, both bounds of the extra-field range
                ' are bound as SmallDateTime.
                scmd.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                scmd.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                scmd.Parameters("pdatacampoinicio").Value = wd_dtinicioextra
                scmd.Parameters("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        Dim cmdfones As New System.Data.SqlClient.SqlCommand
        '----------------------------------------------------------------------------------------------------
        cmdfones.Connection = sqlconnect
        ' Joining clientes lets wc_filtro, which names clientes columns, restrict phones to
        ' exactly the clients of the main query. The group by removes repeated rows that share the
        ' same client, number, note and type description.
        cmdfones.CommandText = "select clientes_fones.codcli,isnull(clientes_fones.fone,'') as fone,isnull(clientes_fones.obs,'') as obs,a_fone.descricao as fone_descricao from clientes_fones " _
                                & "inner join clientes on clientes_fones.codcli=clientes.codcli " _
                                & "inner join a_fone on clientes_fones.codtipofone=a_fone.codigo " _
                                & wc_filtro &
                                "group by clientes_fones.codcli,clientes_fones.fone,clientes_fones.obs,a_fone.descricao"
        '----------------------------------------------------------------------------------------------------
        If wn_tipocliente <> 0 Then
            ' A SqlParameter can only belong to one command's collection, so the whole parameter
            ' set is rebuilt for cmdfones instead of being shared with scmd.
            cmdfones.Parameters.Add("pcodtipo", SqlDbType.Int)
            cmdfones.Parameters("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            cmdfones.Parameters.Add("pcodstatus", SqlDbType.Int)
            cmdfones.Parameters("pcodstatus").Value = wn_statuscliente
        End If
        If wn_cnh = 1 Then
            cmdfones.Parameters.Add("pdtiniciocnh", SqlDbType.SmallDateTime)
            cmdfones.Parameters.Add("pdtfinalcnh", SqlDbType.DateTime)
            cmdfones.Parameters("pdtiniciocnh").Value = wd_iniciocnh
            cmdfones.Parameters("pdtfinalcnh").Value = wd_finalcnh
        End If
        If wn_cadastro = 1 Then
            cmdfones.Parameters.Add("pdtiniciocadastro", SqlDbType.SmallDateTime)
            cmdfones.Parameters.Add("pdtfinalcadastro", SqlDbType.DateTime)
            cmdfones.Parameters("pdtiniciocadastro").Value = wd_iniciocadastro
            cmdfones.Parameters("pdtfinalcadastro").Value = wd_finalcadastro
        End If
        If wn_mes <> 0 Then
            cmdfones.Parameters.Add("pmes", SqlDbType.Int)
            cmdfones.Parameters("pmes").Value = wn_mes
        End If
        If wn_dia <> 0 Then
            cmdfones.Parameters.Add("pdia", SqlDbType.Int)
            cmdfones.Parameters("pdia").Value = wn_dia
        End If
        If wn_ramo <> 0 Then
            cmdfones.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmdfones.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmdfones.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmdfones.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmdfones.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmdfones.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_naoramo <> 0 Then
            cmdfones.Parameters.Add("pcod_naoramo", SqlDbType.Int)
            cmdfones.Parameters("pcod_naoramo").Value = wn_naoramo
        End If
        If wn_pessoa <> 0 Then
            cmdfones.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cmdfones.Parameters("pcodpessoa").Value = wn_pessoa
        End If
        If wn_sexo <> 0 Then
            cmdfones.Parameters.Add("pcodsexo", SqlDbType.Int)
            cmdfones.Parameters("pcodsexo").Value = wn_sexo
        End If
        If wn_profissao <> 0 Then
            cmdfones.Parameters.Add("pcodprofissao", SqlDbType.Int)
            cmdfones.Parameters("pcodprofissao").Value = wn_profissao
        End If
        If wn_intermedio <> 0 Then
            cmdfones.Parameters.Add("pcod_intermedio", SqlDbType.Int)
            cmdfones.Parameters("pcod_intermedio").Value = wn_intermedio
        End If
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                cmdfones.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                cmdfones.Parameters("pDescricaoCampo").Value = wc_extratexto
            Else
                cmdfones.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                cmdfones.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                cmdfones.Parameters("pdatacampoinicio").Value = wd_dtinicioextra
                cmdfones.Parameters("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        Dim cmdemails As New System.Data.SqlClient.SqlCommand
        '----------------------------------------------------------------------------------------------------
        cmdemails.Connection = sqlconnect
        ' This query has the same shape as the phone query, over clientes_internet and its type
        ' table a_internet. It reuses wc_filtro so both lists cover the same clients.
        cmdemails.CommandText = "select clientes_internet.codcli,clientes_internet.internet,clientes_internet.obs,a_internet.descricao as internet_descricao from clientes_internet " _
                                & "inner join clientes on clientes_internet.codcli=clientes.codcli " _
                                & "inner join a_internet on clientes_internet.codtipointernet=a_internet.codigo " _
                                & wc_filtro &
                                "group by clientes_internet.codcli,clientes_internet.internet,clientes_internet.obs,a_internet.descricao"
        '----------------------------------------------------------------------------------------------------
        If wn_tipocliente <> 0 Then
            cmdemails.Parameters.Add("pcodtipo", SqlDbType.Int)
            cmdemails.Parameters("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            cmdemails.Parameters.Add("pcodstatus", SqlDbType.Int)
            cmdemails.Parameters("pcodstatus").Value = wn_statuscliente
        End If
        If wn_cnh = 1 Then
            cmdemails.Parameters.Add("pdtiniciocnh", SqlDbType.SmallDateTime)
            cmdemails.Parameters.Add("pdtfinalcnh", SqlDbType.DateTime)
            cmdemails.Parameters("pdtiniciocnh").Value = wd_iniciocnh
            cmdemails.Parameters("pdtfinalcnh").Value = wd_finalcnh
        End If
        If wn_cadastro = 1 Then
            cmdemails.Parameters.Add("pdtiniciocadastro", SqlDbType.SmallDateTime)
            cmdemails.Parameters.Add("pdtfinalcadastro", SqlDbType.DateTime)
            cmdemails.Parameters("pdtiniciocadastro").Value = wd_iniciocadastro
            cmdemails.Parameters("pdtfinalcadastro").Value = wd_finalcadastro
        End If
        If wn_mes <> 0 Then
            cmdemails.Parameters.Add("pmes", SqlDbType.Int)
            cmdemails.Parameters("pmes").Value = wn_mes
        End If
        If wn_dia <> 0 Then
            cmdemails.Parameters.Add("pdia", SqlDbType.Int)
            cmdemails.Parameters("pdia").Value = wn_dia
        End If
        If wn_ramo <> 0 Then
            cmdemails.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmdemails.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cmdemails.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmdemails.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cmdemails.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmdemails.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_naoramo <> 0 Then
            cmdemails.Parameters.Add("pcod_naoramo", SqlDbType.Int)
            cmdemails.Parameters("pcod_naoramo").Value = wn_naoramo
        End If
        If wn_pessoa <> 0 Then
            cmdemails.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cmdemails.Parameters("pcodpessoa").Value = wn_pessoa
        End If
        If wn_sexo <> 0 Then
            cmdemails.Parameters.Add("pcodsexo", SqlDbType.Int)
            cmdemails.Parameters("pcodsexo").Value = wn_sexo
        End If
        If wn_profissao <> 0 Then
            cmdemails.Parameters.Add("pcodprofissao", SqlDbType.Int)
            cmdemails.Parameters("pcodprofissao").Value = wn_profissao
        End If
        If wn_intermedio <> 0 Then
            cmdemails.Parameters.Add("pcod_intermedio", SqlDbType.Int)
            cmdemails.Parameters("pcod_intermedio").Value = wn_intermedio
        End If
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                cmdemails.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                cmdemails.Parameters("pDescricaoCampo").Value = wc_extratexto
            Else
                cmdemails.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                cmdemails.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                cmdemails.Parameters("pdatacampoinicio").Value = wd_dtinicioextra
                cmdemails.Parameters("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        Try
            ' The main table is filled first so the loops below have client rows to merge into;
            ' one adapter variable is reused for all three fills.
            sqldata = New System.Data.SqlClient.SqlDataAdapter(scmd)
            sqldata.Fill(dtretorno)
            sqldata = New System.Data.SqlClient.SqlDataAdapter(cmdfones)
            sqldata.Fill(dtfones)
            ' Any error in these fills skips the merge entirely and goes to the Catch.
            sqldata = New System.Data.SqlClient.SqlDataAdapter(cmdemails)
            sqldata.Fill(dtemails)
            '----------------------------------------------------------------------------------------------------
            For i = 0 To dtfones.Rows.Count - 1
                ' For each phone row every client row is scanned, so the work grows with the
                ' number of phones times the number of clients.
                With dtfones.Rows(i)
                    For ii = 0 To dtretorno.Rows.Count - 1
                        ' Matches on codcli. A phone row whose client is not in dtretorno is never
                        ' written anywhere.
                        If .Item("codcli") = dtretorno.Rows(ii).Item("codcli") Then
                            If dtretorno.Rows(ii).Item("telefones") = "" Then
                                ' Builds "description number note" and trims it. For example,
                                ' description "Celular", number "1234" and an empty note give
                                ' "Celular 1234 " before the outer Trim, and "Celular 1234" after
                                ' it.
                                dtretorno.Rows(ii).Item("telefones") = Trim(.Item("fone_descricao") & " " & Trim(.Item("fone")) & " " & Trim(.Item("obs")))
                            Else
                                ' Further phones of the same client go on new lines, in the order
                                ' the phone query returned them.
                                dtretorno.Rows(ii).Item("telefones") = dtretorno.Rows(ii).Item("telefones") & vbNewLine & Trim(.Item("fone_descricao") & " " & Trim(.Item("fone")) & " " & Trim(.Item("obs")))
                            End If
                        End If
                    Next
                End With
            Next
            '----------------------------------------------------------------------------------------------------
            For i = 0 To dtemails.Rows.Count - 1
                ' Uses the same scan as for phones, but writes into outros_emails.
                With dtemails.Rows(i)
                    For ii = 0 To dtretorno.Rows.Count - 1
                        If .Item("codcli") = dtretorno.Rows(ii).Item("codcli") Then
                            ' An address equal to the client's main e-mail, after trimming both
                            ' sides, is skipped. So with main address A and rows A and B, only B
                            ' lands in outros_emails.
                            If Trim(.Item("internet")) <> Trim(dtretorno.Rows(ii).Item("email_cliente")) Then
                                If dtretorno.Rows(ii).Item("outros_emails") = "" Then
                                    dtretorno.Rows(ii).Item("outros_emails") = Trim(.Item("internet"))
                                Else
                                    ' Each further address goes on its own line.
                                    dtretorno.Rows(ii).Item("outros_emails") = dtretorno.Rows(ii).Item("outros_emails") & vbNewLine & Trim(.Item("internet"))
                                End If
                            End If
                        End If
                    Next
                End With
            Next
            '----------------------------------------------------------------------------------------------------
            dtretorno.AcceptChanges()
            '----------------------------------------------------------------------------------------------------
        Catch ex As Exception
            ' Any failure during the fills or the merge is swallowed. The returned table keeps its
            ' name but loses all its columns, and that is the only sign of failure the caller gets
            ' from this function.
            dtretorno.Columns.Clear()
        End Try
        '----------------------------------------------------------------------------------------------------
        Return dtretorno
        '----------------------------------------------------------------------------------------------------
    End Function

#End Region

End Module
