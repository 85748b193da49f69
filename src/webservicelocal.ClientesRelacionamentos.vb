' Client relationship and client record operations against SQL Server, each opening its own
' connection from the connection string that string_conexao builds for wc_registro. The write and
' access-check functions share one pattern: fill a single-row dsRetornoWeb result (codigo,
' mensagem, vf), open the connection and start a transaction, run the commands under it, then
' commit, or roll back and report the error. The two report functions instead return plain
' DataTables filled by SqlDataAdapter, with no transaction. For those, failure is signalled only
' by a table whose columns were cleared, not by a message.
Imports System.Data.SqlClient
Imports System.ServiceProcess
Imports System.Data.OleDb




Partial Friend Module webservicelocal


    ''' <summary>
    ''' Adds one clientes_relacao row and returns its new key in codigo with vf True. The connection
    ''' and transaction are set up in their own Try, so that setup failure gets a fixed message and
    ''' returns before the insert is attempted.
    ''' </summary>
    Public Function frmRelacionamentos_Incluir(ByVal wc_registro As String, ByVal wn_codclirelaciona As Integer, ByVal wn_codcli As Integer, ByVal wn_codtiporelacao As Integer) As DataTable

        Dim wvf As Boolean

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim wtb As New dsRetornoWeb.retornoDataTable
        wtb.Rows.Add()
        wtb.Rows(0)("codigo") = 0
        wtb.Rows(0)("mensagem") = ""
        wtb.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = wcn
        cm.CommandText = "insert into clientes_relacao (codcli,codclirelacao,codtiporelacao) values (@pcodcli,@pcodclirelacao,@pcodtiporelacao); select cast(scope_identity() as int)"
        cm.Parameters.Add("pcodcli", SqlDbType.Int)
        cm.Parameters.Add("pcodclirelacao", SqlDbType.Int)
        cm.Parameters.Add("pcodtiporelacao", SqlDbType.Int)
        cm.Parameters("pcodcli").Value = wn_codclirelaciona
        cm.Parameters("pcodclirelacao").Value = wn_codcli
        cm.Parameters("pcodtiporelacao").Value = wn_codtiporelacao

        Dim tr As SqlTransaction

        Dim wx As Integer = 0
        Try
            Call abrir_cnSQL(wcn)
            tr = wcn.BeginTransaction
            cm.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(wcn)
            wtb.Rows(0)("codigo") = 0
            wtb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wtb.Rows(0)("vf") = False
            Return wtb
        End Try

        ' The Rollback is wrapped in an empty Try so that a rollback failure cannot replace the
        ' insert error. The message built by mensagem_erro_comum from ex.Message is still the one
        ' reported.
        Try

            ' The insert returns the chave of the row it just created, which the caller
            ' receives in codigo.
            wx = CType(cm.ExecuteScalar(), Integer)

            tr.Commit()
            Call fechar_cn(wcn)

            wtb.Rows(0)("codigo") = wx
            wtb.Rows(0)("mensagem") = ""
            wtb.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
            Catch
            End Try
            Call fechar_cn(wcn)
            wtb.Rows(0)("codigo") = 0
            wtb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            wtb.Rows(0)("vf") = False
        End Try

        Return wtb

    End Function




    ''' <summary>
    ''' Changes only codtiporelacao of the relation whose chave is wn_chave. This function never
    ''' sets codigo in the result row.
    ''' </summary>
    Public Function frmRelacionamentos_Alterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_codtiporelacao As Integer) As DataTable

        Dim wvf As Boolean

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim wtb As New dsRetornoWeb.retornoDataTable
        wtb.Rows.Add()
        wtb.Rows(0)("mensagem") = ""
        wtb.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = wcn
        cm.CommandText = "update clientes_relacao set codtiporelacao=@pcodtiporelacao where chave=@pchave"
        cm.Parameters.Add("pcodtiporelacao", SqlDbType.Int)
        cm.Parameters.Add("pchave", SqlDbType.Int)
        cm.Parameters("pcodtiporelacao").Value = wn_codtiporelacao
        cm.Parameters("pchave").Value = wn_chave

        Dim tr As SqlTransaction

        Try
            Call abrir_cnSQL(wcn)
            tr = wcn.BeginTransaction
            cm.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(wcn)
            wtb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wtb.Rows(0)("vf") = False
            Return wtb
        End Try

        Try

            ' A chave that matches no row updates nothing and raises no error, so the call still
            ' commits and returns vf True.
            cm.ExecuteNonQuery()

            tr.Commit()
            Call fechar_cn(wcn)

            wtb.Rows(0)("mensagem") = ""
            wtb.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
            Catch
            End Try
            Call fechar_cn(wcn)
            wtb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            wtb.Rows(0)("vf") = False
        End Try

        Return wtb

    End Function


    ''' <summary>
    ''' Answers whether producer wn_codprod may see client wn_codcli. codigo is 1 when the client's
    ''' codprodutor equals wn_codprod, or when that producer has at least one proposal in that
    ''' client's folders whose cod_status is not 2. Otherwise codigo is 0. vf only reports whether
    ''' the queries ran.
    ''' </summary>
    Public Function web_acesso_produtor_cliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As DataTable

        Dim wvf As Boolean

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim wtb As New dsRetornoWeb.retornoDataTable
        wtb.Rows.Add()
        wtb.Rows(0)("mensagem") = ""
        wtb.Rows(0)("vf") = False
        wtb.Rows(0)("codigo") = 0

        Dim cm As New SqlCommand
        cm.Connection = wcn
        cm.CommandText = "select isnull(codprodutor,0) from clientes where codcli=@pcodcli"
        cm.Parameters.Add("pcodcli", SqlDbType.Int)
        cm.Parameters("pcodcli").Value = wn_codcli

        Dim cm2 As New SqlCommand
        cm2.Connection = wcn
        ' The count joins each proposal to its seg_pasta folder through chavepasta, so only
        ' proposals filed under this client's folders are counted.
        cm2.CommandText = "select count(seg_proposta.chave) as qtdproposta from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_pasta.codcli=@pcodcli and seg_proposta.cod_produtor=@pcod_produtor and seg_proposta.cod_status<>2"
        cm2.Parameters.Add("pcodcli", SqlDbType.Int)
        cm2.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cm2.Parameters("pcodcli").Value = wn_codcli
        cm2.Parameters("pcod_produtor").Value = wn_codprod

        Dim tr As SqlTransaction

        Dim wprod As Integer = 0
        Dim wqtdproposta As Integer = 0

        Try
            Call abrir_cnSQL(wcn)
            ' Both commands are read-only, but they run under one transaction on the same
            ' connection, and it is committed before the result is evaluated.
            tr = wcn.BeginTransaction
            cm.Transaction = tr
            cm2.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(wcn)
            wtb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wtb.Rows(0)("vf") = False
            wtb.Rows(0)("codigo") = 0
            Return wtb
        End Try

        Try


            ' A missing client makes ExecuteScalar return Nothing, which CType turns into 0. A
            ' NULL codprodutor is read as 0 too.
            wprod = CType(cm.ExecuteScalar(), Integer)
            ' COUNT always returns one row, so this value is never Nothing. It is 0 when no
            ' proposal matches.
            wqtdproposta = CType(cm2.ExecuteScalar(), Integer)

            tr.Commit()
            Call fechar_cn(wcn)

            wtb.Rows(0)("mensagem") = ""
            wtb.Rows(0)("vf") = True
            wtb.Rows(0)("codigo") = 0

            ' Example: codprodutor 5 with wn_codprod 7 and 3 qualifying proposals gives codigo 1,
            ' while 0 proposals gives codigo 0. Because a missing client or a NULL codprodutor
            ' reads as 0, a wn_codprod of 0 matches on the first test.
            If wprod = wn_codprod Then
                wtb.Rows(0)("codigo") = 1
            Else
                If wqtdproposta <> 0 Then
                    wtb.Rows(0)("codigo") = 1
                End If
            End If

        Catch ex As Exception
            ' If Rollback itself throws, the inner Catch replaces the detailed error with a fixed
            ' communication message. That same inner Catch also handles a failure in fechar_cn or
            ' mensagem_erro_comum.
            Try
                tr.Rollback()
                Call fechar_cn(wcn)
                wtb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                wtb.Rows(0)("vf") = False
                wtb.Rows(0)("codigo") = 0
            Catch exx As Exception
                Call fechar_cn(wcn)
                wtb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wtb.Rows(0)("vf") = False
                wtb.Rows(0)("codigo") = 0
            End Try

        End Try

        Return wtb

    End Function


    ''' <summary>
    ''' Same access rule and result layout as web_acesso_produtor_cliente. The difference is that
    ''' the proposal count here has no cod_status filter, so proposals of every status grant access.
    ''' </summary>
    Public Function web_acesso_produtor_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As DataTable

        Dim wvf As Boolean

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim wtb As New dsRetornoWeb.retornoDataTable
        wtb.Rows.Add()
        wtb.Rows(0)("mensagem") = ""
        wtb.Rows(0)("vf") = False
        wtb.Rows(0)("codigo") = 0

        Dim cm As New SqlCommand
        cm.Connection = wcn
        cm.CommandText = "select isnull(codprodutor,0) from clientes where codcli=@pcodcli"
        cm.Parameters.Add("pcodcli", SqlDbType.Int)
        cm.Parameters("pcodcli").Value = wn_codcli

        Dim cm2 As New SqlCommand
        cm2.Connection = wcn
        ' Unlike the client variant, this count includes proposals with cod_status 2.
        cm2.CommandText = "select count(seg_proposta.chave) as qtdproposta from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_pasta.codcli=@pcodcli and seg_proposta.cod_produtor=@pcod_produtor"
        cm2.Parameters.Add("pcodcli", SqlDbType.Int)
        cm2.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cm2.Parameters("pcodcli").Value = wn_codcli
        cm2.Parameters("pcod_produtor").Value = wn_codprod

        Dim tr As SqlTransaction

        Dim wprod As Integer = 0
        Dim wqtdproposta As Integer = 0

        Try
            Call abrir_cnSQL(wcn)
            tr = wcn.BeginTransaction
            cm.Transaction = tr
            cm2.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(wcn)
            wtb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wtb.Rows(0)("vf") = False
            wtb.Rows(0)("codigo") = 0
            Return wtb
        End Try

        Try

            wprod = CType(cm.ExecuteScalar(), Integer)

            wqtdproposta = CType(cm2.ExecuteScalar(), Integer)

            tr.Commit()
            Call fechar_cn(wcn)

            wtb.Rows(0)("mensagem") = ""
            wtb.Rows(0)("vf") = True
            wtb.Rows(0)("codigo") = 0

            ' codigo becomes 1 when the producer matches or any proposal exists. Example: producer
            ' mismatch with 1 proposal gives 1, and a mismatch with 0 proposals leaves 0.
            If wprod = wn_codprod Then
                wtb.Rows(0)("codigo") = 1
            Else
                If wqtdproposta <> 0 Then
                    wtb.Rows(0)("codigo") = 1
                End If
            End If

        Catch ex As Exception
            Try
                tr.Rollback()
                Call fechar_cn(wcn)
                wtb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                wtb.Rows(0)("vf") = False
                wtb.Rows(0)("codigo") = 0
            Catch exx As Exception
                Call fechar_cn(wcn)
                wtb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wtb.Rows(0)("vf") = False
                wtb.Rows(0)("codigo") = 0
            End Try

        End Try

        Return wtb

    End Function


    ''' <summary>
    ''' Deletes a client and its dependent rows as one transaction, so either every delete is
    ''' committed or all are rolled back. On success vf is True and mensagem is empty.
    ''' </summary>
    Public Function frmCliente_Excluir(ByVal wc_registro As String, ByVal wn_codcli As Integer) As DataTable

        Dim wvf As Boolean

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim wtb As New dsRetornoWeb.retornoDataTable
        wtb.Rows.Add()
        wtb.Rows(0)("mensagem") = ""
        wtb.Rows(0)("vf") = False

        ' cm is given no text here. Inside the transaction it is reused for each statement, and
        ' its single pcodcli parameter carries over from one statement to the next.
        Dim cm As New SqlCommand
        cm.Connection = wcn
        cm.Parameters.Add("pcodcli", SqlDbType.Int)
        cm.Parameters("pcodcli").Value = wn_codcli

        Dim cmr As New SqlCommand
        cmr.Connection = wcn
        ' Relations are removed in both directions: rows where the client is the owner and rows
        ' where it is the related client.
        cmr.CommandText = "delete from clientes_relacao where codcli=@pcodcli or codclirelacao=@pcodcli"
        cmr.Parameters.Add("pcodcli", SqlDbType.Int)
        cmr.Parameters("pcodcli").Value = wn_codcli

        Dim tr As SqlTransaction

        Try
            Call abrir_cnSQL(wcn)
            tr = wcn.BeginTransaction
            cm.Transaction = tr
            cmr.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(wcn)
            wtb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wtb.Rows(0)("vf") = False
            Return wtb
        End Try

        Try


            ' Relations go first and the clientes row goes last, so no dependent row referring to
            ' this codcli remains once the client itself is removed.
            cmr.ExecuteNonQuery()

            cm.CommandText = "delete from clientes_enderecos where codcli=@pcodcli"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from clientes_fones where codcli=@pcodcli"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from clientes_internet where codcli=@pcodcli"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from clientes_contas where codcli=@pcodcli"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from clientes_cartoes where codcli=@pcodcli"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from clientes_campos where codcli=@pcodcli"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from clientes where codcli=@pcodcli"
            cm.ExecuteNonQuery()

            tr.Commit()
            Call fechar_cn(wcn)

            wtb.Rows(0)("mensagem") = ""
            wtb.Rows(0)("vf") = True

        Catch ex As Exception
            ' The nested Try follows the same scheme as the access checks: a failing Rollback
            ' yields the fixed communication message instead of the detailed error.
            Try
                tr.Rollback()
                Call fechar_cn(wcn)
                wtb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                wtb.Rows(0)("vf") = False
            Catch exx As Exception
                Call fechar_cn(wcn)
                wtb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wtb.Rows(0)("vf") = False
            End Try

        End Try

        Return wtb

    End Function


    ''' <summary>
    ''' Builds the list of clients related to wn_codcli for a printed record sheet. Each row carries
    ''' the relation description as grau, the related client's data, one formatted address line and
    ''' one line of phones.
    ''' </summary>
    Public Function dsCliente_relacaoimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim wtb As New DataTable("retorno")
        Dim wtbendereco As New DataTable("endereco")
        Dim wtbfone As New DataTable("fones")

        Dim i As Integer
        Dim wi As Integer
        Dim wconteudo As String
        Dim wda As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = wcn
        ' linha_endereco and linha_fones come back as empty placeholder columns that the loop
        ' below fills in per row. They stay empty when a client has no address or no phone.
        cm.CommandText = "select clientes.codcli,a_tiporelacao.descricao as grau,clientes.nome,clientes.nascimento,clientes.codsexo,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.rg_numero,clientes.rg_data,clientes.rg_orgao,clientes.codtipodoc,clientes.codecivil,clientes.email,cast('' as varchar) as linha_endereco,cast('' as varchar) as linha_fones from clientes_relacao inner join clientes on clientes_relacao.codclirelacao=clientes.codcli inner join a_tiporelacao on clientes_relacao.codtiporelacao=a_tiporelacao.codigo where clientes_relacao.codcli=@pcodcli order by clientes.nome"
        cm.Parameters.Add("pcodcli", SqlDbType.Int)
        cm.Parameters("pcodcli").Value = wn_codcli

        Dim cmend As New SqlCommand
        cmend.Connection = wcn
        ' Ordering by padrao descending makes TOP 1 pick the default address when one is flagged.
        ' The isnull calls ensure Trim below never receives DBNull.
        cmend.CommandText = "select top 1 isnull(endereco,'') as endereco,isnull(bairro,'') as bairro,isnull(cidade,'') as cidade,isnull(estado,'') as estado,isnull(cep,'') as cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        cmend.Parameters.Add("pcodcli", SqlDbType.Int)

        Dim cmfone As New SqlCommand
        cmfone.Connection = wcn
        cmfone.CommandText = "select isnull(fone,'') as fone from clientes_fones where codcli=@pcodcli order by chave"
        cmfone.Parameters.Add("pcodcli", SqlDbType.Int)

        Try

            ' The connection is never opened explicitly. SqlDataAdapter.Fill opens a closed
            ' connection itself and closes it again after each fill.
            wda = New SqlDataAdapter(cm)
            wda.Fill(wtb)

            For i = 0 To wtb.Rows.Count - 1
                Dim wrow As DataRow
                wrow = wtb.Rows(i)

                ' Fill appends rows, so the scratch table is cleared before each client to keep
                ' the previous client's address out of Rows(0).
                wtbendereco.Rows.Clear()
                cmend.Parameters("pcodcli").Value = wrow("codcli")
                wda = New SqlDataAdapter(cmend)
                wda.Fill(wtbendereco)

                If wtbendereco.Rows.Count <> 0 Then
                    wconteudo = ""
                    If Trim(wtbendereco.Rows(0)("endereco")) <> "" Then
                        wconteudo = wconteudo & " " & Trim(wtbendereco.Rows(0)("endereco"))
                    End If
                    ' Parts are joined with two spaces, and empty parts are still appended; only
                    ' the trim at the end strips the outer spaces. Example: endereco "Rua A",
                    ' bairro "", cidade "X", estado "SP", cep "100" gives "Rua A    X  SP  100".
                    wconteudo = wconteudo & "  " & Trim(wtbendereco.Rows(0)("bairro"))
                    wconteudo = wconteudo & "  " & Trim(wtbendereco.Rows(0)("cidade"))
                    wconteudo = wconteudo & "  " & Trim(wtbendereco.Rows(0)("estado"))
                    wconteudo = wconteudo & "  " & Trim(wtbendereco.Rows(0)("cep"))

                    wconteudo = Trim(wconteudo)
                    wrow("linha_endereco") = wconteudo
                End If

                wtbfone.Rows.Clear()
                cmfone.Parameters("pcodcli").Value = wrow("codcli")
                wda = New SqlDataAdapter(cmfone)
                wda.Fill(wtbfone)

                ' Phones are joined with single spaces in chave order. Leading empty phones are
                ' skipped because an empty wconteudo counts as "nothing yet", but an empty phone
                ' after a filled one adds an extra space.
                wconteudo = ""
                For wi = 0 To wtbfone.Rows.Count - 1
                    If wconteudo = "" Then
                        wconteudo = Trim(wtbfone.Rows(wi)("fone"))
                    Else
                        wconteudo = wconteudo & " " & Trim(wtbfone.Rows(wi)("fone"))
                    End If
                Next
                wconteudo = Trim(wconteudo)
                wrow("linha_fones") = wconteudo

            Next

            ' AcceptChanges marks the rows edited in the loop as Unchanged, so the returned table
            ' carries no pending modifications.
            wtb.AcceptChanges()

        Catch ex As Exception
            ' Any failure, including one partway through the loop, clears the columns. The caller
            ' receives no error message and must detect failure from the missing columns.
            wtb.Columns.Clear()
        End Try

        Return wtb

    End Function


    ''' <summary>
    ''' Returns the client's custom fields joined to their definitions, ordered by the definition
    ''' description. It exposes the definition description as literal and its codtipo, using the
    ''' same cleared-columns failure signal as dsCliente_relacaoimpficha.
    ''' </summary>
    Public Function dsCliente_camposimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As DataTable

        Dim wcn As New SqlConnection
        wcn.ConnectionString = string_conexao(wc_registro)
        Dim wtb As New DataTable("retorno")
        Dim wda As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = wcn
        cm.CommandText = "select clientes_campos.descricao,clientes_campos.data,a_camposcliente.descricao as literal,a_camposcliente.codtipo  from clientes_campos inner join a_camposcliente on clientes_campos.codcampo=a_camposcliente.codigo where clientes_campos.codcli = @pcodcli order by a_camposcliente.descricao"
        cm.Parameters.Add("pcodcli", SqlDbType.Int)
        cm.Parameters("pcodcli").Value = wn_codcli

        Dim dr As SqlDataReader

        Try
            ' A single Fill opens and closes the connection itself. No transaction is used because
            ' only one read is made.
            wda = New SqlDataAdapter(cm)

            wda.Fill(wtb)
        Catch ex As Exception
            wtb.Columns.Clear()
        End Try

        Return wtb

    End Function


End Module
