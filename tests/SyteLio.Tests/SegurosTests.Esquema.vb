' Edits the people item of the policy SEGURO 4 in the client's folder, adding a dependant, a
' beneficiary and an alteration. It then runs the client's lives query. acoes maps each form's
' type name to what is done when that form opens, and Rodar runs the folder action with that map.
' The search form's step is registered in Dentro before Passos fires the query command. The saved
' rows are read back, removed, and then compared.
Imports System.Data.SqlClient
Imports System.Reflection

Partial Public Class SegurosTests

    <Fact>
    Public Sub Pessoas_item_saves_a_dependant_beneficiary_and_alteration_and_the_lives_query_counts_them_by_sex()
        PropostasComItens()
        Dim falhas As New List(Of String)
        ' On the people policy's item: a dependant and a beneficiary, women picked by the sex list's FEMININO, and an alteration.
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmCapaProposta", Sub(f)
                                    DirectCast(f, frmCapaProposta).GridView1.FocusedRowHandle = 0
                                    ' The first item row is focused before it is changed, and
                                    ' cmdSair1 closes the cover afterwards.
                                    Acionar(f, "cmdAlterarItem", "cmdSair1")
                                End Sub},
            {"frmPessoas", Sub(f) Acionar(f, "NavBarItem1", "NavBarItem3", "NavBarItem7", "cmdSalvar")},
            {"frmDependenteBeneficiario", Sub(f)
                                              Dim pessoa = DirectCast(f, frmDependenteBeneficiario)
                                              With pessoa.DsSegurosPessoas.seg_itensdependente.Rows(0)
                                                  ' One handler serves both openings; stPessoas.tipo
                                                  ' "D" picks the dependant's name, any other value
                                                  ' the beneficiary's.
                                                  .Item("nome") = If(stPessoas.tipo = "D", "DEPENDENTE DO ESQUEMA", "BENEFICIÁRIA DO ESQUEMA")
                                                  .Item("nascimento") = New Date(1990, 5, 1)
                                              End With
                                              ' FEMININO's code is read from the people form's
                                              ' a_sexo table rather than written as a number. The
                                              ' assertion below expects it saved as 3.
                                              pessoa.LookUpEdit8.EditValue = Formularios.frmPessoas.dsSeguro.Tables("a_sexo").Select("descricao='FEMININO'")(0)("codigo")
                                              ' The pick reaches the record when the list loses the focus to the save button.
                                              pessoa.LookUpEdit8.DataBindings(0).WriteValue()
                                              pessoa.cmdSalvar.PerformClick()
                                          End Sub},
            {"frmPessoasAlteracoes", Sub(f)
                                         Dim alteracao = DirectCast(f, frmPessoasAlteracoes)
                                         alteracao.DsSegurosPessoas.seg_itensmovimento.Rows(0)("descricao") = "ALTERAÇÃO DO ESQUEMA"
                                         alteracao.cmdSalvar.PerformClick()
                                     End Sub}}
        Ui.Run(Sub() AbrirPasta())
        Rodar(Sub()
                  Dim grade = Formularios.frmPastas.GridView2
                  ' First throws if no row's descricaoseguro is SEGURO 4, ending this step.
                  grade.FocusedRowHandle = Enumerable.Range(0, grade.RowCount).First(Function(h) "SEGURO 4".Equals(grade.GetRowCellValue(h, "descricaoseguro")))
                  Formularios.frmPastas.cmdAlterarSeguro2.PerformClick()
              End Sub, acoes, falhas)
        ' Disposing the default instance makes the next use of frmPastas create a fresh one.
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        ' The lives query of the client: its dependants by sex.
        Dim dependentes As DataTable = Nothing
        Dentro("frmBuscarCadastro") = {Sub(f)
                                           Dim busca = DirectCast(f, frmBuscarCadastro)
                                           busca.ButtonEdit1.Text = Cliente
                                           ' The protected OnEditorButtonClick is invoked with the
                                           ' edit's first button, as if that button were clicked,
                                           ' so the search runs on the typed client.
                                           GetType(DevExpress.XtraEditors.ButtonEdit).GetMethod("OnEditorButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(busca.ButtonEdit1, {busca.ButtonEdit1.Properties.Buttons(0)})
                                           busca.GridView1.FocusedRowHandle = 0
                                           Clique(busca.navSelecionar)
                                       End Sub}
        Passos(falhas, Function() Comando(Of frmConsultaVidas)("400127", Function() Formularios.frmConsultaVidas),
               Sub(f)
                   CliqueCabecalho(f.fraCliente)
                   f.SimpleButton1.PerformClick()
                   ' A copy is kept, so the counts can be checked after the query form has gone.
                   dependentes = f.DsConsultas1.vidasfaixaetaria.Copy()
               End Sub)
        ' What was saved is read, then goes again: other tests print the shared policy.
        Dim salvos As New List(Of String)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            For Each tabela In {"seg_itensbeneficiario", "seg_itensdependente", "seg_itensmovimento"}
                ' For seg_itensmovimento the second column is the literal 0, giving "ALTERAÇÃO DO
                ' ESQUEMA|0". The first name in campos is also the column the like filter uses.
                Dim campos = If(tabela = "seg_itensmovimento", "descricao,0", "nome,codsexo")
                Using r = New SqlCommand("select " & campos & " from " & tabela & " where " & campos.Split(","c)(0) & " like '%DO ESQUEMA'", c).ExecuteReader()
                    While r.Read()
                        salvos.Add(r(0) & "|" & r(1))
                    End While
                End Using
                Call New SqlCommand("delete from " & tabela & " where " & campos.Split(","c)(0) & " like '%DO ESQUEMA'", c).ExecuteNonQuery()
            Next
        End Using
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        ' The expected order follows the table loop: beneficiary, dependant, alteration. Each
        ' table must hold exactly one matching row.
        Assert.Equal({"BENEFICIÁRIA DO ESQUEMA|3", "DEPENDENTE DO ESQUEMA|3", "ALTERAÇÃO DO ESQUEMA|0"}, salvos)
        ' The women picked as FEMININO are counted as such (other tests may give the client more dependants).
        Assert.True(CInt(dependentes.Compute("sum(feminino)", "")) >= 1)
    End Sub

End Class
