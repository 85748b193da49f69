' Stand-in for the program's own data web service: the two operations of webSyteLio.ServiceSoap that
' only the web mode calls, so the program has no webservicelocal routine for them.

Partial Public Class ServiceSyteLio

    ' frmConfiguraConexao.testar_conexao_web: True when the office database this service runs on
    ' can be opened.
    Public Function testar_conexao(ByVal wn_registo As Integer) As Boolean Implements webSyteLio.ServiceSoap.testar_conexao
        Dim cnl As New SqlConnection(webservicelocal.string_conexao(""))
        Try
            abrir_cnSQL(cnl)
            Return True
        Catch ex As Exception
            Return False
        Finally
            fechar_cn(cnl)
        End Try
    End Function

    ' frmAreaManutencao (remote test): the value goes to the database server as a decimal parameter
    ' and must come back unchanged; vf False and the reason in mensagem otherwise.
    Public Function testevalor_salvar(ByVal wc_registro As String, ByVal wn_valor As Decimal) As DataTable Implements webSyteLio.ServiceSoap.testevalor_salvar
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False
        dt.Rows(0).Item("codigo") = 0

        Dim cnl As New SqlConnection(webservicelocal.string_conexao(wc_registro))
        Dim cm As New SqlCommand("select @pvalor", cnl)
        cm.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm.Parameters("pvalor").Value = wn_valor
        Try
            abrir_cnSQL(cnl)
            Dim wn_lido As Decimal = cm.ExecuteScalar
            If wn_lido = wn_valor Then
                dt.Rows(0).Item("vf") = True
            Else
                dt.Rows(0).Item("mensagem") = "Valor enviado " & wn_valor.ToString & " voltou como " & wn_lido.ToString & "."
            End If
        Catch ex As Exception
            dt.Rows(0).Item("mensagem") = ex.Message
        Finally
            fechar_cn(cnl)
        End Try
        Return dt
    End Function

End Class
