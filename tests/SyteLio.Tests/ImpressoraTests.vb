Imports System.Data.SqlClient
Imports UglyToad.PdfPig

''' <summary>
''' Printing as a user does it here: to the virtual PDF printer (cups-pdf, the default printer .ci/run sets up),
''' which writes each job as a PDF in the user's PDF folder. Each job prints, and its PDF holds what it printed.
''' </summary>
Public Class ImpressoraTests

    ''' <summary>Where cups-pdf writes the jobs of the user running the tests (its Out setting, ~/PDF).</summary>
    Private Shared ReadOnly PastaPdf As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>The text without its spaces and line breaks (how a PDF spaces its words is its own).</summary>
    Private Shared Function Sem(ByVal texto As String) As String
        Return New String(texto.Where(Function(c) Not Char.IsWhiteSpace(c)).ToArray())
    End Function

    ''' <summary>Runs imprimir; returns the text (spaces left out) of the PDFs it printed, once as many as expected came out.</summary>
    Private Shared Function Impresso(ByVal imprimir As Action, Optional ByVal esperados As Integer = 1) As String
        Directory.CreateDirectory(PastaPdf)
        Dim antes = Directory.GetFiles(PastaPdf, "*.pdf")
        imprimir()
        Dim textos As New List(Of String)
        For i As Integer = 1 To 120
            textos.Clear()
            Try
                For Each arquivo In Directory.GetFiles(PastaPdf, "*.pdf").Except(antes)
                    Using doc = PdfDocument.Open(arquivo)
                        textos.Add(String.Concat(doc.GetPages().Select(Function(p) p.Text)))
                    End Using
                Next
                If textos.Count >= esperados Then Exit For
            Catch ex As Exception
                ' A PDF the printer is still writing.
            End Try
            Threading.Thread.Sleep(500)
        Next
        Return Sem(String.Join(vbLf, textos))
    End Function

    ''' <summary>Answers the printer dialog with OK, on the printer it offers (the default one); other forms as Telas does.</summary>
    Private Shared Function NaImpressora(ByVal f As Form) As Boolean
        If f.GetType().DeclaringType Is GetType(CommonDialog) Then
            Clicar(DirectCast(f.AcceptButton, Button))
            Return False
        End If
        Return Responder(f)
    End Function

    ''' <summary>Prints the print preview the job left open with its print button (through the printer dialog) and closes it.</summary>
    Private Shared Function ImprimirPrevia() As List(Of String)
        Return Ui.Run(Sub()
                          Dim previa = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.GetType().Name = "PrintPreviewWindow")
                          previa.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().First(Function(b) b.Text = "Imprimir...").PerformClick()
                          previa.Close()
                      End Sub, AddressOf NaImpressora)
    End Function

    Private Shared Sub Executar(ByVal texto As String, ByVal ParamArray parametros() As Object)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand(texto, c)
            For i As Integer = 0 To parametros.Length - 1 Step 2
                cmd.Parameters.AddWithValue(parametros(i).ToString, parametros(i + 1))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub Agenda_print_preview_prints_the_appointments()
        AtrasDaLicenca()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' Two appointments of the user today, as the agenda saves them.
        For Each hora In {10, 15}
            Executar("insert into appointments (subject,resourceid,startdate,enddate,allday,type,status,label,location,description) values (@psubject,@pusuario,@pinicio,@pfim,0,0,0,0,'','')",
                     "psubject", "VISITA " & hora & " " & marca, "pusuario", stUsuario.codigo, "pinicio", Today.AddHours(hora), "pfim", Today.AddHours(hora + 1))
        Next
        ' The login's agenda: the user's own.
        Ui.Run(Sub()
                   Formularios.frmInicial.dsAcesso = webservicelocal.frmPrincipal_validar_usuario_acesso(wc_wregcliente, stLogin.usuario, stUsuario.maquina, False)
                   Formularios.frmInicial.carregar_agenda_uso_atual()
               End Sub)
        Dim vistos As New List(Of String)
        ' The agenda's options, "Imprimir": its print preview, printed.
        Dim texto = Impresso(Sub()
                                 vistos.AddRange(Ui.Run(Sub() Clicado(Formularios.frmInicial.cmdOpcoesAgenda),
                                                        Function(f)
                                                            If TypeOf f Is frmAgendaOpcoes Then Clique(DirectCast(f, frmAgendaOpcoes).navImprimir)
                                                            Return NaImpressora(f)
                                                        End Function))
                                 vistos.AddRange(ImprimirPrevia())
                             End Sub)
        Assert.True(texto.Contains(Sem("10:00 VISITA 10 " & marca)) AndAlso texto.Contains(Sem("15:00 VISITA 15 " & marca)), texto & vbLf & String.Join(", ", vistos) & vbLf & String.Join(vbLf, Mensagens))
    End Sub

End Class
