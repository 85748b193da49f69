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
            Dim n = nome
            Try
                vistos.AddRange(Ui.Run(Sub()
                                           stFormulario.janelassimultaneas = False
                                           DirectCast(GetType(SyteLio.My.MyProject.MyForms).GetProperty(n).GetValue(Formularios), Form).ShowDialog()
                                       End Sub, Function(f)
                                                    If TypeOf f Is frmMensagem Then mensagens.Add(n & ": " & wc_mensagem_corpo)
                                                    Return True
                                                End Function))
            Catch ex As TimeoutException
                Throw
            Catch ex As Exception
                falhas.Add(n & ": " & If(ex.InnerException, ex).ToString)
            End Try
        Next
        stDigital = antes
        Dim esperados = {"frmDigitalAtualiza", "frmDigitalExclusaoLote", "frmProducaoDetalhadaFatura", "frmDataRecibo", "frmPegaData", "frmPegaDataCompleta", "frmLink", "frmChat", "frmTesteLogo",
                         "frmSenhaAutorun", "frmAdmAutorunLogin", "frmImportacoesAntigas"}
        Dim faltam = esperados.Where(Function(e) Not vistos.Contains(e)).ToList()
        Assert.True(falhas.Count = 0 AndAlso faltam.Count = 0, "not opened: " & String.Join(", ", faltam) & vbLf & String.Join(vbLf, falhas) & vbLf & "seen: " & String.Join(", ", vistos) & vbLf & "messages: " & String.Join(" | ", mensagens))
    End Sub

End Class
