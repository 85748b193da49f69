Imports DevExpress.XtraBars

''' <summary>
''' The main window's ribbon, as the start leaves the window after a login with a client selected in its list:
''' every command, fired by its Tag, opens its job.
''' </summary>
Public Class RibbonTests

    ''' <summary>The help site and the support chat open browser addresses, which this machine has no browser for.</summary>
    Private Shared ReadOnly NoNavegador As String() = {"600190", "600195"}

    <Fact>
    Public Sub Every_ribbon_command_opens_its_job()
        AtrasDaLicenca()
        CriarCadastros()
        TelaInicialAposLogin(NomeCliente)
        ' The digital folder's commands find it set up, as the user sets it up first.
        PastaDigital()
        Dim falhas As New List(Of String)
        Dim etiquetas As New List(Of String)
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = False
                   For Each item As BarItem In Formularios.frmInicial.ribGeral.Items
                       If item.Tag IsNot Nothing AndAlso IsNumeric(item.Tag) AndAlso Not NoNavegador.Contains(item.Tag.ToString) Then
                           etiquetas.Add(item.Tag.ToString)
                       End If
                   Next
               End Sub)
        ' The settings screen shows the licence count from the licence row a licensed start has.
        ConfiguracoesTests.ComLicenca()
        Try
            For Each etiqueta In etiquetas.Distinct()
                Try
                    ' A command on the selected client finds it: otherwise the main window says none is selected.
                    Ui.Run(Sub()
                               Formularios.frmInicial.ribGeral.Items.First(Function(i) etiqueta.Equals(i.Tag)).PerformClick()
                           End Sub,
                           Function(f)
                               If TypeOf f Is frmMensagem AndAlso wc_mensagem_corpo.StartsWith("Selecione um cliente") Then falhas.Add(etiqueta & ": " & wc_mensagem_corpo)
                               Return True
                           End Function, seconds:=60)
                Catch ex As TimeoutException
                    falhas.Add(etiqueta & ": " & ex.Message)
                    Exit For
                Catch ex As Exception
                    falhas.Add(etiqueta & ": " & If(ex.InnerException, ex).Message)
                End Try
            Next
        Finally
            ExcluirRamo()
            ConfiguracoesTests.SemLicenca()
        End Try
        Assert.True(etiquetas.Count >= 150, "ribbon commands found: " & etiquetas.Count)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
    End Sub

End Class
