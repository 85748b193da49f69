Imports DevExpress.XtraBars

''' <summary>The main window's ribbon: every command, fired by its Tag, opens its job.</summary>
Public Class RibbonTests

    ''' <summary>The help site and the support chat open browser addresses, which this machine has no browser for.</summary>
    Private Shared ReadOnly NoNavegador As String() = {"600190", "600195"}

    ''' <summary>
    ''' The settings screen shows the licence count from the licence row (controle.registro), which only
    ''' licence activation writes; behind the licence there is none, so it stops at its first read.
    ''' </summary>
    Private Shared ReadOnly SemLicenca As String() = {"600100"}

    <Fact>
    Public Sub Every_ribbon_command_opens_its_job()
        AtrasDaLicenca()
        CriarCadastros()
        Dim falhas As New List(Of String)
        Dim etiquetas As New List(Of String)
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = False
                   Formularios.frmInicial.filtrar_clientes(1, NomeCliente, 0, Today, Today)
                   For Each item As BarItem In Formularios.frmInicial.ribGeral.Items
                       If item.Tag IsNot Nothing AndAlso IsNumeric(item.Tag) AndAlso Not NoNavegador.Contains(item.Tag.ToString) Then
                           etiquetas.Add(item.Tag.ToString)
                       End If
                   Next
               End Sub)
        Try
            For Each etiqueta In etiquetas.Distinct().Except(SemLicenca)
                Try
                    Ui.Run(Sub()
                               Dim item = Formularios.frmInicial.ribGeral.Items.First(Function(i) etiqueta.Equals(i.Tag))
                               item.PerformClick()
                           End Sub, seconds:=60)
                Catch ex As TimeoutException
                    falhas.Add(etiqueta & ": " & ex.Message)
                    Exit For
                Catch ex As Exception
                    falhas.Add(etiqueta & ": " & If(ex.InnerException, ex).Message)
                End Try
            Next
        Finally
            ExcluirRamo()
        End Try
        Assert.True(etiquetas.Count >= 150, "ribbon commands found: " & etiquetas.Count)
        Assert.Empty(falhas)
    End Sub

End Class
