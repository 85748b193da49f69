' Reads and writes insurance line records ("ramos") and a few related tables in SQL Server. Each
' public function opens its own connection from string_conexao(wc_registro), so the registry key
' decides which database is used. Read functions fill a DataTable named "retorno" and signal a
' failure by returning it with no columns. Write functions build every command first, then open
' the connection with abrir_cnSQL and enlist all the commands in one transaction. They report the
' outcome in a single row of dsRetornoWeb.retornoDataTable whose "vf" flag becomes True only after
' a commit, and on any failure they roll back, close through fechar_cn and put text in "mensagem".
Partial Module webservicelocal

    ''' <summary>
    ''' Returns every line sorted by description. The connection is never opened here, so the
    ''' adapter opens and closes it itself. If the query fails, the columns are cleared, so a caller
    ''' can tell an error (no columns) from an empty result (columns present, zero rows).
    ''' </summary>
    Public Function dsCadastros_ramos(ByVal wc_registro As String) As DataTable
        Dim AQCon As New SqlClient.SqlConnection
        Dim Adapter As SqlClient.SqlDataAdapter
        Dim Query As SqlClient.SqlCommand
        Dim dTabela As New DataTable("retorno")

        AQCon.ConnectionString = string_conexao(wc_registro)

        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon

        ' SELECT * means the returned columns follow whatever the ramos table holds, so adding or
        ' renaming a column changes what callers receive.
        Query.CommandText = "SELECT * FROM ramos ORDER BY descricao"
        Try
            Adapter = New SqlClient.SqlDataAdapter(Query)
            Adapter.Fill(dTabela)
        Catch ex As Exception
            dTabela.Columns.Clear()
        End Try

        Return dTabela
    End Function

    ''' <summary>
    ''' Same pattern as dsCadastros_ramos, but over ramos_tipo and sorted by codigo instead of
    ''' description.
    ''' </summary>
    Public Function dsCadastros_ramos_tipo(ByVal wc_registro As String) As DataTable
        Dim AQCon As New SqlClient.SqlConnection
        Dim Adapter As SqlClient.SqlDataAdapter
        Dim Query As SqlClient.SqlCommand
        Dim dTabela As New DataTable("retorno")

        AQCon.ConnectionString = string_conexao(wc_registro)

        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon

        Query.CommandText = "SELECT * FROM ramos_tipo ORDER BY codigo"
        Try
            Adapter = New SqlClient.SqlDataAdapter(Query)
            Adapter.Fill(dTabela)
        Catch ex As Exception
            dTabela.Columns.Clear()
        End Try

        Return dTabela
    End Function


    ''' <summary>
    ''' Fetches one line by code. An unknown code gives an empty table that still has its columns;
    ''' only a query failure leaves it with no columns.
    ''' </summary>
    Public Function dsCadastros_ramos_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim AQCon As New SqlClient.SqlConnection
        Dim Adapter As SqlClient.SqlDataAdapter
        Dim Query As SqlClient.SqlCommand
        Dim dTabela As New DataTable("retorno")

        AQCon.ConnectionString = string_conexao(wc_registro)

        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon

        Query.CommandText = "SELECT * FROM ramos where codigo=@pcodigo"
        Query.Parameters.Add("pcodigo", SqlDbType.Int)
        Query.Parameters("pcodigo").Value = wn_codigo

        Try
            Adapter = New SqlClient.SqlDataAdapter(Query)
            Adapter.Fill(dTabela)
        Catch ex As Exception
            dTabela.Columns.Clear()
        End Try

        Return dTabela
    End Function

    Public Function dsCadastros_ramos_compativel(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim AQCon As New SqlClient.SqlConnection
        Dim Adapter As SqlClient.SqlDataAdapter
        Dim Query As SqlClient.SqlCommand
        Dim dTabela As New DataTable("retorno")

        AQCon.ConnectionString = string_conexao(wc_registro)

        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon

        Query.CommandText = "select * from ramos where codigo_tipo=(select codigo_tipo from ramos where codigo=@pcodigo)"
        Query.Parameters.Add("pcodigo", SqlDbType.Int)
        Query.Parameters("pcodigo").Value = wn_codigo

        Try
            Adapter = New SqlClient.SqlDataAdapter(Query)
            Adapter.Fill(dTabela)
        Catch ex As Exception
            dTabela.Columns.Clear()
        End Try

        Return dTabela
    End Function


    ''' <summary>
    ''' Inserts a new line when wn_codigo is 0 and otherwise updates the line with that code. A new
    ''' line also gets one product per insurer and seven endorsement types, all in the same
    ''' transaction, so afterward either all of those rows exist or none do. Unlike
    ''' frmAcessorios_IncluirAlterar, the new code is not put in the result row; callers get only vf
    ''' and mensagem.
    ''' </summary>
    Public Function frmRamos_IncluirAlterar(ByVal wc_registro As String,
                                             ByVal wn_codigo As Integer,
                                             ByVal wc_descricao As String,
                                             ByVal wn_tipo As Integer,
                                             ByVal wn_iof As Single,
                                             ByVal wn_iss As Single,
                                             ByVal wl_renovar As Boolean) As DataTable
        Dim AQCon As New SqlClient.SqlConnection
        Dim Adapter As SqlClient.SqlDataAdapter
        Dim Query As SqlClient.SqlCommand
        Dim Query2 As SqlClient.SqlCommand
        Dim Query3 As SqlClient.SqlCommand
        Dim Query4 As SqlClient.SqlCommand
        Dim Query6 As SqlClient.SqlCommand
        Dim dSeg As New DataTable("seguradoras")
        '
        Dim dRetorno As New dsRetornoWeb.retornoDataTable
        Dim wtransacao As SqlClient.SqlTransaction
        Dim wn_codramo As Integer = 0
        Dim n As Integer
        '
        AQCon.ConnectionString = string_conexao(wc_registro)
        '
        dRetorno.Rows.Add()
        ' The row starts out as a failure with an empty message, and only the commit path turns vf
        ' to True.
        dRetorno.Rows(0).Item("mensagem") = ""
        dRetorno.Rows(0).Item("vf") = False
        '
        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon
        ' The insert and SCOPE_IDENTITY run as one batch, so the value returned is the key
        ' generated by this insert in this scope, cast to int for ExecuteScalar.
        Query.CommandText = "insert into ramos (descricao,codigo_tipo,iofpadrao,isspadrao,renovar) values (@pdescricao,@pcodigo_tipo,@piofpadrao,@pisspadrao,@prenovar); select cast(scope_identity() as int)"
        Query.Parameters.Add("pdescricao", SqlDbType.VarChar)
        Query.Parameters.Add("pcodigo_tipo", SqlDbType.Int)
        Query.Parameters.Add("piofpadrao", SqlDbType.Decimal)
        Query.Parameters.Add("pisspadrao", SqlDbType.Decimal)
        Query.Parameters.Add("prenovar", SqlDbType.Bit)
        Query.Parameters("pdescricao").Value = wc_descricao
        Query.Parameters("pcodigo_tipo").Value = wn_tipo
        Query.Parameters("piofpadrao").Value = wn_iof
        Query.Parameters("pisspadrao").Value = wn_iss
        Query.Parameters("prenovar").Value = wl_renovar

        Query2 = New SqlClient.SqlCommand
        Query2.Connection = AQCon
        Query2.CommandText = "update ramos set descricao=@pdescricao,codigo_tipo=@pcodigo_tipo,iofpadrao=@piofpadrao,isspadrao=@pisspadrao,renovar=@prenovar where codigo=@pcodigo"
        Query2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        Query2.Parameters.Add("pcodigo_tipo", SqlDbType.Int)
        Query2.Parameters.Add("piofpadrao", SqlDbType.Decimal)
        Query2.Parameters.Add("pisspadrao", SqlDbType.Decimal)
        Query2.Parameters.Add("prenovar", SqlDbType.Bit)
        Query2.Parameters.Add("pcodigo", SqlDbType.Int)
        Query2.Parameters("pdescricao").Value = wc_descricao
        Query2.Parameters("pcodigo_tipo").Value = wn_tipo
        Query2.Parameters("piofpadrao").Value = wn_iof
        Query2.Parameters("pisspadrao").Value = wn_iss
        Query2.Parameters("prenovar").Value = wl_renovar
        Query2.Parameters("pcodigo").Value = wn_codigo

        Query4 = New SqlClient.SqlCommand
        Query4.Connection = AQCon
        ' The insurer codes are read on the same connection after the insert, so this select must
        ' be enlisted in the transaction like the writes.
        Query4.CommandText = "select codigo from seguradoras"
        '
        Query6 = New SqlClient.SqlCommand
        Query6.Connection = AQCon
        Query6.CommandText = "insert into produtos (cod_ramo,cod_seguradora,descricao) values (@pcod_ramo,@pcod_seguradora,@pdescricao)"
        Query6.Parameters.Add("pcod_ramo", SqlDbType.Int)
        Query6.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        Query6.Parameters.Add("pdescricao", SqlDbType.VarChar)
        '
        Query3 = New SqlClient.SqlCommand
        Query3.Connection = AQCon
        Query3.CommandText = "insert into a_tipoendosso (cod_ramo,descricao,cancela) values (@pcod_ramo,@pdescricao,@pcancela)"
        Query3.Parameters.Add("pcod_ramo", SqlDbType.Int)
        Query3.Parameters.Add("pdescricao", SqlDbType.VarChar)
        Query3.Parameters.Add("pcancela", SqlDbType.Bit)
        '
        Try
            '
            abrir_cnSQL(AQCon)
            wtransacao = AQCon.BeginTransaction()
            ' SqlClient refuses to run a command on a connection with a pending local transaction
            ' unless that command's Transaction is set. That is why all five commands are enlisted
            ' here, including the select in Query4 and the update that the insert path never runs.
            Query.Transaction = wtransacao
            Query2.Transaction = wtransacao
            Query4.Transaction = wtransacao
            Query6.Transaction = wtransacao
            Query3.Transaction = wtransacao
            '
        Catch ex As Exception
            ' A failure to open the connection or begin the transaction returns at once with a
            ' fixed message. Nothing has been written yet, so there is nothing to roll back.
            fechar_cn(AQCon)
            dRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dRetorno.Rows(0).Item("vf") = False
            Return dRetorno
        End Try

        Try
            ' Zero selects the insert path; any other value is treated as the code of an existing
            ' line.
            If wn_codigo = 0 Then
                ' The insert itself returns the new line's code, inside the same transaction.
                ' The product and endorsement type rows below all take that value as cod_ramo.
                wn_codramo = Query.ExecuteScalar
                '
                ' Aqui iremos cadastrar o produto do novo ramo em todas as seguradoras para transparecer uma informação de agenciamento para o usuário
                '
                Adapter = New SqlClient.SqlDataAdapter(Query4)
                Adapter.Fill(dSeg)
                ' Adds one product row per insurer, named after the line. With three insurers this
                ' inserts three products; with none, the loop body never runs and only the
                ' endorsement types are added.
                For n = 0 To dSeg.Rows.Count - 1
                    Dim dRow As DataRow = dSeg.Rows(n)
                    Query6.Parameters("pcod_ramo").Value = wn_codramo
                    Query6.Parameters("pcod_seguradora").Value = dRow.Item("codigo")
                    Query6.Parameters("pdescricao").Value = wc_descricao
                    Query6.ExecuteNonQuery()
                    dRow = Nothing
                Next
                '
                Query3.Parameters("pcod_ramo").Value = wn_codramo
                Query3.Parameters("pdescricao").Value = "A PEDIDO DO SEGURADO"
                Query3.Parameters("pcancela").Value = 1
                Query3.ExecuteNonQuery()
                '
                Query3.Parameters("pcod_ramo").Value = wn_codramo
                Query3.Parameters("pdescricao").Value = "OUTROS"
                Query3.Parameters("pcancela").Value = 1
                Query3.ExecuteNonQuery()
                '
                Query3.Parameters("pcod_ramo").Value = wn_codramo
                Query3.Parameters("pdescricao").Value = "SUBSTITUIÇÃO DE ITEM"
                Query3.Parameters("pcancela").Value = 0
                Query3.ExecuteNonQuery()
                '
                Query3.Parameters("pcod_ramo").Value = wn_codramo
                Query3.Parameters("pdescricao").Value = "ALTERAÇÃO DE ITEM"
                Query3.Parameters("pcancela").Value = 0
                Query3.ExecuteNonQuery()
                '
                Query3.Parameters("pcod_ramo").Value = wn_codramo
                Query3.Parameters("pdescricao").Value = "EXCLUSÃO DE ITEM"
                Query3.Parameters("pcancela").Value = 0
                Query3.ExecuteNonQuery()
                '
                Query3.Parameters("pcod_ramo").Value = wn_codramo
                Query3.Parameters("pdescricao").Value = "ACERTOS GERAIS"
                Query3.Parameters("pcancela").Value = 0
                Query3.ExecuteNonQuery()
                '
                Query3.Parameters("pcod_ramo").Value = wn_codramo
                Query3.Parameters("pdescricao").Value = "OUTROS"
                Query3.Parameters("pcancela").Value = 0
                Query3.ExecuteNonQuery()
                '
            Else
                ' An update that matches no row still completes without error, so it is committed
                ' and reported as success.
                Query2.ExecuteNonQuery()
            End If
            '
            wtransacao.Commit()
            fechar_cn(AQCon)
            dRetorno.Rows(0).Item("mensagem") = ""
            dRetorno.Rows(0).Item("vf") = True
            '
        Catch ex As Exception
            '
            Try
                ' Rolling back also undoes the line insert, so a failure in any product or
                ' endorsement insert leaves no partial new line behind. If Rollback itself throws,
                ' for example because the connection dropped, the inner catch replaces the message
                ' with the generic communication text.
                wtransacao.Rollback()
                fechar_cn(AQCon)
                ' The raw exception text goes through mensagem_erro_comum, together with the
                ' registry key, before it reaches the caller.
                dRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(AQCon)
                dRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        frmRamos_IncluirAlterar = dRetorno
    End Function

    ''' <summary>
    ''' Deletes a line together with the rows in six other tables that refer to it by code, all in
    ''' one transaction. Two of those tables name the column codramo rather than cod_ramo, so the
    ''' parameter names differ there.
    ''' </summary>
    Public Function frmRamos_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim AQCon As New SqlClient.SqlConnection
        Dim Query As SqlClient.SqlCommand
        Dim Query2 As SqlClient.SqlCommand
        Dim Query3 As SqlClient.SqlCommand
        Dim Query4 As SqlClient.SqlCommand
        Dim Query5 As SqlClient.SqlCommand
        Dim Query6 As SqlClient.SqlCommand
        Dim Query7 As SqlClient.SqlCommand
        '
        Dim dRetorno As New dsRetornoWeb.retornoDataTable
        Dim wtransacao As SqlClient.SqlTransaction
        '
        AQCon.ConnectionString = string_conexao(wc_registro)
        '
        dRetorno.Rows.Add()
        dRetorno.Rows(0).Item("mensagem") = ""
        dRetorno.Rows(0).Item("vf") = False
        '
        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon
        Query.CommandText = "delete from ramos where codigo=@pcodigo"
        Query.Parameters.Add("pcodigo", SqlDbType.Int)
        Query.Parameters("pcodigo").Value = wn_codigo
        '
        Query2 = New SqlClient.SqlCommand
        Query2.Connection = AQCon
        Query2.CommandText = "delete from produtos where cod_ramo=@pcod_ramo"
        Query2.Parameters.Add("pcod_ramo", SqlDbType.Int)
        Query2.Parameters("pcod_ramo").Value = wn_codigo
        '
        Query3 = New SqlClient.SqlCommand
        Query3.Connection = AQCon
        Query3.CommandText = "delete from a_tipoendosso where cod_ramo=@pcod_ramo"
        Query3.Parameters.Add("pcod_ramo", SqlDbType.Int)
        Query3.Parameters("pcod_ramo").Value = wn_codigo
        '
        Query4 = New SqlClient.SqlCommand
        Query4.Connection = AQCon
        Query4.CommandText = "delete from coberturas where cod_ramo=@pcod_ramo"
        Query4.Parameters.Add("pcod_ramo", SqlDbType.Int)
        Query4.Parameters("pcod_ramo").Value = wn_codigo
        '
        Query5 = New SqlClient.SqlCommand
        Query5.Connection = AQCon
        Query5.CommandText = "delete from clausulas where cod_ramo=@pcod_ramo"
        Query5.Parameters.Add("pcod_ramo", SqlDbType.Int)
        Query5.Parameters("pcod_ramo").Value = wn_codigo
        '
        Query6 = New SqlClient.SqlCommand
        Query6.Connection = AQCon
        Query6.CommandText = "delete from a_camposcapa where codramo=@pcodramo"
        Query6.Parameters.Add("pcodramo", SqlDbType.Int)
        Query6.Parameters("pcodramo").Value = wn_codigo
        '
        Query7 = New SqlClient.SqlCommand
        Query7.Connection = AQCon
        Query7.CommandText = "delete from a_campositem where codramo=@pcodramo"
        Query7.Parameters.Add("pcodramo", SqlDbType.Int)
        Query7.Parameters("pcodramo").Value = wn_codigo
        '
        Try
            '
            abrir_cnSQL(AQCon)

            ' All seven delete commands are enlisted for the same reason as in
            ' frmRamos_IncluirAlterar: SqlClient rejects a command without Transaction while one
            ' is pending.
            wtransacao = AQCon.BeginTransaction()
            Query.Transaction = wtransacao
            Query2.Transaction = wtransacao
            Query3.Transaction = wtransacao
            Query4.Transaction = wtransacao
            Query5.Transaction = wtransacao
            Query6.Transaction = wtransacao
            Query7.Transaction = wtransacao
            '
        Catch ex As Exception
            fechar_cn(AQCon)
            dRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dRetorno.Rows(0).Item("vf") = False
            Return dRetorno
        End Try

        Try
            ' Dependent rows are deleted first and the line itself last (Query). If the database
            ' enforces references from these tables to ramos, the final delete then finds no
            ' referencing rows left, whereas running Query first would fail. Any failed delete
            ' rolls back all seven. A code with no rows anywhere deletes nothing and is still
            ' reported as success.
            Query2.ExecuteNonQuery()
            Query3.ExecuteNonQuery()
            Query4.ExecuteNonQuery()
            Query5.ExecuteNonQuery()
            Query6.ExecuteNonQuery()
            Query7.ExecuteNonQuery()
            Query.ExecuteNonQuery()
            '
            wtransacao.Commit()
            fechar_cn(AQCon)
            dRetorno.Rows(0).Item("mensagem") = ""
            dRetorno.Rows(0).Item("vf") = True
            '
        Catch ex As Exception
            '
            Try
                wtransacao.Rollback()
                fechar_cn(AQCon)
                dRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(AQCon)
                dRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        frmRamos_Excluir = dRetorno
    End Function


    ''' <summary>
    ''' Returns only code, name and corretora for each producer. Rows with the larger corretora
    ''' value come first, then alphabetical by name within each group. A failure clears the columns,
    ''' as in the other readers.
    ''' </summary>
    Public Function dsCadastros_produtores_resumo(ByVal wc_registro As String) As DataTable
        Dim AQCon As New SqlClient.SqlConnection
        Dim Adapter As SqlClient.SqlDataAdapter
        Dim Query As SqlClient.SqlCommand
        Dim dTabela As New DataTable("retorno")

        AQCon.ConnectionString = string_conexao(wc_registro)

        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon

        Query.CommandText = "select codprod,nome,corretora from produtores order by corretora desc,nome"
        Try
            Adapter = New SqlClient.SqlDataAdapter(Query)
            Adapter.Fill(dTabela)
        Catch ex As Exception
            dTabela.Columns.Clear()
        End Try

        Return dTabela
    End Function

    ''' <summary>
    ''' Inserts an accessory when wn_chave is 0, otherwise updates the accessory with that key. The
    ''' result row also carries codigo: the new key after a committed insert, and 0 after an update
    ''' or any failure, so the updated key is never echoed back.
    ''' </summary>
    Public Function frmAcessorios_IncluirAlterar(ByVal wc_registro As String,
                                             ByVal wn_chave As Integer,
                                             ByVal wc_descricao As String,
                                             ByVal wn_tipo As Integer) As DataTable

        Dim AQCon As New SqlClient.SqlConnection
        Dim Query As SqlClient.SqlCommand
        Dim Query3 As SqlClient.SqlCommand
        '
        Dim dRetorno As New dsRetornoWeb.retornoDataTable
        Dim wtransacao As SqlClient.SqlTransaction
        Dim wn_chave_inclusao As Integer = 0
        '
        AQCon.ConnectionString = string_conexao(wc_registro)
        '
        dRetorno.Rows.Add()
        ' codigo is filled in up front so that every return path, including the early return on
        ' connection failure, carries a value.
        dRetorno.Rows(0).Item("codigo") = 0
        dRetorno.Rows(0).Item("mensagem") = ""
        dRetorno.Rows(0).Item("vf") = False
        '
        Query = New SqlClient.SqlCommand
        Query.Connection = AQCon
        Query.CommandText = "insert into acessorios (descricao,chavetipo) values (@pdescricao,@pchavetipo); select cast(scope_identity() as int)"
        Query.Parameters.Add("pdescricao", SqlDbType.VarChar)
        Query.Parameters.Add("pchavetipo", SqlDbType.Int)
        Query.Parameters("pdescricao").Value = wc_descricao
        Query.Parameters("pchavetipo").Value = wn_tipo
        '
        Query3 = New SqlClient.SqlCommand
        Query3.Connection = AQCon
        Query3.CommandText = "update acessorios set descricao=@pdescricao,chavetipo=@pchavetipo where chave=@pchave"
        Query3.Parameters.Add("pdescricao", SqlDbType.VarChar)
        Query3.Parameters.Add("pchavetipo", SqlDbType.Int)
        Query3.Parameters.Add("pchave", SqlDbType.Int)
        Query3.Parameters("pdescricao").Value = wc_descricao
        Query3.Parameters("pchavetipo").Value = wn_tipo
        Query3.Parameters("pchave").Value = wn_chave
        '
        Try
            '
            abrir_cnSQL(AQCon)
            '
            wtransacao = AQCon.BeginTransaction()
            Query.Transaction = wtransacao
            ' Both commands are enlisted even though only one of them runs, since the branch is
            ' chosen only after the transaction begins.
            Query3.Transaction = wtransacao
            '
        Catch ex As Exception
            fechar_cn(AQCon)
            dRetorno.Rows(0).Item("codigo") = 0
            dRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dRetorno.Rows(0).Item("vf") = False
            Return dRetorno
        End Try

        Try
            ' The new key is returned by the insert itself, inside the transaction. It reaches
            ' the caller in codigo only after the commit.
            If wn_chave = 0 Then
                ' ExecuteScalar returns Object, and assigning it to an Integer relies on VB's
                ' implicit conversion of the int produced by the CAST.
                wn_chave_inclusao = Query.ExecuteScalar
            Else
                Query3.ExecuteNonQuery()
            End If
            '
            wtransacao.Commit()
            fechar_cn(AQCon)
            dRetorno.Rows(0).Item("codigo") = wn_chave_inclusao
            dRetorno.Rows(0).Item("mensagem") = ""
            dRetorno.Rows(0).Item("vf") = True
            '
        Catch ex As Exception
            '
            Try
                wtransacao.Rollback()
                fechar_cn(AQCon)
                ' The failure paths set codigo back to 0, so a caller can rely on codigo being
                ' nonzero only when vf is True after an insert.
                dRetorno.Rows(0).Item("codigo") = 0
                dRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dRetorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                ' Reached when Rollback itself throws. The connection is still closed, and the
                ' generic message replaces the database error text.
                fechar_cn(AQCon)
                dRetorno.Rows(0).Item("codigo") = 0
                dRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        frmAcessorios_IncluirAlterar = dRetorno
    End Function

End Module
