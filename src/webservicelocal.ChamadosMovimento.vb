' Server-side data routines for tickets, covering their movement entries, the header row in
' ch_cabec, ticket types and subtypes, a colour code for one user's open tickets, and a client
' list. Each write routine builds its parameterized SqlCommands first. It then opens the
' connection through abrir_cnSQL, starts one transaction, binds every command to it, runs the
' commands in a fixed order, and commits or rolls back before closing with fechar_cn. Results go
' back as a one-row dsRetornoWeb.retornoDataTable whose "vf" flag marks success and whose
' "mensagem" carries an error text; frmCoresChamados returns an integer code instead. The routines
' share no state, and each gets its own connection string from string_conexao with the wc_registro
' argument.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Records a new movement on ticket wn_codigochamado and, in the same transaction, rewrites the
    ''' header's status, resolve date, resolving user and subtype. When wl_atualizarcabec is True it
    ''' also copies the description onto the header. On success "codigo" holds the new movement's
    ''' key; on any failure it is 0.
    ''' </summary>
    Public Function frmChamadoMovimento_Incluir(ByVal wc_registro As String,
                                                ByVal wn_codigochamado As Integer,
                                                ByVal wc_descricao As String,
                                                ByVal wn_usuariocadastro As Integer,
                                                ByVal wn_usuarioatual As Integer,
                                                ByVal wn_usuarioantes As Integer,
                                                ByVal wd_dtatual As Date,
                                                ByVal wd_dtantes As Date,
                                                ByVal wn_codstatus As Integer,
                                                ByVal wl_atualizarcabec As Boolean,
                                                ByVal wn_codsubtipo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' The return row is created before any database work, so every exit path, including the
        ' early connection failure, has row 0 to fill.
        Dim tab_retorno As New dsRetornoWeb.retornoDataTable
        tab_retorno.Rows.Add()
        tab_retorno.Rows(0)("codigo") = 0
        tab_retorno.Rows(0)("mensagem") = ""
        tab_retorno.Rows(0)("vf") = False
        Dim cmd0 As New SqlCommand
        Dim cmd1 As New SqlCommand
        Dim cmd2 As New SqlCommand
        Dim transacao As SqlTransaction
        '
        cmd0.Connection = cn
        ' Insert and select run as one batch, and scope_identity only sees identities created in
        ' this batch's scope, so identities from triggers on ch_movimento are not returned; the
        ' cast makes ExecuteScalar yield an integer.
        cmd0.CommandText = "insert into ch_movimento (cod_chamado,dtmovimento,hrmovimento,descricao,cod_usuario,cod_usuarioatual,cod_usuarioantes,dtatual,dtantes) values (@pcod_chamado,@pdtmovimento,@phrmovimento,@pdescricao,@pcod_usuario,@pcod_usuarioatual,@pcod_usuarioantes,@pdtatual,@pdtantes); select cast(scope_identity() as int)"
        cmd0.Parameters.Add("pcod_chamado", SqlDbType.Int)
        cmd0.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmd0.Parameters.Add("phrmovimento", SqlDbType.VarChar)
        cmd0.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd0.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd0.Parameters.Add("pcod_usuarioatual", SqlDbType.Int)
        cmd0.Parameters.Add("pcod_usuarioantes", SqlDbType.Int)
        cmd0.Parameters.Add("pdtatual", SqlDbType.SmallDateTime)
        cmd0.Parameters.Add("pdtantes", SqlDbType.SmallDateTime)
        cmd0.Parameters("pcod_chamado").Value = wn_codigochamado
        ' The movement date and hour come from the clock at call time, not from the caller;
        ' wd_dtatual and wd_dtantes go into their own columns.
        cmd0.Parameters("pdtmovimento").Value = data12(Today)
        ' The hour column is text, built from the hour and minute of Now, each passed through
        ' strzeron with width 2 and joined by a colon.
        cmd0.Parameters("phrmovimento").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
        cmd0.Parameters("pdescricao").Value = wc_descricao
        cmd0.Parameters("pcod_usuario").Value = wn_usuariocadastro
        cmd0.Parameters("pcod_usuarioatual").Value = wn_usuarioatual
        cmd0.Parameters("pcod_usuarioantes").Value = wn_usuarioantes
        cmd0.Parameters("pdtatual").Value = data12(wd_dtatual)
        cmd0.Parameters("pdtantes").Value = data12(wd_dtantes)
        '
        cmd1.Connection = cn
        ' This header update always runs, whatever wl_atualizarcabec says. dtresolve takes
        ' wd_dtatual and cod_usuarioresolve takes wn_usuarioatual, so the header follows the user
        ' and date given with the latest movement.
        cmd1.CommandText = "update ch_cabec set cod_status=@pcod_status,dtresolve=@pdtresolve,cod_usuarioresolve=@pcod_usuarioresolve,cod_subtipo=@pcod_subtipo where codigo=@pcodigo"
        cmd1.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd1.Parameters.Add("pdtresolve", SqlDbType.SmallDateTime)
        cmd1.Parameters.Add("pcod_usuarioresolve", SqlDbType.Int)
        cmd1.Parameters.Add("pcod_subtipo", SqlDbType.Int)
        cmd1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd1.Parameters("pcod_status").Value = wn_codstatus
        cmd1.Parameters("pdtresolve").Value = data12(wd_dtatual)
        cmd1.Parameters("pcod_usuarioresolve").Value = wn_usuarioatual
        cmd1.Parameters("pcod_subtipo").Value = wn_codsubtipo
        cmd1.Parameters("pcodigo").Value = wn_codigochamado
        '
        cmd2.Connection = cn
        cmd2.CommandText = "update ch_cabec set descricao=@pdescricao where codigo=@pcodigo"
        cmd2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd2.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Mid keeps at most the first 1000 characters for the header, while the movement row gets
        ' the full text. Example: a 1500-character description lands whole in ch_movimento and as
        ' its first 1000 characters in ch_cabec; a 20-character one is copied unchanged.
        cmd2.Parameters("pdescricao").Value = Mid(wc_descricao, 1, 1000)
        cmd2.Parameters("pcodigo").Value = wn_codigochamado
        '
        Dim wn_codigomovimento As Integer = 0
        '
        Try
            ' Opening and BeginTransaction share one Try, so a failure in either returns the fixed
            ' connection message with codigo 0 before any command runs.
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd0.Transaction = transacao
            cmd1.Transaction = transacao
            cmd2.Transaction = transacao
        Catch ex As Exception
            '
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("codigo") = 0
            tab_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tab_retorno.Rows(0)("vf") = False
            '
            Return tab_retorno
            '
        End Try
        '
        Try
            '
            ' The insert returns the code of the row just written. That value goes back to the
            ' caller in "codigo".
            wn_codigomovimento = CInt(cmd0.ExecuteScalar)
            ' All three commands share the transaction. If this header update fails after the
            ' insert, the rollback also removes the new movement row.
            cmd1.ExecuteNonQuery()
            If wl_atualizarcabec = True Then
                cmd2.ExecuteNonQuery()
            End If
            ' Commit comes before fechar_cn, because closing a SqlConnection with a pending
            ' transaction rolls that transaction back.
            transacao.Commit()
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("codigo") = wn_codigomovimento
            tab_retorno.Rows(0)("mensagem") = ""
            tab_retorno.Rows(0)("vf") = True
            '
        Catch ex As Exception
            ' A nested Try guards the rollback itself. If Rollback throws, for example on a broken
            ' connection, the caller gets the fixed communication message instead of the formatted
            ' error text.
            Try
                transacao.Rollback()
                fechar_cn(cn)
                tab_retorno.Rows(0)("codigo") = 0
                ' The exception text goes through mensagem_erro_comum together with the registry
                ' argument and True, and its output is what the caller sees.
                tab_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tab_retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tab_retorno.Rows(0)("codigo") = 0
                tab_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tab_retorno.Rows(0)("vf") = False
            Finally
            End Try
        Finally
        End Try
        '
        Return tab_retorno
        '
    End Function

    ''' <summary>
    ''' Deletes one movement row and sets its ticket header to status 1 with the given resolve date
    ''' and resolving user, both in one transaction. Nothing here checks that the movement belongs
    ''' to wn_codigochamado, because the two codes are used independently. Unlike the insert
    ''' routine, this one never sets "codigo" in the return row.
    ''' </summary>
    Public Function frmChamado_ExcluirMovimento(ByVal wc_registro As String,
                                                ByVal wn_codigomovimento As Integer,
                                                ByVal wn_codigochamado As Integer,
                                                ByVal wn_usuarioresolve As Integer,
                                                ByVal wd_dtresolve As Date) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tab_retorno As New dsRetornoWeb.retornoDataTable
        tab_retorno.Rows.Add()
        tab_retorno.Rows(0)("mensagem") = ""
        tab_retorno.Rows(0)("vf") = False
        Dim cmd0 As New SqlCommand
        Dim cmd1 As New SqlCommand
        '
        cmd0.Connection = cn
        cmd0.CommandText = "delete from ch_movimento where codigo=@pcodigo"
        cmd0.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd0.Parameters("pcodigo").Value = wn_codigomovimento
        '
        cmd1.Connection = cn
        cmd1.CommandText = "update ch_cabec set cod_status=@pcod_status,dtresolve=@pdtresolve,cod_usuarioresolve=@pcod_usuarioresolve where codigo=@pcodigo"
        cmd1.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd1.Parameters.Add("pdtresolve", SqlDbType.SmallDateTime)
        cmd1.Parameters.Add("pcod_usuarioresolve", SqlDbType.Int)
        cmd1.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Status is the literal 1, the value frmCoresChamados filters on for open tickets,
        ' whatever status the header held before.
        cmd1.Parameters("pcod_status").Value = 1
        cmd1.Parameters("pdtresolve").Value = data12(wd_dtresolve)
        cmd1.Parameters("pcod_usuarioresolve").Value = wn_usuarioresolve
        cmd1.Parameters("pcodigo").Value = wn_codigochamado
        '
        Dim transaction As SqlTransaction
        '
        Try
            abrir_cnSQL(cn)
            transaction = cn.BeginTransaction
            cmd1.Transaction = transaction
            cmd0.Transaction = transaction
        Catch ex As Exception
            '
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tab_retorno.Rows(0)("vf") = False
            '
            Return tab_retorno
            '
        End Try
        '
        Try
            '
            cmd0.ExecuteNonQuery()
            ' The delete runs before the header update, and a failure in either rolls both back.
            ' Zero affected rows, such as an unknown movement code, is not an error and still
            ' yields vf True.
            cmd1.ExecuteNonQuery()
            transaction.Commit()
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = ""
            tab_retorno.Rows(0)("vf") = True
            '
        Catch ex As Exception
            Try
                transaction.Rollback()
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tab_retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tab_retorno.Rows(0)("vf") = False
            Finally
            End Try
        Finally
        End Try
        '
        Return tab_retorno
        '
    End Function

    ''' <summary>
    ''' Returns a colour code for the earliest resolve date among the matching open tickets. The
    ''' code is 0 on any database failure, 1 when no row matches, 2 when that date is after today, 3
    ''' when it is today and 4 when it is before today.
    ''' </summary>
    Public Function frmCoresChamados(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wl_avisochamadoinicial As Boolean) As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim listarchamandos As Integer = 0
        Dim cmd As SqlCommand = New SqlCommand
        cmd.Connection = cn
        '
        If wl_avisochamadoinicial = True Then
            'usado para os chamados em aberto para o usuario logado e de CS para usuario externo
            cmd.CommandText = "select top 1 dtresolve from ch_cabec where (cod_usuarioresolve=@pcod_usuario and cod_status=1 and cod_fecha=1) or (cod_status=1 and cod_fecha=2) order by dtresolve"
        Else
            'usado para contador quando o usuario loga com chamado em aberto
            cmd.CommandText = "select top 1 dtresolve from ch_cabec where cod_usuarioresolve=@pcod_usuario and cod_status=1 order by dtresolve"
        End If
        ' Both query texts use @pcod_usuario, so the parameter is added once after the branch. In
        ' the first query the cod_fecha=2 branch ignores the user, so open tickets of any user
        ' with that flag also count.
        cmd.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd.Parameters("pcod_usuario").Value = wn_codusuario
        '
        Dim transaction As SqlTransaction
        Dim dtresolve As Date
        Dim vf_dtresolve As Boolean = False
        Dim reader As SqlDataReader
        '
        Try
            abrir_cnSQL(cn)
            ' The single read runs inside a transaction that is committed afterwards. A failure
            ' while opening or starting it returns 0, the same code as a failed read.
            transaction = cn.BeginTransaction
            cmd.Transaction = transaction
        Catch ex As Exception
            '
            fechar_cn(cn)
            '
            Return 0
            '
        End Try
        Try
            '
            reader = cmd.ExecuteReader
            ' Ascending order plus top 1 means the row read carries the earliest dtresolve, and
            ' only that one date decides the colour.
            If reader.Read Then
                dtresolve = reader.GetDateTime(0)
                vf_dtresolve = True
            End If
            ' The reader is closed before Commit because a SqlConnection refuses further commands,
            ' Commit included, while a data reader on it is open.
            reader.Close()
            If vf_dtresolve = True Then
                ' Both dates pass through data12 before the comparison. Example with today as the
                ' 10th: an earliest date on the 12th gives 2, one on the 8th gives 4, and one on
                ' the 10th gives 3.
                If data12(dtresolve) > data12(Today) Then
                    '
                    listarchamandos = 2 'bolinha amarela
                    '
                ElseIf data12(dtresolve) < data12(Today) Then
                    '
                    listarchamandos = 4 'bolinha vermelha
                    '
                Else
                    '
                    listarchamandos = 3 'bolinha azul
                    '
                End If
            Else
                ' No matching row means the filter found no open ticket, which is coded 1 and is
                ' distinct from the 0 of a failure.
                listarchamandos = 1 'bolinha verde
            End If
            '
            transaction.Commit()
            fechar_cn(cn)
            '
        Catch ex As Exception
            Try
                ' The reader is closed only when it exists and is still open, so it does not block
                ' the rollback below.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                transaction.Rollback()
                fechar_cn(cn)
                Return 0
            Catch ex1 As Exception
                fechar_cn(cn)
                Return 0
            Finally
            End Try
        Finally
        End Try
        '
        Return listarchamandos
        '
    End Function

    ''' <summary>
    ''' Rewrites the description of movement wn_codigo. When wl_aterarcabec is True, it also copies
    ''' the first 1000 characters onto header wn_codigocabec. Both run in one transaction, so a
    ''' failure in either leaves both rows as they were.
    ''' </summary>
    Public Function frmChamadoMovimento_Alterar(ByVal wc_registro As String,
                                                ByVal wn_codigo As Integer,
                                                ByVal wc_descricao As String,
                                                ByVal wn_codigocabec As Integer,
                                                ByVal wl_aterarcabec As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tab_retorno As New dsRetornoWeb.retornoDataTable
        tab_retorno.Rows.Add()
        tab_retorno.Rows(0)("mensagem") = ""
        tab_retorno.Rows(0)("vf") = False
        Dim cmd0 As New SqlCommand
        Dim cmd1 As New SqlCommand
        Dim transacao As SqlTransaction
        '
        cmd0.Connection = cn
        cmd0.CommandText = "update ch_movimento set descricao=@pdescricao where codigo=@pcodigo"
        cmd0.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd0.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd0.Parameters("pdescricao").Value = wc_descricao
        cmd0.Parameters("pcodigo").Value = wn_codigo
        '
        cmd1.Connection = cn
        cmd1.CommandText = "update ch_cabec set descricao=@pdescricao where codigo=@pcodigo"
        cmd1.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd1.Parameters.Add("pcodigo", SqlDbType.Int)
        ' This is the same 1000-character cut as in the insert routine, while the movement row
        ' receives the full text through cmd0.
        cmd1.Parameters("pdescricao").Value = Mid(wc_descricao, 1, 1000)
        cmd1.Parameters("pcodigo").Value = wn_codigocabec

        '
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd0.Transaction = transacao
            cmd1.Transaction = transacao
        Catch ex As Exception
            '
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tab_retorno.Rows(0)("vf") = False
            '
            Return tab_retorno
            '
        End Try
        '
        Try
            '
            cmd0.ExecuteNonQuery()
            ' With the flag False only the movement row changes, and cmd1 is built but not
            ' executed.
            If wl_aterarcabec = True Then
                cmd1.ExecuteNonQuery()
            End If
            transacao.Commit()
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = ""
            tab_retorno.Rows(0)("vf") = True
            '
        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tab_retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tab_retorno.Rows(0)("vf") = False
            Finally
            End Try
        Finally
        End Try
        '
        Return tab_retorno
        '
    End Function

    ''' <summary>
    ''' Adds or renames a ticket type keyed by the caller-supplied wn_codigo. A wc_operacao equal to
    ''' "I" inserts the type plus a companion subtype; any other value takes the rename path through
    ''' cmd2.
    ''' </summary>
    Public Function frmChamadoTipo_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tab_retorno As New dsRetornoWeb.retornoDataTable
        tab_retorno.Rows.Add()
        tab_retorno.Rows(0)("mensagem") = ""
        tab_retorno.Rows(0)("vf") = False
        Dim cmd0 As New SqlCommand
        Dim cmd1 As New SqlCommand
        Dim cmd2 As New SqlCommand
        Dim transacao As SqlTransaction
        '
        cmd0.Connection = cn
        ' The type code is not generated by the database; the caller supplies it for both the
        ' insert and the update.
        cmd0.CommandText = "insert into ch_tipo (codigo,descricao) values (@pcodigo,@pdescricao)"
        cmd0.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd0.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd0.Parameters("pcodigo").Value = wn_codigo
        cmd0.Parameters("pdescricao").Value = wc_descricao
        '
        cmd1.Connection = cn
        cmd1.CommandText = "insert into ch_subtipo (cod_tipo,descricao) values (@pcod_tipo,@pdescricao)"
        cmd1.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd1.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd1.Parameters("pcod_tipo").Value = wn_codigo
        ' Each new type gets one subtype described "OUTROS" under the same code, so a freshly
        ' created type already has a subtype to choose.
        cmd1.Parameters("pdescricao").Value = "OUTROS"
        '
        cmd2.Connection = cn
        cmd2.CommandText = "update ch_tipo set descricao=@pdescricao where codigo=@pcodigo"
        cmd2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd2.Parameters("pdescricao").Value = wc_descricao
        cmd2.Parameters("pcodigo").Value = wn_codigo
        '
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd0.Transaction = transacao
            cmd1.Transaction = transacao
            cmd2.Transaction = transacao
        Catch ex As Exception
            '
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tab_retorno.Rows(0)("vf") = False
            '
            Return tab_retorno
            '
        End Try
        '
        Try
            '
            If wc_operacao = "I" Then
                ' The type is inserted first, then the subtype that points at its code. The shared
                ' transaction removes the type again if the subtype insert fails.
                cmd0.ExecuteNonQuery()
                cmd1.ExecuteNonQuery()
            Else
                ' The rename path does not touch ch_subtipo. If no type has wn_codigo, zero rows
                ' change and vf still comes back True.
                cmd2.ExecuteNonQuery()
            End If
            '
            transacao.Commit()
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = ""
            tab_retorno.Rows(0)("vf") = True
            '
        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tab_retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tab_retorno.Rows(0)("vf") = False
            Finally
            End Try
        Finally
        End Try
        '
        Return tab_retorno
        '
    End Function

    ''' <summary>
    ''' Removes a ticket type together with all its subtypes in one transaction, so either both
    ''' deletes take effect or neither does.
    ''' </summary>
    Public Function frmChamadoTipo_Excluir(ByVal wc_registro As String, ByVal wn_codigotipo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tab_retorno As New dsRetornoWeb.retornoDataTable
        tab_retorno.Rows.Add()
        tab_retorno.Rows(0)("mensagem") = ""
        tab_retorno.Rows(0)("vf") = False
        Dim cmd0 As New SqlCommand
        Dim cmd1 As New SqlCommand
        Dim transacao As SqlTransaction
        '
        cmd0.Connection = cn
        cmd0.CommandText = "delete from ch_tipo where codigo=@pcodigo"
        cmd0.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd0.Parameters("pcodigo").Value = wn_codigotipo
        '
        cmd1.Connection = cn
        cmd1.CommandText = "delete from ch_subtipo where cod_tipo=@pcod_tipo"
        cmd1.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd1.Parameters("pcod_tipo").Value = wn_codigotipo
        '
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd0.Transaction = transacao
            cmd1.Transaction = transacao
        Catch ex As Exception
            '
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tab_retorno.Rows(0)("vf") = False
            '
            Return tab_retorno
            '
        End Try
        '
        Try
            '
            cmd1.ExecuteNonQuery()
            cmd0.ExecuteNonQuery()
            transacao.Commit()
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = ""
            tab_retorno.Rows(0)("vf") = True
            '
        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tab_retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tab_retorno.Rows(0)("vf") = False
            Finally
            End Try
        Finally
        End Try
        '
        Return tab_retorno
        '
    End Function

    ''' <summary>
    ''' Changes only the subtype of ticket wn_codigochamado and leaves status, dates and description
    ''' alone. It is a single statement wrapped in the same transaction and return-row pattern as
    ''' the other writers.
    ''' </summary>
    Public Function frmChamado_AlterarSubTipo(ByVal wc_registro As String, ByVal wn_codigochamado As Integer, ByVal wn_codigosubtipo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tab_retorno As New dsRetornoWeb.retornoDataTable
        tab_retorno.Rows.Add()
        tab_retorno.Rows(0)("mensagem") = ""
        tab_retorno.Rows(0)("vf") = False
        Dim cmd0 As New SqlCommand
        Dim transacao As SqlTransaction
        '
        cmd0.Connection = cn
        cmd0.CommandText = "update ch_cabec set cod_subtipo=@pcod_subtipo where codigo=@pcodigo"
        cmd0.Parameters.Add("pcod_subtipo", SqlDbType.Int)
        cmd0.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd0.Parameters("pcod_subtipo").Value = wn_codigosubtipo
        cmd0.Parameters("pcodigo").Value = wn_codigochamado
        '
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmd0.Transaction = transacao
        Catch ex As Exception
            '
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tab_retorno.Rows(0)("vf") = False
            '
            Return tab_retorno
            '
        End Try
        '
        Try
            '
            cmd0.ExecuteNonQuery()
            ' Success is reported whenever the statement runs, even if no header has that code,
            ' because the affected-row count is not read.
            transacao.Commit()
            fechar_cn(cn)
            '
            tab_retorno.Rows(0)("mensagem") = ""
            tab_retorno.Rows(0)("vf") = True
            '
        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tab_retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tab_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tab_retorno.Rows(0)("vf") = False
            Finally
            End Try
        Finally
        End Try
        '
        Return tab_retorno
        '
    End Function

    ''' <summary>
    ''' Returns every client row ordered by name as a plain DataTable named "retorno", not a
    ''' retornoDataTable, so there is no "vf" or "mensagem" for the caller to test.
    ''' </summary>
    Public Function dsCliente_clientes(ByVal wc_registro As String) As DataTable
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cmd As SqlCommand = New SqlCommand
        '
        cmd.Connection = cn
        cmd.CommandText = "SELECT * FROM clientes ORDER BY nome"
        '
        Try
            ' The connection is not opened here because SqlDataAdapter.Fill opens a closed
            ' connection itself and closes it again when done.
            da = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            ' On failure the columns are cleared, so the caller sees a failed load as a table with
            ' no columns rather than as an exception.
            dt.Columns.Clear()
        End Try
        '
        Return dt
        '
    End Function

End Module
