' Changes rows in the mail_painel and mail_texto tables of the database chosen by wc_registro.
' Each public function follows the same steps: it builds a one-row result table with mensagem and
' vf, prepares parameterized commands, opens the connection and begins a transaction, runs the
' commands, then commits and closes. If the connection cannot be opened, the caller gets a fixed
' connection message. A failure during execution is rolled back and reported through
' mensagem_erro_comum, and if the rollback itself throws, a fixed communication message is
' returned instead. Nothing is shared between calls, since each call creates and closes its own
' connection and commands.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Sets cod_status to 4 on every mail_painel row whose codigo appears in tbLista, all inside
    ''' one transaction, so either every listed row changes or none do. An empty tbLista runs no
    ''' statement, commits, and still returns vf True.
    ''' </summary>
    Public Function frmPainelEnvio_cancelar(ByVal wc_registro As String, ByVal tbLista As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        ' The result row starts out as a failure, so any path that does not reach the success
        ' assignments reports vf False.
        Dim dtRetorno As DataTable = New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        cmd.CommandText = "update mail_painel " &
                            "set cod_status=4 " &
                            "where codigo=@pcodigo"
        ' The parameter is added once and only its Value changes inside the loop, so the same
        ' command is reused for every row.
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            ' When a connection has a pending local transaction, ADO.NET rejects commands whose
            ' Transaction property is not set. For that reason the command is bound to the
            ' transaction immediately.
            trans = cn.BeginTransaction
            cmd.Transaction = trans
        Catch ex As Exception
            ' This branch is reached when opening the connection or beginning the transaction
            ' fails. The connection is closed, and a fixed text is returned in place of the
            ' exception message.
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try

        Dim n As Integer

        Try

            For n = 0 To tbLista.Rows.Count - 1

                With tbLista.Rows(n)

                    ' The codigo column is read from each row. A value that cannot be used as an
                    ' int makes the statement throw, and the whole batch is then rolled back.
                    cmd.Parameters("pcodigo").Value = .Item("codigo")

                    cmd.ExecuteNonQuery()

                End With

            Next

            ' Commit is reached only after every row has executed without an exception.
            Call trans.Commit()

            Call fechar_cn(cn)

            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                ' Rollback undoes the rows already updated in this batch. For example, if the
                ' third of five rows throws, the first two are restored.
                Call trans.Rollback()
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                ' Rollback can itself throw, for example when the connection is already gone. The
                ' connection is still closed, and a fixed message replaces the exception details.
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dtRetorno

    End Function

    ''' <summary>
    ''' Deletes the mail_painel rows listed by codigo in tbLista, using the same all-or-nothing
    ''' transaction and the same error handling as the cancel routine.
    ''' </summary>
    Public Function frmPainelEnvio_excluir(ByVal wc_registro As String, ByVal tbLista As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As DataTable = New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        cmd.CommandText = "delete from mail_painel " &
                            "where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmd.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try

        Dim n As Integer

        Try

            For n = 0 To tbLista.Rows.Count - 1

                With tbLista.Rows(n)

                    ' A codigo that matches no row deletes nothing and does not count as an error.
                    cmd.Parameters("pcodigo").Value = .Item("codigo")

                    cmd.ExecuteNonQuery()

                End With

            Next

            Call trans.Commit()

            Call fechar_cn(cn)

            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                Call trans.Rollback()
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dtRetorno

    End Function

    ''' <summary>
    ''' Writes a new status and event stamp to each mail_painel row in tbAtualiza. cod_status,
    ''' dtevento and hrevento come from each row, while cod_usuarioevento is set to the same
    ''' wn_usuario for every row.
    ''' </summary>
    Public Function frmPainelEnvio_atualiza_status(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal tbAtualiza As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As DataTable = New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        cmd.CommandText = "update mail_painel " &
                            "set cod_status=@pcod_status," &
                            "cod_usuarioevento=@pcod_usuarioevento," &
                            "dtevento=@pdtevento," &
                            "hrevento=@phrevento " &
                            "where codigo=@pcodigo"
        cmd.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd.Parameters.Add("pcod_usuarioevento", SqlDbType.Int)
        ' dtevento is sent as SmallDateTime, and each row's value is passed through data12 before
        ' it is assigned.
        cmd.Parameters.Add("pdtevento", SqlDbType.SmallDateTime)
        ' hrevento is a VarChar parameter, so the row's value is sent as text rather than as a
        ' time type.
        cmd.Parameters.Add("phrevento", SqlDbType.VarChar)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmd.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try

        Dim n As Integer

        Try

            For n = 0 To tbAtualiza.Rows.Count - 1

                With tbAtualiza.Rows(n)

                    cmd.Parameters("pcod_status").Value = .Item("cod_status")
                    ' The event user comes from the caller's argument and never from the row, so a
                    ' batch cannot record different users.
                    cmd.Parameters("pcod_usuarioevento").Value = wn_usuario
                    cmd.Parameters("pdtevento").Value = data12(.Item("dtevento"))
                    cmd.Parameters("phrevento").Value = .Item("hrevento")
                    cmd.Parameters("pcodigo").Value = .Item("codigo")

                    cmd.ExecuteNonQuery()

                End With

            Next

            Call trans.Commit()

            Call fechar_cn(cn)

            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                Call trans.Rollback()
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dtRetorno

    End Function

    ''' <summary>
    ''' Sets the ativo flag of one mail_texto row. With a single statement, the parameter values can
    ''' be filled before the connection is opened. A codigo that matches no row changes nothing and
    ''' still returns vf True.
    ''' </summary>
    Public Function frmMailTexto_status(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As DataTable = New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        cmd.CommandText = "update mail_texto " &
                            "set ativo=@pativo " &
                            "where codigo=@pcodigo"
        cmd.Parameters.Add("pativo", SqlDbType.Bit)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        cmd.Parameters("pativo").Value = wl_ativo
        cmd.Parameters("pcodigo").Value = wn_codigo

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmd.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try

        Try

            ' Only one statement runs, yet it still goes through a transaction so that it shares
            ' the commit and rollback handling of the other routines.
            cmd.ExecuteNonQuery()

            Call trans.Commit()

            Call fechar_cn(cn)

            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                Call trans.Rollback()
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dtRetorno

    End Function

    ''' <summary>
    ''' Deletes one mail_texto row by codigo. The outcome is reported the same way as in the other
    ''' routines, and a code with no matching row is still reported as success.
    ''' </summary>
    Public Function frmMailTexto_excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As DataTable = New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        cmd.CommandText = "delete from mail_texto " &
                            "where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        cmd.Parameters("pcodigo").Value = wn_codigo

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmd.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            Return dtRetorno
        End Try

        Try

            cmd.ExecuteNonQuery()

            Call trans.Commit()

            Call fechar_cn(cn)

            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                Call trans.Rollback()
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return dtRetorno

    End Function

    ''' <summary>
    ''' Saves a mail_texto row. A wn_codigo of 0 inserts a new row with ativo forced to 1, and any
    ''' other value updates the row with that codigo. The resulting codigo is returned in the result
    ''' row's codigo column.
    ''' </summary>
    Public Function frmMailTexto_salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wc_assunto As String, ByVal wc_titulo As String, ByVal wc_texto As String, ByVal wc_alinhamento As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dtRetorno As DataTable = New dsRetornoWeb.retornoDataTable
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0).Item("mensagem") = ""
        dtRetorno.Rows(0).Item("vf") = False
        ' A codigo of 0 in the result means nothing was saved. Only the success path writes a real
        ' code here.
        dtRetorno.Rows(0).Item("codigo") = 0

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        ' The insert and the identity query are sent as one batch. scope_identity returns the
        ' identity created by this insert, and the cast makes ExecuteScalar return an Integer.
        cmd.CommandText = "insert into mail_texto (cod_tipo,assunto,titulo,texto,ativo,alinhamento) " &
                          "values (@pcod_tipo,@passunto,@ptitulo,@ptexto,1,@palinhamento); " &
                          "select cast(scope_identity() as int)"
        cmd.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd.Parameters.Add("passunto", SqlDbType.VarChar)
        cmd.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmd.Parameters.Add("ptexto", SqlDbType.VarChar)
        cmd.Parameters.Add("palinhamento", SqlDbType.VarChar)

        cmd.Parameters("pcod_tipo").Value = wn_tipo
        cmd.Parameters("passunto").Value = wc_assunto
        cmd.Parameters("ptitulo").Value = wc_titulo
        cmd.Parameters("ptexto").Value = wc_texto
        cmd.Parameters("palinhamento").Value = wc_alinhamento

        ' Both commands are prepared up front, but only one of them runs. The update does not
        ' touch ativo, so a flag set through frmMailTexto_status is kept when the text is edited.
        Dim cmd_update As New SqlCommand

        cmd_update.Connection = cn
        cmd_update.CommandText = "update mail_texto set cod_tipo=@pcod_tipo,assunto=@passunto,titulo=@ptitulo,texto=@ptexto,alinhamento=@palinhamento where codigo=@pcodigo"
        cmd_update.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd_update.Parameters.Add("passunto", SqlDbType.VarChar)
        cmd_update.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmd_update.Parameters.Add("ptexto", SqlDbType.VarChar)
        cmd_update.Parameters.Add("palinhamento", SqlDbType.VarChar)
        cmd_update.Parameters.Add("pcodigo", SqlDbType.Int)

        cmd_update.Parameters("pcod_tipo").Value = wn_tipo
        cmd_update.Parameters("passunto").Value = wc_assunto
        cmd_update.Parameters("ptitulo").Value = wc_titulo
        cmd_update.Parameters("ptexto").Value = wc_texto
        cmd_update.Parameters("palinhamento").Value = wc_alinhamento
        cmd_update.Parameters("pcodigo").Value = wn_codigo

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmd.Transaction = trans
            ' Both commands are bound to the transaction because the branch below can run either
            ' one.
            cmd_update.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dtRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0).Item("vf") = False
            dtRetorno.Rows(0).Item("codigo") = 0
            Return dtRetorno
        End Try

        Try

            ' For example, wn_codigo 0 runs the insert, and a returned 57 becomes the reported
            ' code. wn_codigo 12 runs the update and reports 12 even if no row had that code.
            If wn_codigo = 0 Then

                ' The insert returns the codigo generated for its own row, so concurrent saves of
                ' the same cod_tipo each get back their own code.
                wn_codigo = CInt(cmd.ExecuteScalar)

            Else

                cmd_update.ExecuteNonQuery()

            End If

            Call trans.Commit()

            Call fechar_cn(cn)

            dtRetorno.Rows(0).Item("mensagem") = ""
            dtRetorno.Rows(0).Item("vf") = True
            ' On success the result carries the generated code for an insert, or the caller's own
            ' code for an update.
            dtRetorno.Rows(0).Item("codigo") = wn_codigo

        Catch ex As Exception
            Try
                Call trans.Rollback()
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtRetorno.Rows(0).Item("vf") = False
                ' On failure codigo is reset to 0, even for an update, so the caller cannot
                ' mistake the text for saved.
                dtRetorno.Rows(0).Item("codigo") = 0
            Catch ex2 As Exception
                Call fechar_cn(cn)
                dtRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0).Item("vf") = False
                dtRetorno.Rows(0).Item("codigo") = 0
            End Try
        End Try

        Return dtRetorno

    End Function

End Module
