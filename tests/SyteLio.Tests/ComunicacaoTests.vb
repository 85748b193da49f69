''' <summary>The communication jobs (e-mail central, mailings, texts, envelopes, letters, labels): each form opens as the program opens it, behind the licence.</summary>
Public Class ComunicacaoTests

    <Fact>
    Public Sub Email_texts_client_mailing_sending_central_and_purge_open_their_forms()
        AtrasDaLicenca()
        CriarCadastros()
        DigitalTests.TextoDeEmail()
        Dim codcli = ClientesTests.ClienteCompleto()
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Try
            ' The texts: a new one and the first one changed.
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmMailTexto)("300160", Function() Formularios.frmMailTexto),
                                   Sub(f) Clique(f.navNovo),
                                   Sub(f) Clique(f.navEditar)))
            ' The clients with an e-mail, marked and queued in the central with the first text, then their list copied and printed.
            Dentro("frmMailRemetenteTexto") = {Sub(f As frmMailRemetenteTexto)
                                                   f.LookUpEdit1.ItemIndex = 0
                                                   f.cmdConfirma.PerformClick()
                                               End Sub}
            Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmMailCliente)("300120", Function() Formularios.frmMailCliente),
                                   Sub(f) Clique(f.navFiltrar),
                                   Sub(f) Clique(f.navMarcar),
                                   Sub(f) Clique(f.navEnviar),
                                   Sub(f) Clique(f.navCopiar),
                                   Sub(f) Clique(f.navImprimir)))
            ' The central: the queued e-mails marked, the client's details, the sending options (left without sending: there is no mail server), print.
            Dentro("frmMailMarcar") = {Sub(f As frmMailMarcar) f.cmdConfirma.PerformClick()}
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmPainelEnvio)("300100", Function() Formularios.frmPainelEnvio),
                                   Sub(f) Clique(f.navMarcar),
                                   Sub(f)
                                       PagarTests.Focar(f.GridView1, f.tbPainelEmail, "cod_cliente", codcli)
                                       Clique(f.navDetalhe)
                                   End Sub,
                                   Sub(f) Clique(f.navEnviar),
                                   Sub(f) Clique(f.navImprimir)))
            ' The history before three months ago purged.
            Dentro("frmMailLimpa") = {Sub(f As frmMailLimpa) f.cmdConfirma.PerformClick()}
            Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
            vistos.AddRange(Dialogo(falhas, Sub() Comando("300110")))
        Finally
            ' The branch, which these jobs do not need, goes again.
            ExcluirRamo()
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmMailTextoManutencao", "frmMailTextoManutencao", "frmMailRemetenteTexto", "frmConfirma", "frmMensagem", "frmListaEmail", "PrintPreviewWindow",
                      "frmMailMarcar", "frmMailDetalhes", "frmMailOpcoes", "PrintPreviewWindow", "frmMailLimpa", "frmConfirma"}, vistos)
    End Sub

    <Fact>
    Public Sub Letters_print_central_envelopes_other_recipients_and_sender_labels_open_their_forms_and_previews()
        AtrasDaLicenca()
        CriarCadastros()
        DigitalTests.TextoDeEmail()
        ClientesTests.ClienteCompleto()
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Try
            ' The clients with an address, marked: sent to the print central, and a letter printed with the first text.
            Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
            Dentro("frmMailRemetenteTexto") = {Sub(f As frmMailRemetenteTexto)
                                                   f.LookUpEdit1.ItemIndex = 0
                                                   f.cmdConfirma.PerformClick()
                                               End Sub}
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmImpCliente)("300175", Function() Formularios.frmImpCliente),
                                   Sub(f) Clique(f.navFiltrar),
                                   Sub(f) Clique(f.navMarcar),
                                   Sub(f) Clique(f.navEnviar),
                                   Sub(f) Clique(f.navCarta)))
            ' The print central: the addresses marked, printed on envelopes and on labels.
            Dentro("frmEnvelopeVarios") = {Sub(f As frmEnvelopeVarios)
                                               f.chkExcluir.Checked = False
                                               f.cmdConfirma.PerformClick()
                                           End Sub}
            Dentro("frmSelecionaEtiqueta") = {Sub(f As frmSelecionaEtiqueta)
                                                  f.chkExcluir.Checked = False
                                                  f.cmdConfirma.PerformClick()
                                              End Sub}
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmPainelImpressao)("300174", Function() Formularios.frmPainelImpressao),
                                   Sub(f) Clique(f.navMarcar),
                                   Sub(f) Clique(f.navEnvelope),
                                   Sub(f) Clique(f.navEtiqueta)))
            ' The envelope layouts: a new one and the registers' one changed.
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmEnvelopes)("300180", Function() Formularios.frmEnvelopes),
                                   Sub(f) Clique(f.navIncluir),
                                   Sub(f)
                                       PagarTests.Focar(f.GridView1, f.tbEnvelope, "descricao", "ENVELOPE DA FAIXA")
                                       Clique(f.navAlterar)
                                   End Sub))
            ' Other recipients: a new one; the first changed, then chosen for an envelope printed (the harness answers a form once a run).
            Dentro("frmEnvelopeOutros") = {Sub(f As frmEnvelopeOutros) Clique(f.navIncluir)}
            vistos.AddRange(Dialogo(falhas, Sub() Comando("300200")))
            Dentro("frmEnvelopeOutros") = {Sub(f As frmEnvelopeOutros) Clique(f.navAlterar),
                                           Sub(f As frmEnvelopeOutros) Clique(f.navSelecionar)}
            Dentro("frmEnvelopeSelecao") = {Sub(f As frmEnvelopeSelecao) f.cmdConfirma.PerformClick()}
            vistos.AddRange(Dialogo(falhas, Sub() Comando("300200")))
            ' The envelope's preview opens beside the main window.
            Ui.Run(Sub()
                       For Each previa In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "PrintPreviewWindow").ToList()
                           vistos.Add(previa.GetType().Name)
                           previa.Close()
                       Next
                   End Sub)
            ' Sender labels with the brokerage's address.
            Dentro("frmSelecionaEtiqueta") = {Sub(f As frmSelecionaEtiqueta) f.cmdConfirma.PerformClick()}
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmEtiquetaRemetente)("300210", Function() Formularios.frmEtiquetaRemetente),
                                   Sub(f) f.cmdConfirma.PerformClick()))
        Finally
            ' The branch, which these jobs do not need, goes again.
            ExcluirRamo()
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmConfirma", "frmMensagem", "frmMailRemetenteTexto", "PrintPreviewWindow", "frmEnvelopeVarios", "PrintPreviewWindow", "frmSelecionaEtiqueta", "PrintPreviewWindow",
                      "frmEnvelopesManutencao", "frmEnvelopesManutencao", "frmEnvelopeOutros", "frmEnvelopeOutrosManutencao", "frmEnvelopeOutros", "frmEnvelopeOutrosManutencao",
                      "frmEnvelopeSelecao", "PrintPreviewWindow", "frmSelecionaEtiqueta", "PrintPreviewWindow"}, vistos)
    End Sub

    <Fact>
    Public Sub Email_list_copy_of_a_mailing_that_found_no_address_closes_with_its_message()
        AtrasDaLicenca()
        Dim falhas As New List(Of String)
        Mensagens.Clear()
        ' The mailing's filter found no client with an e-mail: the list opens empty and the user copies it.
        stMail.listaemail = ""
        Dentro("frmListaEmail") = {Sub(f As frmListaEmail) Clique(f.navCopiar)}
        Dim vistos = Dialogo(falhas, Sub() Formularios.frmListaEmail.ShowDialog())
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmListaEmail", "frmMensagem"}, vistos)
        Assert.Equal({"frmMensagem: Lista copiada com sucesso."}, Mensagens)
    End Sub

    <Fact>
    Public Sub Letters_client_list_keeps_its_clients_when_an_address_was_saved_without_a_state()
        AtrasDaLicenca()
        CriarCadastros()
        Dim codcli = ClientesTests.ClienteCompleto()
        ' The address as saved with its state left empty (NULL): the address form does not require one.
        Consultar("update clientes_enderecos set estado=null where codcli=@pcodcli", "pcodcli", codcli)
        Dim falhas As New List(Of String)
        Dim cidades As New List(Of Object)
        ' The letters' client list (command 300175) filtered as it opens.
        Try
            Passos(falhas, Function() Comando(Of frmImpCliente)("300175", Function() Formularios.frmImpCliente),
                   Sub(f)
                       Clique(f.navFiltrar)
                       cidades.AddRange(DirectCast(f.MailclienteBindingSource.DataSource, DataTable).Select("clientes_codcli=" & codcli).Select(Function(r) r("cidade")))
                   End Sub)
        Finally
            ' The branch, which this job does not need, goes again.
            ExcluirRamo()
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"CAMPINAS"}, cidades)
    End Sub

End Class
