' Each function opens its own SQL Server connection from string_conexao(wc_registro) and either
' writes a coverage row inside a transaction or reads policy data into a DataTable. The write
' function reports its outcome through a one-row table with mensagem and vf columns rather than
' throwing. The read functions return a table named "retorno" and clear its columns when anything
' fails, so callers see an empty schema instead of an exception. The client lookup also merges
' per-origin claim counts into the proposal rows in memory. Calls share no state beyond the
' connection-string helper and the close helper.
Imports System.Data.SqlClient
Imports System.Linq
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Net.Mail
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler

Partial Module webservicelocal

    ''' <summary>
    ''' Inserts a coverage when wn_chave is 0 and otherwise updates the row whose chave equals
    ''' wn_chave, returning the status table with vf True only after a commit.
    ''' </summary>
    Public Function frmCoberturas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wn_is As Single, ByVal wn_premio As Single, ByVal wn_franquia As Single, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As System.Data.DataTable

        'Conexao do Sistema
        Dim cn As System.Data.SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection
        ' The database is picked per call from wc_registro, so the same function serves whichever
        ' registry the caller names.
        cn.ConnectionString() = webservicelocal.string_conexao(wc_registro)

        'Historico
        Dim dsHis As dsRetornoWeb.retornoDataTable = New dsRetornoWeb.retornoDataTable
        ' The status row starts as a failure with an empty message, so every return path that does
        ' not reach the success assignments reports vf False.
        dsHis.Rows.Add()
        dsHis.Rows(0).Item("mensagem") = ""
        dsHis.Rows(0).Item("vf") = False

        'SqlCommands
        Dim cmdIns As New SqlClient.SqlCommand
        cmdIns.Connection = cn
        ' The trailing select returns scope_identity cast to int, so ExecuteScalar yields the
        ' chave generated by this insert in this scope.
        cmdIns.CommandText = "insert into coberturas (cod_ramo,descricao,is_padrao,premio_padrao,franquia_padrao,obs_padrao,uso_padrao) values (@pcod_ramo,@pdescricao,@pis_padrao,@ppremio_padrao,@pfranquia_padrao,@pobs_padrao,@puso_padrao); select cast(scope_identity() as int)"
        cmdIns.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmdIns.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdIns.Parameters.Add("pis_padrao", SqlDbType.Decimal)
        cmdIns.Parameters.Add("ppremio_padrao", SqlDbType.Decimal)
        cmdIns.Parameters.Add("pfranquia_padrao", SqlDbType.Decimal)
        cmdIns.Parameters.Add("pobs_padrao", SqlDbType.VarChar)
        cmdIns.Parameters.Add("puso_padrao", SqlDbType.Bit)
        ' Both the insert and update commands are fully bound up front even though only one of
        ' them runs, chosen by wn_chave.
        cmdIns.Parameters("pcod_ramo").Value = wn_ramo
        cmdIns.Parameters("pdescricao").Value = wc_descricao
        cmdIns.Parameters("pis_padrao").Value = wn_is
        cmdIns.Parameters("ppremio_padrao").Value = wn_premio
        cmdIns.Parameters("pfranquia_padrao").Value = wn_franquia
        cmdIns.Parameters("pobs_padrao").Value = wc_obs
        cmdIns.Parameters("puso_padrao").Value = wl_padrao

        Dim cmdAlt As New SqlClient.SqlCommand
        cmdAlt.Connection = cn
        cmdAlt.CommandText = "update coberturas set descricao=@pdescricao,is_padrao=@pis_padrao,premio_padrao=@ppremio_padrao,franquia_padrao=@pfranquia_padrao,obs_padrao=@pobs_padrao,uso_padrao=@puso_padrao where chave=@pchave"
        cmdAlt.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdAlt.Parameters.Add("pis_padrao", SqlDbType.Decimal)
        cmdAlt.Parameters.Add("ppremio_padrao", SqlDbType.Decimal)
        cmdAlt.Parameters.Add("pfranquia_padrao", SqlDbType.Decimal)
        cmdAlt.Parameters.Add("pobs_padrao", SqlDbType.VarChar)
        cmdAlt.Parameters.Add("puso_padrao", SqlDbType.Bit)
        cmdAlt.Parameters.Add("pchave", SqlDbType.Int)
        cmdAlt.Parameters("pdescricao").Value = wc_descricao
        cmdAlt.Parameters("pis_padrao").Value = wn_is
        cmdAlt.Parameters("ppremio_padrao").Value = wn_premio
        cmdAlt.Parameters("pfranquia_padrao").Value = wn_franquia
        cmdAlt.Parameters("pobs_padrao").Value = wc_obs
        cmdAlt.Parameters("puso_padrao").Value = wl_padrao
        cmdAlt.Parameters("pchave").Value = wn_chave

        Dim cmdUltimaOrdem As New SqlClient.SqlCommand
        cmdUltimaOrdem.Connection = cn
        ' isnull turns the max of an empty table into 0, so the first coverage ever added receives
        ' ordem 1.
        cmdUltimaOrdem.CommandText = "select isnull(max(ordem),0) from coberturas"

        Dim cmdAtuOrdemCobertura As New SqlClient.SqlCommand
        cmdAtuOrdemCobertura.Connection = cn
        ' Its parameters are left unbound here because the key and order are only known after the
        ' insert runs.
        cmdAtuOrdemCobertura.CommandText = "update coberturas set ordem=@pordem where chave=@pchave"
        cmdAtuOrdemCobertura.Parameters.Add("pordem", SqlDbType.Int)
        cmdAtuOrdemCobertura.Parameters.Add("pchave", SqlDbType.Int)

        Dim trans As SqlClient.SqlTransaction
        Dim nl_chave As Integer = 0
        Dim nl_ordem As Integer = 0

        Try
            abrir_cnSQL(cn)
            ' Every command must be attached to the transaction, because a command on a connection
            ' with a pending transaction fails unless its Transaction is set.
            trans = cn.BeginTransaction
            cmdIns.Transaction = trans
            cmdAlt.Transaction = trans
            cmdUltimaOrdem.Transaction = trans
            cmdAtuOrdemCobertura.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dsHis.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dsHis.Rows(0).Item("vf") = False
            Return dsHis
        End Try

        Try

            ' A key of 0 means a new record; any other value is treated as an existing chave.
            If wn_chave = 0 Then
                'Incluir
                ' The insert returns the key generated for the row it just added.
                nl_chave = cmdIns.ExecuteScalar
                ' The new order is the current maximum plus one, read inside the same transaction;
                ' for example, with existing orders up to 7 the new coverage gets 8.
                nl_ordem = cmdUltimaOrdem.ExecuteScalar + 1
                cmdAtuOrdemCobertura.Parameters("pordem").Value = nl_ordem
                cmdAtuOrdemCobertura.Parameters("pchave").Value = nl_chave
                ' The order is written by a second statement because it depends on the maximum
                ' read after the insert.
                cmdAtuOrdemCobertura.ExecuteNonQuery()
            Else
                'Alterar
                cmdAlt.ExecuteNonQuery()
            End If

            ' The commit happens only after the chosen branch finishes, so an insert whose order
            ' update fails leaves no row behind.
            trans.Commit()

            fechar_cn(cn)

            dsHis.Rows(0).Item("mensagem") = ""
            dsHis.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' The rollback has its own Try so that an error while rolling back cannot replace the
            ' original message and the connection is still closed.
            Try
                trans.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            ' The user-facing text comes from mensagem_erro_comum, built from the exception
            ' message for this registry.
            dsHis.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            dsHis.Rows(0).Item("vf") = False
        End Try

        Return dsHis

    End Function

    ''' <summary>
    ''' Lists the client's proposals filtered by the atual flag, with client, line, insurer, product
    ''' and producer names joined in, then fills in two claim counts per row.
    ''' </summary>
    Public Function dsSeguros_arquivo_de_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_atual As Boolean) As System.Data.DataTable
        Dim cn As System.Data.SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection
        cn.ConnectionString() = webservicelocal.string_conexao(wc_registro)

        Dim ds As New DataTable("retorno")

        Dim sql As String
        Dim da As SqlClient.SqlDataAdapter

        Dim cmdarquivocliente As New SqlClient.SqlCommand
        cmdarquivocliente.Connection = cn
        ' Inner joins drop any proposal lacking a matching folder, client, line, insurer, product
        ' or producer; the two cast(0) columns exist only as slots for the counts written below,
        ' and rows without claims keep 0.
        cmdarquivocliente.CommandText = "select seg_proposta.*,seg_pasta.cod_ramo,clientes.nome as nome_cliente,ramos.descricao as descricao_ramo,ramos.codigo_tipo as codtipo_ramo,seguradoras.descricao as descricao_seguradora,produtos.descricao as descricao_produto,produtores.nome as nome_produtor,cast(0 as int) as qtdsinistrosefeito,cast(0 as int) as qtdsinistros from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo inner join produtos on seg_proposta.cod_produto=produtos.codigo inner join produtores on seg_proposta.cod_produtor=produtores.codprod where seg_pasta.codcli=@pcodcli and seg_proposta.atual=@patual"
        cmdarquivocliente.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdarquivocliente.Parameters.Add("patual", SqlDbType.Bit)
        cmdarquivocliente.Parameters("pcodcli").Value = wn_codcli
        cmdarquivocliente.Parameters("patual").Value = wl_atual

        'Qtd Sinistros
        Dim cmdQtdSinistros As New SqlClient.SqlCommand
        cmdQtdSinistros.Connection = cn
        ' Claims are counted per chaveorigem across all of the client's proposals regardless of
        ' atual, so each proposal row receives the total for every proposal sharing its origin.
        cmdQtdSinistros.CommandText = "select count(sinistro_processo.codigo) as qtdsinistros,seg_proposta.chaveorigem from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_pasta.codcli=@pcodcli group by seg_proposta.chaveorigem"
        cmdQtdSinistros.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdQtdSinistros.Parameters("pcodcli").Value = wn_codcli

        Dim cmdQtdSinistrosEfeito As New SqlClient.SqlCommand
        cmdQtdSinistrosEfeito.Connection = cn
        ' Same grouping as the total count, restricted to claims whose impactobonus is 0.
        cmdQtdSinistrosEfeito.CommandText = "select count(sinistro_processo.codigo) as qtdsinistrosefeito,seg_proposta.chaveorigem from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where sinistro_processo.impactobonus=0 and seg_pasta.codcli=@pcodcli group by seg_proposta.chaveorigem"
        cmdQtdSinistrosEfeito.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdQtdSinistrosEfeito.Parameters("pcodcli").Value = wn_codcli

        'Carrega DataTables
        Dim dt_qtdsinistro As New DataTable("qtdsinistros")
        Dim dt_qtdsinistroefeito As New DataTable("qtdsinistrosefeito")

        Try
            ' The connection is never opened explicitly here; each Fill opens the closed
            ' connection and closes it again.
            da = New System.Data.SqlClient.SqlDataAdapter(cmdarquivocliente)
            da.Fill(ds)

            da = New System.Data.SqlClient.SqlDataAdapter(cmdQtdSinistros)
            da.Fill(dt_qtdsinistro)

            da = New System.Data.SqlClient.SqlDataAdapter(cmdQtdSinistrosEfeito)
            da.Fill(dt_qtdsinistroefeito)

            Dim ncont1 As Integer
            Dim ncont2 As Integer

            ' For each count row, every proposal row with the same chaveorigem receives the count;
            ' for example, a count row with chaveorigem 15 and 2 claims sets qtdsinistros to 2 on
            ' every proposal from origin 15.
            For ncont1 = 0 To dt_qtdsinistro.Rows.Count - 1
                Dim dt_qtdsinistro_item = dt_qtdsinistro.Rows(ncont1)
                For ncont2 = 0 To ds.Rows.Count - 1
                    If dt_qtdsinistro_item("chaveorigem") = ds.Rows(ncont2)("chaveorigem") Then
                        ds.Rows(ncont2)("qtdsinistros") = dt_qtdsinistro_item("qtdsinistros")
                    End If
                Next
                dt_qtdsinistro_item = Nothing
            Next

            ' The second pass repeats the matching for the impactobonus 0 counts, writing into
            ' qtdsinistrosefeito.
            For ncont1 = 0 To dt_qtdsinistroefeito.Rows.Count - 1
                Dim dt_qtdsinistrosefeito_item = dt_qtdsinistroefeito.Rows(ncont1)
                For ncont2 = 0 To ds.Rows.Count - 1
                    If dt_qtdsinistrosefeito_item("chaveorigem") = ds.Rows(ncont2)("chaveorigem") Then
                        ds.Rows(ncont2)("qtdsinistrosefeito") = dt_qtdsinistrosefeito_item("qtdsinistrosefeito")
                    End If
                Next
                dt_qtdsinistrosefeito_item = Nothing
            Next


            ' AcceptChanges clears the modified state left by the count assignments, so the
            ' returned rows appear unchanged.
            ds.AcceptChanges()

        Catch ex As Exception
            ' Any failure in the three fills or the merge clears the columns, so callers must
            ' check the column count rather than catch an exception.
            ds.Columns.Clear()
        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Returns every proposal in folder wn_chavepasta with the same joined names as the client
    ''' lookup but without claim counts and without filtering on atual.
    ''' </summary>
    Public Function dsSeguros_arquivo_de_seguros_pasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As System.Data.DataTable
        Dim cn As System.Data.SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection
        cn.ConnectionString() = webservicelocal.string_conexao(wc_registro)

        Dim ds As New DataTable("retorno")

        Dim sql As String
        Dim da As SqlClient.SqlDataAdapter

        Dim cmdarquivocliente As New SqlClient.SqlCommand
        cmdarquivocliente.Connection = cn
        cmdarquivocliente.CommandText = "select seg_proposta.*,seg_pasta.cod_ramo,clientes.nome as nome_cliente,ramos.descricao as descricao_ramo,ramos.codigo_tipo as codtipo_ramo,seguradoras.descricao as descricao_seguradora,produtos.descricao as descricao_produto,produtores.nome as nome_produtor from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo inner join produtos on seg_proposta.cod_produto=produtos.codigo inner join produtores on seg_proposta.cod_produtor=produtores.codprod where seg_proposta.chavepasta=@pchavepasta"
        cmdarquivocliente.Parameters.Add("pchavepasta", SqlDbType.Int)
        cmdarquivocliente.Parameters("pchavepasta").Value = wn_chavepasta

        Try
            da = New System.Data.SqlClient.SqlDataAdapter(cmdarquivocliente)
            da.Fill(ds)
        Catch ex As Exception
            ds.Columns.Clear()
        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Returns the seg_pasta row with chave wn_chavepasta, or an empty table with the schema when
    ''' no row matches.
    ''' </summary>
    Public Function dsSeguros_segppasta_chavepasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As DataTable
        Dim cn As System.Data.SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection
        cn.ConnectionString() = webservicelocal.string_conexao(wc_registro)

        Dim ds As New DataTable("retorno")

        Dim sql As String
        Dim da As SqlClient.SqlDataAdapter

        Dim cmdpasta As New SqlCommand
        cmdpasta.Connection = cn
        cmdpasta.CommandText = "SELECT * FROM seg_pasta WHERE (chave = @pchave)"
        cmdpasta.Parameters.Add("pchave", SqlDbType.Int)
        cmdpasta.Parameters("pchave").Value = wn_chavepasta

        Try
            da = New System.Data.SqlClient.SqlDataAdapter(cmdpasta)
            da.Fill(ds)
        Catch ex As Exception
            ds.Columns.Clear()
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Returns the seg_proposta row whose chave is wn_chaveproposta, with all its columns and no
    ''' joins.
    ''' </summary>
    Public Function dsSeguros_segproposta_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As DataTable
        Dim cn As System.Data.SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection
        cn.ConnectionString() = webservicelocal.string_conexao(wc_registro)

        Dim ds As New DataTable("retorno")

        Dim sql As String
        Dim da As SqlClient.SqlDataAdapter

        Dim cmdproposta As New SqlCommand
        cmdproposta.Connection = cn
        cmdproposta.CommandText = "SELECT * FROM seg_proposta WHERE (chave = @pchave)"
        cmdproposta.Parameters.Add("pchave", SqlDbType.Int)
        cmdproposta.Parameters("pchave").Value() = wn_chaveproposta

        Try
            da = New System.Data.SqlClient.SqlDataAdapter(cmdproposta)
            da.Fill(ds)
        Catch ex As Exception
            ds.Columns.Clear()
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Returns every seg_itens row belonging to proposal wn_chaveproposta, which may be several
    ''' rows or none.
    ''' </summary>
    Public Function dsSeguros_segitens_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As DataTable
        Dim cn As System.Data.SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection
        cn.ConnectionString() = webservicelocal.string_conexao(wc_registro)

        Dim ds As New DataTable("retorno")

        Dim sql As String
        Dim da As SqlClient.SqlDataAdapter

        Dim cmditen As New SqlCommand
        cmditen.Connection = cn
        cmditen.CommandText = "SELECT * FROM seg_itens WHERE (chaveproposta = @pchaveproposta)"
        cmditen.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmditen.Parameters("pchaveproposta").Value = wn_chaveproposta

        Try
            da = New System.Data.SqlClient.SqlDataAdapter(cmditen)
            da.Fill(ds)
        Catch ex As Exception
            ds.Columns.Clear()
        End Try

        Return ds
    End Function

End Module
