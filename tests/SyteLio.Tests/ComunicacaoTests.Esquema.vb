Partial Public Class ComunicacaoTests

    <Fact>
    Public Sub New_envelope_is_made_the_default_on_the_same_screen_refused_as_already_default_and_the_former_default_made_it_again()
        AtrasDaLicenca()
        CriarCadastros()
        ' The envelopes need no branch: it goes again.
        ExcluirRamo()
        Dim nome = "ENVELOPE " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim falhas As New List(Of String)
        Dim padroes As New List(Of Object)
        Dim recusa As String = Nothing
        Mensagens.Clear()
        Try
            ' Incluir, then "Padrão" twice on the new row and once on the former default, the screen never reopened.
            Passos(falhas, Function() Comando(Of frmEnvelopes)("300180", Function() Formularios.frmEnvelopes),
                   Sub(f)
                       Dentro("frmEnvelopesManutencao") = {Sub(m As frmEnvelopesManutencao)
                                                              m.txtDescricao.Text = nome
                                                              m.spLargura.Value = 230
                                                              m.spAltura.Value = 115
                                                              m.cmdConfirma.PerformClick()
                                                          End Sub}
                       Clique(f.navIncluir)
                   End Sub,
                   Sub(f)
                       Dentro("frmConfirma") = {Sub(c) DirectCast(c, frmConfirma).SimpleButton2.PerformClick()}
                       PagarTests.Focar(f.GridView1, f.tbEnvelope, "descricao", nome)
                       Clique(f.navPadrao)
                       padroes.Add(Consultar("select descricao from envelope where padrao=1"))
                   End Sub,
                   Sub(f)
                       Dim antes = Mensagens.Count
                       Clique(f.navPadrao)
                       recusa = String.Join(" | ", Mensagens.Skip(antes))
                   End Sub,
                   Sub(f)
                       PagarTests.Focar(f.GridView1, f.tbEnvelope, "descricao", "ENVELOPE DA FAIXA")
                       Clique(f.navPadrao)
                       padroes.Add(Consultar("select descricao from envelope where padrao=1"))
                   End Sub)
        Finally
            ' Its envelope goes; the former default stays the default.
            Consultar("delete from envelope where descricao=@pnome; update envelope set padrao=1 where descricao='ENVELOPE DA FAIXA'", "pnome", nome)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal(New Object() {nome, "ENVELOPE DA FAIXA"}, padroes)
        Assert.Equal("frmMensagem: Este envelope já está definido como padrão.", recusa)
    End Sub

End Class
