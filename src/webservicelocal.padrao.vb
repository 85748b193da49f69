Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Runs the selects described by the tables of Rotinas.tabelas_SELECT_*: one select per row of
    ''' tbTabelas (tabela, tabelaretorno, ntop), with the campos, joins, where conditions, group
    ''' and order given for that tabela. Each result is a table named tabelaretorno. Any failure
    ''' returns a DataSet with no tables.
    ''' </summary>
    Public Function select_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As DataTable, ByVal tbCampos As DataTable, ByVal tbWhere As DataTable, ByVal tbJoin As DataTable, ByVal tbOrder As DataTable, ByVal tbGroup As DataTable) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet
        Dim da As SqlDataAdapter
        Try
            For i As Integer = 0 To tbTabelas.Rows.Count - 1
                Dim tb As New DataTable(tbTabelas.Rows(i)("tabelaretorno"))
                da = New SqlDataAdapter(comando_select_padrao(cn, tbTabelas.Rows(i), tbCampos, tbWhere, tbJoin, tbOrder, tbGroup))
                da.Fill(tb)
                ds.Tables.Add(tb)
            Next
        Catch ex As Exception
            ds.Tables.Clear()
        Finally
            fechar_cn(cn)
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' The same select as select_tabelas_padrao for the first row of tbTabelas only, returned as
    ''' a table. Any failure returns a table with no columns.
    ''' </summary>
    Public Function select_tabelas_padrao_unica(ByVal wc_registro As String, ByVal tbTabelas As DataTable, ByVal tbCampos As DataTable, ByVal tbWhere As DataTable, ByVal tbJoin As DataTable, ByVal tbOrder As DataTable, ByVal tbGroup As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Try
            tb.TableName = tbTabelas.Rows(0)("tabelaretorno")
            da = New SqlDataAdapter(comando_select_padrao(cn, tbTabelas.Rows(0), tbCampos, tbWhere, tbJoin, tbOrder, tbGroup))
            da.Fill(tb)
        Catch ex As Exception
            tb.Rows.Clear()
            tb.Columns.Clear()
        Finally
            fechar_cn(cn)
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Runs, in one transaction, the insert, update and delete commands described by the tables of
    ''' Rotinas.tabelas_IUD_*: one command per row of tbTabelas (comando, tabela, where, vlwhere)
    ''' with the campos of that tabela as values. When wc_tabelacodigo is given, codigo returns the
    ''' key that the insert of row wn_voltarchave created, read through scope_identity in the same
    ''' statement batch.
    ''' </summary>
    Public Function atualizar_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As DataTable, ByVal tbCampos As DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim rt As New dsRetornoWeb.retornoDataTable
        rt.Rows.Add()
        rt.Rows(0).Item("codigo") = 0
        rt.Rows(0).Item("mensagem") = ""
        rt.Rows(0).Item("vf") = False

        Dim t As SqlTransaction
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            Return rt
        End Try

        Try
            Dim wn_codigo As Integer = 0
            For i As Integer = 0 To tbTabelas.Rows.Count - 1
                Dim cm As SqlCommand = comando_atualizar_padrao(cn, tbTabelas.Rows(i), tbCampos)
                cm.Transaction = t
                If i = wn_voltarchave AndAlso Trim(wc_tabelacodigo) <> "" Then
                    cm.CommandText = cm.CommandText & "; select cast(scope_identity() as int)"
                    wn_codigo = cm.ExecuteScalar
                Else
                    cm.ExecuteNonQuery()
                End If
            Next
            t.Commit()
            fechar_cn(cn)
            rt.Rows(0).Item("codigo") = wn_codigo
            rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            Catch ex1 As Exception
                fechar_cn(cn)
                rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
            End Try
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' Sends wn_valor to the server as a decimal parameter and reads it back, to check that a
    ''' value keeps its decimals on the way. vf is True when the value read back is the one sent.
    ''' </summary>
    Public Function testevalor_salvar(ByVal wc_registro As String, ByVal wn_valor As Decimal) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim rt As New dsRetornoWeb.retornoDataTable
        rt.Rows.Add()
        rt.Rows(0).Item("codigo") = 0
        rt.Rows(0).Item("mensagem") = ""
        rt.Rows(0).Item("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select cast(@pvalor as decimal(18,2))"
        cm.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm.Parameters("pvalor").Precision = 18
        cm.Parameters("pvalor").Scale = 2
        cm.Parameters("pvalor").Value = wn_valor
        Try
            abrir_cnSQL(cn)
            Dim wn_lido As Decimal = cm.ExecuteScalar
            fechar_cn(cn)
            If wn_lido = Math.Round(wn_valor, 2) Then
                rt.Rows(0).Item("vf") = True
            Else
                rt.Rows(0).Item("mensagem") = "Valor enviado " & wn_valor.ToString & ", valor gravado " & wn_lido.ToString & "."
            End If
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, False)
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' Builds the select of one tbTabelas row. Table and column names are checked by
    ''' identificador_sql; the join texts are the program's own; where values go as parameters.
    ''' </summary>
    Private Function comando_select_padrao(ByVal cn As SqlConnection, ByVal rwTabela As DataRow, ByVal tbCampos As DataTable, ByVal tbWhere As DataTable, ByVal tbJoin As DataTable, ByVal tbOrder As DataTable, ByVal tbGroup As DataTable) As SqlCommand
        Dim wc_tabela As String = rwTabela("tabela")
        Dim cm As New SqlCommand
        cm.Connection = cn

        Dim wc_campos As String = ""
        For Each rw As DataRow In tbCampos.Rows
            If rw("tabela") = wc_tabela Then wc_campos &= IIf(wc_campos = "", "", ",") & campo_sql_padrao(rw("campo"))
        Next
        If wc_campos = "" Then wc_campos = "*"

        Dim wc_sql As String = "select "
        If Not IsDBNull(rwTabela("ntop")) AndAlso rwTabela("ntop") > 0 Then wc_sql &= "top " & CInt(rwTabela("ntop")).ToString & " "
        wc_sql &= wc_campos & " from " & identificador_sql(wc_tabela, True)

        For Each rw As DataRow In tbJoin.Rows
            If rw("tabela") = wc_tabela Then wc_sql &= " " & rw("textojoin")
        Next

        Dim wc_where As String = ""
        For Each rw As DataRow In tbWhere.Rows
            If rw("tabela") = wc_tabela Then
                Dim wc_parametro As String = "pw" & cm.Parameters.Count.ToString
                wc_where &= IIf(wc_where = "", " where ", " and ") & campo_sql_padrao(rw("campo")) & " " & sinal_sql_padrao(rw("sinal")) & " @" & wc_parametro
                parametro_padrao(cm, wc_parametro, rw)
            End If
        Next
        wc_sql &= wc_where

        Dim wc_group As String = ""
        For Each rw As DataRow In tbGroup.Rows
            If rw("tabela") = wc_tabela Then wc_group &= IIf(wc_group = "", " group by ", ",") & campo_sql_padrao(rw("campo"))
        Next
        wc_sql &= wc_group

        Dim wc_order As String = ""
        For Each rw As DataRow In tbOrder.Rows
            If rw("tabela") = wc_tabela Then wc_order &= IIf(wc_order = "", " order by ", ",") & campo_sql_padrao(rw("campo"))
        Next
        wc_sql &= wc_order

        cm.CommandText = wc_sql
        Return cm
    End Function

    ''' <summary>
    ''' Builds the insert, update or delete of one tbTabelas row; values go as parameters and the
    ''' where of update and delete is the column "where" equal to vlwhere.
    ''' </summary>
    Private Function comando_atualizar_padrao(ByVal cn As SqlConnection, ByVal rwTabela As DataRow, ByVal tbCampos As DataTable) As SqlCommand
        Dim wc_tabela As String = rwTabela("tabela")
        Dim cm As New SqlCommand
        cm.Connection = cn

        Dim wc_colunas As String = ""
        Dim wc_valores As String = ""
        Dim wc_set As String = ""
        For Each rw As DataRow In tbCampos.Rows
            If rw("tabela") = wc_tabela Then
                Dim wc_parametro As String = "pc" & cm.Parameters.Count.ToString
                Dim wc_campo As String = identificador_sql(rw("campo"), False)
                wc_colunas &= IIf(wc_colunas = "", "", ",") & wc_campo
                wc_valores &= IIf(wc_valores = "", "", ",") & "@" & wc_parametro
                wc_set &= IIf(wc_set = "", "", ",") & wc_campo & "=@" & wc_parametro
                parametro_padrao(cm, wc_parametro, rw)
            End If
        Next

        Select Case LCase(Trim(rwTabela("comando")))
            Case "insert"
                cm.CommandText = "insert into " & identificador_sql(wc_tabela, True) & " (" & wc_colunas & ") values (" & wc_valores & ")"
            Case "update"
                cm.CommandText = "update " & identificador_sql(wc_tabela, True) & " set " & wc_set & " where " & identificador_sql(rwTabela("where"), False) & "=@pwhere"
                cm.Parameters.Add("pwhere", SqlDbType.Int).Value = rwTabela("vlwhere")
            Case "delete"
                cm.CommandText = "delete from " & identificador_sql(wc_tabela, True) & " where " & identificador_sql(rwTabela("where"), False) & "=@pwhere"
                cm.Parameters.Add("pwhere", SqlDbType.Int).Value = rwTabela("vlwhere")
            Case Else
                Throw New ArgumentException("Comando inválido: " & rwTabela("comando"))
        End Select
        Return cm
    End Function

    ''' <summary>
    ''' Adds the parameter of a campos or where row, typed by its tipo: Int, Date, String, Decimal
    ''' or Bit, taking the value from vlint, vldate, vlstring, vldecimal or vlbit.
    ''' </summary>
    Private Sub parametro_padrao(ByVal cm As SqlCommand, ByVal wc_parametro As String, ByVal rw As DataRow)
        Select Case LCase(Trim(rw("tipo")))
            Case "int"
                cm.Parameters.Add(wc_parametro, SqlDbType.Int).Value = rw("vlint")
            Case "date"
                cm.Parameters.Add(wc_parametro, SqlDbType.DateTime).Value = rw("vldate")
            Case "string"
                cm.Parameters.Add(wc_parametro, SqlDbType.VarChar).Value = rw("vlstring")
            Case "decimal"
                cm.Parameters.Add(wc_parametro, SqlDbType.Decimal).Value = CDec(rw("vldecimal"))
            Case "bit"
                cm.Parameters.Add(wc_parametro, SqlDbType.Bit).Value = rw("vlbit")
            Case Else
                Throw New ArgumentException("Tipo inválido: " & rw("tipo"))
        End Select
    End Sub

    ''' <summary>
    ''' A column as campos, where, group and order name it: "campo", "tabela.campo", "*" or
    ''' "tabela.*", with " desc" or " asc" allowed at the end.
    ''' </summary>
    Private Function campo_sql_padrao(ByVal wc_campo As String) As String
        Dim wc_direcao As String = ""
        wc_campo = Trim(wc_campo)
        If wc_campo.EndsWith(" desc", StringComparison.OrdinalIgnoreCase) Then
            wc_direcao = " desc"
        ElseIf wc_campo.EndsWith(" asc", StringComparison.OrdinalIgnoreCase) Then
            wc_direcao = " asc"
        End If
        wc_campo = Trim(Mid(wc_campo, 1, Len(wc_campo) - Len(wc_direcao)))
        If wc_campo = "*" Then Return wc_campo
        If wc_campo.EndsWith(".*") Then Return identificador_sql(Mid(wc_campo, 1, Len(wc_campo) - 2), True) & ".*"
        Return identificador_sql(wc_campo, True) & wc_direcao
    End Function

    Private Function sinal_sql_padrao(ByVal wc_sinal As String) As String
        Select Case LCase(Trim(wc_sinal))
            Case "=", "<>", "<", ">", "<=", ">=", "like"
                Return LCase(Trim(wc_sinal))
            Case Else
                Throw New ArgumentException("Sinal inválido: " & wc_sinal)
        End Select
    End Function

End Module
