Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar

''' <summary>
''' Opens a job's screen as the program does (its ribbon command, or its caller's code) as a window beside the
''' main one (a user setting), so it stays open; then clicks its links or buttons one by one, as a user does.
''' Each opens its form, which the harness answers and closes.
''' </summary>
Public Module Janelas

    ''' <summary>
    ''' Runs abrir, which opens the screen tela; clicks botoes on it; returns the forms seen. Exceptions go into
    ''' falhas, the text of the messages shown into mensagens. With manter the screen stays open for the forms
    ''' that read it; the caller closes it. agir acts on a form first, as the user does (False: it stays open).
    ''' </summary>
    Public Function Abrindo(ByVal abrir As Action, ByVal tela As String, ByVal botoes As String(), ByVal falhas As List(Of String),
                            ByVal mensagens As List(Of String), Optional ByVal selecionar As Action(Of Form) = Nothing, Optional ByVal manter As Boolean = False,
                            Optional ByVal agir As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim vistos As New List(Of String)
        Dim f As Form = Nothing
        Dim responder = Function(x As Form)
                            If TypeOf x Is frmMensagem OrElse TypeOf x Is frmConfirma Then mensagens.Add(x.GetType().Name & ": " & wc_mensagem_corpo)
                            Return agir Is Nothing OrElse agir(x)
                        End Function
        Try
            vistos.AddRange(Ui.Run(Sub()
                                       ' A screen another test left closed but not disposed (the harness closes, the user's Sair disposes) starts anew.
                                       Dim anterior = GetType(SyteLio.My.MyProject.MyForms).GetProperty(tela)
                                       If anterior IsNot Nothing Then DirectCast(anterior.GetValue(Formularios), Form).Dispose()
                                       stFormulario.janelassimultaneas = True
                                       abrir()
                                       f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.GetType().Name = tela AndAlso x.Visible)
                                   End Sub, responder, seconds:=60))
            If f Is Nothing Then
                falhas.Add(tela & " did not open")
                Return vistos
            End If
            If selecionar IsNot Nothing Then Ui.Run(Sub() selecionar(f))
            For Each nome In botoes
                Try
                    vistos.AddRange(Ui.Run(Sub()
                                               ' The designer's controls are Friend WithEvents properties.
                                               Dim botao As Object = f.GetType().GetProperty(nome, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(f)
                                               If TypeOf botao Is NavBarItem Then
                                                   DirectCast(botao, NavBarItem).Links(0).PerformClick()
                                               ElseIf TypeOf botao Is BarItem Then
                                                   DirectCast(botao, BarItem).PerformClick()
                                               Else
                                                   ' The user first brings the button's tab to the front.
                                                   Dim pai As Control = DirectCast(botao, Control).Parent
                                                   While pai IsNot Nothing
                                                       If TypeOf pai Is TabPage Then DirectCast(pai.Parent, TabControl).SelectedTab = DirectCast(pai, TabPage)
                                                       pai = pai.Parent
                                                   End While
                                                   DirectCast(botao, Button).PerformClick()
                                               End If
                                           End Sub, responder, seconds:=60))
                Catch ex As TimeoutException
                    Throw
                Catch ex As Exception
                    falhas.Add(tela & "." & nome & ": " & If(ex.InnerException, ex).ToString)
                End Try
            Next
        Catch ex As TimeoutException
            Throw
        Catch ex As Exception
            falhas.Add(tela & ": " & If(ex.InnerException, ex).ToString)
        Finally
            Ui.Run(Sub()
                       If f IsNot Nothing AndAlso Not f.IsDisposed AndAlso Not manter Then f.Dispose()
                       stFormulario.janelassimultaneas = False
                   End Sub)
        End Try
        Return vistos
    End Function

End Module
