''' <summary>
''' Registers a license for this installation from a customer code, a registration number and a
''' license number. consiste_campos checks the fields and then looks the license up on the admin web
''' service, keeping the row in tbLicenca. On confirmation, grava_servidor activates the license on
''' that service and pushes the returned data through atualiza_data_webservice_registro, then
''' grava_local records the registration for this machine. The access type wc_tipoacesso picks the
''' client: webservicelocal for "D", a webSyteLio client otherwise. Each remote call wraps
''' exibir_aguardando with fechar_aguardando in Finally, so the waiting indicator closes even when
''' the call throws.
''' </summary>
Public Class frmControleLicenca
    ''' <summary>
    ''' Filled by consiste_campos with the license lookup result; only its first row is read.
    ''' </summary>
    Dim tbLicenca As DataTable
    Private Sub frmControleLicenca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpinEdit1.Value = 0
        TextEdit1.Text = ""
        Me.Size = New Point(410, 390)
        Call Me.CenterToScreen()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Validation includes the remote availability lookup, so nothing is written for a license
        ' that is unknown, already in use or belongs to another customer.
        If Not consiste_campos() Then Exit Sub

        If Not confirma("Registrar Software", "Confirma utilização da Licença ?", True) Then Exit Sub

        ' Defaults to True; only with access type "D" and wl_alterounomeDBLOCAL set is the user
        ' asked, and declining still registers the license but tells grava_local not to add this
        ' machine.
        Dim wl_incluircomputador As Boolean = True
        If wc_tipoacesso = "D" Then
            If wl_alterounomeDBLOCAL = True Then
                If Not confirma("Inclusão Computador", "Deseja incluir computador " & stUsuario.maquina & " ?", True) Then
                    wl_incluircomputador = False
                End If
            End If
        End If

        ' Server activation runs first and the local write only runs if it returned True, so a
        ' failure at either step leaves the form open with no success message.
        If Not grava_servidor(TextEdit2.Text, TextEdit1.Text) Then Exit Sub
        If Not grava_local(SpinEdit1.Value, TextEdit2.Text, TextEdit1.Text, wl_incluircomputador) Then Exit Sub

        wn_registrocliente = TextEdit2.Text

        Call mensagem("Registro SyteLio", "SyteLio registrado com sucesso!")
        ' wl_confirma signals the caller that registration succeeded before the form is disposed.
        wl_confirma = True
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Sends the customer code from SpinEdit1 and the license number to the admin service at
    ''' wc_cnWebAutorun. Returns False after showing the exception text, or when the first row's ok
    ''' column is False.
    ''' </summary>
    Public Function grava_servidor(ByVal wc_registro As String, ByVal wc_nlicenca As String) As Boolean
        Dim data_table As New DataTable
        Dim wl_servidor As Boolean = False
        Try
            Call exibir_aguardando()

            Dim webautorun As New webAdmSyteLio.ServiceSoapClient
            webautorun.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebAutorun)

            data_table = webautorun.webautorun_ativacao_retaguarda(SpinEdit1.Value, wc_nlicenca)

            wl_servidor = True
        Catch ex As Exception
            Call erro_comum(ex.Message)
            wl_servidor = False
        Finally
            Call fechar_aguardando()
        End Try

        If Not wl_servidor Then Return False

        ' On refusal the LINK column carries the text shown to the user.
        If data_table.Rows(0)("ok") = False Then
            MsgBox(data_table.Rows(0)("LINK"))
            Return False
        End If

        With data_table.Rows(0)
            ' The result of this call is not checked, so grava_servidor returns True once
            ' activation succeeded even if the update returns False.
            Call atualiza_data_webservice_registro("6971" _
                                                , .Item("versaoservidor") _
                                                , .Item("link") _
                                                , .Item("limitemaquinas") _
                                   )
        End With
        Return True
    End Function

    ''' <summary>
    ''' Returns False silently when the call throws or when the first row's vf column is False; e.g.
    ''' vf = True gives True.
    ''' </summary>
    Public Function atualiza_data_webservice_registro(ByVal wc_chave As String, ByVal wc_versaocorreta As String, ByVal wc_link As String, ByVal wn_limitemaquinas As Integer) As Boolean
        Dim wl_servidor As Boolean = True
        Dim data_table As New DataTable
        ' Access type "D" goes through webservicelocal, and every other type uses a webSyteLio
        ' client.
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                data_table = webservicelocal.frmPrincipal_atualiza_data_webservice(wc_wregcliente, wc_chave, wc_versaocorreta, wc_link, wn_limitemaquinas)
            Catch ex As Exception
                wl_servidor = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim webSyteLio As New webSyteLio.ServiceSoapClient
                webSyteLio = criar_obj_web(0) '0 - não dispara mensagem erro
                data_table = webSyteLio.frmPrincipal_atualiza_data_webservice(wc_wregcliente, wc_chave, wc_versaocorreta, wc_link, wn_limitemaquinas)
            Catch ex As Exception
                wl_servidor = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If Not wl_servidor Then
            Return False
        End If

        ' Only the first row's vf flag decides the result.
        If data_table.Rows(0)("vf") = False Then
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Sends the customer code, registration, license, machine name and serial from stUsuario, and
    ''' the include-machine flag. A connection failure shows a generic message, while a vf of False
    ''' shows the server's mensagem column.
    ''' </summary>
    Public Function grava_local(ByVal wn_codigocliente As Integer, ByVal wc_registro As String, ByVal wc_licenca As String, ByVal wl_incluircomputador As Boolean) As Boolean
        Dim wl_servidor As Boolean = True
        Dim data_table As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                data_table = webservicelocal.frmControleLicenca_GravaLocal(wc_wregcliente _
                                                                           , wn_codigocliente _
                                                                           , wc_registro _
                                                                           , wc_licenca _
                                                                           , stUsuario.maquina _
                                                                           , stUsuario.serie _
                                                                           , wl_incluircomputador _
                                                                           )
            Catch ex As Exception
                wl_servidor = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim webSyteLio As New webSyteLio.ServiceSoapClient
                webSyteLio = criar_obj_web(0) '0 - não dispara mensagem erro

                data_table = webSyteLio.frmControleLicenca_GravaLocal(wc_wregcliente _
                                                                           , wn_codigocliente _
                                                                           , wc_registro _
                                                                           , wc_licenca _
                                                                           , stUsuario.maquina _
                                                                           , stUsuario.serie _
                                                                           , wl_incluircomputador _
                                                                           )
            Catch ex As Exception
                wl_servidor = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If Not wl_servidor Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If data_table.Rows(0)("vf") = False Then
            Call erro_comum(data_table.Rows(0)("mensagem"))
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Fields are trimmed in place first, so every later check and the values sent to the server
    ''' use the trimmed text. Checks run in order and stop at the first failure, moving focus to
    ''' that field: registration present and passing Valida_Modulo_11_Geral with 4 and 3, customer
    ''' code non-zero, license present and passing Valida_licenca, then the remote lookup.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit2.Text = Trim(TextEdit2.Text)

        If TextEdit2.Text = "" Then
            Call mensagem("Atenção!", "Informe o número de Registro do Cliente.")
            TextEdit2.Focus()
            Return False
        ElseIf Not Valida_Modulo_11_Geral(TextEdit2.Text, 4, 3) Then
            Call mensagem("Atenção!", "Número de Registro do Cliente inválido.")
            TextEdit2.Focus()
            Return False

        ElseIf SpinEdit1.Value = 0 Then
            Call mensagem("Atenção!", "Informe o código do Cliente.")
            SpinEdit1.Focus()
            Return False
        ElseIf TextEdit1.Text = "" Then
            Call mensagem("Atenção!", "Informe o número da Licença.")
            TextEdit1.Focus()
            Return False
        ElseIf Not Valida_licenca(TextEdit1.Text) Then
            Call mensagem("Atenção!", "Número de Licença inválido.")
            TextEdit1.Focus()
            Return False
        End If

        Try
            Call exibir_aguardando()

            Dim webautorun As New webAdmSyteLio.ServiceSoapClient
            webautorun.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebAutorun)

            ' Fills the form-level tbLicenca, which the checks below read.
            tbLicenca = webautorun.webautorun_verifica_licenca_disponivel(TextEdit1.Text)
            ' wl_try is set by both branches, so the test below reflects this call only.
            wl_try = True
        Catch ex As Exception
            Call erro_comum(ex.Message)
            wl_try = False
        Finally
            Call fechar_aguardando()
        End Try

        If Not wl_try Then
            Return False
        End If

        ' An empty result means the license does not exist on the server.
        If tbLicenca.Rows.Count = 0 Then
            Call mensagem("Atenção!", "A Licença informada não está cadastrada.")
            Return False
        End If
        With tbLicenca.Rows(0)
            ' The license row must match both the customer code typed in SpinEdit1 and the
            ' registration number, and must not already be in use.
            If .Item("cod_cliente") <> SpinEdit1.Value Then
                Call mensagem("Atenção!", "Esta Licença não pertence a este cliente.")
                Return False
            ' The registration text is converted with CInt for the comparison.
            ElseIf .Item("registro") <> CInt(TextEdit2.Text) Then
                Call mensagem("Atenção!", "Número de Registro não pertence a este cliente.")
                Return False
            ElseIf .Item("emuso") = True Then
                Call mensagem("Atenção!", "Esta Licença já foi utilizada. Não pode ser utilizada novamente.")
                Return False
            ' A localremoto of "N" is rejected under access type "D"; any other value is rejected
            ' under "W". For example "N" with "W" passes, and "S" with "W" fails. Other access
            ' types pass both cases.
            ElseIf .Item("localremoto") = "N" Then
                If wc_tipoacesso = "D" Then
                    Call mensagem("Atenção!", "Esta Licença é para utilzação do SyteLio em Nuvem. Não pode ser utilizada por sistema local.")
                    Return False
                End If
            ElseIf wc_tipoacesso = "W" Then
                Call mensagem("Atenção!", "Esta Licença é para utilzação do SyteLio local. Não pode ser utilizada por sistema em nuvem.")
                Return False
            End If
        End With

        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' so_numeros_dev decides whether the keystroke is suppressed, keeping both fields to
        ' digits.
        e.Handled = so_numeros_dev(e, TextEdit1)
    End Sub

    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit2.KeyPress
        e.Handled = so_numeros_dev(e, TextEdit2)
    End Sub
End Class
