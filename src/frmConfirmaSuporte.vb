''' <summary>
''' Registers the current computer with the server, but only after the frmAdmAutorun dialog and a
''' yes/no prompt both confirm, then sets the shared flag wl_confirma from the server's reply. On
''' load, the two labels show the global message text. The confirm button calls
''' frmComputadoresManutencao_Confirma through either webservicelocal or a web client, depending on
''' wc_tipoacesso. The cancel button clears stAdmAutorun.confirma and disposes the form.
''' </summary>
Public Class frmConfirmaSuporte
    Private Sub frmConfirmaSuporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = wc_mensagem_corpo
        LabelControl2.Text = wc_mensagem_titulo
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' The flag is reset before the modal dialog, so only a confirmation made during this
        ' ShowDialog lets the flow continue.
        stAdmAutorun.confirma = False
        frmAdmAutorun.ShowDialog()
        If stAdmAutorun.confirma Then
            stAdmAutorun.confirma = False
            If confirma("Computador", "Confirma inclusão deste computador ?", True) Then
                Dim vl_commit As Boolean = True
                Dim dtConsulta As New DataTable
                ' Access type "D" calls webservicelocal; any other value uses the client returned
                ' by criar_obj_web(0); both send the same four arguments.
                If wc_tipoacesso = "D" Then
                    Try
                        exibir_aguardando()
                        dtConsulta = webservicelocal.frmComputadoresManutencao_Confirma(wc_wregcliente,
                                                                                            stUsuario.maquina,
                                                                                            stUsuario.serie,
                                                                                            False)
                    Catch ex As Exception
                        ' Any exception turns into the generic connection message below; the
                        ' waiting indicator is closed in every case.
                        vl_commit = False
                    Finally
                        fechar_aguardando()
                    End Try
                Else
                    Try
                        exibir_aguardando()
                        Dim customWS As New webSyteLio.ServiceSoapClient
                        customWS = criar_obj_web(0)
                        dtConsulta = customWS.frmComputadoresManutencao_Confirma(wc_wregcliente,
                                                                                            stUsuario.maquina,
                                                                                            stUsuario.serie,
                                                                                            False)
                    Catch ex As Exception
                        vl_commit = False
                    Finally
                        fechar_aguardando()
                    End Try
                End If
                If Not vl_commit Then
                    mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Else
                    ' Only the first row is read; vf False means the server refused, and its text
                    ' comes from "mensagem".
                    If dtConsulta.Rows(0).Item("vf") = False Then
                        erro_comum(dtConsulta.Rows(0).Item("mensagem"))
                    Else
                        ' A codigo of 0 means the computer is accepted now, while any other code
                        ' means it is registered but still awaits authorization.
                        If dtConsulta.Rows(0).Item("codigo") = 0 Then
                            wl_confirma = True
                        Else
                            mensagem("Atenção!", "Computador foi cadastrado mas deve ser AUTORIZADO por um outro computador que tem acesso ao SyteLio, utilizando a senha de ADMINISTRADOR." &
                                 vbCrLf & "Nome do Computador: " & stUsuario.maquina)
                            wl_confirma = False
                        End If
                        ' The form closes only after a vf True reply; on connection failure or
                        ' refusal it stays open for another try.
                        Me.Dispose()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The flag is cleared so the caller sees no confirmation.
        stAdmAutorun.confirma = False
        Me.Dispose()
    End Sub
End Class
