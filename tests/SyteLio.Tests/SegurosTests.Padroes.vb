Partial Public Class SegurosTests

    <Fact>
    Public Sub Policy_set_inactive_in_the_status_form_is_saved_inactive_with_its_reason()
        AtrasDaLicenca()
        Cadastros()
        Dim marca As String = Guid.NewGuid().ToString("N").Substring(0, 5).ToUpper()
        ' A client of its own with an active policy of the first branch.
        Dim codcli = NovoCliente("CLIENTE DO STATUS " & marca, "S" & marca)
        Dim chave As Integer = Consultar("insert into seg_pasta (codcli,cod_ramo) select @pcodcli,codigo from ramos where descricao='RAMO 1'; " &
                                         "insert into seg_proposta (chavepasta,chaveorigem,cod_seguradora,cod_produto,cod_produtor,cod_tipoproposta,cod_status,cod_statusprospect,descricaoseguro,cmp_endosso,renovar,dtcadastro,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso,emitido,bloqueio,atual,gerarnome,obs,motivoinativo,cod_grupo,numeropasta,cod_usuario) " &
                                         "select scope_identity(),0,p.cod_seguradora,p.codigo,c.codprodutor,1,1,0,'SEGURO DO STATUS','',1,@phoje,@phoje,@pfim,'','','',0,0,1,0,'','',(select min(codigo) from seg_grupo),'',1 " &
                                         "from clientes c, produtos p inner join ramos r on r.codigo=p.cod_ramo where c.codcli=@pcodcli and r.descricao='RAMO 1'; select max(chave) from seg_proposta",
                                         "pcodcli", codcli, "phoje", Today, "pfim", Today.AddYears(1))
        Dim falhas As New List(Of String)
        ' The user picks INATIVO in the status list and gives the reason.
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmAlteraStatusProposta", Sub(f)
                                            Dim status = DirectCast(f, frmAlteraStatusProposta)
                                            status.LookUpEdit1.EditValue = DirectCast(status.AstatuspropostaBindingSource.DataSource, DataTable).Select("descricao='INATIVO'")(0)("codigo")
                                            status.RichTextBox1.Text = "CLIENTE VENDEU O CARRO"
                                            Acionar(f, "cmdConfirma")
                                        End Sub}}
        Dim salvo As String
        Try
            Ui.Run(Sub() AbrirPasta("S" & marca, codcli, "CLIENTE DO STATUS " & marca))
            Rodar(Sub()
                      Formularios.frmPastas.GridView2.FocusedRowHandle = 0
                      Formularios.frmPastas.cmdAlterarStatus2.PerformClick()
                  End Sub, acoes, falhas)
            Ui.Run(Sub()
                       Formularios.frmPastas.Dispose()
                       stFormulario.janelassimultaneas = False
                   End Sub)
            salvo = Consultar("select cast(cod_status as varchar) + '|' + motivoinativo from seg_proposta where chave=@pchave", "pchave", chave)
        Finally
            ' The client goes with the policy: other tests list this month's policies.
            Consultar("delete from prospect where chaveproposta=@pchave; delete from seg_proposta where chave=@pchave; delete from seg_pasta where codcli=@pcodcli; delete from clientes where codcli=@pcodcli",
                      "pchave", chave, "pcodcli", codcli)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal("2|CLIENTE VENDEU O CARRO", salvo)
    End Sub

End Class
