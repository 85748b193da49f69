' Deletes an item and its dependent rows from a SQL Server database in one transaction, and
' reports the outcome in a one-row table holding a message and a success flag. The main function
' gets its connection string from the registry value passed in. It deletes by chaveitem from each
' table listed in tbTabelas, then from item_campos, then from seg_itens, and commits. The helper
' runs on the same connection and transaction and quotes each listed name before it goes into the
' delete text.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports DevExpress.Utils.Win
Imports DevExpress.XtraEditors
Imports SyteLio.dsRetornoWeb

Partial Module webservicelocal 

    Function modeluRotinasDados_excluir_item(ByVal wc_registro As String, ByVal wn_chaveitem As Integer, ByVal tbTabelas As DataTable) As DataTable
        Dim Cone As New SqlClient.SqlConnection

        Cone.ConnectionString = string_conexao(wc_registro)

        ' The row starts as a failure with an empty message, so every return path carries a filled
        ' row.
        Dim dt As New retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim i As Integer

        Dim qcmd_excluir As New SqlClient.SqlCommand

        qcmd_excluir.Connection = Cone
        qcmd_excluir.CommandText = "delete from seg_itens where chave=@pchave"
        qcmd_excluir.Parameters.Add("pchave", SqlDbType.Int)
        qcmd_excluir.Parameters("pchave").Value = wn_chaveitem

        Dim qcmd_excluir2 As New SqlClient.SqlCommand

        qcmd_excluir2.Connection = Cone
        ' The command text is set for each table inside the loop, so only the shared parameter is
        ' fixed here.
        qcmd_excluir2.Parameters.Add("pchaveitem", SqlDbType.Int)
        qcmd_excluir2.Parameters("pchaveitem").Value = wn_chaveitem

        Dim qcmd_excluir3 As New SqlClient.SqlCommand

        qcmd_excluir3.Connection = Cone
        qcmd_excluir3.CommandText = "delete from item_campos where coditem=@pcoditem"
        qcmd_excluir3.Parameters.Add("pcoditem", SqlDbType.Int)
        qcmd_excluir3.Parameters("pcoditem").Value = wn_chaveitem

        Dim vtrans As SqlClient.SqlTransaction

        ' If opening the connection or starting the transaction fails, the function returns early
        ' with a fixed message, before any delete runs.
        Try
            Rotinas.abrir_cnSQL(Cone)
            vtrans = Cone.BeginTransaction
            qcmd_excluir.Transaction = vtrans
            qcmd_excluir2.Transaction = vtrans
            qcmd_excluir3.Transaction = vtrans
        Catch ex As Exception
            Rotinas.fechar_cn(Cone)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False

            Return dt
        End Try

        Try

            For i = 0 To tbTabelas.Rows.Count - 1
                qcmd_excluir2.CommandText = "delete from " & nome_tabela_exclusao(Cone, vtrans, Convert.ToString(tbTabelas.Rows(i)("nome"))) & " where chaveitem=@pchaveitem"
                qcmd_excluir2.ExecuteNonQuery()
            Next

            ' Dependent rows are deleted first and the seg_itens row last.
            qcmd_excluir3.ExecuteNonQuery()
            qcmd_excluir.ExecuteNonQuery()
            vtrans.Commit()
            Rotinas.fechar_cn(Cone)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True

        Catch ex As Exception
            ' The rollback's own error is discarded, so the message reports the original
            ' exception.
            Try
                vtrans.Rollback()
            Catch
            End Try
            Rotinas.fechar_cn(Cone)
            dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            dt.Rows(0)("vf") = False

        End Try

        Return dt
    End Function

    Private Function nome_tabela_exclusao(ByVal cone As SqlClient.SqlConnection, ByVal vtrans As SqlClient.SqlTransaction, ByVal nome As String) As String
        Using qcmd As New SqlClient.SqlCommand("select quotename(object_schema_name(object_id(@pnome))) + '.' + quotename(object_name(object_id(@pnome)))", cone, vtrans)
            qcmd.Parameters.Add("pnome", SqlDbType.NVarChar, 4000).Value = nome
            Dim resultado As Object = qcmd.ExecuteScalar()
            ' An unresolved name makes the query return NULL, because quotename of NULL
            ' concatenates to NULL.
            If resultado Is Nothing OrElse IsDBNull(resultado) Then
                ' The fallback doubles any closing bracket, so a]b becomes [a]]b].
                Return "[" & nome.Replace("]", "]]") & "]"
            End If
            Return CStr(resultado)
        End Using
    End Function

End Module
