' Each function opens its own SQL Server connection from string_conexao(wc_registro) and runs
' parameterized statements on the ticket tables (ch_cabec, ch_subtipo, ch_movimento) and on
' a_franquia and produtores. The write functions share one sequence: build every command first,
' open the connection and begin a transaction in one Try, run the statements in a second Try, then
' commit or roll back. Each reports its outcome in row 0 of a dsRetornoWeb.retornoDataTable: vf is
' the success flag, mensagem holds the text, and codigo holds the new key for the inserts.
' dsChamados_chamados is the only reader. It uses no transaction and returns a plain DataTable
' filled by a data adapter. No state is kept between calls.
Imports DevExpress.XtraReports.UI
Imports System
Imports System.Xml.Serialization
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlDbType

Partial Module webservicelocal

    ''' <summary>
    ''' When wc_operacao is exactly "I" (case-sensitive), this inserts an a_franquia row whose
    ''' codigo comes from the caller, with id_importacao fixed at 0. Any other value, including "i"
    ''' or an empty string, runs the update of descricao for that codigo. The affected row count is
    ''' never checked, so an update that matches no row still commits and returns vf True.
    ''' </summary>
    Public Function frmTipoFranquia_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New dsRetornoWeb.retornoDataTable
        Dim sSQL, SQLc, SQLu As String
        Dim cm, cmc, cmu As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)
        ' Row 0 is created before anything can fail, so every return path, including the early
        ' connection failure, has a row to fill.
        retorno.Rows.Add()
        retorno(0)("mensagem") = ""
        retorno(0)("vf") = False

        ' Both commands are built even though only one runs. If the database rejects the insert,
        ' for example because of a duplicate codigo, the failure reaches the rollback handler.
        SQLc = "insert into a_franquia (codigo,descricao,id_importacao) values (@pcodigo,@pdescricao,0)"
        cmc = New SqlCommand
        cmc.Connection = cn
        cmc.CommandText = SQLc
        ' The parameters are added without the @ prefix; SqlClient binds them to the @pcodigo and
        ' @pdescricao placeholders in the text.
        cmc.Parameters.Add("pcodigo", SqlDbType.Int)
        cmc.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmc.Parameters("pcodigo").Value = wn_codigo
        cmc.Parameters("pdescricao").Value = wc_descricao

        SQLu = "update a_franquia set descricao=@pdescricao where codigo=@pcodigo"
        cmu = New SqlCommand
        cmu.Connection = cn
        cmu.CommandText = SQLu
        cmu.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmu.Parameters.Add("pcodigo", SqlDbType.Int)
        cmu.Parameters("pdescricao").Value = wc_descricao
        cmu.Parameters("pcodigo").Value = wn_codigo

        Try
            abrir_cnSQL(cn)
            ' SqlClient throws if a command runs on a connection with a pending local transaction
            ' while its Transaction property is unset, so both commands are enlisted even though
            ' only one will execute.
            tr = cn.BeginTransaction
            cmc.Transaction = tr
            cmu.Transaction = tr
        Catch ex As Exception
            ' If the open or BeginTransaction fails, the function returns here with a fixed
            ' message. tr is never assigned, and the execution block below is never reached.
            fechar_cn(cn)
            retorno(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno(0)("vf") = False
            Return retorno
        End Try

        Try
            If wc_operacao = "I" Then
                'INCLUIR
                cmc.ExecuteNonQuery()
            Else
                'ALTERAR
                cmu.ExecuteNonQuery()
            End If

            ' The connection is closed only after the commit succeeds. If the commit throws,
            ' control falls to the rollback handler.
            tr.Commit()
            fechar_cn(cn)
            retorno(0)("mensagem") = ""
            retorno(0)("vf") = True

        Catch ex As Exception
            ' If the rollback itself throws, the generic communication message replaces the error
            ' text and the connection is still closed on that path.
            Try
                tr.Rollback()
                fechar_cn(cn)
                ' The raw exception text goes to mensagem_erro_comum together with the registry
                ' and True, and its result becomes the user-facing message.
                retorno(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno(0)("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                retorno(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno(0)("vf") = False
            End Try
        End Try

        Return retorno

    End Function
    ''' <summary>
    ''' Makes one producer the default: every row's cod_padrao is cleared, then the row whose
    ''' codprod matches is set to 1. Example: with producer 2 as the default, a call with 3 leaves
    ''' only producer 3 at 1. A codprod that matches nothing leaves every producer at 0 and still
    ''' reports vf True. Because both updates share one transaction, a failure restores the previous
    ''' default.
    ''' </summary>
    Public Function frmProdutores_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New dsRetornoWeb.retornoDataTable
        Dim sSQL1, sSQL2 As String
        Dim cm1, cm2 As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)
        retorno.Rows.Add()
        retorno(0)("mensagem") = ""
        retorno(0)("vf") = False

        ' This update has no WHERE clause by design: it resets the flag on the whole table before
        ' one row is marked.
        sSQL1 = "update produtores set cod_padrao=0"
        cm1 = New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = sSQL1

        sSQL2 = "update produtores set cod_padrao=1 where codprod=@pcodprod"
        cm2 = New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = sSQL2
        cm2.Parameters.Add("pcodprod", SqlDbType.Int)
        cm2.Parameters("pcodprod").Value = wn_codigo

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm1.Transaction = tr
            cm2.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The order is required. Running cm2 first would let cm1 clear the default that was
            ' just set.
            cm1.ExecuteNonQuery()
            cm2.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            retorno(0)("mensagem") = ""
            retorno(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                retorno(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno(0)("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                retorno(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno(0)("vf") = False
            End Try
        End Try

        Return retorno

    End Function
    ''' <summary>
    ''' A wn_codigo of 0 means insert, where the database generates the key. Any other value updates
    ''' that subtype's descricao and cod_tipo. Only an insert puts its new key in codigo. A
    ''' successful update still returns codigo 0 because mcodigo keeps its initial value. Example:
    ''' updating subtype 7 gives codigo 0 and vf True.
    ''' </summary>
    Public Function frmSubtipoChamado_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New dsRetornoWeb.retornoDataTable
        Dim sSQLc, sSQLu As String
        Dim cmc, cmu As SqlCommand
        Dim tr As SqlTransaction
        Dim mcodigo As Integer = 0

        cn.ConnectionString = string_conexao(wc_registro)
        retorno.Rows.Add()
        ' codigo is preset to 0 so callers see 0 on every failure path.
        retorno(0)("codigo") = 0
        retorno(0)("mensagem") = ""
        retorno(0)("vf") = False

        ' The batch returns the identity generated by this insert. scope_identity() is scoped to
        ' the statement's own batch, and the cast makes ExecuteScalar yield an integer.
        sSQLc = "insert into ch_subtipo (descricao,cod_tipo) values (@pdescricao,@pcod_tipo); select cast(scope_identity() as int)"
        cmc = New SqlCommand
        cmc.Connection = cn
        cmc.CommandText = sSQLc
        cmc.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmc.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmc.Parameters("pdescricao").Value = wc_descricao
        cmc.Parameters("pcod_tipo").Value = wn_tipo

        sSQLu = "update ch_subtipo set descricao=@pdescricao,cod_tipo=@pcod_tipo where codigo=@pcodigo"
        cmu = New SqlCommand
        cmu.Connection = cn
        cmu.CommandText = sSQLu
        cmu.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmu.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmu.Parameters.Add("pcodigo", SqlDbType.Int)
        cmu.Parameters("pdescricao").Value = wc_descricao
        cmu.Parameters("pcod_tipo").Value = wn_tipo
        cmu.Parameters("pcodigo").Value = wn_codigo

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmc.Transaction = tr
            cmu.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno(0)("codigo") = 0
            retorno(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The insert-or-update choice depends only on whether wn_codigo is 0, not on whether
            ' such a row exists.
            If wn_codigo = 0 Then
                'INCLUIR
                mcodigo = cmc.ExecuteScalar()
            Else
                'ALTERAR
                cmu.ExecuteNonQuery()
            End If

            tr.Commit()
            fechar_cn(cn)
            ' On the update path mcodigo is still 0 here.
            retorno(0)("codigo") = mcodigo
            retorno(0)("mensagem") = ""
            retorno(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                retorno(0)("codigo") = 0
                retorno(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno(0)("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                retorno(0)("codigo") = 0
                retorno(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno(0)("vf") = False
            End Try
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Returns the tickets in which either the opening user (cod_usuario) or the resolving user
    ''' (cod_usuarioresolve) falls in the user range. The status must also be in range, dtresolve
    ''' must be inside the date range, and an optional client or supplier filter applies. Failures
    ''' never reach the caller as exceptions.
    ''' </summary>
    Public Function dsChamados_chamados(ByVal wc_registro As String, ByVal wn_usuario1 As Integer, ByVal wn_usuario2 As Integer, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codcliente As Integer, ByVal wn_codfornecedor As Integer) As DataTable
        ' The bounds are adjusted by primeira_hora and ultima_hora before being used as inclusive
        ' limits on dtresolve.
        wd_data1 = primeira_hora(wd_data1)
        wd_data2 = ultima_hora(wd_data2)

        Dim cn As New SqlConnection
        Dim retorno As DataTable
        Dim sSQL, SQLwhere As String
        Dim cm As SqlCommand
        Dim da As SqlDataAdapter

        cn.ConnectionString = string_conexao(wc_registro)

        ' The table starts with no columns. Fill creates them from the select list, which includes
        ' the computed tipo_descricao, subtipo_descricao, status_descricao, fecha_descricao,
        ' cliente_nome and prioridade.
        retorno = New DataTable("retorno")
        'retorno é completado com linhas conforme retorno da consulta abaixo

        SQLwhere = " "
        ' The client filter wins over the supplier filter. With codcliente 10 and codfornecedor 5,
        ' only cod_cliente=10 is applied. With both at 0, no party filter is added.
        If wn_codcliente <> 0 Then
            SQLwhere = " and ch_cabec.cod_cliente=@pcodigoclifor "
        Else
            If wn_codfornecedor <> 0 Then
                SQLwhere = " and ch_cabec.cod_fornecedor=@pcodigoclifor "
            End If
        End If

        ' SQLwhere is spliced directly before "order by". Its leading and trailing spaces, or the
        ' single space by default, keep the SQL tokens apart. The inner joins drop tickets with no
        ' matching tipo, subtipo, status or fecha row. The left join keeps tickets with no client,
        ' whose cliente_nome is then null. prioridade is a constant int 0 column. Rows are ordered
        ' by dtresolve, then by codigo.
        sSQL = "select ch_cabec.*,ch_tipo.descricao as tipo_descricao,ch_subtipo.descricao as subtipo_descricao,ch_status.descricao as status_descricao,ch_fecha.descricao as fecha_descricao,clientes.nome as cliente_nome,cast(0 as int) as prioridade from ch_cabec inner join ch_tipo on ch_cabec.cod_tipo=ch_tipo.codigo inner join ch_subtipo on ch_cabec.cod_subtipo=ch_subtipo.codigo inner join ch_status on ch_cabec.cod_status=ch_status.codigo inner join ch_fecha on ch_cabec.cod_fecha=ch_fecha.codigo left join clientes on ch_cabec.cod_cliente=clientes.codcli where ((ch_cabec.cod_usuario>=@pusuario1 and ch_cabec.cod_usuario<=@pusuario2) or (ch_cabec.cod_usuarioresolve>=@pusuario1 and ch_cabec.cod_usuarioresolve<=@pusuario2)) and ch_cabec.cod_status>=@pstatus1 and ch_cabec.cod_status<=@pstatus2 and dtresolve>=@pdata1 and dtresolve<=@pdata2" & SQLwhere & "order by ch_cabec.dtresolve,ch_cabec.codigo"
        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = sSQL
        cm.Parameters.Add("pusuario1", SqlDbType.Int)
        cm.Parameters.Add("pusuario2", SqlDbType.Int)
        cm.Parameters.Add("pstatus1", SqlDbType.Int)
        cm.Parameters.Add("pstatus2", SqlDbType.Int)
        ' SmallDateTime has minute precision and a limited range. An out-of-range date makes the
        ' query fail and lands in the catch below.
        cm.Parameters.Add("pdata1", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdata2", SqlDbType.SmallDateTime)
        ' The parameter is added only when the text contains @pcodigoclifor. This condition
        ' matches the branches that built SQLwhere.
        If wn_codcliente <> 0 Or wn_codfornecedor <> 0 Then
            cm.Parameters.Add("pcodigoclifor", SqlDbType.Int)
        End If

        cm.Parameters("pusuario1").Value = wn_usuario1
        cm.Parameters("pusuario2").Value = wn_usuario2
        cm.Parameters("pstatus1").Value = wn_status1
        cm.Parameters("pstatus2").Value = wn_status2
        cm.Parameters("pdata1").Value = wd_data1
        cm.Parameters("pdata2").Value = wd_data2
        If wn_codcliente <> 0 Then
            cm.Parameters("pcodigoclifor").Value = wn_codcliente
        Else
            If wn_codfornecedor <> 0 Then
                cm.Parameters("pcodigoclifor").Value = wn_codfornecedor
            End If
        End If

        Try
            ' The adapter opens and closes the connection itself because the connection is still
            ' closed, so this function never calls abrir_cnSQL or fechar_cn.
            da = New SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            ' Clearing the columns is how failure is signaled: this method has no mensagem or vf
            ' row, so callers can detect an error by the empty schema.
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Inserts a new ticket header and returns its identity in codigo. The ticket type decides
    ''' which party column is written, and wn_codcliente supplies the value of that column.
    ''' </summary>
    Public Function frmChamado_Incluir(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_tipo As Integer, ByVal wn_subtipo As Integer, ByVal wn_fecha As Integer, ByVal wd_dataresolve As Date, ByVal wn_usuarioresolve As Integer, ByVal wc_descricao As String, ByVal wn_codcliente As Integer, ByVal wn_status As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New dsRetornoWeb.retornoDataTable
        Dim mcodigo As Integer = 0
        Dim wn_transacao As Integer = 3 '1=cliente, 2=fornecedor, 3=sem cliente/fornecedor
        Dim sSQL As String
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)
        ' codigo stays 0 unless the insert succeeds and commits.
        retorno.Rows.Add()
        retorno(0)("codigo") = 0
        retorno(0)("mensagem") = ""
        retorno(0)("vf") = False

        ' Mapping: tipo 4 always writes cod_cliente, even when wn_codcliente is 0, so 0 is stored.
        ' Tipo 6 always writes cod_fornecedor. Any other type writes cod_cliente only when
        ' wn_codcliente is nonzero. Example: tipo 2 with client 15 stores cod_cliente 15, while
        ' tipo 2 with client 0 writes neither column.
        Select Case wn_tipo
            Case 4 'financeiro
                wn_transacao = 1
            Case 6 'importação
                wn_transacao = 2
            Case Else
                If wn_codcliente <> 0 Then
                    wn_transacao = 1
                End If
        End Select

        cm = New SqlCommand
        cm.Connection = cn
        Select Case wn_transacao
            Case 1
                ' The three statements differ only in the final column, which is cod_cliente,
                ' cod_fornecedor or none.
                cm.CommandText = "insert into ch_cabec (cod_usuario,cod_tipo,cod_subtipo,cod_status,cod_fecha,dtabre,dtresolve,dtoriginal,descricao,hrabre,cod_usuarioresolve,cod_usuariooriginal,cod_cliente) values (@pcod_usuario,@pcod_tipo,@pcod_subtipo,@pcod_status,@pcod_fecha,@pdtabre,@pdtresolve,@pdtoriginal,@pdescricao,@phrabre,@pcod_usuarioresolve,@pcod_usuariooriginal,@pcod_cliente)"
            Case 2
                cm.CommandText = "insert into ch_cabec (cod_usuario,cod_tipo,cod_subtipo,cod_status,cod_fecha,dtabre,dtresolve,dtoriginal,descricao,hrabre,cod_usuarioresolve,cod_usuariooriginal,cod_fornecedor) values (@pcod_usuario,@pcod_tipo,@pcod_subtipo,@pcod_status,@pcod_fecha,@pdtabre,@pdtresolve,@pdtoriginal,@pdescricao,@phrabre,@pcod_usuarioresolve,@pcod_usuariooriginal,@pcod_fornecedor)"
            Case 3
                cm.CommandText = "insert into ch_cabec (cod_usuario,cod_tipo,cod_subtipo,cod_status,cod_fecha,dtabre,dtresolve,dtoriginal,descricao,hrabre,cod_usuarioresolve,cod_usuariooriginal) values (@pcod_usuario,@pcod_tipo,@pcod_subtipo,@pcod_status,@pcod_fecha,@pdtabre,@pdtresolve,@pdtoriginal,@pdescricao,@phrabre,@pcod_usuarioresolve,@pcod_usuariooriginal)"
        End Select
        ' This is appended after the Select so that every variant returns the new identity.
        ' wn_transacao is always 1, 2 or 3 here, so CommandText is never empty.
        cm.CommandText = cm.CommandText & "; select cast(scope_identity() as int)"
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm.Parameters.Add("pcod_subtipo", SqlDbType.Int)
        cm.Parameters.Add("pcod_status", SqlDbType.Int)
        cm.Parameters.Add("pcod_fecha", SqlDbType.Int)
        cm.Parameters.Add("pdtabre", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtresolve", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtoriginal", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("phrabre", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_usuarioresolve", SqlDbType.Int)
        cm.Parameters.Add("pcod_usuariooriginal", SqlDbType.Int)
        ' The conditional parameter is added under the same wn_transacao cases that chose the
        ' statement, so each placeholder has a matching parameter.
        Select Case wn_transacao
            Case 1
                cm.Parameters.Add("pcod_cliente", SqlDbType.Int)
            Case 2
                cm.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        End Select
        cm.Parameters("pcod_usuario").Value = wn_usuario
        cm.Parameters("pcod_tipo").Value = wn_tipo
        cm.Parameters("pcod_subtipo").Value = wn_subtipo
        cm.Parameters("pcod_status").Value = wn_status
        cm.Parameters("pcod_fecha").Value = wn_fecha
        ' dtabre comes from Today through data12. dtresolve and dtoriginal both start from
        ' wd_dataresolve, and cod_usuariooriginal starts equal to cod_usuarioresolve, so the
        ' "original" columns initially mirror the current ones.
        cm.Parameters("pdtabre").Value = data12(Today)
        cm.Parameters("pdtresolve").Value = data12(wd_dataresolve)
        cm.Parameters("pdtoriginal").Value = data12(wd_dataresolve)
        cm.Parameters("pdescricao").Value = wc_descricao
        ' hrabre is stored as text: Hour and Minute of Now, each passed through strzeron with
        ' width 2 and joined with ":". The time is taken while the parameters are built, before
        ' the connection is opened.
        cm.Parameters("phrabre").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
        cm.Parameters("pcod_usuarioresolve").Value = wn_usuarioresolve
        cm.Parameters("pcod_usuariooriginal").Value = wn_usuarioresolve
        Select Case wn_transacao
            Case 1
                cm.Parameters("pcod_cliente").Value = wn_codcliente
            Case 2
                ' For the supplier variant, the supplier code arrives in the same wn_codcliente
                ' argument.
                cm.Parameters("pcod_fornecedor").Value = wn_codcliente
        End Select

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno(0)("codigo") = 0
            retorno(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The identity is known only after ExecuteScalar returns. It is copied into codigo
            ' only after the commit succeeds.
            mcodigo = cm.ExecuteScalar()
            tr.Commit()
            fechar_cn(cn)
            retorno(0)("codigo") = mcodigo
            retorno(0)("mensagem") = ""
            retorno(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                retorno(0)("codigo") = 0
                retorno(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno(0)("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                retorno(0)("codigo") = 0
                retorno(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno(0)("vf") = False
            End Try
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Changes only the description of ticket wn_codigo. A codigo that matches no row still commits
    ''' and returns vf True.
    ''' </summary>
    Public Function frmChamado_Alterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New dsRetornoWeb.retornoDataTable
        Dim sSQL As String
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)
        retorno.Rows.Add()
        retorno(0)("mensagem") = ""
        retorno(0)("vf") = False

        sSQL = "update ch_cabec set descricao=@pdescricao where codigo=@pcodigo"
        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = sSQL
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pdescricao").Value = wc_descricao
        cm.Parameters("pcodigo").Value = wn_codigo

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The transaction wraps a single statement and adds no atomicity beyond it. It follows
            ' the same open-execute-commit sequence as the other writers.
            cm.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            retorno(0)("mensagem") = ""
            retorno(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                retorno(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno(0)("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                retorno(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno(0)("vf") = False
            End Try
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Deletes a ticket together with its movement rows. Both deletes run in one transaction, so a
    ''' failure in either leaves both tables unchanged.
    ''' </summary>
    Public Function frmChamado_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New dsRetornoWeb.retornoDataTable
        Dim sSQL, SQLm As String
        Dim cm, cmm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)
        retorno.Rows.Add()
        retorno(0)("mensagem") = ""
        retorno(0)("vf") = False

        sSQL = "delete from ch_cabec where codigo=@pcodigo"
        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = sSQL
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo

        ' Movements are linked to the header through cod_chamado, which gets the same value as the
        ' header's codigo.
        SQLm = "delete from ch_movimento where cod_chamado=@pcod_chamado"
        cmm = New SqlCommand
        cmm.Connection = cn
        cmm.CommandText = SQLm
        cmm.Parameters.Add("pcod_chamado", SqlDbType.Int)
        cmm.Parameters("pcod_chamado").Value = wn_codigo

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
            cmm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno(0)("vf") = False
            Return retorno
        End Try

        Try
            ' The movement rows are removed before the header. A failure on the header delete
            ' rolls back the movement deletion as well.
            cmm.ExecuteNonQuery()
            cm.ExecuteNonQuery()
            ' A nonexistent codigo deletes nothing and still commits with vf True, because neither
            ' row count is checked.
            tr.Commit()
            fechar_cn(cn)
            retorno(0)("mensagem") = ""
            retorno(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                retorno(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno(0)("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                retorno(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno(0)("vf") = False
            End Try
        End Try

        Return retorno

    End Function

End Module
