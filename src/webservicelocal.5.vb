' Data-access routines for a phone book table and for digitized-document records, each connecting
' through the connection string that string_conexao returns for wc_registro and passing all values
' as SqlCommand parameters. The read routines fill a DataTable named "retorno" through
' SqlDataAdapter, which opens and closes the connection itself. On any exception they hand back a
' table with its columns cleared. The write routines return a one-row dsRetornoWeb table whose
' "mensagem" and "vf" columns (and, in most, "codigo") carry the outcome. They open the connection
' with abrir_cnSQL, run their commands inside one transaction, commit, and close with fechar_cn,
' rolling back when a step fails.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Saves a phone book entry: wn_codigo 0 inserts a new row, any other value updates the row
    ''' with that codigo. Returns vf True and the row's codigo on success, or vf False, codigo 0 and
    ''' a message on failure.
    ''' </summary>
    Public Function frmAgendaFoneSalvar(wc_registro As String, wn_codigo As Integer, wc_nome As String, wc_contato As String, wc_fones As String, wc_obs As String) As DataTable
        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)
        ' Defaults of empty message, codigo 0 and vf False are set first, so every early return
        ' below already carries a failure result.
        Dim retorno_rotina As New dsRetornoWeb.retornoDataTable()
        retorno_rotina.Rows.Add()
        retorno_rotina.Rows(0)("mensagem") = ""
        retorno_rotina.Rows(0)("codigo") = 0
        retorno_rotina.Rows(0)("vf") = False
        Dim cmd As New SqlClient.SqlCommand()
        cmd.Connection = cn
        cmd.CommandText = "insert into agenda_fone (nome,contato,fones,obs) values (@pnome,@pcontato,@pfones,@pobs)"
        cmd.Parameters.Add("pnome", SqlDbType.VarChar)
        cmd.Parameters.Add("pcontato", SqlDbType.VarChar)
        cmd.Parameters.Add("pfones", SqlDbType.VarChar)
        cmd.Parameters.Add("pobs", SqlDbType.VarChar)
        cmd.Parameters("pnome").Value = wc_nome
        cmd.Parameters("pcontato").Value = wc_contato
        cmd.Parameters("pfones").Value = wc_fones
        cmd.Parameters("pobs").Value = wc_obs
        ' Reads the highest codigo after the insert, taking it as the code of the row just added.
        ' It runs on the same connection and transaction, so it sees the uncommitted insert.
        Dim cmd_max As New SqlClient.SqlCommand()
        cmd_max.Connection = cn
        cmd_max.CommandText = "select top 1 codigo from agenda_fone order by codigo desc"
        Dim cmd_alterar As New SqlClient.SqlCommand()
        cmd_alterar.Connection = cn
        cmd_alterar.CommandText = "update agenda_fone set nome=@pnome,contato=@pcontato,fones=@pfones,obs=@pobs where codigo=@pcodigo"
        cmd_alterar.Parameters.Add("pnome", SqlDbType.VarChar)
        cmd_alterar.Parameters.Add("pcontato", SqlDbType.VarChar)
        cmd_alterar.Parameters.Add("pfones", SqlDbType.VarChar)
        cmd_alterar.Parameters.Add("pobs", SqlDbType.VarChar)
        cmd_alterar.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_alterar.Parameters("pnome").Value = wc_nome
        cmd_alterar.Parameters("pcontato").Value = wc_contato
        cmd_alterar.Parameters("pfones").Value = wc_fones
        cmd_alterar.Parameters("pobs").Value = wc_obs
        cmd_alterar.Parameters("pcodigo").Value = wn_codigo
        ' Tran is assigned only if the connection opens, and the catch below returns at once when
        ' it does not, so later code always runs with an open transaction.
        Dim Tran As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            ' A SqlCommand on a connection with a pending local transaction must be enlisted in it
            ' or it throws, so all three commands get Tran before any of them executes.
            cmd.Transaction = Tran
            cmd_max.Transaction = Tran
            cmd_alterar.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            retorno_rotina.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno_rotina.Rows(0)("codigo") = 0
            retorno_rotina.Rows(0)("vf") = False
            Return retorno_rotina
        End Try
        Try
            ' Example: wn_codigo 0 runs the insert and replaces wn_codigo with the newest codigo,
            ' for instance 41. wn_codigo 7 runs the update and returns 7 even when no row has
            ' codigo 7, because the affected-row count is not checked.
            If wn_codigo = 0 Then
                cmd.ExecuteNonQuery()
                ' ExecuteScalar returns Object; the assignment converts it to Integer late-bound.
                wn_codigo = cmd_max.ExecuteScalar
            Else
                cmd_alterar.ExecuteNonQuery()
            End If
            Tran.Commit()
            fechar_cn(cn)
            retorno_rotina.Rows(0)("mensagem") = ""
            retorno_rotina.Rows(0)("codigo") = wn_codigo
            retorno_rotina.Rows(0)("vf") = True
        Catch ex As Exception
            ' If the rollback or close itself throws, the inner catch swaps in a generic
            ' communication message instead of the text from mensagem_erro_comum.
            Try
                Tran.Rollback()
                fechar_cn(cn)
                retorno_rotina.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno_rotina.Rows(0)("codigo") = 0
                retorno_rotina.Rows(0)("vf") = False
            Catch ex2 As Exception
                retorno_rotina.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno_rotina.Rows(0)("codigo") = 0
                retorno_rotina.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno_rotina
    End Function

    ''' <summary>
    ''' Lists the digital rows for one origem and codorigem pair, ordered by ordemdigital; no match
    ''' gives a table with columns but no rows.
    ''' </summary>
    Public Function dsDigital_digital_por_origem(wc_registro As String, wn_origem As Integer, wn_codorigem As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from digital where origem=@porigem and codorigem=@pcodorigem order by ordemdigital"
        cmd.Parameters.Add("porigem", SqlDbType.Int)
        cmd.Parameters.Add("pcodorigem", SqlDbType.Int)
        cmd.Parameters("porigem").Value = wn_origem
        cmd.Parameters("pcodorigem").Value = wn_codorigem
        Try
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Collects a client's digital rows from four origins into one table by running four queries in
    ''' turn against the same DataTable.
    ''' </summary>
    Public Function dsDigital_digital_geral_cliente(wc_registro As String, wn_codorigem As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet
        criar_tabela("cliente", ds)
        criar_tabela("proposta", ds)
        criar_tabela("item", ds)
        criar_tabela("sinistro", ds)
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        ' Each query fixes its own origem value and follows a longer join chain from the digital
        ' row up to seg_pasta.codcli. This first one matches the client row directly.
        cmd.CommandText = "select digital.* from digital inner join clientes on digital.codorigem=clientes.codcli where clientes.codcli=@pcodcli and digital.origem=30 order by ordemdigital"
        cmd.Parameters.Add("pcodcli", SqlDbType.Int)
        cmd.Parameters("pcodcli").Value = wn_codorigem
        Dim cmd2 As New SqlClient.SqlCommand
        cmd2.Connection = cn
        ' Reaches the client through the proposal's folder, seg_proposta to seg_pasta.
        cmd2.CommandText = "select digital.* from digital inner join seg_proposta on digital.codorigem=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_pasta.codcli=@pcodcli and digital.origem=31 order by ordemdigital"
        cmd2.Parameters.Add("pcodcli", SqlDbType.Int)
        cmd2.Parameters("pcodcli").Value = wn_codorigem
        Dim cmd3 As New SqlClient.SqlCommand
        cmd3.Connection = cn
        ' Reaches the client through item, proposal and folder.
        cmd3.CommandText = "select digital.* from digital inner join seg_itens on digital.codorigem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_pasta.codcli=@pcodcli and digital.origem=8 order by ordemdigital"
        cmd3.Parameters.Add("pcodcli", SqlDbType.Int)
        cmd3.Parameters("pcodcli").Value = wn_codorigem
        Dim cmd4 As New SqlClient.SqlCommand
        cmd4.Connection = cn
        ' Reaches the client through sinistro_processo, item, proposal and folder.
        cmd4.CommandText = "select digital.* from digital inner join sinistro_processo on digital.codorigem=sinistro_processo.codigo inner join seg_itens on sinistro_processo.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_pasta.codcli=@pcodcli and digital.origem=5 order by ordemdigital"
        cmd4.Parameters.Add("pcodcli", SqlDbType.Int)
        cmd4.Parameters("pcodcli").Value = wn_codorigem
        ' Each Fill appends to dt, so rows are grouped by query in this order and sorted by
        ' ordemdigital only within each group. Example: client rows with ordemdigital 5 and 9 come
        ' before a proposal row with ordemdigital 2.
        Try
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
            da = New SqlClient.SqlDataAdapter(cmd2)
            da.Fill(dt)
            da = New SqlClient.SqlDataAdapter(cmd3)
            da.Fill(dt)
            da = New SqlClient.SqlDataAdapter(cmd4)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Returns digital_doc rows filtered by chaveorigem.
    ''' </summary>
    Public Function dsDigital_digital_doc_chaveorigem(wc_registro As String, wn_chaveorigem As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        ' The value 99 removes the filter and returns every digital_doc row; any other value, 0
        ' included, filters on chaveorigem.
        If wn_chaveorigem = 99 Then
            cmd.CommandText = "select * from digital_doc"
        Else
            cmd.CommandText = "select * from digital_doc where chaveorigem=@pchaveorigem"
            cmd.Parameters.Add("pchaveorigem", SqlDbType.Int)
            cmd.Parameters("pchaveorigem").Value = wn_chaveorigem
        End If
        Try
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Returns the whole digital_origem table, or a column-less table on failure.
    ''' </summary>
    Public Function dsDigital_digital_origem(wc_registro As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from digital_origem"
        Try
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Returns the whole digital_extensao table, or a column-less table on failure.
    ''' </summary>
    Public Function dsDigital_digital_extensao(wc_registro As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from digital_extensao"
        Try
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Registers a new digital row and builds its file name from the key it receives. On success it
    ''' returns that key in "codigo" with vf True.
    ''' </summary>
    Public Function frmDigital_incluir(wc_registro As String, wn_origem As Integer, wn_codorigem As Integer, wn_coddoc As Integer, wn_chaveextensao As Integer, wc_prefixoarqinclusao As String,
                                       wc_extensaoarquivo As String, wc_obs As String) As DataTable
        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno_rotina As New dsRetornoWeb.retornoDataTable()
        retorno_rotina.Rows.Add()
        retorno_rotina.Rows(0)("codigo") = 0
        retorno_rotina.Rows(0)("mensagem") = ""
        retorno_rotina.Rows(0)("vf") = False
        Dim cmd As New SqlClient.SqlCommand()
        cmd.CommandText = "insert into digital (chaveextensao,origem,coddoc,codorigem,data,descricao) values (@pchaveextensao,@porigem,@pcoddoc,@pcodorigem,@pdata,@pdescricao)"
        cmd.Connection = cn
        cmd.Parameters.Add("pchaveextensao", SqlDbType.Int)
        cmd.Parameters.Add("porigem", SqlDbType.Int)
        cmd.Parameters.Add("pcoddoc", SqlDbType.Int)
        cmd.Parameters.Add("pcodorigem", SqlDbType.Int)
        cmd.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmd.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd.Parameters("pchaveextensao").Value = wn_chaveextensao
        cmd.Parameters("porigem").Value = wn_origem
        cmd.Parameters("pcoddoc").Value = wn_coddoc
        cmd.Parameters("pcodorigem").Value = wn_codorigem
        ' The stored date comes from data12 applied to today's date, in a SmallDateTime parameter.
        cmd.Parameters("pdata").Value = data12(Today)
        cmd.Parameters("pdescricao").Value = wc_obs
        Dim cmd_ultimo As New SqlClient.SqlCommand()
        ' Takes the highest chave as the key of the row inserted just before, in the same
        ' transaction.
        cmd_ultimo.CommandText = "select top 1 chave from digital order by chave desc"
        cmd_ultimo.Connection = cn
        Dim dr As SqlClient.SqlDataReader
        Dim cmdalterar As New SqlClient.SqlCommand()
        cmdalterar.Connection = cn
        cmdalterar.CommandText = "update digital set nomearquivo=@pnomearquivo,ordemdigital=@pordemdigital where chave=@pchave"
        cmdalterar.Parameters.Add("pnomearquivo", SqlDbType.VarChar)
        cmdalterar.Parameters.Add("pordemdigital", SqlDbType.Int)
        cmdalterar.Parameters.Add("pchave", SqlDbType.Int)
        ' Stays 0 if the key query returns no row, and that 0 then goes into the file name and the
        ' update's where clause.
        Dim wn_chave As Integer = 0
        Dim wc_nomearquivo As String = ""
        Dim Tran As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            cmd.Transaction = Tran
            cmd_ultimo.Transaction = Tran
            cmdalterar.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            retorno_rotina.Rows(0)("codigo") = 0
            retorno_rotina.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno_rotina.Rows(0)("vf") = False
            Return retorno_rotina
        End Try
        Try
            ' Steps run in a fixed order: insert, read the key, then build the name and update.
            ' The name depends on the key, so the update cannot come first.
            cmd.ExecuteNonQuery()
            dr = cmd_ultimo.ExecuteReader()
            If dr.Read Then
                wn_chave = dr.GetInt32(0)
            End If
            ' The reader must be closed before cmdalterar runs on the same connection, because a
            ' connection without multiple active result sets allows only one open reader.
            dr.Close()
            ' Example: prefix "DOC_", key 57 and extension "pdf" give "DOC_" & strzeron(57, 8) &
            ' ".pdf".
            wc_nomearquivo = wc_prefixoarqinclusao & strzeron(wn_chave, 8) & "." & wc_extensaoarquivo
            If wc_nomearquivo <> "" Then
                cmdalterar.Parameters("pnomearquivo").Value = wc_nomearquivo
                ' ordemdigital starts equal to the new row's own key.
                cmdalterar.Parameters("pordemdigital").Value = wn_chave
                cmdalterar.Parameters("pchave").Value = wn_chave
                cmdalterar.ExecuteNonQuery()
            End If
            ' The insert and the name update commit together; a failure in either rolls both back.
            Tran.Commit()
            fechar_cn(cn)
            If wc_nomearquivo <> "" Then
                retorno_rotina.Rows(0)("codigo") = wn_chave
                retorno_rotina.Rows(0)("mensagem") = ""
                retorno_rotina.Rows(0)("vf") = True
            Else
                retorno_rotina.Rows(0)("codigo") = 0
                retorno_rotina.Rows(0)("mensagem") = "Erro na inclusão do arquivo."
                retorno_rotina.Rows(0)("vf") = False
            End If
        Catch ex As Exception
            Try
                Tran.Rollback()
                fechar_cn(cn)
                retorno_rotina.Rows(0)("codigo") = 0
                retorno_rotina.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno_rotina.Rows(0)("vf") = False
            Catch ex2 As Exception
                retorno_rotina.Rows(0)("codigo") = 0
                retorno_rotina.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno_rotina.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno_rotina
    End Function

    ''' <summary>
    ''' Changes the description and document type of one digital row by chave. Only "mensagem" and
    ''' "vf" are written to the result row.
    ''' </summary>
    Public Function frmDigital_alterar(wc_registro As String, wn_chave As Integer, wn_coddoc As Integer, wc_obs As String) As DataTable
        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno_rotina As New dsRetornoWeb.retornoDataTable()
        retorno_rotina.Rows.Add()
        retorno_rotina.Rows(0)("mensagem") = ""
        retorno_rotina.Rows(0)("vf") = False
        Dim cmd As New SqlClient.SqlCommand()
        cmd.CommandText = "update digital set descricao=@pdescricao,coddoc=@pcoddoc where chave=@pchave"
        cmd.Connection = cn
        cmd.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd.Parameters.Add("pcoddoc", SqlDbType.Int)
        cmd.Parameters.Add("pchave", SqlDbType.Int)
        cmd.Parameters("pdescricao").Value = wc_obs
        cmd.Parameters("pcoddoc").Value = wn_coddoc
        cmd.Parameters("pchave").Value = wn_chave
        Dim Tran As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            cmd.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            retorno_rotina.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno_rotina.Rows(0)("vf") = False
            Return retorno_rotina
        End Try
        Try
            ' The number of affected rows is not checked, so a chave with no row still reports vf
            ' True.
            cmd.ExecuteNonQuery()
            Tran.Commit()
            fechar_cn(cn)
            retorno_rotina.Rows(0)("mensagem") = ""
            retorno_rotina.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                Tran.Rollback()
                fechar_cn(cn)
                retorno_rotina.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno_rotina.Rows(0)("vf") = False
            Catch ex2 As Exception
                retorno_rotina.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno_rotina.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno_rotina
    End Function

    ''' <summary>
    ''' Reports whether at least one digital row has the given origem and codorigem.
    ''' </summary>
    Public Function dsDigital_verifica_existe(wc_registro As String, wn_origem As Integer, wn_codorigem As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno_rotina As Boolean = False
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select count(chave) from digital where origem=@porigem and codorigem=@pcodorigem"
        cmd.Parameters.Add("porigem", SqlDbType.Int)
        cmd.Parameters.Add("pcodorigem", SqlDbType.Int)
        cmd.Parameters("porigem").Value = wn_origem
        cmd.Parameters("pcodorigem").Value = wn_codorigem
        Dim n_qtde As Integer = 0
        Try
            abrir_cnSQL(cn)
            ' count() always returns one row, so the scalar is a number even when nothing matches.
            n_qtde = cmd.ExecuteScalar
            fechar_cn(cn)
            If n_qtde > 0 Then
                retorno_rotina = True
            End If
        Catch ex As Exception
            fechar_cn(cn)
        End Try
        Return retorno_rotina
    End Function

    ''' <summary>
    ''' Inserts a document type when wn_chave is 0, otherwise renames the type with that chave. Only
    ''' an insert returns a nonzero "codigo".
    ''' </summary>
    Public Function frmDigitalTipoDocumento_IncluirAlterar(wc_registro As String, wn_chave As Integer, wn_chaveorigem As Integer, wc_descricao As String) As DataTable
        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno_rotina As New dsRetornoWeb.retornoDataTable()
        retorno_rotina.Rows.Add()
        retorno_rotina.Rows(0)("codigo") = 0
        retorno_rotina.Rows(0)("mensagem") = ""
        retorno_rotina.Rows(0)("vf") = False
        Dim cmd As New SqlClient.SqlCommand()
        cmd.Connection = cn
        cmd.CommandText = "insert into digital_doc (descricao,chaveorigem) values (@pdescricao,@pchaveorigem)"
        cmd.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd.Parameters.Add("pchaveorigem", SqlDbType.Int)
        cmd.Parameters("pdescricao").Value = wc_descricao
        cmd.Parameters("pchaveorigem").Value = wn_chaveorigem
        Dim cmdalterar As New SqlClient.SqlCommand()
        cmdalterar.Connection = cn
        cmdalterar.CommandText = "update digital_doc set descricao=@pdescricao where chave=@pchave"
        cmdalterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdalterar.Parameters.Add("pchave", SqlDbType.Int)
        cmdalterar.Parameters("pdescricao").Value = wc_descricao
        cmdalterar.Parameters("pchave").Value = wn_chave
        Dim cmdmax As New SqlClient.SqlCommand()
        cmdmax.Connection = cn
        ' The newest key is searched only within the same chaveorigem, which still includes the
        ' row just inserted in this transaction.
        cmdmax.CommandText = "select top 1 chave from digital_doc where chaveorigem=@pchaveorigem order by chave desc"
        cmdmax.Parameters.Add("pchaveorigem", SqlDbType.Int)
        cmdmax.Parameters("pchaveorigem").Value = wn_chaveorigem
        Dim wn_chaveincluida As Integer = 0
        Dim Tran As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            Tran = cn.BeginTransaction
            cmd.Transaction = Tran
            cmdalterar.Transaction = Tran
            cmdmax.Transaction = Tran
        Catch ex As Exception
            fechar_cn(cn)
            retorno_rotina.Rows(0)("codigo") = 0
            retorno_rotina.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno_rotina.Rows(0)("vf") = False
            Return retorno_rotina
        End Try
        Try
            ' Example: wn_chave 0 with chaveorigem 3 inserts and returns the largest chave under
            ' origin 3. wn_chave 12 updates row 12 and returns codigo 0 with vf True.
            If wn_chave = 0 Then
                cmd.ExecuteNonQuery()
                wn_chaveincluida = cmdmax.ExecuteScalar
            Else
                cmdalterar.ExecuteNonQuery()
            End If
            Tran.Commit()
            fechar_cn(cn)
            retorno_rotina.Rows(0)("codigo") = wn_chaveincluida
            retorno_rotina.Rows(0)("mensagem") = ""
            retorno_rotina.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                Tran.Rollback()
                fechar_cn(cn)
                retorno_rotina.Rows(0)("codigo") = 0
                retorno_rotina.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno_rotina.Rows(0)("vf") = False
            Catch ex2 As Exception
                retorno_rotina.Rows(0)("codigo") = 0
                retorno_rotina.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno_rotina.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno_rotina
    End Function

    ''' <summary>
    ''' Loads a client's clientes_internet rows that have codtipointernet 1, in chave order.
    ''' </summary>
    Public Function dsDigital_CarregaEmails(wc_registro As String, wn_codcli As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        ' The constant marcar column comes back as a bit set to true on every row, ready for a
        ' caller to toggle per address.
        cmd.CommandText = "select cast(1 as bit) as marcar,internet,obs from clientes_internet where codcli=@pcodcli and codtipointernet = 1 order by chave "
        cmd.Parameters.Add("pcodcli", SqlDbType.Int)
        cmd.Parameters("pcodcli").Value = wn_codcli
        Try
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Lists up to 1000 digital rows dated on or before wd_data, oldest keys first, with columns
    ''' added for a caller to track selection and results.
    ''' </summary>
    Public Function dsDigital_lote_exclusao(wc_registro As String, wd_data As Date, wn_codorigem As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        ' wn_codorigem 0 means no origin filter; any other value is compared with the origem
        ' column.
        If wn_codorigem = 0 Then
            ' marcar and excluido start as false bits and resultado as an empty varchar, for the
            ' caller to fill per row. The inner join leaves out digital rows whose coddoc has no
            ' digital_doc match.
            cmd.CommandText = "select top 1000 cast(0 as bit) as marcar,cast(0 as bit) as excluido,cast('' as varchar) as resultado,digital.*,digital_doc.descricao as descricao_tipodoc from digital inner join digital_doc on digital.coddoc=digital_doc.chave where data<=@pdata order by chave"
            ' The Date parameter type carries only the calendar day, so any time part of wd_data
            ' is dropped before the comparison.
            cmd.Parameters.Add("pdata", SqlDbType.Date)
            cmd.Parameters("pdata").Value = wd_data
        Else
            cmd.CommandText = "select top 1000 cast(0 as bit) as marcar,cast(0 as bit) as excluido,cast('' as varchar) as resultado,digital.*,digital_doc.descricao as descricao_tipodoc from digital inner join digital_doc on digital.coddoc=digital_doc.chave where data<=@pdata and origem=@pcodorigem order by chave"
            cmd.Parameters.Add("pdata", SqlDbType.Date)
            cmd.Parameters.Add("pcodorigem", SqlDbType.Int)
            cmd.Parameters("pdata").Value = wd_data
            cmd.Parameters("pcodorigem").Value = wn_codorigem
        End If
        Try
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

End Module
