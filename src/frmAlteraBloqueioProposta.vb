''' <summary>
''' Lets the user change the bloqueio flag of a proposal selected in frmPastas. On load it reads the
''' selected row's chave and bloqueio, from tbArquivoDeSeguros when the first tab is active and from
''' tbHistoricoPropostas otherwise, and shows the flag in RadioGroup1. Confirm sends the new value
''' to the web service. Only when the reply's vf is true does it write the value back into the local
''' rows and close the form. Cancel closes the form without changes.
''' </summary>
Public Class frmAlteraBloqueioProposta

    ''' <summary>
    ''' Key and flag captured at load; Confirm compares against and sends them.
    ''' </summary>
    Dim wl_statusatual As Boolean
    Dim wn_chaveproposta As Integer
    Private Sub frmAlteraBloqueioProposta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If frmPastas.XtraTabControl1.SelectedTabPageIndex = 0 Then
            With frmPastas.tbArquivoDeSeguros.Rows(wn_linhadev(frmPastas.GridView2))
                wn_chaveproposta = .Item("chave")
                wl_statusatual = .Item("bloqueio")
            End With
        Else
            With frmPastas.tbHistoricoPropostas.Rows(wn_linhadev(frmPastas.GridView3))
                wn_chaveproposta = .Item("chave")
                wl_statusatual = .Item("bloqueio")
            End With
        End If
        RadioGroup1.EditValue = wl_statusatual
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' An unchanged choice closes the form without calling the server.
        If RadioGroup1.EditValue = wl_statusatual Then
            Me.Dispose()
            Exit Sub
        End If

        Dim wl_retorno As Boolean = True
        Dim tb As New DataTable

        ' "D" uses webservicelocal; any other access type uses a SOAP client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tb = webservicelocal.frmAlteraBloqueioProposta_Confirma(wc_wregcliente, wn_chaveproposta, RadioGroup1.EditValue)
            Catch ex As Exception
                wl_retorno = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim myWebservice As New webSyteLio.ServiceSoapClient
                myWebservice = criar_obj_web(0)
                tb = myWebservice.frmAlteraBloqueioProposta_Confirma(wc_wregcliente, wn_chaveproposta, RadioGroup1.EditValue)
            Catch ex As Exception
                wl_retorno = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        ' Any exception in either branch lands here, and the form stays open.
        If Not wl_retorno Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries vf and mensagem; a false vf shows the message and leaves
        ' the local rows untouched.
        If tb.Rows(0).Item("vf") = False Then
            Call erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The row is found again from the current tab and grid selection, not from
        ' wn_chaveproposta.
        If frmPastas.XtraTabControl1.SelectedTabPageIndex = 0 Then
            With frmPastas.tbArquivoDeSeguros.Rows(wn_linhadev(frmPastas.GridView2))
                .Item("bloqueio") = RadioGroup1.EditValue
                .AcceptChanges()
            End With
        Else
            With frmPastas.tbHistoricoPropostas.Rows(wn_linhadev(frmPastas.GridView3))
                .Item("bloqueio") = RadioGroup1.EditValue
                .AcceptChanges()
                ' A history row marked atual also updates the first tbArquivoDeSeguros row with
                ' the same chave.
                If .Item("atual") Then
                    Dim i As Integer
                    For i = 0 To frmPastas.tbArquivoDeSeguros.Rows.Count - 1 Step 1
                        If .Item("chave") = frmPastas.tbArquivoDeSeguros.Rows(i).Item("chave") Then
                            frmPastas.tbArquivoDeSeguros.Rows(i).Item("bloqueio") = RadioGroup1.EditValue
                            frmPastas.tbArquivoDeSeguros.AcceptChanges()
                            Exit For
                        End If
                    Next
                End If
            End With
        End If

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
