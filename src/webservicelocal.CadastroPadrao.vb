Imports System.Data.SqlClient
Partial Module webservicelocal

    Function carrega_cadastro_padrao_bit(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wl_valor As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New DataTable("retorno")
        Dim dar As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.Parameters.Add("pvalor", SqlDbType.Bit)
        cm.Parameters("pvalor").Value = wl_valor
        Try
            cm.CommandText = "select * from " & identificador_sql(wc_nometabela, True) & " where " & identificador_sql(wc_campo, False) & "=@pvalor order by " & lista_sql_padrao(wc_ordem)
            dar = New SqlDataAdapter(cm)
            dar.Fill(tbRetorno)
        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try
        carrega_cadastro_padrao_bit = tbRetorno
    End Function

    Function carrega_cadastro_query(ByVal wc_registro As String, ByVal wc_query1 As String, ByVal wc_query2 As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New DataTable("retorno")
        Dim wc_query As String = "select " & wc_query1 & " from " & wc_query2
        Dim wc_verificacao As String = UCase(wc_query)
        If verificar_texto_existe_string(wc_verificacao, "INSERT") = True Then
            carrega_cadastro_query = tbRetorno
            Exit Function
        Else
            If verificar_texto_existe_string(wc_verificacao, "UPDATE") = True Then
                carrega_cadastro_query = tbRetorno
                Exit Function
            Else
                If verificar_texto_existe_string(wc_verificacao, "DELETE") = True Then
                    carrega_cadastro_query = tbRetorno
                    Exit Function
                Else
                    If verificar_texto_existe_string(wc_verificacao, "DROP") = True Then
                        carrega_cadastro_query = tbRetorno
                        Exit Function
                    Else
                        If verificar_texto_existe_string(wc_verificacao, "EXEC") = True Then
                            carrega_cadastro_query = tbRetorno
                            Exit Function
                        Else
                            If verificar_texto_existe_string(wc_verificacao, "BACKUP") = True Then
                                carrega_cadastro_query = tbRetorno
                                Exit Function
                            Else
                                If verificar_texto_existe_string(wc_verificacao, "RESTORE") = True Then
                                    carrega_cadastro_query = tbRetorno
                                    Exit Function
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Dim dar As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        Try
            cm.CommandText = "select " & lista_sql_padrao(wc_query1) & " from " & wc_query2
            dar = New SqlDataAdapter(cm)
            dar.Fill(tbRetorno)
        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try
        carrega_cadastro_query = tbRetorno
    End Function

    Function carrega_lista_tabelas(ByVal wc_registro As String, ByVal tbTabelas As DataTable) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dsRetorno As New DataSet
        Dim dar As SqlDataAdapter
        Dim wn_contador As Integer
        Dim wc_order As String = ""
        Dim cm As New SqlCommand
        cm.Connection = cn
        Try
            For wn_contador = 0 To tbTabelas.Rows.Count - 1 Step 1
                Dim row As DataRow = tbTabelas.Rows(wn_contador)
                criar_tabela(row("tbretorno"), dsRetorno)
                cm.Parameters.Clear()
                If row("tborder") = "" Then
                    wc_order = ""
                Else
                    wc_order = " order by " & lista_sql_padrao(row("tborder"))
                End If
                If row("campochave") = "" Then
                    cm.CommandText = "select " & row("campos") & " from " & row("tbselect") & wc_order
                Else
                    Dim wc_campochave As String
                    Dim wc_campochave2 As String
                    If row("campochave2") = "" Then

                        If verificar_texto_existe_string(row("campochave"), ".") = True Then
                            wc_campochave = conteudo_linha_apostexto(row("campochave"), ".")
                        Else
                            wc_campochave = row("campochave")
                        End If
                        cm.CommandText = "select " & row("campos") & " from " & row("tbselect") & " where " & identificador_sql(row("campochave"), True) & "=@p" & wc_campochave & wc_order
                        cm.Parameters.Add("p" & wc_campochave, SqlDbType.Int)
                        cm.Parameters("p" & wc_campochave).Value = row("valorchave")
                    Else
                        If verificar_texto_existe_string(row("campochave"), ".") = True Then
                            wc_campochave = conteudo_linha_apostexto(row("campochave"), ".")
                        Else
                            wc_campochave = row("campochave")
                        End If
                        If verificar_texto_existe_string(row("campochave2"), ".") = True Then
                            wc_campochave2 = conteudo_linha_apostexto(row("campochave2"), ".")
                        Else
                            wc_campochave2 = row("campochave2")
                        End If
                        cm.CommandText = "select " & row("campos") & " from " & row("tbselect") & " where " & identificador_sql(row("campochave"), True) & "=@p" & wc_campochave & " and " & identificador_sql(row("campochave2"), True) & "=@p" & wc_campochave2 & wc_order
                        cm.Parameters.Add("p" & wc_campochave, SqlDbType.Int)
                        cm.Parameters.Add("p" & wc_campochave2, SqlDbType.Int)
                        cm.Parameters("p" & wc_campochave).Value = row("valorchave")
                        cm.Parameters("p" & wc_campochave2).Value = row("valorchave2")
                    End If
                End If
                dar = New SqlDataAdapter(cm)
                dar.Fill(dsRetorno.Tables(row("tbretorno")))
                row = Nothing
            Next wn_contador
        Catch ex As Exception
            dsRetorno.Tables.Clear()
        End Try
        carrega_lista_tabelas = dsRetorno
    End Function

    Function web_incluir_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim wn_codigo As Integer
        Dim wn_ordem As Integer = 1
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("vf") = False
        Dim cmInsert As New SqlCommand
        cmInsert.Connection = cn
        cmInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmInsert.Parameters("pdescricao").Value = wc_texto
        Dim cmSelectOrdem As New SqlCommand
        cmSelectOrdem.Connection = cn
        cmSelectOrdem.CommandText = "select top 1 ordem from " & wc_tabelasql & " order by ordem desc"
        Dim cmUpdateOrdem As New SqlCommand
        cmUpdateOrdem.Connection = cn
        cmUpdateOrdem.CommandText = "update " & wc_tabelasql & " set ordem=@pordem where codigo=@pcodigo"
        cmUpdateOrdem.Parameters.Add("pordem", SqlDbType.Int)
        cmUpdateOrdem.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim tnsInsert As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tnsInsert = cn.BeginTransaction
            cmInsert.Transaction = tnsInsert
            cmSelectOrdem.Transaction = tnsInsert
            cmUpdateOrdem.Transaction = tnsInsert
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("vf") = False
            web_incluir_registro = tbRetorno
            Exit Function
        End Try
        Try
            cmInsert.CommandText = "insert into " & identificador_sql(wc_tabelasql, True) & " (" & identificador_sql(wc_campodescricao, False) & ") values (@pdescricao); select cast(scope_identity() as int)"
            wn_codigo = cmInsert.ExecuteScalar
            If wl_temordem = True Then
                wn_ordem = cmSelectOrdem.ExecuteScalar + 1
                cmUpdateOrdem.Parameters("pordem").Value = wn_ordem
                cmUpdateOrdem.Parameters("pcodigo").Value = wn_codigo
                cmUpdateOrdem.ExecuteNonQuery()
            End If
            tnsInsert.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("codigo") = wn_codigo
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tnsInsert.Rollback()
            Catch ex1 As Exception
            End Try
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("vf") = False
        End Try
        web_incluir_registro = tbRetorno
    End Function

    Function web_alterar_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("vf") = False

        Dim cmUpdate As New SqlCommand
        cmUpdate.Connection = cn
        cmUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmUpdate.Parameters.Add("pchave", SqlDbType.VarChar)
        cmUpdate.Parameters("pdescricao").Value = wc_texto
        cmUpdate.Parameters("pchave").Value = wn_campochave
        Dim tnsUpdate As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tnsUpdate = cn.BeginTransaction
            cmUpdate.Transaction = tnsUpdate
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("vf") = False
            web_alterar_registro = tbRetorno
            Exit Function
        End Try
        Try
            cmUpdate.CommandText = "update " & identificador_sql(wc_tabelasql, True) & " set " & identificador_sql(wc_campodescricao, False) & "=@pdescricao where " & identificador_sql(wc_campochave, False) & "=@pchave"
            cmUpdate.ExecuteNonQuery()
            tnsUpdate.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tnsUpdate.Rollback()
            Catch ex1 As Exception
            End Try
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("vf") = False
        End Try
        web_alterar_registro = tbRetorno
    End Function

    Function web_excluir_registro(ByVal wc_registro As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("vf") = False
        Try
            Dim cmDelete As New SqlCommand
            cmDelete.Connection = cn
            cmDelete.CommandText = "delete from " & identificador_sql(wc_tabelasql, True) & " where " & identificador_sql(wc_campochave, False) & "=@pchave"
            cmDelete.Parameters.Add("pchave", SqlDbType.Int)
            cmDelete.Parameters("pchave").Value = wn_campochave
            abrir_cnSQL(cn)
            cmDelete.ExecuteNonQuery()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, Err.Description, True)
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("vf") = False
        End Try
        web_excluir_registro = tbRetorno
    End Function

    Function web_move_cima_baixo_dev(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, wn_codigo1 As Integer, wn_codigo2 As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim cmUpdate As New SqlCommand
        cmUpdate.Connection = cn
        cmUpdate.Parameters.Add("pOrdem", SqlDbType.Int)
        cmUpdate.Parameters.Add("PCodigo", SqlDbType.Int)
        Dim tnsUpdate As SqlTransaction = Nothing
        Try
            cmUpdate.CommandText = "update " & identificador_sql(wc_nometabela, True) & " set " & identificador_sql(wc_campoordem, False) & "=@pOrdem where " & identificador_sql(wc_campocodigo, False) & "=@pCodigo"
            abrir_cnSQL(cn)
            tnsUpdate = cn.BeginTransaction
            cmUpdate.Transaction = tnsUpdate
            cmUpdate.Parameters("pOrdem").Value = wn_ordem1
            cmUpdate.Parameters("pCodigo").Value = wn_codigo2
            cmUpdate.ExecuteNonQuery()
            cmUpdate.Parameters("pOrdem").Value = wn_ordem2
            cmUpdate.Parameters("pCodigo").Value = wn_codigo1
            cmUpdate.ExecuteNonQuery()
            tnsUpdate.Commit()
            fechar_cn(cn)
            web_move_cima_baixo_dev = True
        Catch ex As Exception
            If tnsUpdate IsNot Nothing Then
                Try
                    tnsUpdate.Rollback()
                Catch ex1 As Exception
                End Try
            End If
            fechar_cn(cn)
            web_move_cima_baixo_dev = False
        End Try
    End Function

    Function insert_padrao(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal tbCampos As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        Dim wc_sqlcomando As String = "insert into " & wc_tabela & " ("
        Dim wc_campos As String = ""
        Dim wc_parametro As String = ""
        Dim wc_values As String = ""

        Dim wn_contador As Integer
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        For wn_contador = 0 To tbCampos.Rows.Count - 1 Step 1
            Dim row As DataRow = tbCampos.Rows(wn_contador)
            wc_parametro = "@p" & row("campo")
            If wc_campos = "" Then
                wc_campos = row("campo")
                wc_values = wc_parametro
            Else
                wc_campos = wc_campos & "," & row("campo")
                wc_values = wc_values & "," & wc_parametro
            End If
            Select Case row("tipo")
                Case "I"
                    cmd.Parameters.Add("@p" & row("campo"), SqlDbType.Int)
                    cmd.Parameters(wc_parametro).Value = row("par_int")
                Case "C"
                    cmd.Parameters.Add("@p" & row("campo"), SqlDbType.VarChar)
                    cmd.Parameters(wc_parametro).Value = row("par_char")
                Case "D"
                    cmd.Parameters.Add("@p" & row("campo"), SqlDbType.SmallDateTime)
                    cmd.Parameters(wc_parametro).Value = row("par_date")
                Case "S"
                    cmd.Parameters.Add("@p" & row("campo"), SqlDbType.Decimal)
                    cmd.Parameters(wc_parametro).Value = row("par_decimal")
                Case "B"
                    cmd.Parameters.Add("@p" & row("campo"), SqlDbType.Bit)
                    cmd.Parameters(wc_parametro).Value = row("par_bit")
            End Select
            row = Nothing
        Next wn_contador
        cmd.CommandText = wc_sqlcomando & wc_campos & ") values (" & wc_values & ")"
        Dim tnsInsert As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tnsInsert = cn.BeginTransaction()
            cmd.Transaction = tnsInsert
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            insert_padrao = tbRetorno
            Exit Function
        End Try
        Try
            ' Called only so a table or column that is not a plain name throws before the insert
            ' built above runs.
            identificador_sql(wc_tabela, True)
            For Each rw As DataRow In tbCampos.Rows
                identificador_sql(rw("campo"), False)
            Next
            cmd.ExecuteNonQuery()
            tnsInsert.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tnsInsert.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        insert_padrao = tbRetorno
    End Function
End Module
