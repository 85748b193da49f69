' Web-facing database operations for user access rights, web login status and password, the system
' version flag, custom menus, and a filtered mail panel list. Each write method follows the same
' pattern: build parameterized SqlCommands, open the connection with abrir_cnSQL, begin a
' transaction and attach it to every command, run the statements, then commit or roll back and
' close with fechar_cn. Every write method returns a one-row dsRetornoWeb.retornoDataTable, where
' vf reports success and mensagem carries the error text. frmMenuPersonalizado_Salvar also returns
' the menu key in codigo. frmPainelEnvio_carregar works differently: it only reads, with no
' transaction, and returns the query rows directly.
Partial Module webservicelocal
    ''' <summary>
    ''' Replaces the options a user holds under one principal entry with the codigo values in
    ''' tbAcesso, in a single transaction.
    ''' </summary>
    Public Function frmControleAcessoOpcao_salvar(wc_registro As String, wn_codigousuario As Integer, wn_codprincipal As Integer, tbAcesso As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' The row is added and defaulted to failure before any database work, so every early
        ' return hands back a filled row with vf False.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmdIncluir As New SqlClient.SqlCommand
        cmdIncluir.Connection = cn
        cmdIncluir.CommandText = "insert into acesso_usuario_opcao (cod_opcao,cod_usuario) values (@pcod_opcao,@pcod_usuario)"
        cmdIncluir.Parameters.Add("pcod_opcao", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cmDelete As New SqlClient.SqlCommand
        With cmDelete
            .Connection = cn
            ' The subquery limits the delete to options whose acesso_opcao.cod_principal equals
            ' wn_codprincipal, so the user's options under other principal entries are kept.
            .CommandText = "delete from acesso_usuario_opcao where cod_usuario=@pcod_usuario and cod_opcao in (select acesso_opcao.codigo from acesso_opcao inner join acesso_principal on acesso_opcao.cod_principal=acesso_principal.codigo where acesso_principal.codigo=@pcod_principal)"
            .Parameters.Add("pcod_usuario", SqlDbType.Int)
            .Parameters.Add("pcod_principal", SqlDbType.Int)
            .Parameters("pcod_usuario").Value = wn_codigousuario
            .Parameters("pcod_principal").Value = wn_codprincipal
        End With
        ' tr is only assigned once BeginTransaction succeeds; if anything before that throws, the
        ' method returns early, so the second Try always has a live transaction.
        Dim tr As SqlClient.SqlTransaction
        Dim ln_linha As Integer
        Dim dr As DataRow
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' SqlClient rejects a command run on a connection with a pending local transaction
            ' unless its Transaction property is set, so both commands are bound here before
            ' either executes.
            cmdIncluir.Transaction = tr
            cmDelete.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            ' Connection or BeginTransaction failures return a fixed message without calling
            ' mensagem_erro_comum.
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        ' The delete runs first and the inserts follow, all in one transaction, so a failed insert
        ' also undoes the delete and the user's previous options stay as they were.
        Try
            'exclusao da codigo principal
            cmDelete.ExecuteNonQuery()

            ' An empty tbAcesso still commits the delete, which leaves the user with no options
            ' under this principal. A codigo that appears twice is inserted twice, and if the
            ' table rejects the second row the whole call rolls back.
            For ln_linha = 0 To tbAcesso.Rows.Count - 1
                dr = tbAcesso.Rows(ln_linha)
                cmdIncluir.Parameters("pcod_opcao").Value = dr.Item("codigo")
                ' The user code is reassigned on every pass although it never changes; only
                ' pcod_opcao varies per row.
                cmdIncluir.Parameters("pcod_usuario").Value = wn_codigousuario
                cmdIncluir.ExecuteNonQuery()
            Next

            ' fechar_cn runs only after Commit, so the connection stays open for the whole unit of
            ' work.
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback itself can throw when the connection has dropped. In that case the connection
            ' is still closed and only the generic communication message is returned.
            Try
                tr.Rollback()
                fechar_cn(cn)
                ' mensagem_erro_comum receives the registro and the exception text, so the caller
                ' sees its formatted message rather than the raw exception.
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Writes the usuarioweb flag of one user inside a transaction and reports the outcome in the
    ''' returned row.
    ''' </summary>
    Public Function frmUsuarios_AlterarStatusWEB(wc_registro As String, wl_ativo As Boolean, wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update usuarios set usuarioweb=@pativo where codigo=@pcodigo"
        cmd.Parameters.Add("pativo", SqlDbType.Bit)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        ' The stored bit is the opposite of wl_ativo: passing True writes 0 and passing False
        ' writes 1.
        cmd.Parameters("pativo").Value = IIf(wl_ativo, False, True)
        cmd.Parameters("pcodigo").Value = wn_codigo

        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' If wn_codigo matches no user, the update affects zero rows without throwing, so vf
            ' is still True.
            cmd.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Stores a web password for one user after passing it through criptografa, using the same
    ''' transaction and return pattern.
    ''' </summary>
    Public Function frmUsuarioSenhaWEB_Gravar_U(wc_registro As String, wc_senha As String, wn_codigousuario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim wc_senha_cripto As String
        ' The second argument to criptografa is built from the user code through strzeron with 4,
        ' so the value written depends on both the password and wn_codigousuario.
        wc_senha_cripto = criptografa(wc_senha, strzeron(wn_codigousuario, 4))

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        ' Only senhaweb is written. A user code that matches no row still commits and returns vf
        ' True.
        cmd.CommandText = "update usuarios set senhaweb=@psenhaweb where codigo=@pcodigo"
        cmd.Parameters.Add("psenhaweb", SqlDbType.VarChar)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        cmd.Parameters("psenhaweb").Value = wc_senha_cripto
        cmd.Parameters("pcodigo").Value = wn_codigousuario

        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            cmd.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Copies versaoservidor into versaocorreta in parametros_sistema.
    ''' </summary>
    Public Function frmAcertoVersao_Gravar_U(wc_registro As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        ' The statement has no where clause, so every row of parametros_sistema is updated.
        cmd.CommandText = "update parametros_sistema set versaocorreta=versaoservidor "
        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            cmd.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Creates or updates a custom menu and rewrites its item list. wn_codigo 0 means a new menu;
    ''' any other value is treated as an existing key.
    ''' </summary>
    Public Function frmMenuPersonalizado_Salvar(wc_registro As String, wn_codigo As Integer, wc_descricao As String, tbOpcoes As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        ' The codigo column stays 0 unless the commit succeeds, so callers can rely on it only
        ' when vf is True.
        tbRetorno.Rows(0)("codigo") = 0

        Dim cmInsert As New SqlClient.SqlCommand
        cmInsert.Connection = cn
        cmInsert.CommandText = "insert into acesso_personalizado (descricao) values (@pdescricao); select cast(scope_identity() as int)"
        cmInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmInsert.Parameters("pdescricao").Value = wc_descricao

        Dim cmUpdate As New SqlClient.SqlCommand
        cmUpdate.Connection = cn
        ' The update changes only the description; the item list is rebuilt separately below.
        cmUpdate.CommandText = "update acesso_personalizado Set descricao=@pdescricao where codigo=@pcodigo"
        cmUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUpdate.Parameters("pdescricao").Value = wc_descricao
        cmUpdate.Parameters("pcodigo").Value = wn_codigo

        Dim cmInsertOPCOES As New SqlClient.SqlCommand
        cmInsertOPCOES.Connection = cn
        cmInsertOPCOES.CommandText = "insert into acesso_personalizado_item (cod_menu,cod_acessoprincipal,cod_ordem) values (@pcod_menu,@pcod_acessoprincipal,@pcod_ordem)"
        cmInsertOPCOES.Parameters.Add("pcod_menu", SqlDbType.Int)
        cmInsertOPCOES.Parameters.Add("pcod_acessoprincipal", SqlDbType.Int)
        cmInsertOPCOES.Parameters.Add("pcod_ordem", SqlDbType.Int)

        Dim cmDelItensAcessos As New SqlClient.SqlCommand
        cmDelItensAcessos.Connection = cn
        ' Every item row of the menu is deleted so the following loop can insert the complete new
        ' list instead of reconciling differences.
        cmDelItensAcessos.CommandText = "delete from acesso_personalizado_item where cod_menu=@pcod_menu"
        cmDelItensAcessos.Parameters.Add("pcod_menu", SqlDbType.Int)
        cmDelItensAcessos.Parameters("pcod_menu").Value = wn_codigo
        Dim tr As SqlClient.SqlTransaction
        Dim ln_linha As Integer
        Dim dr As DataRow
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmInsert.Transaction = tr
            cmUpdate.Transaction = tr
            cmInsertOPCOES.Transaction = tr
            cmDelItensAcessos.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' A new menu has no items yet, so the delete is skipped. An existing menu is renamed
            ' and cleared before reinsertion.
            If wn_codigo = 0 Then
                ' The new key is returned by the insert itself through scope_identity, inside the
                ' same transaction. ExecuteScalar returns an Object that is
                ' converted implicitly to Integer here.
                wn_codigo = cmInsert.ExecuteScalar
            Else
                cmUpdate.ExecuteNonQuery()
                ' Clearing before inserting keeps the stored item list equal to tbOpcoes,
                ' including removals.
                cmDelItensAcessos.ExecuteNonQuery()
            End If
            ' Example: wn_codigo 0, the insert returns 15, and tbOpcoes has three rows. Three
            ' items are stored with cod_menu 15, and codigo 15 is returned.
            For ln_linha = 0 To tbOpcoes.Rows.Count - 1
                dr = tbOpcoes.Rows(ln_linha)
                cmInsertOPCOES.Parameters("pcod_menu").Value = wn_codigo
                cmInsertOPCOES.Parameters("pcod_acessoprincipal").Value = dr.Item("codigo")
                ' Each row of tbOpcoes must have codigo and ordem columns. A missing column throws
                ' inside the Try and rolls back the header as well.
                cmInsertOPCOES.Parameters("pcod_ordem").Value = dr.Item("ordem")
                cmInsertOPCOES.ExecuteNonQuery()
            Next
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            ' Only now does codigo receive the key. On any failure it is reset to 0 below, even
            ' when the menu already existed.
            tbRetorno.Rows(0)("codigo") = wn_codigo
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Deletes a custom menu together with its item rows and its user assignments, all in one
    ''' transaction.
    ''' </summary>
    Public Function frmMenuPersonalizado_Excluir(wc_registro As String, wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmdDelItens As New SqlClient.SqlCommand
        cmdDelItens.Connection = cn
        cmdDelItens.CommandText = "delete from acesso_personalizado_item where cod_menu = @pcodigo"
        cmdDelItens.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdDelItens.Parameters("pcodigo").Value = wn_codigo

        Dim cmdDelUsuarios As New SqlClient.SqlCommand
        cmdDelUsuarios.Connection = cn
        cmdDelUsuarios.CommandText = "delete from acesso_personalizado_usuario where cod_menu = @pcodigo"
        cmdDelUsuarios.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdDelUsuarios.Parameters("pcodigo").Value = wn_codigo

        Dim cmdDel As New SqlClient.SqlCommand
        cmdDel.Connection = cn
        cmdDel.CommandText = "delete from acesso_personalizado where codigo = @pcodigo"
        cmdDel.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdDel.Parameters("pcodigo").Value = wn_codigo

        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdDelItens.Transaction = tr
            cmdDelUsuarios.Transaction = tr
            cmdDel.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' Item rows and user links are deleted before the header, so no child row is left
            ' referring to a removed acesso_personalizado row. If any delete throws, the rollback
            ' also restores the earlier ones.
            cmdDelItens.ExecuteNonQuery()
            cmdDelUsuarios.ExecuteNonQuery()
            cmdDel.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function

    ''' <summary>
    ''' Assigns a custom menu to one user, replacing whatever assignment the user had.
    ''' </summary>
    Public Function frmMenuPersonalizado_Atribuir(wc_registro As String, wn_codusuario As Integer, wn_codmenu As Integer, wl_restrito As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmdDelUsuarios As New SqlClient.SqlCommand
        cmdDelUsuarios.Connection = cn
        ' All of the user's rows are removed, so after commit the user has exactly one assignment,
        ' or none when wn_codmenu is 0.
        cmdDelUsuarios.CommandText = "delete from acesso_personalizado_usuario where cod_usuario = @pcod_usuario"
        cmdDelUsuarios.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdDelUsuarios.Parameters("pcod_usuario").Value = wn_codusuario


        Dim cmdInserir As New SqlClient.SqlCommand
        cmdInserir.Connection = cn
        cmdInserir.CommandText = "insert into acesso_personalizado_usuario (cod_menu,cod_usuario,restrito) values (@pcod_menu,@pcod_usuario,@prestrito)"
        cmdInserir.Parameters.Add("pcod_menu", SqlDbType.Int)
        cmdInserir.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInserir.Parameters.Add("prestrito", SqlDbType.Bit)
        cmdInserir.Parameters("pcod_menu").Value = wn_codmenu
        cmdInserir.Parameters("pcod_usuario").Value = wn_codusuario
        cmdInserir.Parameters("prestrito").Value = wl_restrito

        Dim tr As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdDelUsuarios.Transaction = tr
            cmdInserir.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            cmdDelUsuarios.ExecuteNonQuery()
            ' A menu code of 0 means the assignment is removed; the delete still commits and vf is
            ' True.
            If wn_codmenu <> 0 Then
                cmdInserir.ExecuteNonQuery()
            End If
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
                ' These paths also set codigo to 0, while the success path leaves it at its
                ' default.
                tbRetorno.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            End Try
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Loads mail_painel rows joined with client, proposal and item descriptions, filtered by
    ''' period type, status and client. It does not use a transaction.
    ''' </summary>
    Public Function frmPainelEnvio_carregar(wc_registro As String, wn_tipoperiodo As Integer, wd_dtinicio As Date, wd_dtfinal As Date, wn_status As Integer, wn_codcli As Integer) As DataTable
        ' The bounds are passed through primeira_hora and ultima_hora so the range covers the
        ' start and end dates as the comparisons below use them.
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New DataTable("retorno")

        Dim wc_where As String
        wc_where = ""

        ' Type 1 filters on dtcria and type 2 on dtevento. Type 3, or any other value, adds no
        ' date filter.
        Select Case wn_tipoperiodo
            Case 1
                wc_where = "mail_painel.dtcria>=@pdtinicio and mail_painel.dtcria<=@pdtfinal"
            Case 2
                wc_where = "mail_painel.dtevento>=@pdtinicio and mail_painel.dtevento<=@pdtfinal"
            Case 3
                wc_where = ""
        End Select

        ' A zero status or client code means no filter. Each condition is appended with and only
        ' when the clause already has text.
        If wn_status <> 0 Then
            If wc_where = "" Then
                wc_where = "mail_painel.cod_status=@pcod_status"
            Else
                wc_where = wc_where + " and mail_painel.cod_status=@pcod_status"
            End If
        End If
        ' Example: type 2, status 5 and client 0 produce "mail_painel.dtevento>=@pdtinicio and
        ' mail_painel.dtevento<=@pdtfinal and mail_painel.cod_status=@pcod_status".
        If wn_codcli <> 0 Then
            If wc_where = "" Then
                wc_where = "mail_painel.cod_cliente=@pcod_cliente"
            Else
                wc_where = wc_where + " and mail_painel.cod_cliente=@pcod_cliente"
            End If
        End If

        Dim cs As New SqlClient.SqlCommand
        With cs
            .Connection = cn
            ' The inner join with clientes drops panel rows without a matching client. The left
            ' joins keep rows without a proposal or item and return null descriptions. The ok
            ' column is always a false bit, ready for the caller to mark. In SQL Server, rows with
            ' a null dtprospeccao sort first.
            .CommandText = "select mail_painel.*,clientes.nome as nome_cliente,seg_proposta.descricaoseguro as descricao_proposta,seg_itens.descricaoseguro as descricao_item,cast(0 as bit) as ok from mail_painel inner join clientes on mail_painel.cod_cliente=clientes.codcli left join seg_proposta on mail_painel.cod_proposta=seg_proposta.chave left join seg_itens on mail_painel.cod_item=seg_itens.chave" & IIf(wc_where = "", "", " where " & wc_where) & " order by seg_proposta.dtprospeccao"
        End With
        ' Parameters are added under the same conditions used to build the clause, so each
        ' placeholder in the SQL has a value. Any type other than 3 also adds the date parameters,
        ' even when no date filter was written.
        If wn_tipoperiodo <> 3 Then
            cs.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cs.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cs.Parameters("pdtinicio").Value = wd_dtinicio
            cs.Parameters("pdtfinal").Value = wd_dtfinal
        End If
        If wn_status <> 0 Then
            cs.Parameters.Add("pcod_status", SqlDbType.Int)
            cs.Parameters("pcod_status").Value = wn_status
        End If
        If wn_codcli <> 0 Then
            cs.Parameters.Add("pcod_cliente", SqlDbType.Int)
            cs.Parameters("pcod_cliente").Value = wn_codcli
        End If
        Try
            ' SqlDataAdapter.Fill opens and closes the connection itself, so this method never
            ' calls abrir_cnSQL or fechar_cn.
            Dim da As New SqlClient.SqlDataAdapter(cs)
            da.Fill(tb)
        Catch ex As Exception
            ' On failure the columns are cleared and no message is returned; the caller can only
            ' detect the error from a table with no columns.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
End Module
