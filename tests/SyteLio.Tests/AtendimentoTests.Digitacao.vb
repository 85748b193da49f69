' Checks that an e-mail typed into an existing employee's record and saved at once, with the focus
' still in the field, reaches func_cadastro. The employee is created through the record's own
' web-service load and save when missing. The list form then searches it by name and opens its
' change command.
Partial Public Class AtendimentoTests

    <Fact>
    Public Sub Employee_field_typed_and_saved_without_leaving_it_is_saved()
        AtrasDaLicenca()
        Const Nome As String = "FUNCIONÁRIO DA DIGITAÇÃO"
        ' The employee, active, as the program's save gives it.
        If Consultar("select count(*) from func_cadastro where nome=@pnome", "pnome", Nome) = 0 Then
            Dim ficha = webservicelocal.frmFichaFuncionario_carregarficha(wc_wregcliente, 0).Tables("func_cadastro")
            ficha.Rows.Add(ficha.NewRow())
            ficha.Rows(0)("nome") = Nome
            ficha.Rows(0)("cod_status") = Consultar("select codigo from func_status where descricao='ATIVO'")
            Assert.True(webservicelocal.frmFichaFuncionario_Salvar(wc_wregcliente, 0, ficha).Rows(0)("vf"))
        End If
        ' The random six-character part makes the e-mail differ on each run, so the final equality
        ' passes only if this run's save wrote it.
        Dim email = "digitado" & Guid.NewGuid().ToString("N").Substring(0, 6) & "@corretora.com.br"
        Dim falhas As New List(Of String)
        ' The user types the e-mail and saves at once: the focus never leaves the field.
        Dentro("frmFichaFuncionario") = {Sub(f As frmFichaFuncionario)
                                             f.txtEmail.Text = email
                                             f.cmdSalvar.PerformClick()
                                         End Sub}
        Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
        Passos(falhas, Function() Comando(Of frmCadastroFuncionarios)("100310", Function() Formularios.frmCadastroFuncionarios),
               Sub(f)
                   f.txtNome.Text = Nome
                   f.SimpleButton5.PerformClick()
                   Clique(f.navAlterar)
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal(email, Consultar("select email from func_cadastro where nome=@pnome", "pnome", Nome).ToString)
    End Sub

End Class
