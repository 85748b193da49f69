' Reads and updates client and commission-installment data in SQL Server, with each function
' building its own connection from string_conexao(wc_registro) and its own commands, so no state
' is shared between calls. The read functions return a DataTable whose columns are cleared when
' any step throws, so a failure can be told apart from a successful empty result, which keeps its
' columns. The date-change function instead returns a one-row status table with codigo, mensagem
' and vf. dsBaixaComissao and dsEstornaBaixaComissao follow the same sequence: build filtered SQL
' with parameters, fill the table, then run a second query on the same open connection to fill
' cod_produtorextra for rows with cod_tipolanca 4.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Returns the full clientes rows of every client that clientes_relacao links to wn_codcli
    ''' through codclirelacao, ordered by name.
    ''' </summary>
    Public Function dsCliente_relacionamentos_dados_completos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New DataTable("retorno")

        cm.Connection = cn
        cm.CommandText = "select clientes.* from clientes_relacao inner join clientes on clientes_relacao.codclirelacao=clientes.codcli where clientes_relacao.codcli=@pcodcli order by clientes.nome"
        cm.Parameters.Add("pcodcli", SqlDbType.Int)
        cm.Parameters("pcodcli").Value = wn_codcli

        Try
            ' No explicit open here because SqlDataAdapter.Fill opens a closed connection itself
            ' and closes it again when done.
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' Clearing the columns is the only failure signal; a client with no relations still
            ' returns the full column set with zero rows.
            tb.Columns.Clear()
        End Try

        Return tb

    End Function

    ''' <summary>
    ''' Returns True when another client already uses wc_codigo as codigocliente.
    ''' </summary>
    Public Function dsCliente_verifica_codigo_cadastrado(ByVal wc_registro As String, ByVal wc_codigo As String, ByVal wn_codcli As Integer) As Boolean
        Dim cn As New SqlConnection
        Dim cm As New SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)

        cm.Connection = cn

        ' Zero means the client has no codcli yet, so any match counts. Otherwise the client's own
        ' row is excluded, so re-saving client 15 with its unchanged code "A1" finds nothing and
        ' returns False.
        If wn_codcli = 0 Then
            cm.CommandText = "select codigocliente from clientes where codigocliente=@pcodigocliente"
            cm.Parameters.Add("pcodigocliente", SqlDbType.VarChar)
            cm.Parameters("pcodigocliente").Value = wc_codigo
        Else
            cm.CommandText = "select codigocliente from clientes where codigocliente=@pcodigocliente and codcli<>@pcodcli"
            cm.Parameters.Add("pcodigocliente", SqlDbType.VarChar)
            cm.Parameters("pcodigocliente").Value = wc_codigo
            cm.Parameters.Add("pcodcli", SqlDbType.VarChar)
            cm.Parameters("pcodcli").Value = wn_codcli
        End If

        Dim dr As SqlDataReader

        Dim l As Boolean = False

        Try
            Call abrir_cnSQL(cn)

            dr = cm.ExecuteReader()

            ' Only existence matters, so a single Read decides the result without looking at any
            ' column.
            If dr.Read Then
                l = True
            End If

            Call fechar_cn(cn)

        Catch ex As Exception
            Call fechar_cn(cn)
            ' A database error yields False, the same answer as "code is free", so callers cannot
            ' tell the two apart.
            l = False
        End Try

        Return l

    End Function

    ''' <summary>
    ''' Sets datacadastro of client wn_codcli inside a transaction and reports the outcome in a
    ''' one-row retorno table.
    ''' </summary>
    Public Function frmAlteraDataCadastroCliente_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_data As DateTime) As DataTable
        Dim cn As New SqlConnection
        Dim cm As New SqlCommand
        Dim tn As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        ' Defaults are set first so every exit path returns a populated row; codigo stays 0 on
        ' every path below.
        Dim tb_retorno As New dsRetornoWeb.retornoDataTable
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0)("codigo") = 0
        tb_retorno.Rows(0)("mensagem") = ""
        tb_retorno.Rows(0)("vf") = False

        cm.Connection = cn

        cm.CommandText = "update clientes set datacadastro=@pdatacadastro where codcli=@pcodcli"

        cm.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pcodcli", SqlDbType.Int)

        cm.Parameters("pdatacadastro").Value = data12(wd_data)
        cm.Parameters("pcodcli").Value = wn_codcli

        ' Opening and starting the transaction are guarded separately so a connection failure
        ' returns a fixed message before the update is attempted and before tn exists.
        Try
            Call abrir_cnSQL(cn)

            tn = cn.BeginTransaction
            cm.Transaction = tn
        Catch ex As Exception
            Call fechar_cn(cn)
            tb_retorno.Rows(0)("codigo") = 0
            tb_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0)("vf") = False

            Return tb_retorno
        End Try

        Try
            ' The affected-row count is ignored, so vf becomes True even when no client has that
            ' codcli.
            cm.ExecuteNonQuery()
            tn.Commit()
            Call fechar_cn(cn)

            tb_retorno.Rows(0)("mensagem") = ""
            tb_retorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback is wrapped in its own empty Try so a failing rollback cannot replace the
            ' original error, whose message is reported below.
            Try
                tn.Rollback()
            Catch
            End Try
            Call fechar_cn(cn)

            tb_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            tb_retorno.Rows(0)("vf") = False
        End Try

        Return tb_retorno

    End Function

    ''' <summary>
    ''' Lists commission installments with cod_status 1 whose expected date dtprevista falls in the
    ''' period, optionally filtered by insurer and client name, ordered by date, client name and
    ''' insurance description.
    ''' </summary>
    Public Function dsBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As DataTable

        ' The adjusted dates are used as inclusive bounds (>= and <=) against dtprevista.
        wd_inicio = primeira_hora(wd_inicio)
        wd_final = ultima_hora(wd_final)

        Dim cn As New SqlConnection
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New DataTable("retorno")

        Dim leitura As Integer
        Dim c_select As String = ""

        cm.Connection = cn

        ' chkbaixa and cod_produtorextra are constant columns added to every row so they exist in
        ' the table; cod_produtorextra is overwritten below for cod_tipolanca 4 rows and stays 0
        ' otherwise.
        c_select = "select cast(0 as bit) as chkbaixa,cast(0 as int) as cod_produtorextra,com_parcelas.codigo,com_parcelas.cod_cabec,com_parcelas.cod_status,com_parcelas.nparcela,com_parcelas.dtprevista,com_parcelas.vlprevisto,com_parcelas.automatica,com_parcelas.faturaseguradora,com_cabec.qtd_comissao,com_cabec.premioliquido,com_cabec.parcelacalculo,com_cabec.comissaotrab,com_cabec.obs,com_cabec.cod_tipolanca,com_cabec.impostoretido,com_tipolanca.descricao as tipolanca_descricao,seg_pasta.cod_ramo,ramos.descricao as ramos_descricao,clientes.nome,clientes.codcli,clientes.cpf,clientes.cnpj,clientes.codpessoa,seg_proposta.cod_seguradora,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso,seg_proposta.chave as chave_proposta,seg_proposta.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.cod_produto,seg_proposta.cod_produtor,seg_proposta.cod_grupo,seg_proposta.numeropasta,a_tipoproposta.descricao as tipoproposta_descricao"
        c_select += " from com_parcelas"
        c_select += " inner join com_cabec on com_parcelas.cod_cabec=com_cabec.codigo"
        c_select += " inner join com_tipolanca on com_cabec.cod_tipolanca=com_tipolanca.codigo"
        ' Left joins keep installments that have no proposal, folder or client; those rows carry
        ' nulls in the joined columns.
        c_select += " left join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave"
        c_select += " left join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave"
        c_select += " left join clientes on seg_pasta.codcli=clientes.codcli"
        c_select += " left join ramos on seg_pasta.cod_ramo=ramos.codigo"
        c_select += " left join a_tipoproposta on seg_proposta.cod_tipoproposta=a_tipoproposta.codigo"
        c_select += " where com_parcelas.cod_status=1 and com_parcelas.dtprevista >= @pdtinicio and com_parcelas.dtprevista <= @pdtfinal"
        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters("pdtinicio").Value = wd_inicio
        cm.Parameters("pdtfinal").Value = wd_final

        ' Because the test is on a left-joined column, setting an insurer also drops installments
        ' without a proposal, since their null cod_seguradora never equals the parameter.
        If wn_seguradora <> 0 Then
            c_select = c_select + " and seg_proposta.cod_seguradora=@pcodseguradora"
            cm.Parameters.Add("pcodseguradora", SqlDbType.Int)
            cm.Parameters("pcodseguradora").Value = wn_seguradora
        End If

        If wc_cliente <> "" Then
            ' Case- and accent-insensitive substring match on the client name; as with the insurer
            ' filter, rows with no linked client are dropped.
            c_select += " and (clientes.nome LIKE '%' + @pNome + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            cm.Parameters.Add("pNome", SqlDbType.VarChar)
            cm.Parameters("pNome").Value = wc_cliente
        End If

        c_select = c_select + " order by com_parcelas.dtprevista,clientes.nome,seg_proposta.descricaoseguro"

        cm.CommandText = c_select

        ' Built once and reused for every row, changing only the pcod_cabec value each time.
        Dim cm_rateio As New SqlCommand
        Dim cod_produtor_extra As Integer

        cm_rateio.Connection = cn
        cm_rateio.CommandText = "select cod_produtor from com_rateio where cod_cabec=@pcod_cabec"
        cm_rateio.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Try

            ' The connection is opened explicitly because ExecuteScalar below needs it open; Fill
            ' then leaves it open instead of closing it.
            Call abrir_cnSQL(cn)

            da = New SqlDataAdapter(cm)

            da.Fill(tb)

            For leitura = 0 To tb.Rows.Count - 1
                With tb.Rows(leitura)
                    ' Example: a row with cod_tipolanca 4 and cod_cabec 37 queries com_rateio for
                    ' cabec 37, and the cod_produtor of the first row returned is stored in
                    ' cod_produtorextra.
                    If .Item("cod_tipolanca") = 4 Then
                        cm_rateio.Parameters("pcod_cabec").Value = .Item("cod_cabec")
                        cod_produtor_extra = cm_rateio.ExecuteScalar
                        .Item("cod_produtorextra") = cod_produtor_extra
                    End If
                End With
            Next

            Call fechar_cn(cn)
            ' AcceptChanges marks the rows as unchanged, so the cod_produtorextra values written
            ' above are not reported as pending edits.
            tb.AcceptChanges()
        Catch ex As Exception
            Call fechar_cn(cn)
            ' On any failure, including one inside the rateio loop, the columns are cleared and
            ' the caller sees a failed result rather than partial data.
            tb.Columns.Clear()
        End Try

        Return tb

    End Function

    ''' <summary>
    ''' Mirror of dsBaixaComissao for installments already settled: it selects cod_status other than
    ''' 1, filters and orders by receipt date dtrecebe, and returns the received value plus any
    ''' cancellation reason.
    ''' </summary>
    Public Function dsEstornaBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As DataTable
        wd_inicio = primeira_hora(wd_inicio)
        wd_final = ultima_hora(wd_final)

        Dim cn As New SqlConnection
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New DataTable("retorno")

        Dim c_select As String = ""

        Dim leitura As Integer

        cm.Connection = cn

        c_select = "select cast(0 as bit) as chkestorna,cast(0 as int) as cod_produtorextra,com_parcelas.codigo,com_parcelas.cod_cabec,com_parcelas.cod_status,com_parcelas.nparcela,com_parcelas.dtrecebe,com_parcelas.vlrecebe,com_parcelas.automatica,com_parcelas.faturaseguradora,com_parcelas.datafaturaseguradora,com_cancelada.motivocancela,com_cabec.qtd_comissao,com_cabec.premioliquido,com_cabec.parcelacalculo,com_cabec.comissaotrab,com_cabec.obs,com_cabec.cod_tipolanca,com_cabec.impostoretido,com_tipolanca.descricao as tipolanca_descricao,seg_pasta.cod_ramo,ramos.descricao as ramos_descricao,clientes.nome,clientes.codcli,seg_proposta.cod_seguradora,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso,seg_proposta.chave as chave_proposta,seg_proposta.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.cod_produto,seg_proposta.cod_produtor,seg_proposta.cod_grupo,a_tipoproposta.descricao as tipoproposta_descricao"
        c_select += " from com_parcelas"
        c_select += " inner join com_cabec on com_parcelas.cod_cabec=com_cabec.codigo"
        c_select += " inner join com_tipolanca on com_cabec.cod_tipolanca=com_tipolanca.codigo"
        c_select += " left join seg_proposta on com_parcelas.cod_proposta=seg_proposta.chave"
        c_select += " left join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave"
        c_select += " left join clientes on seg_pasta.codcli=clientes.codcli"
        c_select += " left join ramos on seg_pasta.cod_ramo=ramos.codigo"
        c_select += " left join a_tipoproposta on seg_proposta.cod_tipoproposta=a_tipoproposta.codigo"
        ' Left join on com_cancelada adds motivocancela when a cancellation exists; an installment
        ' with several cancellation rows appears once for each.
        c_select += " left join com_cancelada on com_parcelas.codigo=com_cancelada.cod_parcela"
        ' Excludes only status 1, so every other status is listed, and rows with a null dtrecebe
        ' never match the date range.
        c_select += " where com_parcelas.cod_status<>1 and com_parcelas.dtrecebe >= @pdtinicio and com_parcelas.dtrecebe <= @pdtfinal"
        cm.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cm.Parameters("pdtinicio").Value = wd_inicio
        cm.Parameters("pdtfinal").Value = wd_final

        If wn_seguradora <> 0 Then
            c_select = c_select + " and seg_proposta.cod_seguradora=@pcodseguradora"
            cm.Parameters.Add("pcodseguradora", SqlDbType.Int)
            cm.Parameters("pcodseguradora").Value = wn_seguradora
        End If

        If wc_cliente <> "" Then
            c_select += " and (clientes.nome LIKE '%' + @pNome + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            cm.Parameters.Add("pNome", SqlDbType.VarChar)
            cm.Parameters("pNome").Value = wc_cliente
        End If

        c_select = c_select + " order by com_parcelas.dtrecebe,clientes.nome,seg_proposta.descricaoseguro"

        cm.CommandText = c_select

        Dim cm_rateio As New SqlCommand
        Dim cod_produtor_extra As Integer

        cm_rateio.Connection = cn
        cm_rateio.CommandText = "select cod_produtor from com_rateio where cod_cabec=@pcod_cabec"
        cm_rateio.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Try

            Call abrir_cnSQL(cn)

            da = New SqlDataAdapter(cm)

            da.Fill(tb)

            For leitura = 0 To tb.Rows.Count - 1
                With tb.Rows(leitura)
                    ' Same per-row producer lookup as in dsBaixaComissao, on the same connection
                    ' opened above.
                    If .Item("cod_tipolanca") = 4 Then
                        cm_rateio.Parameters("pcod_cabec").Value = .Item("cod_cabec")
                        cod_produtor_extra = cm_rateio.ExecuteScalar
                        .Item("cod_produtorextra") = cod_produtor_extra
                    End If
                End With
            Next

            Call fechar_cn(cn)
            tb.AcceptChanges()
        Catch ex As Exception
            Call fechar_cn(cn)
            tb.Columns.Clear()
        End Try

        Return tb

    End Function

End Module
