' Each public function writes to one or two SQL Server tables inside a transaction and reports the
' outcome in a single-row dsRetornoWeb.retornoDataTable with mensagem, vf and, for some functions,
' codigo. Every function follows the same order. It fills the row with failure defaults, builds
' parameterized commands on an unopened connection, then opens the connection and begins the
' transaction in a first Try that returns early with a fixed message. A second Try then executes,
' commits and closes. On failure it rolls back and reports through mensagem_erro_comum, or
' disposes the connection and returns a generic message if the rollback or close fails too.
' Database errors inside the Try blocks reach the caller through vf and mensagem rather than as
' exceptions.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Inserts a receipt when wn_codigo is 0 and otherwise updates the receipt whose chaverecibo
    ''' equals wn_codigo. On success it returns the code in codigo. For example, wn_codigo 0 with a
    ''' generated key of 57 gives codigo 57. wn_codigo 12 gives codigo 12 even if no row matched,
    ''' because the affected-row count from ExecuteNonQuery is ignored.
    ''' </summary>
    Public Function frmRecibos_IncluirAlterar(ByVal wc_registro As String,
                                              ByVal wn_codigo As Integer,
                                              ByVal wc_nome As String,
                                              ByVal wc_titulo As String,
                                              ByVal wc_obs As String) As DataTable
        Dim cn As New SqlConnection
        ' The connection string is resolved before either Try block, so an exception from
        ' string_conexao is not caught in this function.
        cn.ConnectionString = string_conexao(wc_registro)
        ' The row gets failure defaults before any database work, so every return path hands back
        ' a row whose columns are all set.
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        dt.Rows(0).Item("codigo") = 0
        ' Both commands are built and bound up front although only one runs. They share cn so the
        ' single transaction can be attached to whichever executes.
        Dim cmdINCLUIR As New SqlCommand
        cmdINCLUIR.Connection = cn
        ' The batch inserts and then selects scope_identity cast to int, so ExecuteScalar returns
        ' the key generated by this insert. Because it is scope-limited, identity values produced
        ' by triggers in other scopes do not replace it.
        cmdINCLUIR.CommandText = "insert into recibos (nomerecibo,titulorecibo,obsrecibo) values (@pnomerecibo,@ptitulorecibo,@pobsrecibo); select cast(scope_identity() as int)"
        cmdINCLUIR.Parameters.Add("pnomerecibo", SqlDbType.VarChar)
        cmdINCLUIR.Parameters.Add("ptitulorecibo", SqlDbType.VarChar)
        cmdINCLUIR.Parameters.Add("pobsrecibo", SqlDbType.VarChar)
        cmdINCLUIR.Parameters.Item("pnomerecibo").Value = wc_nome
        cmdINCLUIR.Parameters.Item("ptitulorecibo").Value = wc_titulo
        cmdINCLUIR.Parameters.Item("pobsrecibo").Value = wc_obs
        Dim cmdALTERAR As New SqlCommand
        cmdALTERAR.Connection = cn
        cmdALTERAR.CommandText = "update recibos set nomerecibo=@pnomerecibo,titulorecibo=@ptitulorecibo,obsrecibo=@pobsrecibo " &
                                     "where chaverecibo=@pchaverecibo"
        cmdALTERAR.Parameters.Add("pnomerecibo", SqlDbType.VarChar)
        cmdALTERAR.Parameters.Add("ptitulorecibo", SqlDbType.VarChar)
        cmdALTERAR.Parameters.Add("pobsrecibo", SqlDbType.VarChar)
        cmdALTERAR.Parameters.Add("pchaverecibo", SqlDbType.Int)
        cmdALTERAR.Parameters.Item("pnomerecibo").Value = wc_nome
        cmdALTERAR.Parameters.Item("ptitulorecibo").Value = wc_titulo
        cmdALTERAR.Parameters.Item("pobsrecibo").Value = wc_obs
        cmdALTERAR.Parameters.Item("pchaverecibo").Value = wn_codigo
        ' The transaction is declared outside both Try blocks so the second block can use it. The
        ' early return in the first Catch keeps the second block from running without an assigned
        ' transaction.
        Dim trans As SqlTransaction
        Try
            ' Opening and beginning the transaction have their own Try, so a failure here gets a
            ' fixed connection message and no rollback is attempted.
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            ' Each command must carry the transaction explicitly. SqlClient refuses to run a
            ' command on a connection with a pending local transaction when the command's
            ' Transaction property is not set.
            cmdINCLUIR.Transaction = trans
            cmdALTERAR.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            dt.Rows(0).Item("codigo") = 0
            Return dt
        End Try
        Try
            If wn_codigo = 0 Then
                ' The insert returns the key generated in its own scope, and that key is taken
                ' as the new receipt's code and returned to the caller.
                wn_codigo = cmdINCLUIR.ExecuteScalar
            Else
                cmdALTERAR.ExecuteNonQuery()
            End If
            ' Commit happens before fechar_cn, because closing a connection with an uncommitted
            ' transaction would roll the work back.
            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
            dt.Rows(0).Item("codigo") = wn_codigo
        Catch ex As Exception
            Try
                ' Rollback can itself throw, for example when the connection has broken. The inner
                ' Catch then disposes cn instead of calling fechar_cn and replaces the message
                ' with a generic communication error.
                trans.Rollback()
                fechar_cn(cn)
                ' The caller receives the text mensagem_erro_comum builds from the exception
                ' message, not the exception itself.
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("codigo") = 0
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("codigo") = 0
            End Try
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Inserts a payment form into seg_formapag when wn_codigo is 0, otherwise updates the row with
    ''' that codigo. The update binds only descricao, so wc_tipodado is stored on insert but never
    ''' changed on an existing row.
    ''' </summary>
    Public Function frmFormaPagamentoSeguro_IncluirAlterar(ByVal wc_registro As String,
                                                  ByVal wn_codigo As Integer,
                                                  ByVal wc_descricao As String,
                                                  ByVal wc_tipodado As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("codigo") = 0
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        Dim cmdINCLUIR As New SqlCommand
        cmdINCLUIR.Connection = cn
        ' Same insert-then-scope_identity batch as the receipts function, so ExecuteScalar yields
        ' the new int key.
        cmdINCLUIR.CommandText = "insert into seg_formapag (descricao,tipodado) values (@pdescricao,@ptipodado); select cast(scope_identity() as int)"
        cmdINCLUIR.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdINCLUIR.Parameters.Add("ptipodado", SqlDbType.VarChar)
        cmdINCLUIR.Parameters.Item("pdescricao").Value = wc_descricao
        cmdINCLUIR.Parameters.Item("ptipodado").Value = wc_tipodado
        Dim cmdALTERAR As New SqlCommand
        cmdALTERAR.Connection = cn
        ' The update leaves tipodado untouched, and when no row has the given codigo it changes
        ' nothing and still reports success.
        cmdALTERAR.CommandText = "update seg_formapag set descricao=@pdescricao where codigo=@pcodigo"
        cmdALTERAR.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdALTERAR.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdALTERAR.Parameters.Item("pdescricao").Value = wc_descricao
        cmdALTERAR.Parameters.Item("pcodigo").Value = wn_codigo
        Dim trans As SqlTransaction
        Dim vn_cod As Integer = 0
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdINCLUIR.Transaction = trans
            cmdALTERAR.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("codigo") = 0
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try
        Try
            If wn_codigo = 0 Then
                ' On insert, the new code is the key the insert generated in its own scope. On
                ' update, vn_cod stays 0, so the caller gets codigo 0 even when the update
                ' succeeds.
                vn_cod = cmdINCLUIR.ExecuteScalar
            Else
                cmdALTERAR.ExecuteNonQuery()
            End If
            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("codigo") = vn_cod
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("codigo") = 0
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("codigo") = 0
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Sets cod_status of the producer whose codprod is wn_codigo to wn_novostatus. If no producer
    ''' matches, zero rows change and vf is still True.
    ''' </summary>
    Public Function frmProdutores_AlterarStatus(ByVal wc_registro As String,
                                                  ByVal wn_novostatus As Integer,
                                                  ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' codigo is never written in this function, so it keeps whatever default the result table
        ' gives that column.
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        Dim cmdALTERAR As New SqlCommand
        cmdALTERAR.Connection = cn
        cmdALTERAR.CommandText = "update produtores set cod_status=@pcod_status where codprod=@pcodprod"
        cmdALTERAR.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdALTERAR.Parameters.Add("pcodprod", SqlDbType.Int)
        cmdALTERAR.Parameters.Item("pcod_status").Value = wn_novostatus
        cmdALTERAR.Parameters.Item("pcodprod").Value = wn_codigo
        ' A transaction wraps a single statement here so the failure handling matches the other
        ' functions, including rollback before the message is built.
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdALTERAR.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try
        Try
            cmdALTERAR.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Moves clients and/or insurance proposals from producer wn_codprodorigem to
    ''' wn_codproddestino, one update per table in one transaction. Each table is touched only when
    ''' its flag is exactly "S". With wc_clientes "S" and wc_seguros "N", only clientes changes.
    ''' With neither flag "S", an empty transaction is committed and vf is True.
    ''' </summary>
    Public Function frmProdutores_Transferencia(ByVal wc_registro As String,
                                                  ByVal wn_codprodorigem As Integer,
                                                  ByVal wn_codproddestino As Integer,
                                                  ByVal wc_clientes As String,
                                                  ByVal wc_seguros As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        Dim cmdCLIENTES As New SqlCommand
        cmdCLIENTES.Connection = cn
        ' Every client of the origin producer is moved, not a subset. When origin equals
        ' destination, the matched rows are rewritten with the same value.
        cmdCLIENTES.CommandText = "update clientes set codprodutor=@pcodprodutor_destino where codprodutor=@pcodprodutor_origem"
        cmdCLIENTES.Parameters.Add("pcodprodutor_destino", SqlDbType.Int)
        cmdCLIENTES.Parameters.Add("pcodprodutor_origem", SqlDbType.Int)
        cmdCLIENTES.Parameters.Item("pcodprodutor_destino").Value = wn_codproddestino
        cmdCLIENTES.Parameters.Item("pcodprodutor_origem").Value = wn_codprodorigem
        Dim cmdSEGUROS As New SqlCommand
        cmdSEGUROS.Connection = cn
        ' seg_proposta uses the column cod_produtor while clientes uses codprodutor. The parameter
        ' names match, but the column names differ per table.
        cmdSEGUROS.CommandText = "update seg_proposta set cod_produtor=@pcodprodutor_destino where cod_produtor=@pcodprodutor_origem"
        cmdSEGUROS.Parameters.Add("pcodprodutor_destino", SqlDbType.Int)
        cmdSEGUROS.Parameters.Add("pcodprodutor_origem", SqlDbType.Int)
        cmdSEGUROS.Parameters.Item("pcodprodutor_destino").Value = wn_codproddestino
        cmdSEGUROS.Parameters.Item("pcodprodutor_origem").Value = wn_codprodorigem
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdCLIENTES.Transaction = trans
            cmdSEGUROS.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try
        Try
            If wc_clientes = "S" Then
                cmdCLIENTES.ExecuteNonQuery()
            End If

            ' The proposals update runs after the clients update. If it fails, the rollback also
            ' undoes the clients already moved, so the two tables never end up half transferred.
            If wc_seguros = "S" Then
                cmdSEGUROS.ExecuteNonQuery()
            End If

            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Inserts or updates a client status in a_statuscliente, choosing by wc_operacao rather than
    ''' by the code. The code is supplied by the caller and used as the key in both statements, so
    ''' no key is read back and no codigo is returned.
    ''' </summary>
    Public Function frmStatusCliente_IncluirAlterar(ByVal wc_registro As String,
                                                  ByVal wn_codigo As Integer,
                                                  ByVal wc_descricao As String,
                                                  ByVal wc_operacao As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        Dim cmdINCLUIR As New SqlCommand
        cmdINCLUIR.Connection = cn
        ' The insert supplies codigo itself, so a code already present depends on the table's
        ' constraints to be rejected. Any such error arrives through the rollback path.
        cmdINCLUIR.CommandText = "insert into a_statuscliente (codigo,descricao) values (@pcodigo,@pdescricao)"
        cmdINCLUIR.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdINCLUIR.Parameters.Add("pdescricao", SqlDbType.VarChar)

        cmdINCLUIR.Parameters.Item("pcodigo").Value = wn_codigo
        cmdINCLUIR.Parameters.Item("pdescricao").Value = wc_descricao

        Dim cmdALTERAR As New SqlCommand
        cmdALTERAR.Connection = cn
        cmdALTERAR.CommandText = "update a_statuscliente set descricao=@pdescricao where codigo=@pcodigo"
        cmdALTERAR.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdALTERAR.Parameters.Add("pcodigo", SqlDbType.Int)

        cmdALTERAR.Parameters.Item("pdescricao").Value = wc_descricao
        cmdALTERAR.Parameters.Item("pcodigo").Value = wn_codigo

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdINCLUIR.Transaction = trans
            cmdALTERAR.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try
        Try
            ' Only the exact value "I" inserts. Any other value, including an empty string, runs
            ' the update, which silently matches no row when the code does not exist.
            If wc_operacao = "I" Then
                cmdINCLUIR.ExecuteNonQuery()
            Else
                cmdALTERAR.ExecuteNonQuery()
            End If
            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Stores wc_imagem in logo_email for the producer whose codprod is wn_codigo. The value is
    ''' passed through as an Object bound to SqlDbType.Image, so it must be something SqlClient can
    ''' send as Image data, such as a Byte array or DBNull.
    ''' </summary>
    Public Function frmProdutores_AssinaturaIncluir(ByVal wc_registro As String,
                                              ByVal wn_codigo As Integer,
                                              ByVal wc_imagem As Object) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        dt.Rows(0).Item("codigo") = 0
        Dim cmdALTERAR As New SqlCommand
        cmdALTERAR.Connection = cn
        cmdALTERAR.CommandText = "update produtores set logo_email=@plogo_email where codprod=@pcodprod"
        ' SqlDbType.Image maps to the binary image column type, so the bytes are sent without text
        ' conversion.
        cmdALTERAR.Parameters.Add("plogo_email", SqlDbType.Image)
        cmdALTERAR.Parameters.Add("pcodprod", SqlDbType.Int)
        cmdALTERAR.Parameters.Item("plogo_email").Value = wc_imagem
        cmdALTERAR.Parameters.Item("pcodprod").Value = wn_codigo
        Dim trans As SqlTransaction
        ' vn_codigo is never assigned after this line, so a successful call reports codigo 0, the
        ' same value as the failure paths.
        Dim vn_codigo As Integer = 0
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdALTERAR.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            dt.Rows(0).Item("codigo") = 0
            Return dt
        End Try
        Try
            ' If no producer has the given code, the update affects zero rows and the call still
            ' reports success.
            cmdALTERAR.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
            dt.Rows(0).Item("codigo") = vn_codigo
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("codigo") = 0
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("codigo") = 0
            End Try
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Clears the stored image for the producer by setting logo_email to null in the SQL text
    ''' itself, so only the producer code needs a parameter.
    ''' </summary>
    Public Function frmProdutores_AssinaturaLimpar(ByVal wc_registro As String,
                                              ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        dt.Rows(0).Item("codigo") = 0
        Dim cmdALTERAR As New SqlCommand
        cmdALTERAR.Connection = cn
        cmdALTERAR.CommandText = "update produtores set logo_email=null where codprod=@pcodprod"
        cmdALTERAR.Parameters.Add("pcodprod", SqlDbType.Int)
        cmdALTERAR.Parameters.Item("pcodprod").Value = wn_codigo
        Dim trans As SqlTransaction
        ' As in the function above, this stays 0, so codigo is 0 on success and on failure.
        Dim vn_codigo As Integer = 0
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdALTERAR.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            dt.Rows(0).Item("codigo") = 0
            Return dt
        End Try
        Try
            cmdALTERAR.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
            dt.Rows(0).Item("codigo") = vn_codigo
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("codigo") = 0
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
                dt.Rows(0).Item("codigo") = 0
            End Try
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Same behaviour as the client status function, applied to a_renda: "I" inserts the
    ''' caller-supplied codigo with its descricao, and any other wc_operacao updates descricao for
    ''' that codigo.
    ''' </summary>
    Public Function frmFaixaRenda_IncluirAlterar(ByVal wc_registro As String,
                                                  ByVal wn_codigo As Integer,
                                                  ByVal wc_descricao As String,
                                                  ByVal wc_operacao As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        Dim cmdINCLUIR As New SqlCommand
        cmdINCLUIR.Connection = cn
        ' No identity is read back because the caller provides codigo, and the result row here has
        ' no codigo value set.
        cmdINCLUIR.CommandText = "insert into a_renda (codigo,descricao) values (@pcodigo,@pdescricao)"
        cmdINCLUIR.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdINCLUIR.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdINCLUIR.Parameters.Item("pcodigo").Value = wn_codigo
        cmdINCLUIR.Parameters.Item("pdescricao").Value = wc_descricao
        Dim cmdALTERAR As New SqlCommand
        cmdALTERAR.Connection = cn
        cmdALTERAR.CommandText = "update a_renda set descricao=@pdescricao where codigo=@pcodigo"
        cmdALTERAR.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdALTERAR.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdALTERAR.Parameters.Item("pdescricao").Value = wc_descricao
        cmdALTERAR.Parameters.Item("pcodigo").Value = wn_codigo
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            cmdINCLUIR.Transaction = trans
            cmdALTERAR.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try
        Try
            ' An update for a codigo that does not exist affects no rows and still commits with vf
            ' True, so callers cannot tell from the result whether anything changed.
            If wc_operacao = "I" Then
                cmdINCLUIR.ExecuteNonQuery()
            Else
                cmdALTERAR.ExecuteNonQuery()
            End If
            trans.Commit()
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                cn.Dispose()
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dt
    End Function

End Module
