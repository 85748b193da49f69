' Backs a screen for extra custom fields. Its functions read field values and distinct
' descriptions for combos, replace the stored values of one record, create and rename field
' definitions in a_camposcliente, a_camposcapa and a_campositem, delete a definition together with
' its values, and copy coverage and clause rows onto the items of a proposal. Each writing
' function opens its connection through abrir_cnSQL and runs all of its statements in one
' SqlTransaction. It reports through a one-row retornoDataTable whose vf is True only after a
' commit. The two readers return a table with no columns instead of throwing.
Imports System

Imports SegFlexWS
Imports DevExpress.XtraRichEdit.Model
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.Pdf.Native.BouncyCastle.Asn1.Ocsp
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Services
Imports System.Security.Cryptography
Imports System.Linq
Imports System.Runtime.CompilerServices
Imports System.Reflection
Imports DevExpress.XtraEditors.Filtering.Templates
Imports System.Runtime.Remoting.Messaging

Partial Module webservicelocal
    ''' <summary>
    ''' Returns every column of the rows in wc_tabelav whose wc_campowherev column equals
    ''' wn_valorwherev. Fill opens and closes the connection itself, so no explicit open or close is
    ''' needed here.
    ''' </summary>
    Public Function frmCamposExtras_conteudo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer) As System.Data.DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn
        ' Only the table and column names are concatenated into the text, after passing through
        ' identificador_sql; the compared value travels as an Int parameter.
        cm.CommandText = "select * from " & identificador_sql(wc_tabelav) & " where " & identificador_sql(wc_campowherev) & "=@pvalorwherev"
        cm.Parameters.Add("pvalorwherev", SqlDbType.Int)
        cm.Parameters("pvalorwherev").Value = wn_valorwherev

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' On any failure the caller gets a table with no columns rather than an exception, so
            ' callers must check the column count before reading fields.
            tb.Columns.Clear()
        End Try

        Return tb
    End Function
    ''' <summary>
    ''' Lists the descriptions already stored for one field code, sorted, for use as combo choices.
    ''' The GROUP BY collapses repeats, so stored values B, A, B come back as A, B.
    ''' </summary>
    Public Function frmCamposExtras_combo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wn_campo As Integer) As System.Data.DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select descricao from " & identificador_sql(wc_tabelav) & " where codcampo=@pcodcampo group by descricao order by descricao"
        cm.Parameters.Add("pcodcampo", SqlDbType.Int)
        cm.Parameters("pcodcampo").Value = wn_campo

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try

        Return tb
    End Function
    ''' <summary>
    ''' Replaces all values of one record. It deletes every row whose key column equals
    ''' wn_valorwherev, then inserts one row per row of tbConteudo under that key, all in one
    ''' transaction. An empty tbConteudo therefore just clears the record's values. tbConteudo must
    ''' carry codcampo, descricao and data columns.
    ''' </summary>
    Public Function frmCamposExtras_Salvar(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer, ByVal tbConteudo As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        ' Row 0 starts as a failure with an empty message and is overwritten on each exit path, so
        ' callers can always read row 0.
        Dim ret As New dsRetornoWeb.retornoDataTable

        ret.Rows.Add()
        ret.Rows(0).Item("mensagem") = ""
        ret.Rows(0).Item("vf") = False

        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        ' The insert writes under the same key column that the delete uses, so the new rows
        ' replace exactly the ones removed.
        cm2.CommandText = "insert into " & identificador_sql(wc_tabelav) & " (" & identificador_sql(wc_campowherev) & ",codcampo,descricao,data) values (@pcodigo,@pcodcampo,@pdescricao,@pdata)"
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)
        cm2.Parameters.Add("pcodcampo", SqlDbType.Int)
        cm2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm2.Parameters.Add("pdata", SqlDbType.SmallDateTime)

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "delete from " & identificador_sql(wc_tabelav) & " where " & identificador_sql(wc_campowherev) & "=@pvalorwherev"
        cm.Parameters.Add("pvalorwherev", SqlDbType.Int)
        cm.Parameters("pvalorwherev").Value = wn_valorwherev

        Dim tr As SqlTransaction

        Dim wn_i As Integer

        Try
            ' Failure to open or start the transaction gets a fixed connection message and returns
            ' early, before any statement runs; tr is never assigned on that path.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm2.Transaction = tr
            cm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ret.Rows(0).Item("vf") = False
            Return ret
        End Try

        Try
            ' The delete must come before the inserts, because it matches on the same key and
            ' would otherwise wipe the rows just written.
            cm.ExecuteNonQuery()

            For wn_i = 0 To tbConteudo.Rows.Count - 1
                With tbConteudo.Rows(wn_i)
                    ' The key comes from wn_valorwherev, not from the incoming row, so any key
                    ' column in tbConteudo is ignored.
                    cm2.Parameters("pcodigo").Value = wn_valorwherev
                    cm2.Parameters("pcodcampo").Value = .Item("codcampo")
                    cm2.Parameters("pdescricao").Value = .Item("descricao")
                    ' pdata is typed SmallDateTime, so a value outside that range makes this
                    ' insert fail, and the rollback also undoes the delete.
                    cm2.Parameters("pdata").Value = .Item("data")
                    cm2.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = ""
            ret.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' Rollback itself can throw, for example on a dropped connection; the inner handler
            ' then reports a generic communication message instead of the original error text.
            Try
                tr.Rollback()
                fechar_cn(cn)
                ret.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                ret.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                ret.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ret.Rows(0).Item("vf") = False
            End Try
        End Try

        Return ret
    End Function
    ''' <summary>
    ''' With wn_codigo = 0 a new row is inserted and given the next ordem; any other value updates
    ''' that codigo's descricao, codtipo and codpessoa and leaves ordem untouched.
    ''' </summary>
    Public Function frmCamposCliente_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wn_codpessoa As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim ret As New dsRetornoWeb.retornoDataTable

        ret.Rows.Add()
        ret.Rows(0).Item("mensagem") = ""
        ret.Rows(0).Item("vf") = False

        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "insert into a_camposcliente (descricao,codtipo,codpessoa) values (@pdescricao,@pcodtipo,@pcodpessoa); select cast(scope_identity() as int)"
        cm2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm2.Parameters.Add("pcodtipo", SqlDbType.Int)
        cm2.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cm2.Parameters("pdescricao").Value = wc_descricao
        cm2.Parameters("pcodtipo").Value = wn_codtipo
        cm2.Parameters("pcodpessoa").Value = wn_codpessoa

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update a_camposcliente set descricao=@pdescricao,codtipo=@pcodtipo,codpessoa=@pcodpessoa where codigo=@pcodigo"
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pcodtipo", SqlDbType.Int)
        cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pdescricao").Value = wc_descricao
        cm.Parameters("pcodtipo").Value = wn_codtipo
        cm.Parameters("pcodpessoa").Value = wn_codpessoa
        cm.Parameters("pcodigo").Value = wn_codigo

        'ultima ordem inserida
        Dim cm_ultordem As New SqlCommand
        cm_ultordem.Connection = cn
        ' This maximum is taken across the whole table, not per codpessoa or codtipo, and it runs
        ' inside the transaction after the insert.
        cm_ultordem.CommandText = "select top 1 ordem from a_camposcliente order by ordem desc"

        'update ordem 
        Dim cm_updateordem As New SqlCommand
        cm_updateordem.Connection = cn
        cm_updateordem.CommandText = "update a_camposcliente set ordem=@pordem where codigo=@pcodigo"
        cm_updateordem.Parameters.Add("pordem", SqlDbType.Int)
        cm_updateordem.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction

        Dim wn_ordem As Integer = 0
        Dim wn_ultcodigo As Integer = 0

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm2.Transaction = tr
            cm.Transaction = tr
            cm_ultordem.Transaction = tr
            cm_updateordem.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ret.Rows(0).Item("vf") = False
            Return ret
        End Try

        Try
            If wn_codigo = 0 Then
                ' The codigo of the row just inserted is returned by the insert itself, inside
                ' the same transaction.
                wn_ultcodigo = CInt(cm2.ExecuteScalar)
                ' ExecuteScalar returns an Object, and the addition is resolved at run time. If
                ' the highest ordem is 7, the new row gets 8.
                wn_ordem = cm_ultordem.ExecuteScalar + 1

                cm_updateordem.Parameters("pordem").Value = wn_ordem
                cm_updateordem.Parameters("pcodigo").Value = wn_ultcodigo
                ' The new row's ordem is set in a second statement, keyed by the codigo that the
                ' insert returned.
                cm_updateordem.ExecuteNonQuery()
            Else
                ' An update that matches no row raises no error, so an unknown codigo still
                ' commits and returns vf True.
                cm.ExecuteNonQuery()
            End If

            tr.Commit()
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = ""
            ret.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' A failed rollback is swallowed, so the message always describes the error that
                ' caused it.
                tr.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            ret.Rows(0).Item("vf") = False
        End Try

        Return ret
    End Function
    ''' <summary>
    ''' Creates one field definition per row of tbRamos, taking each row's codigo as codramo. Every
    ''' definition gets the same descricao and codtipo. wc_tipo "C" targets a_camposcapa and "I"
    ''' targets a_campositem.
    ''' </summary>
    Public Function frmCamposCapaItem_Incluir(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal tbRamos As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable

        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim wn_i As Integer
        Dim wc_tabela As String = ""

        ' Any other wc_tipo leaves the table name empty, so the first statement fails and the call
        ' returns vf False, unless tbRamos is empty and nothing runs.
        Select Case wc_tipo
            Case "C"
                wc_tabela = "a_camposcapa"
            Case "I"
                wc_tabela = "a_campositem"
        End Select

        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        ' The table name is concatenated directly, but it can only be one of the two literals
        ' chosen above or empty.
        cm2.CommandText = "insert into " & wc_tabela & " (descricao,codtipo,codramo) values (@pdescricao,@pcodtipo,@pcodramo); select cast(scope_identity() as int)"
        cm2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm2.Parameters.Add("pcodtipo", SqlDbType.Int)
        cm2.Parameters.Add("pcodramo", SqlDbType.Int)
        ' Only pcodramo changes inside the loop; descricao and codtipo are set once for all rows.
        cm2.Parameters("pdescricao").Value = wc_descricao
        cm2.Parameters("pcodtipo").Value = wn_codtipo

        'ultima ordem inserida
        Dim cm_ultordem As New SqlCommand
        cm_ultordem.Connection = cn
        cm_ultordem.CommandText = "select top 1 ordem from " & wc_tabela & " order by ordem desc"

        'update ordem 
        Dim cm_updateordem As New SqlCommand
        cm_updateordem.Connection = cn
        cm_updateordem.CommandText = "update " & wc_tabela & " set ordem=@pordem where codigo=@pcodigo"
        cm_updateordem.Parameters.Add("pordem", SqlDbType.Int)
        cm_updateordem.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction

        Dim wn_ordem As Integer = 0
        Dim wn_ultcodigo As Integer = 0

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm2.Transaction = tr
            cm_ultordem.Transaction = tr
            cm_updateordem.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try
            ' An empty tbRamos commits an empty transaction and returns vf True.
            For wn_i = 0 To tbRamos.Rows.Count - 1
                With tbRamos.Rows(wn_i)
                    cm2.Parameters("pcodramo").Value = .Item("codigo")
                    wn_ultcodigo = cm2.ExecuteScalar
                    ' The maximum is read again on each pass, after the previous row's ordem was
                    ' written. With the table's highest ordem at 10 and three ramos, the new rows
                    ' get 11, 12 and 13.
                    wn_ordem = cm_ultordem.ExecuteScalar + 1

                    cm_updateordem.Parameters("pordem").Value = wn_ordem
                    cm_updateordem.Parameters("pcodigo").Value = wn_ultcodigo
                    cm_updateordem.ExecuteNonQuery()
                End With
            Next

            tr.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            retorno.Rows(0).Item("vf") = False
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Renames one definition in the table chosen by wc_tipo, with the same "C"/"I" mapping as the
    ''' insert. Only descricao changes.
    ''' </summary>
    Public Function frmCamposCapaItem_Alterar(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable

        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim wc_tabela As String = ""

        Select Case wc_tipo
            Case "C"
                wc_tabela = "a_camposcapa"
            Case "I"
                wc_tabela = "a_campositem"
        End Select

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "update " & wc_tabela & " set descricao=@pdescricao where codigo=@pcodigo"
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pdescricao").Value = wc_descricao
        cm.Parameters("pcodigo").Value = wn_codigo

        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try
            ' Zero matched rows still commits and returns vf True.
            cm.ExecuteNonQuery()

            tr.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            retorno.Rows(0).Item("vf") = False
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Deletes one field definition and every stored value that uses it. wn_tabela 1, 2 and 3 pair
    ''' a_camposcliente with clientes_campos, a_camposcapa with capa_campos, and a_campositem with
    ''' item_campos. The values are matched by codcampo equal to the definition's codigo.
    ''' </summary>
    Public Function frmCamposExtras_ExclusaoADM(ByVal wc_registro As String, ByVal wn_tabela As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim retorno As New dsRetornoWeb.retornoDataTable

        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        ' For any other wn_tabela, CommandText stays empty and ExecuteNonQuery throws, so the call
        ' rolls back and returns vf False.
        Select Case wn_tabela
            Case 1
                cm.CommandText = "delete from a_camposcliente where codigo=@pcodigo"
            Case 2
                cm.CommandText = "delete from a_camposcapa where codigo=@pcodigo"
            Case 3
                cm.CommandText = "delete from a_campositem where codigo=@pcodigo"
        End Select
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo

        'exclusao dos valores
        Dim cm_valores As New SqlCommand
        cm_valores.Connection = cn
        Select Case wn_tabela
            Case 1
                cm_valores.CommandText = "delete from clientes_campos where codcampo=@pcodcampo"
            Case 2
                cm_valores.CommandText = "delete from capa_campos where codcampo=@pcodcampo"
            Case 3
                cm_valores.CommandText = "delete from item_campos where codcampo=@pcodcampo"
        End Select
        cm_valores.Parameters.Add("pcodcampo", SqlDbType.Int)
        cm_valores.Parameters("pcodcampo").Value = wn_codigo

        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
            cm_valores.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try

        Try
            ' Values are removed before the definition, both in the same transaction, so either
            ' both deletes happen or neither does.
            cm_valores.ExecuteNonQuery()

            cm.ExecuteNonQuery()

            tr.Commit()
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            retorno.Rows(0).Item("vf") = False
        End Try

        Return retorno
    End Function
    ''' <summary>
    ''' Overwrites the coverages and clauses of every item of a proposal with the template rows in
    ''' ds. wl_naocobertura = True skips the coverage part and keeps the stored coverages, and
    ''' wl_naoclausula = True does the same for clauses. ds must hold seg_itens with a chave column,
    ''' plus seg_itenscobertura and seg_itensclausula.
    ''' </summary>
    Public Function frmPadronizaCoberturaClausula(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_naocobertura As Boolean, ByVal wl_naoclausula As Boolean, ByVal ds As DataSet) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim ret As New dsRetornoWeb.retornoDataTable

        ret.Rows.Add()
        ret.Rows(0).Item("mensagem") = ""
        ret.Rows(0).Item("vf") = False

        Dim wn_i, wn_i2 As Integer

        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        ' The delete covers all items of the proposal in the database. The inserts go only to
        ' items listed in ds, so an item missing from ds ends with no rows.
        cm3.CommandText = "delete from seg_itenscobertura where chaveitem in (select chave from seg_itens where chaveproposta=@pchaveproposta)"
        cm3.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm3.Parameters("pchaveproposta").Value = wn_chaveproposta

        Dim cm4 As New SqlCommand
        cm4.Connection = cn
        cm4.CommandText = "delete from seg_itensclausula where chaveitem in (select chave from seg_itens where chaveproposta=@pchaveproposta)"
        cm4.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm4.Parameters("pchaveproposta").Value = wn_chaveproposta

        Dim cm5 As New SqlCommand
        cm5.Connection = cn
        cm5.CommandText = "insert into seg_itenscobertura (chaveitem,chavecobertura,valoris,premio,franquia,obs) values (@pchaveitem,@pchavecobertura,@pvaloris,@ppremio,@pfranquia,@pobs)"
        cm5.Parameters.Add("pchaveitem", SqlDbType.Int)
        cm5.Parameters.Add("pchavecobertura", SqlDbType.Int)
        cm5.Parameters.Add("pvaloris", SqlDbType.Decimal)
        cm5.Parameters.Add("ppremio", SqlDbType.Decimal)
        cm5.Parameters.Add("pfranquia", SqlDbType.Decimal)
        cm5.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cm6 As New SqlCommand
        cm6.Connection = cn
        cm6.CommandText = "insert into seg_itensclausula (chaveitem,chaveclausula,obs) values (@pchaveitem,@pchaveclausula,@pobs)"
        cm6.Parameters.Add("pchaveitem", SqlDbType.Int)
        cm6.Parameters.Add("pchaveclausula", SqlDbType.Int)
        cm6.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm3.Transaction = tr
            cm4.Transaction = tr
            cm5.Transaction = tr
            cm6.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ret.Rows(0).Item("vf") = False
            Return ret
        End Try

        Try
            If wl_naocobertura = False Then
                'exclusao das coberturas
                cm3.ExecuteNonQuery()

                ' Each template row is written to each item. Three items and four coverages give
                ' twelve inserts.
                For wn_i = 0 To ds.Tables("seg_itens").Rows.Count - 1
                    For wn_i2 = 0 To ds.Tables("seg_itenscobertura").Rows.Count - 1
                        With ds.Tables("seg_itenscobertura").Rows(wn_i2)
                            'inclusao coberturas
                            cm5.Parameters("pchaveitem").Value = ds.Tables("seg_itens").Rows(wn_i).Item("chave")
                            cm5.Parameters("pchavecobertura").Value = .Item("chavecobertura")
                            cm5.Parameters("pvaloris").Value = .Item("valoris")
                            cm5.Parameters("ppremio").Value = .Item("premio")
                            cm5.Parameters("pfranquia").Value = .Item("franquia")
                            cm5.Parameters("pobs").Value = .Item("obs")
                            cm5.ExecuteNonQuery()
                        End With
                    Next
                Next
            End If

            ' The clause part runs independently of the coverage flag, with the same
            ' delete-then-copy order.
            If wl_naoclausula = False Then
                'exclusao das clausulas
                cm4.ExecuteNonQuery()

                For wn_i = 0 To ds.Tables("seg_itens").Rows.Count - 1
                    For wn_i2 = 0 To ds.Tables("seg_itensclausula").Rows.Count - 1
                        With ds.Tables("seg_itensclausula").Rows(wn_i2)
                            'inclusao clausulas
                            cm6.Parameters("pchaveitem").Value = ds.Tables("seg_itens").Rows(wn_i).Item("chave")
                            cm6.Parameters("pchaveclausula").Value = .Item("chaveclausula")
                            cm6.Parameters("pobs").Value = .Item("obs")
                            cm6.ExecuteNonQuery()
                        End With
                    Next
                Next
            End If

            ' With both flags True nothing is executed; the empty transaction commits and vf is
            ' True.
            tr.Commit()
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = ""
            ret.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            ret.Rows(0).Item("vf") = False
        End Try

        Return ret
    End Function
End Module
