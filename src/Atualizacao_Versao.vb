' Asks the server routine atualiza_versao_sistema to handle the version update for the client
' registration, with a wait indicator shown around the call. When wc_tipoacesso is "D", the
' routine is called directly. Otherwise the call goes through the SOAP client that
' criar_obj_web(0) returns. An empty string means success. If the call throws, the result is a
' connection-failure message. If the server's "vf" flag is false, the result is the server's own
' "mensagem" text.
Imports DevExpress.XtraEditors

Module Atualizacao_Versao

    Function atualizacao_do_sistema(ByVal wn_versaoexe As Integer,
                                    ByVal wn_versaosql As Integer,
                                    ByVal wc_versaoexe As String,
                                    ByVal wc_nomebanco As String) As String
        Dim wl_OK As Boolean = True
        Dim wdt_ws As New DataTable
        Dim wc_msg As String = ""
        ' Any value other than "D" sends the request through the web service.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wdt_ws = atualiza_versao_sistema(wc_wregcliente, wn_versaoexe, wn_versaosql, wc_versaoexe, wc_nomebanco)

            Catch ex As Exception
                wl_OK = False

            Finally
                fechar_aguardando()

            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As New webSyteLio.ServiceSoapClient
                wws = criar_obj_web(0)
                wdt_ws = wws.atualiza_versao_sistema(wc_wregcliente, wn_versaoexe, wn_versaosql, wc_versaoexe, wc_nomebanco)

            Catch ex As Exception
                wl_OK = False

            Finally
                fechar_aguardando()

            End Try
        End If


        If wl_OK = False Then
            wc_msg = "Não foi possível conectar Servidor."
        Else
            ' Only the first row is read, and this read sits outside the Try, so the routine must
            ' return at least one row with "vf" and "mensagem" columns.
            If wdt_ws.Rows(0).Item("vf") = False Then
                wc_msg = wdt_ws.Rows(0).Item("mensagem")
            End If
        End If


        Return wc_msg

    End Function


End Module
