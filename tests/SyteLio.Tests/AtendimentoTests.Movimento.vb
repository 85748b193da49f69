Partial Public Class AtendimentoTests

    <Fact>
    Public Sub Ticket_list_keeps_listing_every_ticket_after_a_supplier_tickets_movements_are_seen()
        AtrasDaLicenca()
        Dim nome As String = "FORNECEDOR DO CHAMADO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim falhas As New List(Of String)
        Dim listado As Boolean = False
        Try
            ' A ticket of the supplier (type 6), with one movement, and a service ticket of no one, both the user's.
            Dim fornecedor As Integer = Consultar("insert into fornecedor (razao,fantasia,codpessoa,datacadastro,indefinido,obs) values (@pnome,@pnome,2,@phoje,0,''); select max(codigo) from fornecedor",
                                                  "pnome", nome, "phoje", Today)
            Dim codigo As Integer = webservicelocal.frmChamado_Incluir(wc_wregcliente, stUsuario.codigo, 6, 0, 1, Today, stUsuario.codigo, nome, fornecedor, 1).Rows(0)("codigo")
            webservicelocal.frmChamadoMovimento_Incluir(wc_wregcliente, codigo, "PEDIDO CONFERIDO", stUsuario.codigo, stUsuario.codigo, stUsuario.codigo, Today, Today, 1, False, 0)
            webservicelocal.frmChamado_Incluir(wc_wregcliente, stUsuario.codigo, 1, 0, 1, Today, stUsuario.codigo, nome & " SEM FORNECEDOR", 0, 1)
            Passos(falhas, Function() Comando(Of frmChamados)("100270", Function() Formularios.frmChamados),
                   Sub(f)
                       ' Every type: the supplier's ticket is picked and its movements seen.
                       f.RadioGroup1.EditValue = 2
                       f.SimpleButton5.PerformClick()
                       PagarTests.Focar(f.GridView1, f.tbChamados, "codigo", codigo)
                       f.ribMovimentação.PerformClick()
                   End Sub,
                   Sub(f)
                       f.SimpleButton5.PerformClick()
                       listado = f.tbChamados.Select("descricao='" & nome & " SEM FORNECEDOR'").Length = 1
                   End Sub)
        Finally
            Consultar("delete from ch_movimento where cod_chamado in (select codigo from ch_cabec where descricao like @pnome); delete from ch_cabec where descricao like @pnome; delete from fornecedor where razao=@pfornecedor",
                      "pnome", nome & "%", "pfornecedor", nome)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.True(listado)
    End Sub

End Class
