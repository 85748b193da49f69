' Reads and writes user records and their access permissions in a SQL Server database, which each
' call picks through string_conexao from wc_registro. Every write method follows one pattern: it
' builds parameterized commands, opens the connection and a transaction, runs the statements,
' commits, and returns a one-row table with mensagem, vf and sometimes codigo. A failure to
' connect returns a fixed message, while a failure afterwards rolls back and reports the text from
' mensagem_erro_comum. The read methods fill a DataTable named "retorno" and clear its columns on
' any error instead of throwing. Permissions have two levels: principal grants in
' acesso_usuario_principal and option denials in acesso_usuario_opcao, and saving the principals
' also prunes options that no longer belong to a granted principal.
Imports System.Data.SqlClient
Partial Module webservicelocal
    ''' <summary>
    ''' Inserts a new user, reads the code generated for it and sets an initial password derived
    ''' from that code, all in one transaction. The returned row's codigo holds the new user code on
    ''' success and 0 on any failure.
    ''' </summary>
    Public Function frmUsuarioNovo_Gravar_I(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim cm_ult_codigo As SqlCommand
        Dim cm_senha As SqlCommand
        Dim tr As SqlTransaction
        Dim c_senha As String
        Dim n_codigoUsuario As Integer

        cn.ConnectionString = string_conexao(wc_registro)

        ' The result row is added and set to a failed state before any database work, so every
        ' exit path only overwrites row 0 and none can return an empty table.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        tb.Rows(0)("codigo") = 0

        cm = New SqlCommand
        cm.Connection = cn
        ' adm is fixed to 'N' and ativo to 1, so new users are always active non-administrators
        ' whatever the caller wants. senha is not in the insert because its key depends on the
        ' code the insert generates.
        cm.CommandText = "insert into usuarios (nome,cod_tipo,cod_produtor,adm,ativo,vercomissao,confirma_duplica,verchamandoscliente,veroutroschamandos,verrateio,webcomissao,horariorestrito,horaincial,horafinal) values (@pnome,@pcod_tipo,@pcod_produtor,'N',1,@pvercomissao,@pconfirma_duplica,@pverchamandoscliente,@pveroutroschamandos,@pverrateio,@pwebcomissao,@phorariorestrito,@phoraincial,@phorafinal)"
        cm.Parameters.Add("pnome", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cm.Parameters.Add("pvercomissao", SqlDbType.Bit)
        cm.Parameters.Add("pconfirma_duplica", SqlDbType.Bit)
        cm.Parameters.Add("pverchamandoscliente", SqlDbType.Bit)
        cm.Parameters.Add("pveroutroschamandos", SqlDbType.Bit)
        cm.Parameters.Add("pverrateio", SqlDbType.Bit)
        cm.Parameters.Add("pwebcomissao", SqlDbType.Bit)
        cm.Parameters.Add("phorariorestrito", SqlDbType.Bit)
        cm.Parameters.Add("phoraincial", SqlDbType.VarChar)
        cm.Parameters.Add("phorafinal", SqlDbType.VarChar)

        cm.Parameters("pnome").Value = wc_nomeusuario
        cm.Parameters("pcod_tipo").Value = wn_codtipo
        ' A producer code of 0 is stored as NULL, so 0 means no producer, and any other value is
        ' written as given.
        cm.Parameters("pcod_produtor").Value = IIf(wn_codprodutor = 0, DBNull.Value, wn_codprodutor)
        cm.Parameters("pvercomissao").Value = wl_vercomissao
        cm.Parameters("pconfirma_duplica").Value = wl_confirmaduplica
        cm.Parameters("pverchamandoscliente").Value = wl_verchamadoscliente
        cm.Parameters("pveroutroschamandos").Value = wl_veroutroschamados
        cm.Parameters("pverrateio").Value = wl_verrateio
        cm.Parameters("pwebcomissao").Value = wl_webcomissao
        cm.Parameters("phorariorestrito").Value = wl_horariorestrito
        cm.Parameters("phoraincial").Value = wc_horainicio
        cm.Parameters("phorafinal").Value = wc_horafinal

        cm_ult_codigo = New SqlCommand
        cm_ult_codigo.Connection = cn
        ' Reads the identity value the insert just generated. It must run on the same connection,
        ' inside the same transaction and after cm, which the order in the second Try guarantees.
        ' The cast makes ExecuteScalar hand back an integer for n_codigoUsuario.
        cm_ult_codigo.CommandText = "select cast(@@identity as int)"

        cm_senha = New SqlCommand
        cm_senha.Connection = cn
        cm_senha.CommandText = "update usuarios set senha=@psenha where codigo=@pcodigo"
        cm_senha.Parameters.Add("psenha", SqlDbType.VarChar)
        cm_senha.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Opening the connection and beginning the transaction have their own Try because tr does
        ' not exist yet if this fails, so there is nothing to roll back and a fixed message is
        ' returned at once.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            ' All three commands must carry tr, because SqlClient refuses to run a command on a
            ' connection with a pending transaction unless the command is enlisted in it.
            cm_ult_codigo.Transaction = tr
            cm.Transaction = tr
            cm_senha.Transaction = tr
        Catch exc As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            tb.Rows(0)("codigo") = 0
            Return tb
        End Try

        Try
            cm.ExecuteNonQuery()
            n_codigoUsuario = cm_ult_codigo.ExecuteScalar
            ' The initial password is the literal "123", encrypted by Senhas.criptografa with the
            ' user code passed through strzeron with width 4 as the second argument.
            ' frmUsuarioSenha_Gravar_U derives its key the same way, so the two must change
            ' together.
            c_senha = Senhas.criptografa("123", strzeron(n_codigoUsuario, 4))
            cm_senha.Parameters("psenha").Value = c_senha
            cm_senha.Parameters("pcodigo").Value = n_codigoUsuario
            cm_senha.ExecuteNonQuery()
            ' The commit comes only after the insert, the identity read and the password update
            ' have all succeeded, so no user row can persist without its password being set.
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = n_codigoUsuario
        Catch exc As Exception
            ' Rollback is wrapped in its own Try because it can throw if the connection has
            ' already failed. In that case a generic communication message replaces the detailed
            ' error text.
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, exc.Message, True)
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            Catch e As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Updates every editable field of the user whose code is wn_codigousuario, leaving adm, ativo
    ''' and senha untouched. The affected row count is ignored, so a code that matches no user still
    ''' returns vf True.
    ''' </summary>
    Public Function frmUsuarioNovo_Gravar_U(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wn_codigousuario As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update usuarios set nome=@pnome,cod_tipo=@pcod_tipo,cod_produtor=@pcod_produtor,vercomissao=@pvercomissao,confirma_duplica=@pconfirma_duplica,verchamandoscliente=@pverchamandoscliente,veroutroschamandos=@pveroutroschamandos,verrateio=@pverrateio,webcomissao=@pwebcomissao,horariorestrito=@phorariorestrito,horaincial=@phoraincial,horafinal=@phorafinal where codigo=@pcodigo"
        cm.Parameters.Add("pnome", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cm.Parameters.Add("pvercomissao", SqlDbType.Bit)
        cm.Parameters.Add("pconfirma_duplica", SqlDbType.Bit)
        cm.Parameters.Add("pverchamandoscliente", SqlDbType.Bit)
        cm.Parameters.Add("pveroutroschamandos", SqlDbType.Bit)
        cm.Parameters.Add("pverrateio", SqlDbType.Bit)
        cm.Parameters.Add("pwebcomissao", SqlDbType.Bit)
        cm.Parameters.Add("phorariorestrito", SqlDbType.Bit)
        cm.Parameters.Add("phoraincial", SqlDbType.VarChar)
        cm.Parameters.Add("phorafinal", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)

        cm.Parameters("pnome").Value = wc_nomeusuario
        cm.Parameters("pcod_tipo").Value = wn_codtipo
        ' Same rule as on insert: a producer code of 0 becomes NULL.
        cm.Parameters("pcod_produtor").Value = IIf(wn_codprodutor = 0, DBNull.Value, wn_codprodutor)
        cm.Parameters("pvercomissao").Value = wl_vercomissao
        cm.Parameters("pconfirma_duplica").Value = wl_confirmaduplica
        cm.Parameters("pverchamandoscliente").Value = wl_verchamadoscliente
        cm.Parameters("pveroutroschamandos").Value = wl_veroutroschamados
        cm.Parameters("pverrateio").Value = wl_verrateio
        cm.Parameters("pwebcomissao").Value = wl_webcomissao
        cm.Parameters("phorariorestrito").Value = wl_horariorestrito
        cm.Parameters("phoraincial").Value = wc_horainicio
        cm.Parameters("phorafinal").Value = wc_horafinal
        cm.Parameters("pcodigo").Value = wn_codigousuario

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cm.Transaction = tr
        Catch exc As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            cm.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch exc As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, exc.Message, True)
                tb.Rows(0)("vf") = False
            Catch e As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Sets a user's password by encrypting the plain text wc_senha with the same strzeron-based
    ''' key the new-user insert uses. The encryption runs before any Try, so an exception from it
    ''' reaches the caller instead of being turned into a result row.
    ''' </summary>
    Public Function frmUsuarioSenha_Gravar_U(ByVal wc_registro As String, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim c_senha As String
        c_senha = Senhas.criptografa(wc_senha, strzeron(wn_codigousuario, 4))

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update usuarios set senha=@psenha where codigo=@pcodigo"
        cm.Parameters.Add("psenha", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("psenha").Value = c_senha
        cm.Parameters("pcodigo").Value = wn_codigousuario

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cm.Transaction = tr
        Catch exc As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            cm.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch exc As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, exc.Message, True)
                tb.Rows(0)("vf") = False
            Catch e As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Lists code and description from the usuario table, which is a different table from usuarios
    ''' used elsewhere here, ordered by cod_loja and then by description. There is no explicit open
    ''' or close because SqlDataAdapter.Fill opens a closed connection itself and closes it again
    ''' afterwards.
    ''' </summary>
    Public Function dsLogin_usuario_resumo(wc_registro As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "SELECT codigo,descricao FROM usuario ORDER BY cod_loja,descricao"
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' On error the table loses its columns, so callers have to detect failure from the
            ' missing schema, because no exception or message is returned.
            tb.Columns.Clear()
        End Try


        Return tb
    End Function
    Public Function dsLogin_usuario_acesso(wc_registro As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' Only active users (ativo=1) are returned, with all columns and ordered by name, so
        ' deactivated users drop out of this list.
        cm.CommandText = "SELECT * FROM usuarios where ativo=1 ORDER BY nome"
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb
    End Function
    ''' <summary>
    ''' Builds a checklist of every principal access entry for one user. Each acesso_principal row
    ''' starts not permitted and is switched to permitted when the user has a row with that
    ''' cod_principal in acesso_usuario_principal.
    ''' </summary>
    Public Function dsLogin_usuario_acesso_configurar_principal(wc_registro As String, wn_codusuario As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim tb_usuario As New DataTable("acesso_usuario_principal")
        Dim da As SqlDataAdapter
        Dim cm_acesso As New SqlCommand
        cm_acesso.Connection = cn
        ' cast(0 as bit) creates permitir as a Boolean column that defaults to not allowed and can
        ' then be set in memory by the loop below.
        cm_acesso.CommandText = "select codigo,descricao,cast(0 as bit) as permitir from acesso_principal order by codigo"

        Dim cm_usuario As New SqlCommand
        cm_usuario.Connection = cn
        cm_usuario.CommandText = "select * from acesso_usuario_principal where cod_usuario=@pcod_usuario"
        cm_usuario.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_usuario.Parameters("pcod_usuario").Value = wn_codusuario
        Try
            da = New SqlDataAdapter(cm_acesso)
            da.Fill(tb)
            da = New SqlDataAdapter(cm_usuario)
            da.Fill(tb_usuario)

            Dim a As Integer
            Dim b As Integer
            ' Each principal is compared with every grant of the user, so the work is rows times
            ' grants: 20 principals and 5 grants take 100 comparisons. A duplicate grant simply
            ' sets True again.
            For a = 0 To tb.Rows.Count - 1 Step 1
                For b = 0 To tb_usuario.Rows.Count - 1 Step 1
                    With tb_usuario.Rows(b)
                        If tb.Rows(a)("codigo") = .Item("cod_principal") Then
                            tb.Rows(a)("permitir") = True
                        End If
                    End With
                Next
            Next

            ' AcceptChanges clears the Modified state that the loop left on the rows, so the
            ' caller receives the table as plain unchanged data rather than as pending edits.
            tb.AcceptChanges()
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Uses the opposite default to the principal checklist: each option of the principal starts
    ''' permitted, and every option the user has a row for in acesso_usuario_opcao is switched to
    ''' not permitted. That table therefore records denials. Example: options 1, 2 and 3 with a user
    ''' row for cod_opcao 2 give True, False, True.
    ''' </summary>
    Public Function dsLogin_usuario_acesso_configurar_opcao(wc_registro As String, wn_codusuario As Integer, wn_codprincipal As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim tb_usuario As New DataTable("acesso_usuario_opcao")
        Dim da As SqlDataAdapter
        Dim cm_acesso As New SqlCommand
        cm_acesso.Connection = cn
        cm_acesso.CommandText = "select codigo,descricao,cast(1 as bit) as permitir from acesso_opcao where cod_principal=@pcod_principal order by codigo"
        cm_acesso.Parameters.Add("pcod_principal", SqlDbType.Int)
        cm_acesso.Parameters("pcod_principal").Value = wn_codprincipal

        Dim cm_usuario As New SqlCommand
        cm_usuario.Connection = cn
        ' This query fetches all of the user's option rows, not only those under wn_codprincipal.
        ' Narrowing to the principal happens only through matching against the codes already
        ' loaded into tb.
        cm_usuario.CommandText = "select * from acesso_usuario_opcao where cod_usuario=@pcod_usuario"
        cm_usuario.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_usuario.Parameters("pcod_usuario").Value = wn_codusuario
        Try
            da = New SqlDataAdapter(cm_acesso)
            da.Fill(tb)
            da = New SqlDataAdapter(cm_usuario)
            da.Fill(tb_usuario)

            Dim a As Integer
            Dim b As Integer
            For a = 0 To tb.Rows.Count - 1 Step 1
                For b = 0 To tb_usuario.Rows.Count - 1 Step 1
                    With tb_usuario.Rows(b)
                        If tb.Rows(a)("codigo") = .Item("cod_opcao") Then
                            tb.Rows(a)("permitir") = False
                        End If
                    End With
                Next
            Next

            tb.AcceptChanges()
        Catch ex As Exception
            tb.Columns.Clear()
        End Try


        Return tb
    End Function

    ''' <summary>
    ''' Replaces a user's granted principals with the codigo values in tbAcesso, then removes the
    ''' user's option rows that no longer fall under any granted principal, all in one transaction.
    ''' Every row of tbAcesso is inserted and no permitir flag is checked, so the caller must pass
    ''' only the principals to grant.
    ''' </summary>
    Public Function frmControleAcessoPrincipal_salvar(wc_registro As String, ByVal wn_codigousuario As Integer, ByVal tbAcesso As DataTable) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        'S-logica do procesos
        'Excluir todos os registros da tabela de acessos do usuário
        'Atravéz de um loop, inserir as opções no usuário a partir da tabela de acessos
        'Excluir as opções do usuário que não pertençam mais aos principais ---refere-se ao acesso_usuario_opcao
        'F-logica do processo

        cm = New SqlCommand
        cm.Connection = cn
        ' The existing grants are deleted first so the inserts rebuild the set from scratch. If
        ' any insert fails, for example on a codigo repeated in tbAcesso, the rollback restores
        ' the deleted grants as well.
        cm.CommandText = "delete from acesso_usuario_principal where cod_usuario=@pcod_usuario"
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters("pcod_usuario").Value = wn_codigousuario

        Dim cm_inserir As New SqlCommand
        cm_inserir.Connection = cn
        cm_inserir.CommandText = "insert into acesso_usuario_principal (cod_principal,cod_usuario) values (@pcod_principal,@pcod_usuario)"
        cm_inserir.Parameters.Add("pcod_principal", SqlDbType.Int)
        cm_inserir.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cm_excluiropcao As New SqlCommand
        cm_excluiropcao.Connection = cn
        ' The subquery lists every option under a principal the user now holds. It reads
        ' acesso_usuario_principal inside the same transaction, so it must run after the inserts
        ' to see the new grants. Example: if the user keeps only principal 1, an option row under
        ' principal 2 is deleted and one under principal 1 is kept.
        cm_excluiropcao.CommandText = "delete from acesso_usuario_opcao where cod_usuario=@pcod_usuario and cod_opcao not in (select acesso_opcao.codigo from acesso_opcao inner join acesso_principal on acesso_opcao.cod_principal=acesso_principal.codigo inner join acesso_usuario_principal on acesso_principal.codigo=acesso_usuario_principal.cod_principal where acesso_usuario_principal.cod_usuario=@pcod_usuario)"
        cm_excluiropcao.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_excluiropcao.Parameters("pcod_usuario").Value = wn_codigousuario

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cm.Transaction = tr
            cm_inserir.Transaction = tr
            cm_excluiropcao.Transaction = tr
        Catch exc As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            Dim a As Integer
            cm.ExecuteNonQuery()

            For a = 0 To tbAcesso.Rows.Count - 1 Step 1
                With tbAcesso.Rows(a)
                    cm_inserir.Parameters("pcod_principal").Value = .Item("codigo")
                    cm_inserir.Parameters("pcod_usuario").Value = wn_codigousuario
                    cm_inserir.ExecuteNonQuery()
                End With
            Next

            cm_excluiropcao.ExecuteNonQuery()

            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch exc As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, exc.Message, True)
                tb.Rows(0)("vf") = False
            Catch e As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Turns the destination user's permissions into an exact copy of the origin's. Both permission
    ''' tables are emptied for the destination, then the origin's rows are inserted again under the
    ''' destination code. If origin and destination are the same code, the deletes remove the rows
    ''' before the inserts read them, and the user ends with no permissions.
    ''' </summary>
    Public Function frmControleAcessoCopiar_salvar(wc_registro As String, ByVal wn_codigousuarioorigem As Integer, ByVal wn_codigousuariodestino As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        Dim tr As SqlTransaction

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        cm = New SqlCommand
        cm.Connection = cn
        cm.CommandText = "delete from acesso_usuario_principal where cod_usuario=@pcod_usuario"
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters("pcod_usuario").Value = wn_codigousuariodestino

        Dim cm_opcao As New SqlCommand
        cm_opcao.Connection = cn
        cm_opcao.CommandText = "delete from acesso_usuario_opcao where cod_usuario=@pcod_usuario"
        cm_opcao.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_opcao.Parameters("pcod_usuario").Value = wn_codigousuariodestino

        Dim cm_inserir As New SqlCommand
        cm_inserir.Connection = cn
        ' The insert has no column list, so values go by position: cod_principal first and then
        ' the destination code, the same column order the explicit insert in
        ' frmControleAcessoPrincipal_salvar names.
        cm_inserir.CommandText = "insert into acesso_usuario_principal select cod_principal,@pdestino from acesso_usuario_principal where cod_usuario=@porigem"
        cm_inserir.Parameters.Add("pdestino", SqlDbType.Int)
        cm_inserir.Parameters.Add("porigem", SqlDbType.Int)
        cm_inserir.Parameters("pdestino").Value = wn_codigousuariodestino
        cm_inserir.Parameters("porigem").Value = wn_codigousuarioorigem

        Dim cm_inserir_opcao As New SqlCommand
        cm_inserir_opcao.Connection = cn
        ' Copies option rows the same positional way, with cod_opcao first and then the
        ' destination code. Because these rows are denials, the destination inherits exactly the
        ' origin's blocked options.
        cm_inserir_opcao.CommandText = "insert into acesso_usuario_opcao select cod_opcao,@pdestino from acesso_usuario_opcao where cod_usuario=@porigem"
        cm_inserir_opcao.Parameters.Add("pdestino", SqlDbType.Int)
        cm_inserir_opcao.Parameters.Add("porigem", SqlDbType.Int)
        cm_inserir_opcao.Parameters("pdestino").Value = wn_codigousuariodestino
        cm_inserir_opcao.Parameters("porigem").Value = wn_codigousuarioorigem


        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cm.Transaction = tr
            cm_opcao.Transaction = tr
            cm_inserir.Transaction = tr
            cm_inserir_opcao.Transaction = tr
        Catch exc As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' Both deletes run before both inserts, so the copied rows never mix with the
            ' destination's old rows. All four statements share one transaction, so a failure at
            ' any step leaves the destination's permissions as they were.
            cm.ExecuteNonQuery()
            cm_opcao.ExecuteNonQuery()
            cm_inserir.ExecuteNonQuery()
            cm_inserir_opcao.ExecuteNonQuery()

            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch exc As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, exc.Message, True)
                tb.Rows(0)("vf") = False
            Catch e As Exception
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try

        Return tb
    End Function

End Module
