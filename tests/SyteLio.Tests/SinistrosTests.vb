Imports System.Data.SqlClient

''' <summary>A client's claims, opened from the main window's command 100210 as the program opens them, behind the licence.</summary>
Public Class SinistrosTests

    <Fact>
    Public Sub Client_claims_register_a_claim_of_each_policy_and_open_its_forms()
        SegurosTests.PropostasComItens()
        ' The claim natures a broker registers for each kind of branch.
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            For tipo As Integer = 1 To 8
                Dim cmd As New SqlCommand("if not exists (select codigo from sinistro_natureza where codigo_tipo=@ptipo) insert into sinistro_natureza (codigo_tipo,descricao) values (@ptipo,'COLISAO')", c)
                cmd.Parameters.AddWithValue("ptipo", tipo)
                cmd.ExecuteNonQuery()
            Next
        End Using
        Dim falhas As New List(Of String)
        Dim seguro As String = ""
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmPastas", Sub(f)
                              ' The policy the claim is for, chosen in the folder.
                              Dim pasta = DirectCast(f, frmPastas)
                              For h As Integer = 0 To pasta.GridView2.RowCount - 1
                                  Dim i = pasta.GridView2.GetDataSourceRowIndex(h)
                                  If i >= 0 AndAlso pasta.tbArquivoDeSeguros.Rows(i)("descricaoseguro").ToString = seguro Then pasta.GridView2.FocusedRowHandle = h
                              Next
                              SegurosTests.Acionar(f, "cmdSelecionar")
                          End Sub},
            {"frmSinistroProcesso", Sub(f)
                                        ' Losses, for a vehicle also driver, workshop and a third party, then the claim is saved; opened again it only leaves.
                                        If stSinistro.codigo = 0 Then
                                            SegurosTests.Acionar(f, "SimpleButton4")
                                            If seguro = "SEGURO 1" Then SegurosTests.Acionar(f, "SimpleButton6", "SimpleButton5", "SimpleButton10")
                                            SegurosTests.Acionar(f, "navSalvar")
                                        Else
                                            SegurosTests.Acionar(f, "navSair")
                                        End If
                                        If Not f.IsDisposed Then f.Close()
                                    End Sub},
            {"frmSinistroTerceiros", Sub(f)
                                         DirectCast(f, frmSinistroTerceiros).txtNome.Text = "TERCEIRO DO SINISTRO"
                                         SegurosTests.Acionar(f, "cmdConfirma")
                                     End Sub},
            {"frmSinistroHistorico", Sub(f) SegurosTests.Acionar(f, "navIncluir", "navImprimir", "navSair")},
            {"frmSinistroHistoricoTerceiro", Sub(f) SegurosTests.Acionar(f, "navIncluir", "navImprimir", "navSair")},
            {"frmOpcoesImpressaoSinistro", Sub(f) SegurosTests.Acionar(f, "cmdConfirma")}}
        ' The property-description policy gets a second item, duplicated in its cover; its claim first asks which item.
        acoes("frmCapaProposta") = Sub(f)
                                       DirectCast(f, frmCapaProposta).GridView1.FocusedRowHandle = 0
                                       SegurosTests.Acionar(f, "cmdDuplicarItem", "cmdSair1")
                                   End Sub
        acoes("frmSinistrosSelecionaItem") = Sub(f)
                                                 DirectCast(f, frmSinistrosSelecionaItem).GridView1.FocusedRowHandle = 0
                                                 SegurosTests.Acionar(f, "navSelecionar")
                                             End Sub
        Dim vistos = Ui.Run(Sub() SegurosTests.AbrirPasta())
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Dim pasta = Formularios.frmPastas
                                               For h As Integer = 0 To pasta.GridView2.RowCount - 1
                                                   Dim i = pasta.GridView2.GetDataSourceRowIndex(h)
                                                   If i >= 0 AndAlso pasta.tbArquivoDeSeguros.Rows(i)("descricaoseguro").ToString = "SEGURO 3" Then pasta.GridView2.FocusedRowHandle = h
                                               Next
                                               SegurosTests.Acionar(pasta, "cmdAlterarSeguro2")
                                               pasta.Dispose()
                                           End Sub, acoes, falhas))
        acoes.Remove("frmCapaProposta")
        Dim sinistros As frmSinistrosCliente = Nothing
        vistos.AddRange(Ui.Run(Sub()
                                SegurosTests.SelecionarCliente()
                                Formularios.frmSinistrosCliente.Dispose()
                                abrir_form(Formularios.frmSinistrosCliente, False)
                                sinistros = Formularios.frmSinistrosCliente
                            End Sub))
        ' An auto claim and property ones: each has its own notice.
        For Each s In {"SEGURO 1", "SEGURO 2", "SEGURO 3"}
            seguro = s
            vistos.AddRange(SegurosTests.Rodar(Sub() SegurosTests.Acionar(sinistros, "navIncluir"), acoes, falhas))
        Next
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               For h As Integer = 0 To sinistros.GridView1.RowCount - 1
                                                   ' The claim the report tests enter (their own notice number) is theirs.
                                                   If sinistros.tbSinistros.Rows(sinistros.GridView1.GetDataSourceRowIndex(h))("naviso").ToString = Aviso Then Continue For
                                                   sinistros.GridView1.FocusedRowHandle = h
                                                   SegurosTests.Acionar(sinistros, "navAlterar", "navHistorico", "navHistoricoTerceiro", "navImprimirAviso")
                                               Next
                                           End Sub, acoes, falhas))
        Ui.Run(Sub() sinistros.Dispose())
        ' The claims of a policy from the proposals query, and its claim process from there.
        acoes("frmSinistrosProposta") = Sub(f) SegurosTests.Acionar(f, "navAlterar", "navSair")
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Dim consulta = SegurosTests.ConsultarPropostas()
                                               For h As Integer = 0 To consulta.GridView1.RowCount - 1
                                                   If consulta.tbPropostas.Rows(consulta.GridView1.GetDataSourceRowIndex(h))("qtdsinitros") > 0 Then consulta.GridView1.FocusedRowHandle = h
                                               Next
                                               SegurosTests.Acionar(consulta, "cmdSinistros")
                                               consulta.Dispose()
                                           End Sub, acoes, falhas))
        ' The claims follow-up of the main window (command 100280), all dates, on its first claim.
        vistos.AddRange(SegurosTests.Rodar(Sub()
                                               Comando("100280")
                                               Dim acompanhamento = Formularios.frmSinistroAcompanhamento
                                               SegurosTests.Acionar(acompanhamento, "SimpleButton5")
                                               acompanhamento.GridView1.FocusedRowHandle = Enumerable.Range(0, acompanhamento.GridView1.RowCount).First(Function(h) acompanhamento.tbSinistros.Rows(acompanhamento.GridView1.GetDataSourceRowIndex(h))("naviso").ToString <> Aviso)
                                               SegurosTests.Acionar(acompanhamento, "cmdAlterar", "cmdProposta", "cmdExcluirTerceiro", "cmdHistoricoSegurado", "cmdHistoricoTerceiro", "cmdImpAviso")
                                               acompanhamento.Dispose()
                                           End Sub, acoes, falhas))
        Dim previas = SegurosTests.Previas()
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
        For Each item In {"frmSinistroProcesso", "frmSinistroCoberturas", "frmRelacionamentosEscolher", "frmTipoOficinaEscolher", "frmSinistroTerceiros",
                          "frmSinistroHistorico", "frmSinistroHistoricoManutencao", "frmSinistroHistoricoTerceiro", "frmSinistroHistoricoTerceiroManutencao", "frmOpcoesImpressaoSinistro", "frmSinistrosProposta", "frmSinistrosSelecionaItem"}
            Assert.Contains(item, vistos)
        Next
        Assert.Contains("frmSinistroExcluirTerceiro", vistos)
        Assert.Equal(4, vistos.Where(Function(v) v = "frmOpcoesImpressaoSinistro").Count())
        ' Both histories of each claim, and the claim notice of a vehicle and of a property.
        Assert.Equal(8, previas.Where(Function(v) v = "rptHistoricoSinistro").Count())
        Assert.Contains("rptAvisoSinistroAuto", previas)
        Assert.Contains("rptAvisoSinistroRE", previas)
    End Sub

    <Fact>
    Public Sub Deleted_claim_leaves_none_of_its_third_party_notes()
        ' A claim of the client's property policy with a note in its third-party history, deleted from the client's claims.
        SegurosTests.PropostasComItens()
        Const excluido As String = "AVISO DO SINISTRO EXCLUÍDO"
        Consultar("if not exists (select codigo from sinistro_natureza where codigo_tipo=2) insert into sinistro_natureza (codigo_tipo,descricao) values (2,'COLISAO')")
        Dim codigo As Integer = Consultar("insert into sinistro_processo (chaveproposta,chaveitem,cod_status,cod_natureza,naviso,dtcadastro,dtsinistro,hrsinistro) " &
                                          "select top 1 i.chaveproposta,i.chave,(select min(codigo) from sinistro_status),(select min(codigo) from sinistro_natureza where codigo_tipo=2),@paviso,@pdia,@pdia,'10:00' " &
                                          "from seg_itens i inner join seg_proposta p on p.chave=i.chaveproposta inner join seg_pasta s on s.chave=p.chavepasta inner join clientes c on c.codcli=s.codcli " &
                                          "where c.codigocliente='SEG001' and p.descricaoseguro='SEGURO 2'; select max(codigo) from sinistro_processo", "paviso", excluido, "pdia", Today)
        Assert.True(webservicelocal.frmSinistroHistoricoTerceiro_Incluir(wc_wregcliente, codigo, "NOTA DO TERCEIRO", 1, Today, 0, 0).Rows(0)("vf"))
        Dim falhas As New List(Of String)
        NoSinistro(New Dictionary(Of String, Action(Of Form)), falhas, Sub(s) SegurosTests.Acionar(s, "navExcluir"), excluido)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal(0, Consultar("select count(*) from sinistro_processo where codigo=@pcodigo", "pcodigo", codigo))
        Assert.Equal(0, Consultar("select count(*) from sinistro_historicoterceiro where cod_processo=@pcodigo", "pcodigo", codigo))
    End Sub

    <Fact>
    Public Sub Claim_loss_totals_keep_their_cents()
        ' A claim of the client's property policy entered as the user does, with a loss of 123456.78.
        SegurosTests.PropostasComItens()
        Const aviso As String = "AVISO DOS CENTAVOS"
        Consultar("if not exists (select codigo from sinistro_natureza where codigo_tipo=2) insert into sinistro_natureza (codigo_tipo,descricao) values (2,'COLISAO')")
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmPastas", Sub(f)
                              Dim pasta = DirectCast(f, frmPastas)
                              For h As Integer = 0 To pasta.GridView2.RowCount - 1
                                  Dim i = pasta.GridView2.GetDataSourceRowIndex(h)
                                  If i >= 0 AndAlso pasta.tbArquivoDeSeguros.Rows(i)("descricaoseguro").ToString = "SEGURO 2" Then pasta.GridView2.FocusedRowHandle = h
                              Next
                              SegurosTests.Acionar(f, "cmdSelecionar")
                          End Sub},
            {"frmSinistroProcesso", Sub(f)
                                        DirectCast(f, frmSinistroProcesso).txtnaviso.Text = aviso
                                        SegurosTests.Acionar(f, "SimpleButton4", "navSalvar")
                                        If Not f.IsDisposed Then f.Close()
                                    End Sub},
            {"frmSinistroCoberturas", Sub(f)
                                          DirectCast(f, frmSinistroCoberturas).calTotal.Value = 123456.78D
                                          SegurosTests.Acionar(f, "cmdConfirma")
                                      End Sub}}
        Dim total As Object
        Try
            SegurosTests.Rodar(Sub()
                                   SegurosTests.SelecionarCliente()
                                   Formularios.frmSinistrosCliente.Dispose()
                                   abrir_form(Formularios.frmSinistrosCliente, False)
                                   SegurosTests.Acionar(Formularios.frmSinistrosCliente, "navIncluir")
                                   Formularios.frmSinistrosCliente.Dispose()
                               End Sub, acoes, falhas)
            total = Consultar("select vltotal from sinistro_processo where naviso=@paviso", "paviso", aviso)
        Finally
            Consultar("delete from sinistro_prejuizo where cod_processo in (select codigo from sinistro_processo where naviso=@paviso); delete from sinistro_processo where naviso=@paviso", "paviso", aviso)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal(123456.78D, CDec(total))
    End Sub

End Class
