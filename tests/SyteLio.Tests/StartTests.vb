''' <summary>The program's start: frmInicial's own code on a data folder.</summary>
Public Class StartTests

    <Fact>
    Public Sub Start_without_parametros_asks_for_the_connection()
        NewDataFolder()
        ' Starts True, so a False result can only come from carrega_parametros_locais on the new
        ' data folder.
        Dim resultado As Boolean = True
        Dim vistos = Ui.Run(Sub()
                                Dim inicial As New frmInicial
                                resultado = inicial.carrega_parametros_locais()
                            End Sub)
        Assert.Contains("frmConfiguraConexao", vistos)
        Assert.False(resultado)
    End Sub

End Class
