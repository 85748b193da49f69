Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: Brasileiro>
<Assembly: Arrumado>

''' <summary>
''' Each test runs in the Brazilian (pt-BR) culture of the user's machine, from before its code is compiled: the
''' program's modules, which the runtime may set up then, make their tables in that culture (they read "45000,00"
''' as 45000, as on that machine).
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public Class BrasileiroAttribute
    Inherits Sdk.BeforeAfterTestAttribute

    Public Overrides Sub Before(ByVal metodo As Reflection.MethodInfo)
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
    End Sub

End Class

''' <summary>
''' After each test, also one that failed half-way, what it left of the program's windows goes: the next test finds none
''' open and none closed but not disposed (the program's default instances: one loaded again adds its columns again).
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public Class ArrumadoAttribute
    Inherits Sdk.BeforeAfterTestAttribute

    Public Overrides Sub After(ByVal metodo As Reflection.MethodInfo)
        Ui.Arrumar()
        Telas.Dentro.Clear()
    End Sub

End Class

''' <summary>
''' Runs the program's code as its own start does: on one STA thread with a message loop (the program's
''' default form instances belong to that thread), in a data folder as working folder. The program's modal
''' windows are answered by a timer on that thread, which records each form it sees and closes it (or lets
''' the test act on it first); exceptions its forms raise are recorded too.
''' </summary>
Public Module Ui

    Private programa As Thread
    Private alvo As Control
    Private responder As Func(Of Form, Boolean)
    Private vistos As List(Of String)
    Private tratados As HashSet(Of Form)
    Private erro As Exception
    Private comErro As Boolean
    Private ultimo As ManualResetEvent

    Private Sub Iniciar()
        If programa IsNot Nothing Then Return
        Dim pronto As New ManualResetEvent(False)
        programa = New Thread(Sub()
                                  Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
                                  Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                  AddHandler Application.ThreadException, Sub(s, e)
                                                                              If erro Is Nothing Then erro = e.Exception
                                                                          End Sub
                                  ' As the program's start (My.MyApplication) sets it: no window synchronization context.
                                  WindowsFormsSynchronizationContext.AutoInstall = False
                                  alvo = New Control()
                                  alvo.CreateControl()
                                  Dim timer As New System.Windows.Forms.Timer With {.Interval = 150}
                                  AddHandler timer.Tick, AddressOf Vigiar
                                  timer.Start()
                                  pronto.Set()
                                  Application.Run()
                              End Sub) With {.IsBackground = True}
        programa.SetApartmentState(ApartmentState.STA)
        programa.Start()
        pronto.WaitOne()
    End Sub

    Private Sub Vigiar(sender As Object, e As EventArgs)
        If vistos Is Nothing Then Return
        tratados.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' A dialog that opens another one while loading is disabled under it, and answered once it is back.
            If f.Visible AndAlso f.Modal AndAlso f.Enabled AndAlso Not tratados.Contains(f) Then
                Dim forma As Form = f
                tratados.Add(forma)
                ' A form closed and shown again (the same default instance) is answered again, also when both
                ' happen between two ticks.
                Dim oculto As EventHandler = Nothing
                oculto = Sub(s, a)
                             If forma.Visible Then Return
                             tratados.Remove(forma)
                             RemoveHandler forma.VisibleChanged, oculto
                         End Sub
                AddHandler forma.VisibleChanged, oculto
                vistos.Add(f.GetType().Name)
                ' The program's error box (erro_comum) fails the run unless the test expects it.
                If TypeOf f Is frmMensagem AndAlso DirectCast(f, frmMensagem).LabelControl2.Text = "Erro" AndAlso Not comErro AndAlso erro Is Nothing Then
                    erro = New Exception("The program showed its error box: " & DirectCast(f, frmMensagem).LabelControl1.Text)
                End If
                Dim fechar As Boolean = True
                Try
                    If responder IsNot Nothing Then fechar = responder(f)
                Catch ex As Exception
                    If erro Is Nothing Then erro = ex
                End Try
                If fechar AndAlso Not f.IsDisposed Then f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs body on the program's thread; answer acts on each modal form (True: then close it). The program's
    ''' error box fails the run unless erroEsperado says the test expects it.
    ''' </summary>
    Public Function Run(ByVal body As Action, Optional ByVal answer As Func(Of Form, Boolean) = Nothing, Optional ByVal seconds As Integer = 120, Optional ByVal erroEsperado As Boolean = False) As List(Of String)
        Iniciar()
        ' The program runs on a Brazilian (pt-BR) machine: its screens write dates as "31/12/2050" text. The test's
        ' culture flows into the program's thread with each call.
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Dim fim As New ManualResetEvent(False)
        ultimo = fim
        Dim lista As New List(Of String)
        ' A program thread still stuck in an earlier run's code fails this run instead of hanging it.
        Dim preparado = alvo.BeginInvoke(Sub()
                                             responder = answer
                                             vistos = lista
                                             tratados = New HashSet(Of Form)
                                             erro = Nothing
                                             comErro = erroEsperado
                                         End Sub)
        If Not preparado.AsyncWaitHandle.WaitOne(seconds * 1000) Then Throw New TimeoutException("The program's thread is still stuck in an earlier run's code.")
        alvo.BeginInvoke(Sub()
                             Try
                                 body()
                             Catch ex As Exception
                                 If erro Is Nothing Then erro = ex
                             Finally
                                 fim.Set()
                             End Try
                         End Sub)
        If Not fim.WaitOne(seconds * 1000) Then Throw New TimeoutException("The program's code did not return; forms seen: " & String.Join(", ", lista))
        Dim falha As Exception = Nothing
        alvo.Invoke(Sub()
                        falha = erro
                        vistos = Nothing
                    End Sub)
        If falha IsNot Nothing Then Throw New Exception("Forms seen: " & String.Join(", ", lista), falha)
        Return lista
    End Function

    ''' <summary>Disposes the program's windows left open and its default instances left closed, all but the main window; not while an earlier run's code is still in a dialog.</summary>
    Public Sub Arrumar()
        If programa Is Nothing OrElse Not ultimo.WaitOne(0) Then Return
        Try
            Run(Sub()
                    Dim instancias = GetType(SyteLio.My.MyProject.MyForms).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).
                                         Select(Function(c) TryCast(c.GetValue(Formularios), Form))
                    For Each f In Application.OpenForms.Cast(Of Form)().Concat(instancias).ToList()
                        If f IsNot Nothing AndAlso Not TypeOf f Is frmInicial AndAlso Not f.IsDisposed AndAlso Not (f.Modal AndAlso f.Visible) Then f.Dispose()
                    Next
                End Sub, seconds:=20)
        Catch ex As TimeoutException
            ' The program's thread is stuck: the next test's run says so.
        End Try
    End Sub

    ''' <summary>Clicks a button of a form the answer is acting on, after the answer returns.</summary>
    Public Sub Clicar(ByVal botao As Control, Optional ByVal depois As Action = Nothing)
        botao.BeginInvoke(Sub()
                              DirectCast(botao, Button).PerformClick()
                              If depois IsNot Nothing Then depois()
                          End Sub)
    End Sub

    ''' <summary>A new, empty data folder made the working folder, with the folders the program writes into.</summary>
    Public Function NewDataFolder() As String
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "sytelio-" & Guid.NewGuid().ToString("N"))
        For Each subpasta In {"", "XML", "Temp", "tempdigital"}
            Directory.CreateDirectory(Path.Combine(pasta, subpasta))
        Next
        Directory.SetCurrentDirectory(pasta)
        Return pasta
    End Function

End Module
