' Serves prospecting records and per-line clause and coverage lists to web callers. Each function
' opens its own SqlConnection from the string that string_conexao gives for the registry passed
' in. The write functions share one pattern: they preset a one-row status table, open the
' connection, start a transaction and bind every command to it. They then commit or roll back and
' report the outcome in the row's vf and mensagem columns instead of throwing. The read functions
' pass a parameterized query to a SqlDataAdapter and return a table with no columns when the query
' fails.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.Marshal
Imports System.ServiceProcess
Imports System.Windows.Forms.ListView
Imports DevExpress.XtraGrid.Views.Base
Imports System.Management
Imports MimeTypeMap
Imports System.Linq
Imports System.Web

Partial Module webservicelocal

    ''' <summary>
    ''' Records one prospecting movement against a proposal and stamps that proposal's prospecting
    ''' date and time, both in one transaction. On success the returned row carries the new prospect
    ''' code with vf True. On any failure codigo stays 0 and vf stays False.
    ''' </summary>
    Function frmProspect_Incluir(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_dataprospeccao As Date, ByVal wc_horaprospeccao As String) As DataTable
        Dim cn As New SqlConnection
        Dim tb_prospect As dsRetornoWeb.retornoDataTable
        Dim trans As SqlTransaction
        Dim cm, cm1 As SqlCommand
        Dim wn_codigo As Integer = 0

        cn.ConnectionString = string_conexao(wc_registro)

        ' The status row is built before any database work, so every exit path, including the
        ' early one on a failed connection, returns a fully populated row.
        tb_prospect = New dsRetornoWeb.retornoDataTable
        tb_prospect.Rows.Add()
        tb_prospect.Rows(0).Item("codigo") = 0
        tb_prospect.Rows(0).Item("mensagem") = ""
        tb_prospect.Rows(0).Item("vf") = False

        cm = New SqlCommand
        cm.Connection = cn
        ' Both statements run as one batch, so scope_identity reads the identity created by this
        ' insert and not one created by another session or a trigger.
        cm.CommandText = "insert into prospect (chaveproposta,dtmovimento,hrmovimento,descricao,cod_usuario) values (@pchaveproposta,@pdtmovimento,@phrmovimento,@pdescricao,@pcod_usuario); select cast(scope_identity() as int)"
        cm.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cm.Parameters.Add("phrmovimento", SqlDbType.VarChar)
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters("pchaveproposta").Value = wn_chaveproposta
        ' The movement row is stamped with the server's current date and time. The caller's
        ' wd_dataprospeccao and wc_horaprospeccao are written only to seg_proposta by the second
        ' command.
        cm.Parameters("pdtmovimento").Value = data12(Today)
        ' The time is the hour and the minute, each passed through strzeron with width 2 and
        ' joined by a colon.
        cm.Parameters("phrmovimento").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
        cm.Parameters("pdescricao").Value = wc_descricao
        cm.Parameters("pcod_usuario").Value = wn_usuariocadastro

        cm1 = New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "update seg_proposta set dtprospeccao=@pdtprospeccao,hrprospeccao=@phrprospeccao where chave=@pchave"
        cm1.Parameters.Add("pdtprospeccao", SqlDbType.SmallDateTime)
        cm1.Parameters.Add("phrprospeccao", SqlDbType.VarChar)
        cm1.Parameters.Add("pchave", SqlDbType.Int)
        cm1.Parameters("pdtprospeccao").Value = data12(wd_dataprospeccao)
        ' The caller's time string is stored exactly as given, with no formatting applied.
        cm1.Parameters("phrprospeccao").Value = wc_horaprospeccao
        cm1.Parameters("pchave").Value = wn_chaveproposta

        Try
            Call abrir_cnSQL(cn)
            ' SqlClient refuses to run a command on a connection with an open local transaction
            ' unless that command's Transaction property is set, so each command is bound before
            ' use.
            trans = cn.BeginTransaction
            cm.Transaction = trans
            cm1.Transaction = trans
        Catch ex As Exception
            ' If the connection cannot be opened, the function returns at once. No transaction
            ' exists at this point, so nothing needs rolling back.
            Call fechar_cn(cn)
            tb_prospect.Rows(0).Item("codigo") = 0
            tb_prospect.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_prospect.Rows(0).Item("vf") = False
            frmProspect_Incluir = tb_prospect
            Exit Function
        End Try

        Try
            ' The insert returns the code of the row it just added.
            wn_codigo = cm.ExecuteScalar
            ' The insert and the update commit together. If the update fails, the rollback also
            ' removes the inserted prospect row, and codigo is reset to 0.
            cm1.ExecuteNonQuery()
            trans.Commit()
            Call fechar_cn(cn)
            tb_prospect.Rows(0).Item("codigo") = wn_codigo
            tb_prospect.Rows(0).Item("mensagem") = ""
            tb_prospect.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' Rollback can throw when the connection itself has failed. The inner catch then
                ' returns a generic communication message instead of the server's error text.
                trans.Rollback()
                Call fechar_cn(cn)
                tb_prospect.Rows(0).Item("codigo") = 0
                tb_prospect.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_prospect.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tb_prospect.Rows(0).Item("codigo") = 0
                tb_prospect.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_prospect.Rows(0).Item("vf") = False
            End Try
        End Try

        frmProspect_Incluir = tb_prospect
    End Function

    ''' <summary>
    ''' Sets the prospect status code of one proposal. The change is reported as a success even when
    ''' no proposal has that key, because the affected-row count is not checked.
    ''' </summary>
    Function frmProspect_AlteraStatus(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codstatusprospect As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim tb_prospect As dsRetornoWeb.retornoDataTable
        Dim trans As SqlTransaction
        Dim cm As SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)

        tb_prospect = New dsRetornoWeb.retornoDataTable
        tb_prospect.Rows.Add()
        tb_prospect.Rows(0).Item("mensagem") = ""
        tb_prospect.Rows(0).Item("vf") = False

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update seg_proposta set cod_statusprospect=@pcod_statusprospect where chave=@pchave"
        cm.Parameters.Add("pcod_statusprospect", SqlDbType.Int)
        cm.Parameters.Add("pchave", SqlDbType.Int)
        cm.Parameters("pcod_statusprospect").Value = wn_codstatusprospect
        cm.Parameters("pchave").Value = wn_chaveproposta

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tb_prospect.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_prospect.Rows(0).Item("vf") = False
            frmProspect_AlteraStatus = tb_prospect
            Exit Function
        End Try

        Try
            ' Only an exception makes this fail. An update that touches zero rows still commits
            ' and returns vf True.
            cm.ExecuteNonQuery()
            trans.Commit()
            Call fechar_cn(cn)
            tb_prospect.Rows(0).Item("mensagem") = ""
            tb_prospect.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tb_prospect.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_prospect.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tb_prospect.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_prospect.Rows(0).Item("vf") = False
            End Try
        End Try

        frmProspect_AlteraStatus = tb_prospect
    End Function

    ''' <summary>
    ''' Returns the summary row of a single proposal, joined to its folder, client, line of business
    ''' and prospect status.
    ''' </summary>
    Function dsProspect_UnicaProposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim adp As SqlDataAdapter
        Dim dt As DataTable

        cn.ConnectionString = string_conexao(wc_registro)

        dt = New DataTable("retorno")

        cm = New SqlCommand
        cm.Connection = cn
        ' Because all joins are inner joins, a proposal whose folder, client, line or status is
        ' missing yields an empty table. The prioridade column is always the constant 0.
        cm.CommandText = "select seg_proposta.chave,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.dtprospeccao,seg_proposta.descricaoseguro,seg_proposta.cod_produtor,seg_proposta.cod_statusprospect,seg_proposta.bloqueio,ramos.descricao as ramos_descricao,ramos.codigo as codigo_ramo,clientes.nome as clientes_nome,clientes.codcli,clientes.datacadastro,prospect_status.descricao as status_descricao,cast(0 as int) as prioridade from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo inner join prospect_status on seg_proposta.cod_statusprospect=prospect_status.codigo where seg_proposta.chave=@pchave order by seg_proposta.dtprospeccao"
        cm.Parameters.Add("pchave", SqlDbType.Int)
        cm.Parameters("pchave").Value = wn_chaveproposta

        Try
            ' The connection is never opened here. Fill opens it for the query and closes it again
            ' afterwards.
            adp = New SqlDataAdapter(cm)
            adp.Fill(dt)
        Catch ex As Exception
            ' On failure the schema is cleared, so callers can detect an error by a table with no
            ' columns, as opposed to a valid empty result that keeps its columns.
            dt.Columns.Clear()
        End Try

        dsProspect_UnicaProposta = dt

    End Function

    ''' <summary>
    ''' Replaces the description text of one prospect movement, chosen by its code. Like the status
    ''' change, it reports success even when no row matches.
    ''' </summary>
    Function frmProspect_AlteraMovimento(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As DataTable
        Dim cn As New SqlConnection
        Dim tb_prospect As dsRetornoWeb.retornoDataTable
        Dim trans As SqlTransaction
        Dim cm As SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)

        tb_prospect = New dsRetornoWeb.retornoDataTable
        tb_prospect.Rows.Add()
        tb_prospect.Rows(0).Item("mensagem") = ""
        tb_prospect.Rows(0).Item("vf") = False

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update prospect set descricao=@pdescricao where codigo=@pcodigo"
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pdescricao").Value = wc_descricao
        cm.Parameters("pcodigo").Value = wn_codigo

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tb_prospect.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_prospect.Rows(0).Item("vf") = False
            frmProspect_AlteraMovimento = tb_prospect
            Exit Function
        End Try

        Try
            cm.ExecuteNonQuery()
            trans.Commit()
            Call fechar_cn(cn)
            tb_prospect.Rows(0).Item("mensagem") = ""
            tb_prospect.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tb_prospect.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_prospect.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tb_prospect.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_prospect.Rows(0).Item("vf") = False
            End Try
        End Try

        frmProspect_AlteraMovimento = tb_prospect
    End Function

    ''' <summary>
    ''' Lists every clause of one line of business in its stored ordem sequence. The same
    ''' empty-schema convention marks a failed query.
    ''' </summary>
    Function dsSeguros_clausulas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim adp As SqlDataAdapter
        Dim dt As DataTable

        cn.ConnectionString = string_conexao(wc_registro)

        dt = New DataTable("retorno")

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select clausulas.* from clausulas where cod_ramo=@pcod_ramo order by ordem"
        cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cm.Parameters("pcod_ramo").Value = wn_ramo


        Try
            adp = New SqlDataAdapter(cm)
            adp.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try

        dsSeguros_clausulas_ordem = dt
    End Function

    ''' <summary>
    ''' Renumbers the ordem column of one line's rows in a caller-named table, following
    ''' alphabetical order of descricao. The table must have the columns chave, ordem, cod_ramo and
    ''' descricao.
    ''' </summary>
    Function frmCoberturasClausulas_OrdemAlfa(ByVal wc_registro As String, ByVal wn_codramo As Integer, ByVal wc_tabela As String) As DataTable
        Dim cn As New SqlConnection
        Dim cm, cm1 As SqlCommand
        Dim tb_retorno As dsRetornoWeb.retornoDataTable
        Dim dr As DataRow
        Dim adp As SqlDataAdapter
        Dim dt As DataTable
        Dim wn_linha As Integer
        Dim trans As SqlTransaction
        ' The table name cannot be a SQL parameter, so it is quoted as a bracketed identifier with
        ' any closing bracket doubled; for example, a]b becomes [a]]b].
        Dim wc_tabela_sql As String = "[" & Replace(wc_tabela, "]", "]]") & "]"

        cn.ConnectionString = string_conexao(wc_registro)

        tb_retorno = New dsRetornoWeb.retornoDataTable
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0).Item("mensagem") = ""
        tb_retorno.Rows(0).Item("vf") = False

        dt = New DataTable("alfa")

        cm = New SqlCommand
        cm.Connection = cn
        ' Only rows of the requested line are read and renumbered. Rows of other lines keep their
        ' ordem values.
        cm.CommandText = "select chave,ordem from " & wc_tabela_sql & " where cod_ramo=@pcod_ramo order by descricao"
        cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cm.Parameters("pcod_ramo").Value = wn_codramo

        cm1 = New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "update " & wc_tabela_sql & " set ordem=@pordem where chave=@pchave"
        cm1.Parameters.Add("pordem", SqlDbType.Int)
        cm1.Parameters.Add("pchave", SqlDbType.Int)

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm.Transaction = trans
            cm1.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tb_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0).Item("vf") = False
            frmCoberturasClausulas_OrdemAlfa = tb_retorno
            Exit Function
        End Try

        Try
            ' The connection is already open, so Fill leaves it open for the updates that follow.
            ' The select runs inside the same transaction because cm is bound to it.
            adp = New SqlDataAdapter(cm)
            adp.Fill(dt)

            ' Positions are assigned from 1 upward in the order returned. For example, rows with
            ' chave 7, 3 and 5 whose descriptions are C, A and B receive ordem 3, 1 and 2.
            For Each dr In dt.Rows
                wn_linha += 1
                cm1.Parameters("pordem").Value = wn_linha
                cm1.Parameters("pchave").Value = dr.Item("chave")
                cm1.ExecuteNonQuery()
            Next

            ' All position updates commit together. A failure on any row rolls every earlier one
            ' back, so a line is never left half renumbered.
            trans.Commit()
            Call fechar_cn(cn)
            tb_retorno.Rows(0).Item("mensagem") = ""
            tb_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tb_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tb_retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        frmCoberturasClausulas_OrdemAlfa = tb_retorno
    End Function


    ''' <summary>
    ''' A key of 0 inserts a new clause and gives it the next ordem; any other key updates that
    ''' clause's text fields. Unlike the prospect insert, it does not return the new key to the
    ''' caller.
    ''' </summary>
    Function frmClausulas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As DataTable
        Dim cn As New SqlConnection
        Dim trans As SqlTransaction
        Dim cm, cm1, cm3, cm4 As SqlCommand
        Dim wn_chave_ As Integer = 0
        Dim wn_ordem As Integer = 0
        Dim tb_retorno As dsRetornoWeb.retornoDataTable

        cn.ConnectionString = string_conexao(wc_registro)

        tb_retorno = New dsRetornoWeb.retornoDataTable
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0).Item("mensagem") = ""
        tb_retorno.Rows(0).Item("vf") = False

        cm = New SqlCommand
        cm.Connection = cn
        ' The insert does not set ordem. A separate update assigns it once the new key is known.
        cm.CommandText = "insert into clausulas (cod_ramo,descricao,obs_padrao,uso_padrao) values (@pcod_ramo,@pdescricao,@pobs_padrao,@puso_padrao); select cast(scope_identity() as int)"
        cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pobs_padrao", SqlDbType.VarChar)
        cm.Parameters.Add("puso_padrao", SqlDbType.Bit)
        cm.Parameters("pcod_ramo").Value = wn_ramo
        cm.Parameters("pdescricao").Value = wc_descricao
        cm.Parameters("pobs_padrao").Value = wc_obs
        cm.Parameters("puso_padrao").Value = wl_padrao

        cm1 = New SqlCommand
        cm1.Connection = cn
        ' An edit changes the description, default note and default-use flag, but never cod_ramo
        ' or ordem.
        cm1.CommandText = "update clausulas set descricao=@pdescricao,obs_padrao=@pobs_padrao,uso_padrao=@puso_padrao where chave=@pchave"
        cm1.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm1.Parameters.Add("pobs_padrao", SqlDbType.VarChar)
        cm1.Parameters.Add("puso_padrao", SqlDbType.Bit)
        cm1.Parameters.Add("pchave", SqlDbType.Int)
        cm1.Parameters("pdescricao").Value = wc_descricao
        cm1.Parameters("pobs_padrao").Value = wc_obs
        cm1.Parameters("puso_padrao").Value = wl_padrao
        cm1.Parameters("pchave").Value = wn_chave

        cm3 = New SqlCommand
        cm3.Connection = cn
        ' This reads the highest ordem across the whole clausulas table, not only within the
        ' clause's own line.
        cm3.CommandText = "select top 1 ordem from clausulas order by ordem desc"

        cm4 = New SqlCommand
        cm4.Connection = cn
        cm4.CommandText = "update clausulas set ordem=@pordem where chave=@pchave"
        cm4.Parameters.Add("pordem", SqlDbType.Int)
        cm4.Parameters.Add("pchave", SqlDbType.Int)

        Try
            Call abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cm.Transaction = trans
            cm1.Transaction = trans
            cm3.Transaction = trans
            cm4.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            tb_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0).Item("vf") = False
            frmClausulas_IncluirAlterar = tb_retorno
            Exit Function
        End Try

        Try
            If wn_chave = 0 Then
                ' The new clause's key is the identity value returned by its own insert batch.
                ' This read happens inside the transaction, together with the insert.
                wn_chave_ = cm.ExecuteScalar
                ' The new clause goes one past the current maximum; for example, a highest ordem
                ' of 12 gives the new clause 13.
                wn_ordem = cm3.ExecuteScalar() + 1
                cm4.Parameters("pordem").Value = wn_ordem
                cm4.Parameters("pchave").Value = wn_chave_
                cm4.ExecuteNonQuery()
            Else
                cm1.ExecuteNonQuery()
            End If

            ' The insert and its ordem update commit together, so a failed ordem update also
            ' undoes the insert.
            trans.Commit()
            Call fechar_cn(cn)
            tb_retorno.Rows(0).Item("mensagem") = ""
            tb_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                Call fechar_cn(cn)
                tb_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tb_retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        frmClausulas_IncluirAlterar = tb_retorno
    End Function

    ''' <summary>
    ''' Lists every coverage of one line of business in ordem sequence. On failure it returns the
    ''' same column-less table as the clause listing.
    ''' </summary>
    Function dsSeguros_coberturas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim adp As SqlDataAdapter
        Dim dt As DataTable

        cn.ConnectionString = string_conexao(wc_registro)

        dt = New DataTable("retorno")

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select coberturas.* from coberturas where cod_ramo=@pcod_ramo order by ordem"
        cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cm.Parameters("pcod_ramo").Value = wn_ramo


        Try
            adp = New SqlDataAdapter(cm)
            adp.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try

        dsSeguros_coberturas_ordem = dt
    End Function

End Module
