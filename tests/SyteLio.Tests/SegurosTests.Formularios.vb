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

End Class
