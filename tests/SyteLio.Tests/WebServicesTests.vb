''' <summary>The maker's servers and the program's web access, through their stand-ins.</summary>
Public Class WebServicesTests

    <Fact>
    Public Sub Licence_activation_is_refused()
        AtrasDaLicenca()
        IniciarWebServices()
        Dim gravou As Boolean = True
        Dim vistos = Ui.Run(Sub()
                                Dim licenca As New frmControleLicenca
                                gravou = licenca.grava_servidor("4040123", "ABCDEFGHIJ")
                            End Sub)
        Assert.False(gravou)
        ' The refusal's text is shown in a message box; an unreachable server would show frmMensagem.
        Assert.NotEmpty(vistos)
        Assert.DoesNotContain("frmMensagem", vistos)
        Assert.Equal(0, webservicelocal.frmPrincipal_Dataset_Inicial(wc_wregcliente).Tables("controle").Rows.Count)
    End Sub

    <Fact>
    Public Sub Web_mode_saves_what_direct_mode_reads()
        AtrasDaLicenca()
        IniciarWebServices()
        Dim direta = wc_cnDireta
        Try
            wc_tipoacesso = "W"
            wc_cnWeb = "http://127.0.0.1:8090/SyteLio650/ServiceSyteLio.asmx"
            Dim salvo As DataTable = criar_obj_web(0).frmAgendaFoneSalvar(wc_wregcliente, 0, "CONTATO PELA WEB", "JOANA", "11 5555-0101", "")
            Assert.True(salvo.Rows(0)("vf"), salvo.Rows(0)("mensagem").ToString)
            Dim pelaWeb As DataTable = criar_obj_web(0).carrega_cadastro_padrao(wc_wregcliente, "agenda_fone", "nome", "")
            wc_tipoacesso = "D"
            Dim direto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "agenda_fone", "nome", "")
            Assert.Contains(direto.Rows.Cast(Of DataRow), Function(r) r("nome").ToString = "CONTATO PELA WEB")
            Assert.Equal(direto.Rows.Count, pelaWeb.Rows.Count)
        Finally
            wc_tipoacesso = "D"
            wc_cnDireta = direta
        End Try
    End Sub

End Class
