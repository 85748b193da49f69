Partial Public Class ClientesTests

    <Fact>
    Public Sub New_client_after_a_profession_quick_added_in_the_record_takes_no_profession()
        AtrasDaLicenca()
        Dim profissao As String = "PROFISSÃO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim falhas As New List(Of String)
        Dim nova As String = ""
        Try
            ' A new client's record: a profession added with the Incluir button of its Profissão box, the record left unsaved.
            Dentro("frmClientes") = {Sub(f As frmClientes) CliqueCabecalho(f.GroupControl19)}
            Dentro("frmCadastroPadraoExterno") = {Sub(f As frmCadastroPadraoExterno)
                                                      f.txtDescricao.Text = profissao
                                                      f.cmdConfirma.PerformClick()
                                                  End Sub}
            Dialogo(falhas, Sub() Comando("100240"))
            ' The next new client's record.
            Dentro("frmClientes") = {Sub(f As frmClientes) nova = f.LookUpEdit4.Text}
            Dialogo(falhas, Sub() Comando("100240"))
        Finally
            Consultar("delete from a_profissao where descricao=@pdescricao", "pdescricao", profissao)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal("NÃO INFORMADA", nova)
    End Sub

End Class
