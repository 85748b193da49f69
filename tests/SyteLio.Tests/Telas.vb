Imports DevExpress.XtraNavBar

''' <summary>
''' Opens a job's form as a window beside the main one (the user setting janelassimultaneas) and takes each
''' of its steps, a click of its buttons, in its own run: the forms a step opens are answered and closed, an
''' exception a step raises is kept as a failure and the next step goes on.
''' </summary>
Public Module Telas

    ''' <summary>The messages the program showed (frmMensagem, frmConfirma), with their text.</summary>
    Public Mensagens As New List(Of String)

    ''' <summary>Steps to take in a form a step opens as a dialog, by the form's type name; the form is closed after them.</summary>
    Public Dentro As New Dictionary(Of String, Action(Of Form)())

    Private falhasDentro As New List(Of String)

    ''' <summary>Set when the program's thread did not come back: no later run can start.</summary>
    Private preso As String

    ''' <summary>Records the text of each message the program shows, takes the steps given for a dialog and closes every form, as the harness does.</summary>
    Public Function Responder(ByVal f As Form) As Boolean
        If TypeOf f Is frmMensagem OrElse TypeOf f Is frmConfirma Then Mensagens.Add(f.GetType().Name & ": " & wc_mensagem_corpo)
        Dim passos As Action(Of Form)() = Nothing
        If Not Dentro.TryGetValue(f.GetType().Name, passos) Then Return True
        f.BeginInvoke(Sub()
                          For i As Integer = 0 To passos.Length - 1
                              Try
                                  If Not f.IsDisposed Then passos(i)(f)
                              Catch ex As Exception
                                  falhasDentro.Add(f.GetType().Name & " step " & (i + 1) & ": " & Falha(ex))
                              End Try
                          Next
                          If Not f.IsDisposed Then f.Close()
                      End Sub)
        Return False
    End Function

    ''' <summary>Opens the form with abrir, runs each step on it and closes it; returns the forms the steps opened.</summary>
    Public Function Passos(Of T As Form)(ByVal falhas As List(Of String), ByVal abrir As Func(Of T), ByVal ParamArray acoes As Action(Of T)()) As List(Of String)
        Dim vistos As New List(Of String)
        Dim f As T = Nothing
        If preso IsNot Nothing Then
            falhas.Add(GetType(T).Name & ": not opened, " & preso)
            Return vistos
        End If
        Try
            Ui.Run(Sub()
                       stFormulario.janelassimultaneas = True
                       f = abrir()
                   End Sub, AddressOf Responder, 60)
        Catch ex As Exception
            If TypeOf ex Is TimeoutException Then preso = "the program's thread is stuck opening " & GetType(T).Name
            falhas.Add(GetType(T).Name & ": " & Falha(ex))
            Dentro.Clear()
            Return vistos
        End Try
        For i As Integer = 0 To acoes.Length - 1
            Dim passo = acoes(i)
            Dim abertos As New List(Of String)
            Try
                vistos.AddRange(Ui.Run(Sub()
                                           Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
                                           passo(f)
                                           ' Windows the step left open beside it (previews, records) count as opened too.
                                           For Each novo In Application.OpenForms.Cast(Of Form)().Except(antes).ToList()
                                               abertos.Add(novo.GetType().Name)
                                               novo.Close()
                                           Next
                                       End Sub, AddressOf Responder, 60))
            Catch ex As TimeoutException
                falhas.Add(GetType(T).Name & " step " & (i + 1) & ": " & ex.Message)
                preso = "the program's thread is stuck in " & GetType(T).Name & " step " & (i + 1)
                Dentro.Clear()
                Return vistos
            Catch ex As Exception
                falhas.Add(GetType(T).Name & " step " & (i + 1) & ": " & Falha(ex))
            End Try
            vistos.AddRange(abertos)
            falhas.AddRange(falhasDentro)
            falhasDentro.Clear()
        Next
        Ui.Run(Sub()
                   If Not f.IsDisposed Then f.Close()
                   ' A form a failed step left disabled ignores Close.
                   If Not f.IsDisposed Then f.Dispose()
                   stFormulario.janelassimultaneas = False
               End Sub)
        Dentro.Clear()
        Return vistos
    End Function

    ''' <summary>Runs body (which opens a dialog of the program) answering as Passos does; the steps given in Dentro are taken in that dialog.</summary>
    Public Function Dialogo(ByVal falhas As List(Of String), ByVal body As Action) As List(Of String)
        Dim vistos As New List(Of String)
        If preso IsNot Nothing Then
            falhas.Add("not run, " & preso)
            Return vistos
        End If
        Try
            vistos = Ui.Run(body, AddressOf Responder, 60)
        Catch ex As TimeoutException
            falhas.Add(ex.Message)
            preso = "the program's thread is stuck (" & ex.Message & ")"
        Catch ex As Exception
            falhas.Add(Falha(ex))
        End Try
        falhas.AddRange(falhasDentro)
        falhasDentro.Clear()
        Dentro.Clear()
        Return vistos
    End Function

    ''' <summary>The digital folder set up once as the user does it (command 600120): a folder of the data folder as the server's and the local one (one machine).</summary>
    Public Sub PastaDigital()
        Dim pasta As String = Path.Combine(PastaComBanco(), "digital")
        If Directory.Exists(pasta) Then Return
        Directory.CreateDirectory(pasta)
        Ui.Run(Sub() Comando(Of Form)("600120", Function() Nothing),
               Function(f)
                   If TypeOf f Is frmDigitalPastas Then
                       Dim pastas = DirectCast(f, frmDigitalPastas)
                       pastas.txtServidor.Text = pasta
                       pastas.txtLocal.Text = pasta
                       Clicar(pastas.cmdConfirma)
                       Return False
                   End If
                   Return True
               End Function)
    End Sub

    ''' <summary>A click on a button of the main window, which the tests never show (PerformClick needs a shown button).</summary>
    Public Sub Clicado(ByVal botao As Control, Optional ByVal evento As String = "OnClick")
        GetType(Control).GetMethod(evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(botao, {EventArgs.Empty})
    End Sub

    ''' <summary>A click on the first button of a group's caption bar.</summary>
    Public Sub CliqueCabecalho(ByVal grupo As DevExpress.XtraEditors.GroupControl)
        GetType(DevExpress.XtraEditors.GroupControl).GetMethod("PerformButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grupo, {grupo.CustomHeaderButtons(0)})
    End Sub

    ''' <summary>A click on the item's link in its navigation bar.</summary>
    Public Sub Clique(ByVal item As NavBarItem)
        item.Links.First().PerformClick()
    End Sub

    ''' <summary>The exception the program's code raised, with where it was raised.</summary>
    Public Function Falha(ByVal ex As Exception) As String
        Dim causa = If(ex.InnerException, ex)
        While TypeOf causa Is Reflection.TargetInvocationException AndAlso causa.InnerException IsNot Nothing
            causa = causa.InnerException
        End While
        If causa.StackTrace Is Nothing Then Return causa.GetType().Name & ": " & causa.Message
        Return causa.GetType().Name & ": " & causa.Message & " " & String.Join(" ", causa.StackTrace.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.Contains("SyteLio.") AndAlso Not l.Contains("SyteLio.Tests")).Take(3).Select(Function(l) l.Trim()))
    End Function

End Module
