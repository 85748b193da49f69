' Stand-in for the program's own data web service: testar_conexao, which only the web mode calls (the
' program has no webservicelocal routine for it), testevalor_salvar, forwarded to the program, and the
' two licence operations, which store what only the licence server may give and so always refuse.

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

    ' frmControleLicenca.grava_local and atualiza_data_webservice_registro, frmInicial.atualiza_data_webservice:
    ' vf False is a refusal, and mensagem is shown.
    Public Function frmControleLicenca_GravaLocal(ByVal wc_registro As String, ByVal wn_codigocliente As Integer, ByVal wc_registrocliente As String, ByVal wc_licenca As String, ByVal wc_maquina As String, ByVal wc_serie As String, ByVal wl_incluircomputador As Boolean) As DataTable Implements webSyteLio.ServiceSoap.frmControleLicenca_GravaLocal
        Return licenca_recusada()
    End Function

    Public Function frmPrincipal_atualiza_data_webservice(ByVal wc_registro As String, ByVal wc_chave As String, ByVal wc_versaocorreta As String, ByVal wc_link As String, ByVal wn_limitemaquinas As Integer) As DataTable Implements webSyteLio.ServiceSoap.frmPrincipal_atualiza_data_webservice
        Return licenca_recusada()
    End Function

    Private Function licenca_recusada() As DataTable
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("vf") = False
        retorno.Rows(0).Item("mensagem") = "Licença não liberada. Este servidor não grava licenças."
        Return retorno
    End Function

End Class
