' Saves and deletes rows for several lookup and commission-grade tables in SQL Server, and loads
' one insurer's full contact record. Each write method builds a connection from wc_registro, opens
' it, and starts one transaction. It runs its insert, update or delete commands inside that
' transaction, then commits or rolls back. Results come back as a one-row table with a message, a
' success flag vf and, in some methods, a codigo. Errors raised inside the Try blocks are reported
' through that row rather than thrown. The grade code that frmGrade_IncluirAlterar returns is the
' value frmGradeComissao_Manutencao and frmGrade_Excluir match against grade_comissao.cod_grade.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Partial Module webservicelocal
    ''' <summary>
    ''' Inserts or updates one envelope_outros row holding five text lines. A wn_codigo of 0 inserts
    ''' a row and returns its identity in codigo. Any other value updates that row and echoes the
    ''' same code back. For example, a call with 0 might report codigo 17, and a later call with 17
    ''' rewrites that row's lines and reports 17 again.
    ''' </summary>
    Public Function frmEnvelopeOutros_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_linha1 As String, ByVal wc_linha2 As String, ByVal wc_linha3 As String, ByVal wc_linha4 As String, ByVal wc_linha5 As String) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("seguradoras")
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        ' The result table always holds exactly one row, and each return path writes its columns
        ' before returning, so callers read Rows(0) only.
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("codigo") = 0

        Dim wcomm_cadastrar As New SqlCommand
        wcomm_cadastrar.Connection = wcn
        ' The insert and the select run as one batch, so ExecuteScalar returns scope_identity()
        ' for this insert in this scope, cast to int. Identities created by triggers or by other
        ' sessions are not picked up.
        wcomm_cadastrar.CommandText = "insert into envelope_outros (linha1,linha2,linha3,linha4,linha5) values (@plinha1,@plinha2,@plinha3,@plinha4,@plinha5); select cast(scope_identity() as int)"
        wcomm_cadastrar.Parameters.Add("plinha1", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters.Add("plinha2", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters.Add("plinha3", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters.Add("plinha4", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters.Add("plinha5", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters("plinha1").Value = wc_linha1
        wcomm_cadastrar.Parameters("plinha2").Value = wc_linha2
        wcomm_cadastrar.Parameters("plinha3").Value = wc_linha3
        wcomm_cadastrar.Parameters("plinha4").Value = wc_linha4
        wcomm_cadastrar.Parameters("plinha5").Value = wc_linha5

        ' Both commands are built before the branch, so the transaction can be attached to each
        ' one whichever path runs.
        Dim wcomm_alterar As New SqlCommand
        wcomm_alterar.Connection = wcn
        wcomm_alterar.CommandText = "update envelope_outros set linha1=@plinha1,linha2=@plinha2,linha3=@plinha3,linha4=@plinha4,linha5=@plinha5 where codigo=@pcodigo"
        wcomm_alterar.Parameters.Add("plinha1", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("plinha2", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("plinha3", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("plinha4", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("plinha5", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("pcodigo", SqlDbType.Int)

        wcomm_alterar.Parameters("plinha1").Value = wc_linha1
        wcomm_alterar.Parameters("plinha2").Value = wc_linha2
        wcomm_alterar.Parameters("plinha3").Value = wc_linha3
        wcomm_alterar.Parameters("plinha4").Value = wc_linha4
        wcomm_alterar.Parameters("plinha5").Value = wc_linha5
        wcomm_alterar.Parameters("pcodigo").Value = wn_codigo

        ' Stays 0 unless a save commits; it becomes the codigo reported to the caller.
        Dim wn_ultimo_codigo As Integer = 0

        Dim wtrans As SqlTransaction

        ' Connecting and beginning the transaction get their own Try, so a failure here returns a
        ' fixed message without attempting any rollback.
        Try
            abrir_cnSQL(wcn)
            wtrans = wcn.BeginTransaction
            ' SqlClient rejects commands on a connection with a pending local transaction unless
            ' their Transaction property points at it, so both commands are enlisted here.
            wcomm_cadastrar.Transaction = wtrans
            wcomm_alterar.Transaction = wtrans
        Catch ex As Exception
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            tbRetorno.Rows(0)("codigo") = 0
            Return tbRetorno
        End Try
        Try
            If wn_codigo = 0 Then
                ' The insert itself returns the new row's code, inside the same transaction.
                wn_ultimo_codigo = wcomm_cadastrar.ExecuteScalar
            Else
                ' If no row has this codigo, the update affects zero rows without raising an
                ' error, and the method still reports vf True with wn_codigo.
                wcomm_alterar.ExecuteNonQuery()
                wn_ultimo_codigo = wn_codigo
            End If
            ' The result row is filled only after Commit succeeds, so vf True means the change was
            ' committed.
            wtrans.Commit()
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            tbRetorno.Rows(0)("codigo") = wn_ultimo_codigo
            Return tbRetorno
        Catch ex As Exception
            ' The nested Try covers Rollback or closing failing as well, for example when the
            ' connection has already dropped. In that case the generic communication message
            ' replaces the one from mensagem_erro_comum.
            Try
                wtrans.Rollback()
                fechar_cn(wcn)
                ' The database exception text goes through mensagem_erro_comum together with
                ' wc_registro, and its result becomes the message the caller sees.
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
                fechar_cn(wcn)
            End Try
        End Try

        ' Reached only through the catch path, because the success path has already returned.
        Return tbRetorno

    End Function
    ''' <summary>
    ''' Unlike the other save methods, the caller supplies the bank code and picks the operation.
    ''' wc_operacao "I" inserts with wn_codigo as codigo, and any other value updates the descricao
    ''' of that code. This method never writes codigo into the result row.
    ''' </summary>
    Public Function frmBancos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim wcomm_cadastrar As New SqlCommand
        wcomm_cadastrar.Connection = wcn
        wcomm_cadastrar.CommandText = "insert into a_banco (codigo,descricao) values (@pcodigo,@pdescricao)"
        wcomm_cadastrar.Parameters.Add("pcodigo", SqlDbType.Int)
        wcomm_cadastrar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters("pcodigo").Value = wn_codigo
        wcomm_cadastrar.Parameters("pdescricao").Value = wc_descricao

        Dim wcomm_alterar As New SqlCommand
        wcomm_alterar.Connection = wcn
        wcomm_alterar.CommandText = "update a_banco set descricao=@pdescricao where codigo=@pcodigo"
        wcomm_alterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("pcodigo", SqlDbType.Int)
        wcomm_alterar.Parameters("pdescricao").Value = wc_descricao
        wcomm_alterar.Parameters("pcodigo").Value = wn_codigo

        Dim wtrans As SqlTransaction

        Try
            abrir_cnSQL(wcn)
            wtrans = wcn.BeginTransaction
            wcomm_cadastrar.Transaction = wtrans
            wcomm_alterar.Transaction = wtrans
        Catch ex As Exception
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' Only the exact string "I" selects the insert; everything else, including an empty
            ' string, runs the update.
            If wc_operacao = "I" Then
                wcomm_cadastrar.ExecuteNonQuery()
            Else
                wcomm_alterar.ExecuteNonQuery()
            End If
            wtrans.Commit()
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            Return tbRetorno
        Catch ex As Exception
            Try
                wtrans.Rollback()
                fechar_cn(wcn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(wcn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno

    End Function
    ''' <summary>
    ''' Loads seven tables into one DataSet. Three are lookup lists from a_endereco, a_fone and
    ''' a_internet, ordered by descricao. Four are the seguradoras_* tables filtered to
    ''' wn_codseguradora. Each table name is registered through criar_tabela first, because Fill
    ''' targets ds.Tables(name) by that name.
    ''' </summary>
    Public Function dsSeguradora_fichacompleta(ByVal wc_registro As String, ByVal wn_codseguradora As Integer) As DataSet

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet
        criar_tabela("a_endereco", ds)
        criar_tabela("a_fone", ds)
        criar_tabela("a_internet", ds)
        criar_tabela("seguradoras_enderecos", ds)
        criar_tabela("seguradoras_fones", ds)
        criar_tabela("seguradoras_internet", ds)
        criar_tabela("seguradoras_contatos", ds)

        Dim wcomm_end As New SqlCommand
        wcomm_end.Connection = wcn
        wcomm_end.CommandText = "select * from a_endereco order by descricao"

        Dim wcomm_fone As New SqlCommand
        wcomm_fone.Connection = wcn
        wcomm_fone.CommandText = "select * from a_fone order by descricao"

        Dim wcomm_internet As New SqlCommand
        wcomm_internet.Connection = wcn
        wcomm_internet.CommandText = "select * from a_internet order by descricao"

        Dim wcomm_seg_end As New SqlCommand
        wcomm_seg_end.Connection = wcn
        ' Addresses are ordered by endereco and contacts by nome. Phones and internet entries have
        ' no ORDER BY, so their row order is whatever the database returns.
        wcomm_seg_end.CommandText = "SELECT * FROM seguradoras_enderecos WHERE (codseguradora = @pcodseguradora) ORDER BY endereco"
        wcomm_seg_end.Parameters.Add("pcodseguradora", SqlDbType.Int)
        wcomm_seg_end.Parameters("pcodseguradora").Value = wn_codseguradora

        Dim wcomm_seg_fones As New SqlCommand
        wcomm_seg_fones.Connection = wcn
        wcomm_seg_fones.CommandText = "select * from seguradoras_fones where codseguradora=@pcodseguradora"
        wcomm_seg_fones.Parameters.Add("pcodseguradora", SqlDbType.Int)
        wcomm_seg_fones.Parameters("pcodseguradora").Value = wn_codseguradora

        Dim wcomm_seg_internet As New SqlCommand
        wcomm_seg_internet.Connection = wcn
        wcomm_seg_internet.CommandText = "SELECT * FROM seguradoras_internet WHERE (codseguradora = @pcodseguradora)"
        wcomm_seg_internet.Parameters.Add("pcodseguradora", SqlDbType.Int)
        wcomm_seg_internet.Parameters("pcodseguradora").Value = wn_codseguradora

        Dim wcomm_seg_contatos As New SqlCommand
        wcomm_seg_contatos.Connection = wcn
        wcomm_seg_contatos.CommandText = "SELECT * FROM seguradoras_contatos WHERE (codseguradora = @pcodseguradora) order by nome"
        wcomm_seg_contatos.Parameters.Add("pcodseguradora", SqlDbType.Int)
        wcomm_seg_contatos.Parameters("pcodseguradora").Value = wn_codseguradora

        ' The connection is never opened explicitly. SqlDataAdapter.Fill opens a closed connection
        ' itself and closes it again after each fill, so the seven fills make seven separate round
        ' trips.
        Dim dap As SqlDataAdapter
        Try
            dap = New SqlClient.SqlDataAdapter(wcomm_end)
            dap.Fill(ds.Tables("a_endereco"))

            dap = New SqlClient.SqlDataAdapter(wcomm_fone)
            dap.Fill(ds.Tables("a_fone"))

            dap = New SqlClient.SqlDataAdapter(wcomm_internet)
            dap.Fill(ds.Tables("a_internet"))

            dap = New SqlClient.SqlDataAdapter(wcomm_seg_end)
            dap.Fill(ds.Tables("seguradoras_enderecos"))

            dap = New SqlClient.SqlDataAdapter(wcomm_seg_fones)
            dap.Fill(ds.Tables("seguradoras_fones"))

            dap = New SqlClient.SqlDataAdapter(wcomm_seg_internet)
            dap.Fill(ds.Tables("seguradoras_internet"))

            dap = New SqlClient.SqlDataAdapter(wcomm_seg_contatos)
            dap.Fill(ds.Tables("seguradoras_contatos"))
        Catch ex As Exception
            ' On any failure every table is removed, so the caller gets an empty DataSet instead
            ' of a partly filled one. A Tables.Count of 0 is the only failure signal, because the
            ' exception text is discarded.
            ds.Tables.Clear()
        End Try
        Return ds

    End Function
    ''' <summary>
    ''' Inserts a prospect_status row when wn_codigo is 0 and returns its identity. Otherwise it
    ''' updates descricao for that code. On the update path wultimocodigo stays 0, so updating code
    ''' 5 reports vf True with codigo 0.
    ''' </summary>
    Public Function frmStatusProspect_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim wcomm_cadastrar As New SqlCommand
        wcomm_cadastrar.Connection = wcn
        wcomm_cadastrar.CommandText = "insert into prospect_status (descricao) values (@pdescricao); select cast(scope_identity() as int)"
        wcomm_cadastrar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters("pdescricao").Value = wc_descricao

        Dim wcomm_alterar As New SqlCommand
        wcomm_alterar.Connection = wcn
        wcomm_alterar.CommandText = "update prospect_status set descricao=@pdescricao where codigo=@pcodigo"
        wcomm_alterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("pcodigo", SqlDbType.Int)
        wcomm_alterar.Parameters("pdescricao").Value = wc_descricao
        wcomm_alterar.Parameters("pcodigo").Value = wn_codigo

        Dim wultimocodigo As Integer = 0

        Dim wtrans As SqlTransaction

        Try
            abrir_cnSQL(wcn)
            wtrans = wcn.BeginTransaction
            wcomm_cadastrar.Transaction = wtrans
            wcomm_alterar.Transaction = wtrans
        Catch ex As Exception
            fechar_cn(wcn)
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            If wn_codigo = 0 Then
                ' The Object returned by ExecuteScalar is converted to Integer on assignment.
                wultimocodigo = wcomm_cadastrar.ExecuteScalar
            Else
                wcomm_alterar.ExecuteNonQuery()
            End If
            wtrans.Commit()
            fechar_cn(wcn)
            tbRetorno.Rows(0)("codigo") = wultimocodigo
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            Return tbRetorno
        Catch ex As Exception
            Try
                wtrans.Rollback()
                fechar_cn(wcn)
                tbRetorno.Rows(0)("codigo") = 0
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(wcn)
                tbRetorno.Rows(0)("codigo") = 0
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno

    End Function
    ''' <summary>
    ''' Inserts a grade with cod_ramo, cod_seguradora and descricao when wn_codigo is 0, returning
    ''' the new identity. The update path changes only descricao, so wn_ramo and wn_seguradora have
    ''' no effect when wn_codigo is non-zero, and codigo is reported as 0 there.
    ''' </summary>
    Public Function frmGrade_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wc_descricao As String) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim wcomm_cadastrar As New SqlCommand
        wcomm_cadastrar.Connection = wcn
        wcomm_cadastrar.CommandText = "insert into grade (cod_ramo,cod_seguradora,descricao) values (@pcod_ramo,@pcod_seguradora,@pdescricao); select cast(scope_identity() as int)"
        wcomm_cadastrar.Parameters.Add("pcod_ramo", SqlDbType.Int)
        wcomm_cadastrar.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        wcomm_cadastrar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        wcomm_cadastrar.Parameters("pcod_ramo").Value = wn_ramo
        wcomm_cadastrar.Parameters("pcod_seguradora").Value = wn_seguradora
        wcomm_cadastrar.Parameters("pdescricao").Value = wc_descricao

        Dim wcomm_alterar As New SqlCommand
        wcomm_alterar.Connection = wcn
        wcomm_alterar.CommandText = "update grade set descricao=@pdescricao where codigo=@pcodigo"
        wcomm_alterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        wcomm_alterar.Parameters.Add("pcodigo", SqlDbType.Int)
        wcomm_alterar.Parameters("pdescricao").Value = wc_descricao
        wcomm_alterar.Parameters("pcodigo").Value = wn_codigo

        Dim wultimocodigo As Integer = 0

        Dim wtrans As SqlTransaction

        Try
            abrir_cnSQL(wcn)
            wtrans = wcn.BeginTransaction
            wcomm_cadastrar.Transaction = wtrans
            wcomm_alterar.Transaction = wtrans
        Catch ex As Exception
            fechar_cn(wcn)
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            If wn_codigo = 0 Then
                wultimocodigo = wcomm_cadastrar.ExecuteScalar
            Else
                wcomm_alterar.ExecuteNonQuery()
            End If
            wtrans.Commit()
            fechar_cn(wcn)
            tbRetorno.Rows(0)("codigo") = wultimocodigo
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            Return tbRetorno
        Catch ex As Exception
            Try
                wtrans.Rollback()
                fechar_cn(wcn)
                tbRetorno.Rows(0)("codigo") = 0
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(wcn)
                tbRetorno.Rows(0)("codigo") = 0
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno

    End Function
    ''' <summary>
    ''' Deletes a grade together with its commission rows in one transaction. If either delete
    ''' fails, both tables keep their previous contents.
    ''' </summary>
    Public Function frmGrade_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim wcomm_excluir_comissao As New SqlCommand
        wcomm_excluir_comissao.Connection = wcn
        ' Commission rows that point at the grade through cod_grade are deleted first, so no
        ' grade_comissao row is left referring to a grade that no longer exists.
        wcomm_excluir_comissao.CommandText = "delete from grade_comissao where cod_grade=@pcodigo"
        wcomm_excluir_comissao.Parameters.Add("pcodigo", SqlDbType.Int)
        wcomm_excluir_comissao.Parameters("pcodigo").Value = wn_codigo

        Dim wcomm_excluir As New SqlCommand
        wcomm_excluir.Connection = wcn
        wcomm_excluir.CommandText = "delete from grade where codigo=@pcodigo"
        wcomm_excluir.Parameters.Add("pcodigo", SqlDbType.Int)
        wcomm_excluir.Parameters("pcodigo").Value = wn_codigo

        Dim wtrans As SqlTransaction

        Try
            abrir_cnSQL(wcn)
            wtrans = wcn.BeginTransaction
            wcomm_excluir_comissao.Transaction = wtrans
            wcomm_excluir.Transaction = wtrans
        Catch ex As Exception
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' The order is fixed: commissions first, then the grade. A code with no matching rows
            ' deletes nothing and still reports vf True.
            wcomm_excluir_comissao.ExecuteNonQuery()
            wcomm_excluir.ExecuteNonQuery()
            wtrans.Commit()
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            Return tbRetorno
        Catch ex As Exception
            Try
                wtrans.Rollback()
                fechar_cn(wcn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(wcn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno

    End Function
    ''' <summary>
    ''' Replaces the whole commission schedule of grade wn_codigo with the contents of tbcomissao,
    ''' which must have nparcela and comissao columns. All existing rows are deleted, then one row
    ''' is inserted per entry whose comissao is not 0. For example, entries (1, 5.0), (2, 0), (3,
    ''' 2.5) leave two stored rows, parcels 1 and 3.
    ''' </summary>
    Public Function frmGradeComissao_Manutencao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal tbcomissao As DataTable) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim wcomm_excluir As New SqlCommand
        wcomm_excluir.Connection = wcn
        wcomm_excluir.CommandText = "delete from grade_comissao where cod_grade=@pcodigo"
        wcomm_excluir.Parameters.Add("pcodigo", SqlDbType.Int)
        wcomm_excluir.Parameters("pcodigo").Value = wn_codigo

        Dim wcomm_insert As New SqlCommand
        wcomm_insert.Connection = wcn
        wcomm_insert.CommandText = "insert into grade_comissao (cod_grade,nparcela,comissao) values (@pcod_grade,@pnparcela,@pcomissao)"
        wcomm_insert.Parameters.Add("pcod_grade", SqlDbType.Int)
        wcomm_insert.Parameters.Add("pnparcela", SqlDbType.Int)
        wcomm_insert.Parameters.Add("pcomissao", SqlDbType.Decimal)
        ' cod_grade is set once because every inserted row belongs to the same grade. Only
        ' pnparcela and pcomissao change as the loop reuses this command.
        wcomm_insert.Parameters("pcod_grade").Value = wn_codigo

        Dim wtrans As SqlTransaction
        Dim i As Integer

        Try
            abrir_cnSQL(wcn)
            wtrans = wcn.BeginTransaction
            wcomm_excluir.Transaction = wtrans
            wcomm_insert.Transaction = wtrans
        Catch ex As Exception
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' The delete runs before the loop, so the stored schedule ends up matching the
            ' non-zero entries of tbcomissao exactly. An empty tbcomissao simply clears the
            ' grade's commissions.
            wcomm_excluir.ExecuteNonQuery()
            For i = 0 To tbcomissao.Rows.Count - 1
                With tbcomissao.Rows(i)
                    ' A zero commission is skipped rather than stored, so a parcel with 0 ends up
                    ' with no row at all.
                    If .Item("comissao") <> 0 Then
                        wcomm_insert.Parameters("pnparcela").Value = .Item("nparcela")
                        wcomm_insert.Parameters("pcomissao").Value = .Item("comissao")
                        wcomm_insert.ExecuteNonQuery()
                    End If
                End With
            Next
            ' Commit comes only after every insert. Any failed insert rolls back the earlier
            ' delete too, leaving the previous schedule intact.
            wtrans.Commit()
            fechar_cn(wcn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            Return tbRetorno
        Catch ex As Exception
            Try
                wtrans.Rollback()
                fechar_cn(wcn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(wcn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno

    End Function

End Module
