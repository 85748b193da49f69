''' <summary>The .mdb migration screens: Mono has no OleDb, so each reports it in its error box and closes, and the program stays up.</summary>
Public Class MigracaoTests

    <Fact>
    Public Sub Each_migration_reports_that_Access_files_cannot_be_read_here_and_the_program_stays_up()
        AtrasDaLicenca()
        Dim vistos As New List(Of String)
        Dim mensagens As New List(Of String)
        ' The migration command asks which migration; the user picks each in turn.
        For Each opcao In {"cmdClientes", "cmdComissao", "cmdPagar", "cmdFuso"}
            vistos.AddRange(Ui.Run(Sub() Comando("600210"),
                                   Function(f)
                                       If TypeOf f Is frmMigrarSegFlexTipo Then
                                           Dim tipo = DirectCast(f, frmMigrarSegFlexTipo)
                                           f.BeginInvoke(Sub() DirectCast(tipo.GetType().GetProperty(opcao, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(tipo), DevExpress.XtraBars.BarItem).PerformClick())
                                           Return False
                                       End If
                                       If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                                       Return True
                                   End Function, erroEsperado:=True))
        Next
        ' The one-off repair of digital files, which nothing opens, reads an .mdb too.
        vistos.AddRange(Ui.Run(Sub() Formularios.frmDigitalPagarCorrecao.ShowDialog(),
                               Function(f)
                                   If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                                   Return True
                               End Function, erroEsperado:=True))
        ' The program still answers.
        Assert.Equal({"frmCores"}, Ui.Run(Sub() Comando("600125")))
        ' Each Access migration closes itself before it shows; the time-zone fix reads no Access file and opens.
        Assert.Contains("frmMigrarSegFlexFuso", vistos)
        Assert.Equal(4, mensagens.Where(Function(m) m.Contains("OleDb")).Count())
    End Sub

End Class
