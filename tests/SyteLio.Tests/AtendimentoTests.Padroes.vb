Partial Public Class AtendimentoTests

    <Fact>
    Public Sub Ticket_saved_with_its_subtype_cleared_is_listed_pending_and_its_subtype_can_be_given()
        AtrasDaLicenca()
        Dim descricao As String = "CHAMADO SEM SUBTIPO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim falhas As New List(Of String)
        Dim listado As String = ""
        Try
            ' A service ticket (ATENDIMENTO) saved from the ticket list with the subtype cleared.
            Dentro("frmChamadoTipoSelecionar") = {Sub(f As frmChamadoTipoSelecionar)
                                                      Dim tipos = DirectCast(f.ChtipoBindingSource.DataSource, DataTable)
                                                      f.GridView1.FocusedRowHandle = tipos.Rows.IndexOf(tipos.Select("codigo=1")(0))
                                                      Clique(f.navSelecionar)
                                                  End Sub}
            Dentro("frmChamadosIncluir") = {Sub(f As frmChamadosIncluir)
                                                f.LookUpEdit1.EditValue = Nothing
                                                f.RichTextBox1.Text = descricao
                                                f.cmdConfirma.PerformClick()
                                            End Sub}
            ' Listed after the save, then given the type's subtype.
            Dentro("frmChamadosAlterarSubtipo") = {Sub(f As frmChamadosAlterarSubtipo)
                                                       f.LookUpEdit2.EditValue = DirectCast(f.ChsubtipoBindingSource.DataSource, DataTable).Select("descricao='OUTROS'")(0)("codigo")
                                                       f.cmdConfirma.PerformClick()
                                                   End Sub}
            Passos(falhas, Function() Comando(Of frmChamados)("100270", Function() Formularios.frmChamados),
                   Sub(f) f.ribIncluir.PerformClick(),
                   Sub(f)
                       Dim linha = f.tbChamados.Select("descricao='" & descricao & "'")
                       If linha.Length = 0 Then Return
                       listado = linha(0)("status_descricao") & "|" & linha(0)("subtipo_descricao")
                       f.GridView1.FocusedRowHandle = f.GridView1.GetRowHandle(f.tbChamados.Rows.IndexOf(linha(0)))
                       f.ribAlterarTipo.PerformClick()
                   End Sub)
            listado &= "|" & Consultar("select s.descricao from ch_cabec c inner join ch_subtipo s on s.codigo=c.cod_subtipo where c.descricao=@pdescricao", "pdescricao", descricao)
        Finally
            Consultar("delete from ch_movimento where cod_chamado in (select codigo from ch_cabec where descricao=@pdescricao); delete from ch_cabec where descricao=@pdescricao", "pdescricao", descricao)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal("PENDENTE|NÃO INFORMADO|OUTROS", listado)
    End Sub

End Class
