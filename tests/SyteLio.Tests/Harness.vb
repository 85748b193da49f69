Imports System.Threading

''' <summary>
''' Runs the program's code as its own start does: on one STA thread with a message loop, in a data folder
''' as working folder. The program's modal windows are answered by a timer on that thread, which records
''' each form it sees and closes it (or lets the test act on it first).
''' </summary>
Public Module Ui

    Public Function Run(ByVal body As Action, Optional ByVal answer As Func(Of Form, Boolean) = Nothing, Optional ByVal seconds As Integer = 120) As List(Of String)
        Dim seen As New List(Of String)
        Dim erro As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim handled As New HashSet(Of Form)
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 150}
                                AddHandler timer.Tick, Sub()
                                                           For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                               If f.Visible AndAlso f.Modal AndAlso Not handled.Contains(f) Then
                                                                   handled.Add(f)
                                                                   seen.Add(f.GetType().Name)
                                                                   Dim fechar As Boolean = True
                                                                   Try
                                                                       If answer IsNot Nothing Then fechar = answer(f)
                                                                   Catch ex As Exception
                                                                       If erro Is Nothing Then erro = ex
                                                                   End Try
                                                                   If fechar AndAlso Not f.IsDisposed Then f.Close()
                                                               End If
                                                           Next
                                                       End Sub
                                timer.Start()
                                Try
                                    body()
                                Catch ex As Exception
                                    If erro Is Nothing Then erro = ex
                                Finally
                                    timer.Stop()
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(seconds * 1000) Then Throw New TimeoutException("The program's code did not return; forms seen: " & String.Join(", ", seen))
        If erro IsNot Nothing Then Throw New Exception("Forms seen: " & String.Join(", ", seen), erro)
        Return seen
    End Function

    ''' <summary>A new, empty data folder made the working folder, with the folders the program writes into.</summary>
    Public Function NewDataFolder() As String
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "sytelio-" & Guid.NewGuid().ToString("N"))
        For Each sub_ In {"", "XML", "Temp", "tempdigital"}
            Directory.CreateDirectory(Path.Combine(pasta, sub_))
        Next
        Directory.SetCurrentDirectory(pasta)
        Return pasta
    End Function

End Module
