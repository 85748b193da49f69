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

    <Fact>
    Public Sub Web_mode_bill_edit_saves_an_amount_above_a_hundred_thousand_to_the_cent()
        AtrasDaLicenca()
        IniciarWebServices()
        CriarCadastros()
        Dim nome As String = "FORNECEDOR PELA WEB " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' A supplier of its own with one open title of 10,00, on a location of its own.
        Dim codfornecedor As Integer = Consultar("insert into fornecedor (razao,fantasia,codpessoa,datacadastro,indefinido,obs) values (@pnome,@pnome,2,@phoje,0,''); " &
                                                 "insert into cp_localtitulo (descricao,padrao) values (@pnome,0); " &
                                                 "insert into cp_nota (automatico,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,cod_usuario,dtemissao,dtlanca,nota,obs,vlbruto,vldesconto,vlliquido) " &
                                                 "select 'N',(select min(codigo) from cp_ccusto),codigo,(select min(codigo) from cp_grupo),(select min(codigo) from cp_subgrupo),1,@phoje,@phoje,@pnome,'',10,0,10 from fornecedor where razao=@pnome; " &
                                                 "insert into cp_titulo (cod_cc,cod_formapagto,cod_local,cod_nota,cod_status,documento,dtvencimento,nparcela,titulo,vldesconto,vljuros,vloriginal,vlpago) " &
                                                 "select 0,0,(select codigo from cp_localtitulo where descricao=@pnome),codigo,1,'',@phoje,1,'1/1',0,0,10,0 from cp_nota where nota=@pnome; " &
                                                 "select codigo from fornecedor where razao=@pnome", "pnome", nome, "phoje", Today)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As List(Of String) = Nothing
        Try
            wc_tipoacesso = "W"
            wc_cnWeb = "http://127.0.0.1:8090/SyteLio650/ServiceSyteLio.asmx"
            ' The open titles screen (command 200160) on the supplier; Editar opens the title, whose confirmation saves it.
            vistos = Abrindo(Sub() Comando("200160"), "frmTitulo_Pagar", {"cmdEditarTitulo"}, falhas, mensagens,
                             Sub(f)
                                 Dim titulos = DirectCast(f, frmTitulo_Pagar)
                                 titulos.radioFornecedor.EditValue = 1
                                 stFornecedor.codigo = codfornecedor
                                 titulos.radioVence.EditValue = 2
                                 titulos.SimpleButton5.PerformClick()
                                 titulos.GridView1.FocusedRowHandle = 0
                             End Sub, agir:=Function(x)
                                                If TypeOf x Is frmTitulo_Editar Then
                                                    Dim edicao = DirectCast(x, frmTitulo_Editar)
                                                    edicao.CalcEdit3.Value = 123456.78D
                                                    Clicar(edicao.cmdConfirma)
                                                    Return False
                                                ElseIf TypeOf x Is frmConfirma Then
                                                    Clicar(DirectCast(x, frmConfirma).SimpleButton2)
                                                    Return False
                                                End If
                                                Return True
                                            End Function)
        Finally
            wc_tipoacesso = "D"
        End Try
        Dim gravado = Consultar("select vloriginal from cp_titulo where cod_nota=(select codigo from cp_nota where nota=@pnome)", "pnome", nome)
        Consultar("delete from cp_titulo where cod_nota=(select codigo from cp_nota where nota=@pnome); delete from cp_nota where nota=@pnome; " &
                  "delete from cp_localtitulo where descricao=@pnome; delete from fornecedor where razao=@pnome", "pnome", nome)
        Assert.Empty(falhas)
        Assert.Equal({"frmTitulo_Editar", "frmConfirma"}, vistos)
        Assert.Equal(123456.78D, CDec(gravado))
    End Sub

    <Fact>
    Public Sub Web_mode_tax_entry_saves_amounts_above_a_hundred_thousand_to_the_cent()
        AtrasDaLicenca()
        IniciarWebServices()
        CriarCadastros()
        Dim anterior As Integer = Consultar("select isnull(max(codigo),0) from impostos")
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As List(Of String) = Nothing
        Try
            wc_tipoacesso = "W"
            wc_cnWeb = "http://127.0.0.1:8090/SyteLio650/ServiceSyteLio.asmx"
            ' The taxes screen (command 200450); Incluir opens the entry form, whose confirmation saves it.
            vistos = Abrindo(Sub() Comando("200450"), "frmImpostos", {"navIncluir"}, falhas, mensagens,
                             agir:=Function(x)
                                       If TypeOf x Is frmImpostosManutencao Then
                                           Dim entrada = DirectCast(x, frmImpostosManutencao)
                                           entrada.calBruto.Value = 123456.78D
                                           entrada.calCredito.Value = 234567.89D
                                           Clicar(entrada.cmdConfirma)
                                           Return False
                                       End If
                                       Return True
                                   End Function)
        Finally
            wc_tipoacesso = "D"
        End Try
        Dim bruto = Consultar("select bruto from impostos where codigo>@pcodigo", "pcodigo", anterior)
        Dim credito = Consultar("select credito from impostos where codigo>@pcodigo", "pcodigo", anterior)
        Consultar("delete from impostos where codigo>@pcodigo", "pcodigo", anterior)
        Assert.Empty(falhas)
        Assert.Equal({"frmImpostosManutencao"}, vistos)
        Assert.Equal(123456.78D, CDec(bruto))
        Assert.Equal(234567.89D, CDec(credito))
    End Sub

End Class
