Partial Public Class TabelasTests

    <Fact>
    Public Sub Receipt_template_added_is_changed_and_deleted_on_the_same_screen()
        AtrasDaLicenca()
        Dim nome = "RECIBO " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim falhas As New List(Of String)
        Dim titulo As Object = Nothing
        Mensagens.Clear()
        ' Another template of its own beside it: the screen keeps its last receipt.
        Consultar("insert into recibos (nomerecibo,titulorecibo,obsrecibo) values (@pnome,'','')", "pnome", nome & " A")
        Try
            ' Incluir, then on the new row Alterar (its title) and Excluir, the screen never reopened.
            Passos(falhas, Function() Comando(Of frmCadastroRecibos)("500278", Function() Formularios.frmCadastroRecibos),
                   Sub(f)
                       Dentro("frmCadastroRecibosManutencao") = {Sub(m As frmCadastroRecibosManutencao)
                                                                    m.txtNome.Text = nome
                                                                    m.txtTitulo.Text = "TITULO"
                                                                    m.cmdConfirma.PerformClick()
                                                                End Sub}
                       Clique(f.navIncluir)
                   End Sub,
                   Sub(f)
                       Dentro("frmCadastroRecibosManutencao") = {Sub(m As frmCadastroRecibosManutencao)
                                                                    m.txtTitulo.Text = "TITULO ALTERADO"
                                                                    m.cmdConfirma.PerformClick()
                                                                End Sub}
                       PagarTests.Focar(f.GridView1, f.tbPadrao, "nomerecibo", nome)
                       Clique(f.navAlterar)
                       titulo = Consultar("select titulorecibo from recibos where nomerecibo=@pnome", "pnome", nome)
                   End Sub,
                   Sub(f)
                       Dentro("frmConfirma") = Sim
                       PagarTests.Focar(f.GridView1, f.tbPadrao, "nomerecibo", nome)
                       Clique(f.navExcluir)
                   End Sub)
            Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
            Assert.Equal("TITULO ALTERADO", titulo)
            Assert.Equal(0, Consultar("select count(*) from recibos where nomerecibo=@pnome", "pnome", nome))
        Finally
            Consultar("delete from recibos where nomerecibo in (@pnome,@poutro)", "pnome", nome, "poutro", nome & " A")
        End Try
    End Sub

End Class
