''' <summary>The maker's servers and the program's web access, through their stand-ins.</summary>
Public Class WebServicesTests

    <Fact>
    Public Sub Licence_activation_is_refused_by_the_licence_server_and_by_the_data_web_service()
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
        ' In web mode the licence is stored through the data web service, which refuses it: its text in the error box.
        Dim datada As Boolean = True
        Dim recusa As String = ""
        Try
            wc_tipoacesso = "W"
            wc_cnWeb = "http://127.0.0.1:8090/SyteLio650/ServiceSyteLio.asmx"
            vistos = Ui.Run(Sub()
                                Dim licenca As New frmControleLicenca
                                gravou = licenca.grava_local(123, "4040123", "ABCDEFGHIJ", True)
                                datada = licenca.atualiza_data_webservice_registro("6971", "6.50", "", 10)
                            End Sub, Function(f)
                                         recusa = wc_mensagem_titulo & ": " & wc_mensagem_corpo
                                         Return True
                                     End Function, erroEsperado:=True)
        Finally
            wc_tipoacesso = "D"
        End Try
        Assert.False(gravou)
        Assert.False(datada)
        Assert.Equal({"frmMensagem"}, vistos)
        Assert.StartsWith("Erro: Licença não liberada", recusa)
        Assert.Equal(0, webservicelocal.frmPrincipal_Dataset_Inicial(wc_wregcliente).Tables("controle").Rows.Count)
    End Sub

    <Fact>
    Public Sub Web_mode_phone_book_saves_an_entry_that_direct_mode_reads()
        AtrasDaLicenca()
        IniciarWebServices()
        Dim nome As String = "CONTATO PELA WEB " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim listados As Integer = -1
        Dim vistos As List(Of String) = Nothing
        Try
            wc_tipoacesso = "W"
            wc_cnWeb = "http://127.0.0.1:8090/SyteLio650/ServiceSyteLio.asmx"
            ' Command 100300 opens the phone book; Incluir opens the entry form, whose confirmation saves it.
            vistos = Ui.Run(Sub()
                                stFormulario.janelassimultaneas = False
                                Formularios.frmInicial.ribGeral.Items.First(Function(i) "100300".Equals(i.Tag)).PerformClick()
                            End Sub,
                            Function(f)
                                If TypeOf f Is frmAgendaFone Then
                                    Dim agenda = DirectCast(f, frmAgendaFone)
                                    agenda.BeginInvoke(Sub()
                                                           agenda.navIncluir.Links(0).PerformClick()
                                                           listados = agenda.tbFones.Select("nome='" & nome & "'").Length
                                                           agenda.Close()
                                                       End Sub)
                                    Return False
                                ElseIf TypeOf f Is frmAgendaFoneManutencao Then
                                    Dim entrada = DirectCast(f, frmAgendaFoneManutencao)
                                    entrada.txtNome.Text = nome
                                    entrada.txtContato.Text = "JOANA"
                                    entrada.txtFones.Text = "11 5555-0101"
                                    Clicar(entrada.cmdConfirma)
                                    Return False
                                End If
                                Return True
                            End Function)
        Finally
            wc_tipoacesso = "D"
        End Try
        Assert.Equal({"frmAgendaFone", "frmAgendaFoneManutencao"}, vistos)
        Assert.Equal(1, listados)
        Dim direto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "agenda_fone", "nome", "")
        Assert.Single(direto.Select("nome='" & nome & "' and fones='11 5555-0101'"))
    End Sub

    <Fact>
    Public Sub Auto_item_FIPE_search_finds_a_vehicle_by_part_of_its_name()
        AtrasDaLicenca()
        IniciarWebServices()
        stFIPE.descricao = "msi"
        stFIPE.confirma = False
        Dim encontrados As Integer = 0
        Dim vistos = Ui.Run(Sub() Formularios.frmFIPE.ShowDialog(),
                            Function(f)
                                If TypeOf f Is frmFIPE Then
                                    Dim fipe = DirectCast(f, frmFIPE)
                                    encontrados = fipe.GridView1.RowCount
                                    fipe.seleciona_veiculo()
                                End If
                                Return True
                            End Function)
        Assert.Contains("frmFIPE", vistos)
        Assert.Equal(1, encontrados)
        Assert.True(stFIPE.confirma)
        Assert.Equal("VOLKSWAGEN GOL 1.6 MSI FLEX 4P", stFIPE.descricao)
        Assert.Equal(1, stFIPE.tipo)
    End Sub

    <Fact>
    Public Sub Web_access_start_reads_its_tables_through_the_web_service_and_stops_at_the_licence()
        AtrasDaLicenca()
        IniciarWebServices()
        Dim pastaDireta = PastaComBanco()
        Dim pasta = NewDataFolder()
        File.Copy(Path.Combine(pastaDireta, "config.xml"), Path.Combine(pasta, "config.xml"))
        File.WriteAllText(Path.Combine(pasta, "chaveadm.txt"), "CHAVE DE TESTE" & vbLf)
        Dim registro As Integer = Enumerable.Range(4040001, 100000).First(Function(n) Valida_Modulo_11_Geral(n.ToString, 4, 3))
        Dim tipo As String = ""
        Dim vistos As List(Of String) = Nothing
        Try
            Ui.Run(Sub() Formularios.frmConfiguraConexao.ShowDialog(),
                   Function(f)
                       If TypeOf f Is frmConfiguraConexao Then
                           Dim conexao = DirectCast(f, frmConfiguraConexao)
                           conexao.RadioGroup1.EditValue = "N"
                           conexao.txtRegistro.Text = registro.ToString
                           conexao.txtWeb.Text = ((registro - 4040000) * 3).ToString
                           Clicar(conexao.cmdConfirma)
                           Return False
                       End If
                       Return True
                   End Function)
            Assert.True(File.Exists(Path.Combine(pasta, "parametros.xml")))
            vistos = Ui.Run(Sub()
                                ' A new main window reads the new parametros.xml, as a new start of the program would.
                                Dim inicial As New frmInicial
                                inicial.carrega_parametros_locais()
                                tipo = wc_tipoacesso
                            End Sub)
        Finally
            wc_tipoacesso = "D"
            cn.ConnectionString = wc_cnDireta
            Directory.SetCurrentDirectory(pastaDireta)
        End Try
        Assert.Equal("W", tipo)
        Assert.Contains("frmControleLicenca", vistos)
        Assert.DoesNotContain("frmMensagem", vistos)
    End Sub

    <Fact>
    Public Sub Web_mode_with_the_server_unreachable_shows_the_error_without_the_wait_window()
        AtrasDaLicenca()
        Dim aguardandoNoErro As New List(Of Boolean)
        Dim aguardandoDepois As Boolean = True
        Dim vistos As List(Of String) = Nothing
        Try
            wc_tipoacesso = "W"
            ' Nothing answers on this port: the insurers' list (command 500210) cannot load and shows the error.
            wc_cnWeb = "http://127.0.0.1:8097/SyteLio650/ServiceSyteLio.asmx"
            vistos = Ui.Run(Sub() Comando("500210"),
                            Function(f)
                                aguardandoNoErro.Add(Application.OpenForms.OfType(Of frmAguardando)().Any(Function(x) x.Visible))
                                Return True
                            End Function, erroEsperado:=True)
            Ui.Run(Sub() aguardandoDepois = Application.OpenForms.OfType(Of frmAguardando)().Any(Function(x) x.Visible))
        Finally
            wc_tipoacesso = "D"
        End Try
        Assert.Equal({"frmMensagem"}, vistos)
        ' The wait window ("Aguarde") is gone while the error is shown and after it.
        Assert.Equal({False}, aguardandoNoErro)
        Assert.False(aguardandoDepois)
    End Sub

End Class
