Imports System.Data.SqlClient

Partial Public Class SegurosTests

    ''' <summary>The client's policy folder, opened as the main window's command does for the client selected in its list (searched by its code).</summary>
    Friend Shared Sub AbrirPasta(ByVal codigo As String, ByVal codcli As Integer, ByVal nome As String)
        stFormulario.janelassimultaneas = True
        Formularios.frmInicial.filtrar_clientes(20, codigo, 0, Today, Today)
        stCliente.codcli = codcli
        stCliente.codtipo = 1
        stCliente.nome = nome
        stPasta.layout = "PADRAO"
        Formularios.frmPastas.Dispose()
        abrir_form(Formularios.frmPastas, False)
    End Sub

    ''' <summary>A client of the tests' producer by its name and code, registered once; returns its code.</summary>
    Friend Shared Function NovoCliente(ByVal nome As String, ByVal codigo As String) As Integer
        Return Consultar("if not exists (select codcli from clientes where nome=@pnome) insert into clientes (nome,codigocliente,codtipo,codstatus,codpessoa,codtipodoc,codsexo,codecivil,codprofissao,codatividade,codrenda,rg_numero,rg_orgao,cnh_numero,cnh_categoria,cpf,cnpj,cod_intermedio,codprodutor) select @pnome,@pcodigo,1,1,1,1,1,1,1,1,1,'','','','','','',1,codprod from produtores where nome='CORRETORA DOS TESTES'; select codcli from clientes where nome=@pnome",
                         "pnome", nome, "pcodigo", codigo)
    End Function

    ''' <summary>Chooses the branch of that name in the branches form the new policy command opens.</summary>
    Friend Shared Sub EscolherRamo(ByVal f As Form, ByVal descricao As String)
        Dim ramos = DirectCast(f, frmRamos)
        ramos.GridView1.FocusedRowHandle = ramos.tbRamos.Rows.IndexOf(ramos.tbRamos.Select("descricao='" & descricao & "'")(0))
        Acionar(f, "navSelecionar")
    End Sub

    ''' <summary>
    ''' A new policy of branch RAMO 3 for a client of the test's own (registered once), entered in the client's folder
    ''' as the user does it: new policy, branch, the cover's proposal number given, saved. Returns the policy's key.
    ''' </summary>
    Friend Shared Function NovaPropostaDe(ByVal cliente As String, ByVal codigo As String, ByVal falhas As List(Of String)) As Integer
        AtrasDaLicenca()
        Cadastros()
        Dim codcli = NovoCliente(cliente, codigo)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f) EscolherRamo(f, "RAMO 3")},
            {"frmCapaProposta", Sub(f)
                                    DirectCast(f, frmCapaProposta).dsCapa.Tables("SegProposta").Rows(0)("nproposta") = codigo
                                    Acionar(f, "cmdSalvarCapa", "cmdSair1")
                                End Sub}}
        ' The client selected in the main window's list, its folder opened beside it (command 100110).
        Ui.Run(Sub() AbrirPasta(codigo, codcli, cliente))
        Rodar(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(), acoes, falhas)
        Return Consultar("select isnull(max(chave),0) from seg_proposta where nproposta=@pnumero", "pnumero", codigo)
    End Function

    <Fact>
    Public Sub New_proposal_is_saved_with_the_product_it_shows_by_default()
        Dim falhas As New List(Of String)
        Dim chave = NovaPropostaDe("CLIENTE DA PROPOSTA NOVA", "SEG042", falhas)
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        ' The branch's one product, which the cover shows for a new policy.
        Assert.Equal("RAMO 3", Consultar("select d.descricao from seg_proposta p inner join produtos d on d.codigo=p.cod_produto where p.chave=@pchave", "pchave", chave))
    End Sub

    <Fact>
    Public Sub New_consortium_item_offers_the_item_products_of_the_insurer_of_the_product_shown()
        AtrasDaLicenca()
        Cadastros()
        ' An insurer listed after the tests' one, with a product of the consortium branch and an item product of its own.
        Dim seguradora As Integer = Consultar("if not exists (select codigo from seguradoras where descricao='ZELO SEGUROS DO CONSORCIO') insert into seguradoras (descricao) values ('ZELO SEGUROS DO CONSORCIO'); " &
                                              "select codigo from seguradoras where descricao='ZELO SEGUROS DO CONSORCIO'")
        Consultar("insert into produtos (cod_ramo,cod_seguradora,descricao) select codigo,@pseg,'PLANO ZELO' from ramos where descricao='RAMO 7'; " &
                  "insert into produtos_item (cod_ramo,cod_seguradora,descricao) select codigo,@pseg,'CARTA DE CREDITO ZELO' from ramos where descricao='RAMO 7'", "pseg", seguradora)
        Dim codcli = NovoCliente("CLIENTE DO CONSORCIO", "SEG07C")
        Dim falhas As New List(Of String)
        Dim oferecidos As New List(Of String)
        ' The user picks that insurer's product on the new policy's cover, saves it and includes an item.
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f) EscolherRamo(f, "RAMO 7")},
            {"frmCapaProposta", Sub(f)
                                    Dim capa = DirectCast(f, frmCapaProposta)
                                    capa.cmbSeguradoraProduto.EditValue = capa.dsCapa.Tables("seguradora_produto").Select("cod_seguradora=" & seguradora)(0)("codigo")
                                    Acionar(f, "cmdSalvarCapa", "cmdIncluirItem", "cmdSair1")
                                End Sub},
            {"frmConsorcio", Sub(f)
                                 oferecidos.AddRange(DirectCast(f, frmConsorcio).cmbProdutoItem.Properties.Items.Cast(Of Object)().Select(Function(x) x.ToString))
                                 Acionar(f, "cmdCancela")
                             End Sub}}
        Try
            Ui.Run(Sub() AbrirPasta("SEG07C", codcli, "CLIENTE DO CONSORCIO"))
            Rodar(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(), acoes, falhas)
            Ui.Run(Sub()
                       Formularios.frmPastas.Dispose()
                       stFormulario.janelassimultaneas = False
                   End Sub)
        Finally
            ' The client, its policy and the insurer go again: other tests take the first product of RAMO 7.
            Consultar("delete from seg_itens where chaveproposta in (select p.chave from seg_proposta p inner join seg_pasta s on s.chave=p.chavepasta where s.codcli=@pcodcli); " &
                      "delete from seg_proposta where chavepasta in (select chave from seg_pasta where codcli=@pcodcli); delete from seg_pasta where codcli=@pcodcli; delete from clientes where codcli=@pcodcli; " &
                      "delete from produtos_item where cod_seguradora=@pseg; delete from produtos where cod_seguradora=@pseg; delete from seguradoras where codigo=@pseg",
                      "pcodcli", codcli, "pseg", seguradora)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        ' The item's products are those of the insurer of the product the cover shows, not of the first insurer listed.
        Assert.Equal({"CARTA DE CREDITO ZELO"}, oferecidos)
    End Sub

End Class
