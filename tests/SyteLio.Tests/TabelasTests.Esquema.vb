Imports System.Data.SqlClient

Partial Public Class TabelasTests

    ''' <summary>A step in a dialog: the confirmation answered yes.</summary>
    Private Shared ReadOnly Sim As Action(Of Form)() = {Sub(f) DirectCast(f, frmConfirma).SimpleButton2.PerformClick()}

    ''' <summary>A new record of a branch's coverages or clauses (their maintenance forms share the field names), then its status switched off.</summary>
    Private Shared Sub IncluirEDesativar(Of T As Form)(ByVal falhas As List(Of String), ByVal manutencao As String, ByVal descricao As String, ByVal tabela As Func(Of T, DataTable))
        Passos(falhas, Function()
                           abrir_form(GetType(SyteLio.My.MyProject.MyForms).GetProperty(GetType(T).Name).GetValue(Formularios), False)
                           Return Application.OpenForms.OfType(Of T)().Last()
                       End Function,
               Sub(f)
                   Dentro(manutencao) = {Sub(m)
                                             DirectCast(SegurosTests.Membro(m, "TextEdit1"), Control).Text = descricao
                                             SegurosTests.Acionar(m, "cmdConfirma")
                                         End Sub}
                   SegurosTests.Acionar(f, "navIncluir")
               End Sub,
               Sub(f)
                   Dentro("frmConfirma") = Sim
                   PagarTests.Focar(SegurosTests.Membro(f, "GridView1"), tabela(f), "descricao", descricao)
                   SegurosTests.Acionar(f, "navStatus")
               End Sub)
    End Sub

    <Fact>
    Public Sub A_branch_takes_its_first_coverage_clause_and_extra_field_and_a_receipt_template_changes()
        AtrasDaLicenca()
        CriarCadastros()
        Dim falhas As New List(Of String)
        Mensagens.Clear()
        Try
            EscolherRamo("500230")
            IncluirEDesativar(Of frmCoberturas)(falhas, "frmCoberturasManutencao", "COBERTURA DO ESQUEMA", Function(f) f.tbCoberturas)
            ' Three coverages more, in the order ZETA, ALFA, BETA. The list sorted by name (the user clicks its header), BETA
            ' moved up: it takes ALFA's place in the branch's order.
            Consultar("insert into coberturas (ativo,cod_ramo,descricao,franquia_padrao,is_padrao,obs_padrao,ordem,premio_padrao,uso_padrao) values ('S',@pramo,'ZETA DO ESQUEMA',0,0,'',101,0,0); " &
                      "insert into coberturas (ativo,cod_ramo,descricao,franquia_padrao,is_padrao,obs_padrao,ordem,premio_padrao,uso_padrao) values ('S',@pramo,'ALFA DO ESQUEMA',0,0,'',102,0,0); " &
                      "insert into coberturas (ativo,cod_ramo,descricao,franquia_padrao,is_padrao,obs_padrao,ordem,premio_padrao,uso_padrao) values ('S',@pramo,'BETA DO ESQUEMA',0,0,'',103,0,0)", "pramo", stRamo.codigo)
            Passos(falhas, Function()
                               abrir_form(Formularios.frmCoberturas, False)
                               Return Formularios.frmCoberturas
                           End Function,
                   Sub(f)
                       f.coldescricao.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                       PagarTests.Focar(f.GridView1, f.tbCoberturas, "descricao", "BETA DO ESQUEMA")
                       SegurosTests.Acionar(f, "SimpleButton4")
                   End Sub)
            EscolherRamo("500240")
            IncluirEDesativar(Of frmClausulas)(falhas, "frmClausulasManutencao", "CLÁUSULA DO ESQUEMA", Function(f) f.tbClausulas)
            EscolherRamo("500320")
            Passos(falhas, Function()
                               abrir_form(Formularios.frmCamposCapaItem, False)
                               Return Formularios.frmCamposCapaItem
                           End Function,
                   Sub(f)
                       Dentro("frmCamposCapaItemManutencao") = {Sub(m)
                                                                    DirectCast(m, frmCamposCapaItemManutencao).TextEdit1.Text = "CAMPO DO ESQUEMA"
                                                                    DirectCast(m, frmCamposCapaItemManutencao).cmdConfirma.PerformClick()
                                                                End Sub}
                       Dentro("frmConfirma") = Sim
                       Clique(f.navIncluir)
                   End Sub)
        Finally
            ExcluirRamo()
        End Try
        ' A receipt template added; on the screen opened again, its title changed.
        Dim passosRecibo As Action(Of Form)() = {Sub(m)
                                                     Dim recibo = DirectCast(m, frmCadastroRecibosManutencao)
                                                     If wc_operacao = "I" Then recibo.txtNome.Text = "RECIBO DO ESQUEMA"
                                                     recibo.txtTitulo.Text = If(wc_operacao = "I", "RECEBEMOS", "RECEBEMOS DO CLIENTE")
                                                     recibo.cmdConfirma.PerformClick()
                                                 End Sub}
        Dim incluirAlterar As Action(Of frmCadastroRecibos)() = {Sub(f) Clique(f.navIncluir),
                                                                 Sub(f)
                                                                     PagarTests.Focar(f.GridView1, f.tbPadrao, "nomerecibo", "RECIBO DO ESQUEMA")
                                                                     Clique(f.navAlterar)
                                                                 End Sub}
        For Each passo In incluirAlterar
            Passos(falhas, Function() Comando(Of frmCadastroRecibos)("500278", Function() Formularios.frmCadastroRecibos),
                   Sub(f)
                       Dentro("frmCadastroRecibosManutencao") = passosRecibo
                       passo(f)
                   End Sub)
        Next
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        ' Each new record at the end of its list (order 1 for the first), switched off, not a default of new items.
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select count(*) from coberturas where descricao='COBERTURA DO ESQUEMA' and ordem>0 and ativo='N' and uso_padrao=0", c)
            Assert.Equal(1, cmd.ExecuteScalar())
            cmd.CommandText = "select descricao from coberturas where descricao in ('ZETA DO ESQUEMA','ALFA DO ESQUEMA','BETA DO ESQUEMA') order by ordem"
            Dim ordem As New List(Of String)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    ordem.Add(r.GetString(0))
                End While
            End Using
            cmd.CommandText = "delete from coberturas where descricao in ('ZETA DO ESQUEMA','ALFA DO ESQUEMA','BETA DO ESQUEMA')"
            cmd.ExecuteNonQuery()
            Assert.Equal({"ZETA DO ESQUEMA", "BETA DO ESQUEMA", "ALFA DO ESQUEMA"}, ordem)
            cmd.CommandText = "select count(*) from clausulas where descricao='CLÁUSULA DO ESQUEMA' and ordem>0 and ativo='N' and uso_padrao=0"
            Assert.Equal(1, cmd.ExecuteScalar())
            cmd.CommandText = "select count(*) from a_camposcapa where descricao='CAMPO DO ESQUEMA' and ordem>0"
            Assert.Equal(1, cmd.ExecuteScalar())
            cmd.CommandText = "select titulorecibo from recibos where nomerecibo='RECIBO DO ESQUEMA' and reciboparcela=0"
            Assert.Equal("RECEBEMOS DO CLIENTE", cmd.ExecuteScalar())
        End Using
    End Sub

End Class
