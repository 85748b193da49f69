Partial Public Class AtendimentoTests

    <Fact>
    Public Sub New_employee_is_saved_with_the_status_it_shows_and_listed_among_the_active()
        AtrasDaLicenca()
        Const Nome As String = "FUNCIONÁRIO DA FICHA NOVA"
        Dim falhas As New List(Of String)
        Dim listados As String() = {}
        ' The user types only the name; the other fields show the first of each list (status ATIVO), which is saved.
        Dentro("frmFichaFuncionario") = {Sub(f As frmFichaFuncionario)
                                             f.TextEdit1.Text = Nome
                                             f.cmdSalvar.PerformClick()
                                         End Sub}
        Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
        Passos(falhas, Function() Comando(Of frmCadastroFuncionarios)("100310", Function() Formularios.frmCadastroFuncionarios),
               Sub(f) Clique(f.navIncluir),
               Sub(f)
                   ' The active employees (the list's first status) searched by the name.
                   f.txtNome.Text = Nome
                   f.SimpleButton5.PerformClick()
                   listados = f.tbFuncionarios.Rows.Cast(Of DataRow).Select(Function(r) r("nome").ToString).ToArray
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal("ATIVO", Consultar("select s.descricao from func_cadastro c inner join func_status s on s.codigo=c.cod_status where c.nome=@pnome", "pnome", Nome))
        Assert.Equal({Nome}, listados)
    End Sub

End Class
