' Reads and maintains the profile questionnaire tables: questions, their answers, and the status
' and type lookups. One function loads all four tables into a DataSet. The others each insert,
' update or delete rows for one question or answer, and one counts references in seg_itensperfil
' so the caller can tell whether a question or answer is in use. Every function builds its own
' SqlConnection from string_conexao(wc_registro), so calls share no state and need no order. The
' writing functions run their commands in one SqlTransaction and report through a one-row
' retornoDataTable whose vf is True only after a commit, with mensagem holding the error text
' otherwise.
Imports System.Data.SqlClient

Partial Module webservicelocal


#Region "PERFIL_PERGUNTAS"
    ''' <summary>
    ''' Returns a DataSet holding four tables: perguntas, respostas, status and tipo. Each is filled
    ''' by its own SELECT * on the matching perfil_ table, so every column of those tables reaches
    ''' the caller.
    ''' </summary>
    Public Function dsPerfil_perguntasrespostas(ByVal wc_registro As String) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dsPerguntas As New DataSet

        ' Each Fill below looks up its target table by these same four names, so the names here
        ' and in the Fill calls must match.
        Rotinas.criar_tabela("perguntas", dsPerguntas)
        Rotinas.criar_tabela("respostas", dsPerguntas)
        Rotinas.criar_tabela("status", dsPerguntas)
        Rotinas.criar_tabela("tipo", dsPerguntas)

        Dim adapter As SqlDataAdapter
        ' With As New on a list of variables, each of the four gets its own SqlCommand instance,
        ' so setting CommandText on one does not affect the others.
        Dim cmdperguntas, cmdrespostas, cmdstatus, cmdtipo As New SqlCommand
        cmdperguntas.Connection = cn
        ' Questions come grouped by chave_status and then sorted by text. Answers are sorted only
        ' by text, so a caller must group them by chave_pergunta itself.
        cmdperguntas.CommandText = "select * from perfil_perguntas order by chave_status,pergunta"
        cmdrespostas.Connection = cn
        cmdrespostas.CommandText = "select * from perfil_respostas order by resposta"
        cmdstatus.Connection = cn
        cmdstatus.CommandText = "select * from perfil_status order by codigo"
        cmdtipo.Connection = cn
        cmdtipo.CommandText = "select * from perfil_tipo order by codigo"

        Try
            ' The connection is never opened explicitly here, because SqlDataAdapter.Fill opens a
            ' closed connection itself and closes it again when done.
            adapter = New SqlDataAdapter(cmdperguntas)
            adapter.Fill(dsPerguntas.Tables("perguntas"))
            adapter = New SqlDataAdapter(cmdrespostas)
            adapter.Fill(dsPerguntas.Tables("respostas"))
            adapter = New SqlDataAdapter(cmdstatus)
            adapter.Fill(dsPerguntas.Tables("status"))
            adapter = New SqlDataAdapter(cmdtipo)
            adapter.Fill(dsPerguntas.Tables("tipo"))

        Catch ex As Exception
            ' A failure in any of the four queries discards every table, including ones already
            ' filled. For example, if the status query fails after perguntas and respostas were
            ' loaded, the caller still gets a DataSet with zero tables instead of an exception.
            dsPerguntas.Tables.Clear()
        End Try

        Return dsPerguntas
    End Function

    ''' <summary>
    ''' Inserts a question of type wn_tipo and, for types 3 and above, one answer per row of
    ''' tbRespostas. Everything runs in one transaction, so either all rows are stored or none.
    ''' </summary>
    Public Function frmPerfilIncluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_tipo As Integer, wc_pergunta As String, ByVal tbRespostas As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb_retornow As New dsRetornoWeb.retornoDataTable

        ' The single result row starts in the failed state, and only the success path sets vf to
        ' True.
        tb_retornow.Rows.Add()
        tb_retornow.Rows(0).Item("mensagem") = ""
        tb_retornow.Rows(0).Item("vf") = False

        Dim cmdperguntas, cmdrespostas As New SqlCommand

        cmdperguntas.Connection = cn
        ' The insert and SELECT SCOPE_IDENTITY() run as one batch, so ExecuteScalar returns the
        ' key generated for this insert. That key lets the answers below point at the new
        ' question.
        cmdperguntas.CommandText = "insert into perfil_perguntas (chave_tipo,chave_status,pergunta) values (@pchave_tipo,@pchave_status,@ppergunta); select scope_identity()"
        cmdperguntas.Parameters.Add("pchave_tipo", SqlDbType.Int)
        cmdperguntas.Parameters.Add("pchave_status", SqlDbType.Int)
        cmdperguntas.Parameters.Add("ppergunta", SqlDbType.VarChar)
        cmdperguntas.Parameters("pchave_tipo").Value = wn_tipo
        ' Every new question gets chave_status 1. frmPerfilAlterarStatus_Salvar is what changes it
        ' later.
        cmdperguntas.Parameters("pchave_status").Value = 1
        cmdperguntas.Parameters("ppergunta").Value = wc_pergunta

        cmdrespostas.Connection = cn
        ' The answer parameters are created once without values and are refilled for each row in
        ' the loop.
        cmdrespostas.CommandText = "insert into perfil_respostas (chave_pergunta,resposta) values (@pchave_pergunta,@presposta)"
        cmdrespostas.Parameters.Add("pchave_pergunta", SqlDbType.Int)
        cmdrespostas.Parameters.Add("presposta", SqlDbType.VarChar)

        Dim tans As SqlTransaction
        Dim totalresposta As Integer
        Dim i As Integer

        totalresposta = 0

        ' Opening the connection and starting the transaction have their own Try. A failure there
        ' returns a fixed message at once, before any command runs and before tans would need a
        ' rollback.
        Try
            Rotinas.abrir_cnSQL(cn)
            tans = cn.BeginTransaction
            cmdperguntas.Transaction = tans
            cmdrespostas.Transaction = tans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retornow.Rows(0).Item("vf") = False
            Return tb_retornow
        End Try

        Try
            ' Despite its name, totalresposta receives the key of the new question. SCOPE_IDENTITY
            ' comes back as a numeric value, and CInt turns it into an Integer; for example, a new
            ' key of 57 becomes 57.
            totalresposta = CInt(cmdperguntas.ExecuteScalar())
            ' Answers are saved only when wn_tipo is 3 or higher. For type 1 or 2, tbRespostas is
            ' never read, so the caller may pass an empty table or Nothing. For type 3 with zero
            ' rows, the question is saved with no answers.
            If CInt(wn_tipo) >= 3 Then
                For i = 0 To tbRespostas.Rows.Count - 1
                    With tbRespostas.Rows(i)
                        ' Every answer row gets the same question key. Only the resposta column of
                        ' each tbRespostas row is read, and its value goes to the database
                        ' unchanged.
                        cmdrespostas.Parameters("pchave_pergunta").Value = totalresposta
                        cmdrespostas.Parameters("presposta").Value = .Item("resposta")
                        cmdrespostas.ExecuteNonQuery()
                    End With
                Next
            End If
            ' The commit comes only after all answers are inserted. If the third of five answers
            ' fails, the rollback also removes the question and the first two answers.
            tans.Commit()
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = ""
            tb_retornow.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The rollback has its own Try because it can throw too, for example when the
            ' connection has dropped. In that case the generic communication message replaces the
            ' text from mensagem_erro_comum.
            Try
                tans.Rollback()
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retornow.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retornow.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retornow
    End Function

    ''' <summary>
    ''' Replaces the text of the question whose chave is wn_chave. The affected row count is
    ''' ignored, so a key that matches no row still reports vf True.
    ''' </summary>
    Public Function frmPerfilAlterarPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, wc_pergunta As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb_retornow As New dsRetornoWeb.retornoDataTable

        tb_retornow.Rows.Add()
        tb_retornow.Rows(0).Item("mensagem") = ""
        tb_retornow.Rows(0).Item("vf") = False

        Dim cmdperguntas As New SqlCommand

        cmdperguntas.Connection = cn
        cmdperguntas.CommandText = "update perfil_perguntas set pergunta=@ppergunta where chave=@pchave"
        cmdperguntas.Parameters.Add("ppergunta", SqlDbType.VarChar)
        cmdperguntas.Parameters.Add("pchave", SqlDbType.Int)
        cmdperguntas.Parameters("ppergunta").Value = wc_pergunta
        cmdperguntas.Parameters("pchave").Value = wn_chave

        Dim tans As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tans = cn.BeginTransaction
            cmdperguntas.Transaction = tans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retornow.Rows(0).Item("vf") = False
            Return tb_retornow
        End Try

        Try
            cmdperguntas.ExecuteNonQuery()
            tans.Commit()
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = ""
            tb_retornow.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tans.Rollback()
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retornow.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retornow.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retornow
    End Function

    ''' <summary>
    ''' Returns True when at least one seg_itensperfil row refers to the given question (wc_tipo
    ''' "P") or answer (wc_tipo "R"). The delete functions below remove such rows together with the
    ''' question or answer.
    ''' </summary>
    Public Function dsPerfil_PerguntaRespostaemuso(ByVal wc_registro As String, wc_tipo As String, wn_chave As Integer) As Boolean

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim campo As String
        campo = ""
        ' The column name is chosen from fixed literals, never taken from the caller, so only the
        ' key value goes into the SQL as a parameter.
        Select Case wc_tipo
            Case "P"
                campo = "chave_pergunta"
            Case "R"
                campo = "chave_resposta"
        End Select

        Dim cmdperguntas As New SqlCommand

        cmdperguntas.Connection = cn
        cmdperguntas.CommandText = "select count(chave) as total from seg_itensperfil where " & campo & "=@pvalor"
        cmdperguntas.Parameters.Add("pvalor", SqlDbType.Int)
        cmdperguntas.Parameters("pvalor").Value = wn_chave

        Dim ln_total As Integer
        Dim lb_retorno As Boolean

        ln_total = 0
        lb_retorno = False
        Try
            Rotinas.abrir_cnSQL(cn)
            ' COUNT always returns exactly one row, so ExecuteScalar yields a number even when
            ' nothing matches. For example, three referencing rows give 3, and 3 > 0 returns True.
            ln_total = CInt(cmdperguntas.ExecuteScalar())
            Rotinas.fechar_cn(cn)
            If ln_total > 0 Then
                lb_retorno = True
            End If
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                Rotinas.fechar_cn(cn)
            End If
        End Try

        Return lb_retorno

    End Function

    ''' <summary>
    ''' Deletes a question with everything that refers to it by chave_pergunta in seg_itensperfil,
    ''' perfil_respostas and perfil_qitens. All four deletes share one transaction.
    ''' </summary>
    Public Function frmPerfilExcluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb_retornow As New dsRetornoWeb.retornoDataTable

        tb_retornow.Rows.Add()
        tb_retornow.Rows(0).Item("mensagem") = ""
        tb_retornow.Rows(0).Item("vf") = False

        Dim cmdrespostas, cmdrespostas2, cmditensperfil, cmdperguntas As New SqlCommand

        cmditensperfil.Connection = cn
        cmditensperfil.CommandText = "delete from seg_itensperfil where chave_pergunta=@pchave_pergunta"
        cmditensperfil.Parameters.Add("pchave_pergunta", SqlDbType.Int)
        cmditensperfil.Parameters("pchave_pergunta").Value = wn_chave

        cmdrespostas.Connection = cn
        cmdrespostas.CommandText = "delete from perfil_respostas where chave_pergunta=@pchave_pergunta"
        cmdrespostas.Parameters.Add("pchave_pergunta", SqlDbType.Int)
        cmdrespostas.Parameters("pchave_pergunta").Value = wn_chave

        cmdrespostas2.Connection = cn
        cmdrespostas2.CommandText = "delete from perfil_qitens where chave_pergunta=@pchave_pergunta"
        cmdrespostas2.Parameters.Add("pchave_pergunta", SqlDbType.Int)
        cmdrespostas2.Parameters("pchave_pergunta").Value = wn_chave

        ' The parent row is deleted by its own column chave. The three child tables above are
        ' matched on chave_pergunta, using the same wn_chave value.
        cmdperguntas.Connection = cn
        cmdperguntas.CommandText = "delete from perfil_perguntas where chave=@pchave"
        cmdperguntas.Parameters.Add("pchave", SqlDbType.Int)
        cmdperguntas.Parameters("pchave").Value = wn_chave

        Dim tans As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tans = cn.BeginTransaction
            cmditensperfil.Transaction = tans
            cmdrespostas.Transaction = tans
            cmdrespostas2.Transaction = tans
            cmdperguntas.Transaction = tans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retornow.Rows(0).Item("vf") = False
            Return tb_retornow
        End Try

        Try
            ' The referencing rows are deleted before the question row itself. If any of the four
            ' statements fails, the rollback restores all four tables together.
            cmditensperfil.ExecuteNonQuery()
            cmdrespostas.ExecuteNonQuery()
            cmdrespostas2.ExecuteNonQuery()
            cmdperguntas.ExecuteNonQuery()
            tans.Commit()
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = ""
            tb_retornow.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tans.Rollback()
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retornow.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retornow.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retornow
    End Function

    ''' <summary>
    ''' Sets chave_status of one question to wn_chavestatus as given. The value is not checked
    ''' against perfil_status here, and a missing question key still reports vf True.
    ''' </summary>
    Public Function frmPerfilAlterarStatus_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_chavestatus As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb_retornow As New dsRetornoWeb.retornoDataTable

        tb_retornow.Rows.Add()
        tb_retornow.Rows(0).Item("mensagem") = ""
        tb_retornow.Rows(0).Item("vf") = False

        Dim cmdperguntas As New SqlCommand

        cmdperguntas.Connection = cn
        cmdperguntas.CommandText = "update perfil_perguntas set chave_status=@pchave_status where chave=@pchave"
        cmdperguntas.Parameters.Add("pchave_status", SqlDbType.Int)
        cmdperguntas.Parameters.Add("pchave", SqlDbType.Int)
        cmdperguntas.Parameters("pchave_status").Value = wn_chavestatus
        cmdperguntas.Parameters("pchave").Value = wn_chave

        Dim tans As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tans = cn.BeginTransaction
            cmdperguntas.Transaction = tans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retornow.Rows(0).Item("vf") = False
            Return tb_retornow
        End Try

        Try
            cmdperguntas.ExecuteNonQuery()
            tans.Commit()
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = ""
            tb_retornow.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tans.Rollback()
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retornow.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retornow.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retornow
    End Function

    ''' <summary>
    ''' Adds one answer to the question wn_chave and returns the new answer's key in the codigo
    ''' column. Unlike the other writers, it sets codigo as well as mensagem and vf.
    ''' </summary>
    Public Function frmPerfilIncluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, wc_resposta As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb_retornow As New dsRetornoWeb.retornoDataTable

        tb_retornow.Rows.Add()
        ' codigo stays 0 on every failure path, so a caller can treat 0 as "no answer created"
        ' besides checking vf.
        tb_retornow.Rows(0).Item("codigo") = 0
        tb_retornow.Rows(0).Item("mensagem") = ""
        tb_retornow.Rows(0).Item("vf") = False

        Dim cmdrespostas As New SqlCommand

        cmdrespostas.Connection = cn
        cmdrespostas.CommandText = "insert into perfil_respostas (chave_pergunta,resposta) values (@pchave_pergunta,@presposta); select scope_identity()"
        cmdrespostas.Parameters.Add("pchave_pergunta", SqlDbType.Int)
        cmdrespostas.Parameters.Add("presposta", SqlDbType.VarChar)
        cmdrespostas.Parameters("pchave_pergunta").Value = wn_chave
        cmdrespostas.Parameters("presposta").Value = wc_resposta


        Dim tans As SqlTransaction
        Dim totalresposta As Integer

        totalresposta = 0

        Try
            Rotinas.abrir_cnSQL(cn)
            tans = cn.BeginTransaction
            cmdrespostas.Transaction = tans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("codigo") = 0
            tb_retornow.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retornow.Rows(0).Item("vf") = False
            Return tb_retornow
        End Try

        Try
            ' The batch's SELECT SCOPE_IDENTITY() returns the key of the answer just inserted. It
            ' is copied into codigo only after the commit succeeds.
            totalresposta = CInt(cmdrespostas.ExecuteScalar())
            tans.Commit()
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("codigo") = totalresposta
            tb_retornow.Rows(0).Item("mensagem") = ""
            tb_retornow.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tans.Rollback()
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("codigo") = 0
                tb_retornow.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retornow.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("codigo") = 0
                tb_retornow.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retornow.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retornow
    End Function

    ''' <summary>
    ''' Replaces the text of the answer whose chave is wn_chave. The affected row count is ignored,
    ''' so an unknown key still reports vf True.
    ''' </summary>
    Public Function frmPerfilAlterarResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, wc_resposta As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb_retornow As New dsRetornoWeb.retornoDataTable

        tb_retornow.Rows.Add()
        tb_retornow.Rows(0).Item("mensagem") = ""
        tb_retornow.Rows(0).Item("vf") = False

        Dim cmdrespostas As New SqlCommand

        cmdrespostas.Connection = cn
        cmdrespostas.CommandText = "update perfil_respostas set resposta=@presposta where chave=@pchave"
        cmdrespostas.Parameters.Add("presposta", SqlDbType.VarChar)
        cmdrespostas.Parameters.Add("pchave", SqlDbType.Int)
        cmdrespostas.Parameters("presposta").Value = wc_resposta
        cmdrespostas.Parameters("pchave").Value = wn_chave

        Dim tans As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tans = cn.BeginTransaction
            cmdrespostas.Transaction = tans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            ' Only this connection-failure path writes codigo in this function. The success and
            ' rollback paths leave codigo as the row was created.
            tb_retornow.Rows(0).Item("codigo") = 0
            tb_retornow.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retornow.Rows(0).Item("vf") = False
            Return tb_retornow
        End Try

        Try
            cmdrespostas.ExecuteNonQuery()
            tans.Commit()
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = ""
            tb_retornow.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tans.Rollback()
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retornow.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retornow.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retornow
    End Function

    ''' <summary>
    ''' Deletes one answer and the seg_itensperfil rows that point at it by chave_resposta. Both
    ''' deletes share one transaction.
    ''' </summary>
    Public Function frmPerfilExcluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb_retornow As New dsRetornoWeb.retornoDataTable

        tb_retornow.Rows.Add()
        tb_retornow.Rows(0).Item("mensagem") = ""
        tb_retornow.Rows(0).Item("vf") = False

        Dim cmdrespostas, cmditensperfil As New SqlCommand

        cmditensperfil.Connection = cn
        cmditensperfil.CommandText = "delete from seg_itensperfil where chave_resposta=@pchave_resposta"
        cmditensperfil.Parameters.Add("pchave_resposta", SqlDbType.Int)
        cmditensperfil.Parameters("pchave_resposta").Value = wn_chave

        cmdrespostas.Connection = cn
        cmdrespostas.CommandText = "delete from perfil_respostas where chave=@pchave"
        cmdrespostas.Parameters.Add("pchave", SqlDbType.Int)
        cmdrespostas.Parameters("pchave").Value = wn_chave

        Dim tans As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tans = cn.BeginTransaction
            cmditensperfil.Transaction = tans
            cmdrespostas.Transaction = tans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retornow.Rows(0).Item("vf") = False
            Return tb_retornow
        End Try

        Try
            ' The referencing seg_itensperfil rows go first and the answer row second. If either
            ' statement fails, the rollback keeps both tables as they were.
            cmditensperfil.ExecuteNonQuery()
            cmdrespostas.ExecuteNonQuery()
            tans.Commit()
            Rotinas.fechar_cn(cn)
            tb_retornow.Rows(0).Item("mensagem") = ""
            tb_retornow.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tans.Rollback()
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retornow.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb_retornow.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retornow.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retornow
    End Function

#End Region

End Module
