Partial Public Class ConfiguracoesTests

    <Fact>
    Public Sub Settings_saved_unchanged_keep_the_write_off_with_adjustment_off()
        AtrasDaLicenca()
        Dim falhas As New List(Of String)
        Dim escolha As String = ""
        Dim ajuste As Boolean
        Dim voltar = Guardar()
        ComLicenca()
        Try
            ' The Extras tab's choice for option 5, then the settings saved as they are.
            Dentro("frmConfiguracoes") = {Sub(f As frmConfiguracoes)
                                              Dim i = f.optBaixaAjuste.SelectedIndex
                                              If i >= 0 Then escolha = f.optBaixaAjuste.Properties.Items(i).Description
                                              f.cmdSalvar.PerformClick()
                                          End Sub}
            Dialogo(falhas, Sub() Comando("600100"))
            ajuste = stBaixaComissao.usarajuste
        Finally
            SemLicenca()
            voltar()
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal("Não", escolha)
        Assert.False(ajuste)
    End Sub

End Class
