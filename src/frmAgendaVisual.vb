''' <summary>
''' Lets the user choose the scheduler view type, showing the stored choice on load and, on confirm,
''' sending it to the server (the local service when the access type is "D", otherwise a SOAP
''' client), then updating the cached access row and the main form's scheduler view.
''' </summary>
Public Class frmAgendaVisual
    Private Sub frmAgendaVisual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RadioGroup1.EditValue = frmInicial.dsAcesso.Tables("retorno").Rows(0).Item("agenda_visual")
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Stays True unless the server call throws, so connection failures are told apart from the
        ' server's own rejection checked below.
        Dim wvf As Boolean = True
        Dim wtb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtb = webservicelocal.frmAgenda_definirvisual(wc_wregcliente, stUsuario.codigo, RadioGroup1.EditValue)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsytelio As New webSyteLio.ServiceSoapClient
                wsytelio = criar_obj_web(0)
                wtb = wsytelio.frmAgenda_definirvisual(wc_wregcliente, stUsuario.codigo, RadioGroup1.EditValue)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The returned first row carries the outcome: vf False means the server refused, with its
        ' text in mensagem.
        If wtb.Rows(0).Item("vf") = False Then
            erro_comum(wtb.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        frmInicial.dsAcesso.Tables("retorno").Rows(0).Item("agenda_visual") = RadioGroup1.EditValue
        ' Marks the edited row as unchanged so the cached choice counts as committed.
        frmInicial.dsAcesso.Tables("retorno").AcceptChanges()
        frmInicial.SchedulerControl1.ActiveViewType = RadioGroup1.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without sending or changing anything.
        Me.Dispose()
    End Sub
End Class
