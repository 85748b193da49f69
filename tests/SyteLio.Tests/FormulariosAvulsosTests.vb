''' <summary>The forms opened from one place only, or from nowhere: each opens behind the licence as its caller opens it.</summary>
Public Class FormulariosAvulsosTests

    <Fact>
    Public Sub Forms_with_a_single_caller_open()
        AtrasDaLicenca()
        CriarCadastros()
        ExcluirRamo()
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As New List(Of String)
        ' The digital folder's update and mass deletion open once the folders are configured (the server's and this machine's).
        Dim servidor = Path.Combine(Path.GetTempPath(), "sytelio-digital-" & Guid.NewGuid().ToString("N"))
        Dim local = servidor & "-local"
        Directory.CreateDirectory(servidor)
        Directory.CreateDirectory(local)
        Dim antes = stDigital
        stDigital.pastadigitalservidor = servidor
        stDigital.pastadigitallocal = local
        stDigital.pastadigital = servidor
        stDigital.local = False
        ' Each as its one caller opens it (the default instance, shown as a dialog), or as nothing does.
        For Each nome In {"frmDigitalAtualiza", "frmDigitalExclusaoLote", "frmProducaoDetalhadaFatura", "frmDataRecibo", "frmPegaData",
                          "frmPegaDataCompleta", "frmLink", "frmChat", "frmTesteLogo", "frmSenhaAutorun", "frmAdmAutorunLogin", "frmImportacoesAntigas"}
            Try
                vistos.AddRange(Ui.Run(Sub()
                                           stFormulario.janelassimultaneas = False
                                           DirectCast(GetType(SyteLio.My.MyProject.MyForms).GetProperty(nome).GetValue(Formularios), Form).ShowDialog()
                                       End Sub, Function(f)
                                                    If TypeOf f Is frmMensagem Then mensagens.Add(nome & ": " & wc_mensagem_corpo)
                                                    Return True
                                                End Function))
            Catch ex As TimeoutException
                Throw
            Catch ex As Exception
                falhas.Add(nome & ": " & If(ex.InnerException, ex).ToString)
            End Try
        Next
        stDigital = antes
        Dim esperados = {"frmDigitalAtualiza", "frmDigitalExclusaoLote", "frmProducaoDetalhadaFatura", "frmDataRecibo", "frmPegaData", "frmPegaDataCompleta", "frmLink", "frmChat", "frmTesteLogo",
                         "frmSenhaAutorun", "frmAdmAutorunLogin", "frmImportacoesAntigas"}
        Dim faltam = esperados.Where(Function(e) Not vistos.Contains(e)).ToList()
        Assert.True(falhas.Count = 0 AndAlso faltam.Count = 0, "not opened: " & String.Join(", ", faltam) & vbLf & String.Join(vbLf, falhas) & vbLf & "seen: " & String.Join(", ", vistos) & vbLf & "messages: " & String.Join(" | ", mensagens))
    End Sub

    ''' <summary>
    ''' The digital folders' update (600110), with this machine's folder apart from the server's (set in 600120):
    ''' a plain document of the server's folder, missing here, is listed and copied.
    ''' </summary>
    <Fact>
    Public Sub Digital_folders_update_copies_the_server_documents_missing_here()
        AtrasDaLicenca()
        Dim config As String = Path.Combine(PastaComBanco(), "config.xml")
        Dim configAntes As Byte() = File.ReadAllBytes(config)
        Dim servidor = Path.Combine(Path.GetTempPath(), "sytelio-servidor-" & Guid.NewGuid().ToString("N"))
        Dim local = servidor & "-local"
        Directory.CreateDirectory(servidor)
        Directory.CreateDirectory(local)
        File.WriteAllText(Path.Combine(servidor, "000123_APOLICE.pdf"), "%PDF-1.4 apólice")
        Dim mensagens As New List(Of String)
        Dim vistos As List(Of String)
        Try
            vistos = Ui.Run(Sub()
                                stFormulario.janelassimultaneas = False
                                Comando("600120")
                                Comando("600110")
                            End Sub,
                            Function(f)
                                If TypeOf f Is frmDigitalPastas Then
                                    Dim pastas = DirectCast(f, frmDigitalPastas)
                                    pastas.txtServidor.Text = servidor
                                    pastas.txtLocal.Text = local
                                    Clicar(pastas.cmdConfirma)
                                ElseIf TypeOf f Is frmDigitalAtualiza Then
                                    Dim atualiza = DirectCast(f, frmDigitalAtualiza)
                                    f.BeginInvoke(Sub()
                                                      Clique(atualiza.navAtualiza)
                                                      If Not f.IsDisposed Then f.Close()
                                                  End Sub)
                                ElseIf TypeOf f Is frmConfirma Then
                                    Clicar(DirectCast(f, frmConfirma).SimpleButton2)
                                Else
                                    If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                                    Return True
                                End If
                                Return False
                            End Function)
        Finally
            ' The digital folder the other tests set up (PastaDigital) comes back.
            File.WriteAllBytes(config, configAntes)
            verifica_nomes_pastas_digitais()
        End Try
        Assert.Equal({"frmDigitalPastas", "frmDigitalAtualiza", "frmConfirma", "frmMensagem"}, vistos)
        Assert.Equal({"Atualização Efetuada com Sucesso!"}, mensagens)
        Assert.Equal("%PDF-1.4 apólice", File.ReadAllText(Path.Combine(local, "000123_APOLICE.pdf")))
    End Sub

End Class
