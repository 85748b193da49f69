' Stand-in for the program's own data web service: testar_conexao, which only the web mode calls (the
' program has no webservicelocal routine for it), and testevalor_salvar, forwarded to the program.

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

    ' frmAreaManutencao (remote test): answered by the program's own routine, like the other operations.
    Public Function testevalor_salvar(ByVal wc_registro As String, ByVal wn_valor As Decimal) As DataTable Implements webSyteLio.ServiceSoap.testevalor_salvar
        Return webservicelocal.testevalor_salvar(wc_registro, wn_valor)
    End Function

End Class
