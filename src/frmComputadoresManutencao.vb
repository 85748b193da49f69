''' <summary>
''' Collects a computer name and serial number, checks that both are filled, asks for confirmation
''' and sends them to a service for inclusion. On success it sets wl_confirma and disposes the form.
''' Any failure keeps the form open.
''' </summary>
Public Class frmComputadoresManutencao

    Private Sub frmComputadoresManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtNome.Text = ""
        txtSerie.Text = ""

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimmed values are written back, so whitespace-only input counts as empty and the
        ' service receives trimmed text.
        txtNome.Text = Trim(txtNome.Text)
        txtSerie.Text = Trim(txtSerie.Text)
        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do computador.")
            txtNome.Focus()
            Exit Sub
        End If

        If txtSerie.Text = "" Then
            mensagem("Atenção!", "Informe o número de série do computador.")
            txtSerie.Focus()
            Exit Sub
        End If

        If confirma("Incluir", "Pode incluir o computador: " & txtNome.Text & " ?", True) = False Then
            Exit Sub
        End If

        Dim sucesso As Boolean = True
        Dim pr0 As New DataTable
        ' Access mode "D" calls webservicelocal directly. Any other mode uses the client returned
        ' by criar_obj_web(0), with the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                pr0 = webservicelocal.frmComputadoresManutencao_Confirma(wc_wregcliente, txtNome.Text, txtSerie.Text, True)
            Catch ex As Exception
                sucesso = False
            Finally
                ' The waiting indicator closes whether the call returned or threw.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim xWebSyteLio As New webSyteLio.ServiceSoapClient
                xWebSyteLio = criar_obj_web(0)
                pr0 = xWebSyteLio.frmComputadoresManutencao_Confirma(wc_wregcliente, txtNome.Text, txtSerie.Text, True)
            Catch ex As Exception
                sucesso = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Exceptions from either path end here as one generic message, and their details are
        ' dropped.
        If sucesso = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row's "vf" column holds the outcome. When it is false, that row's "mensagem"
        ' text is shown.
        If pr0.Rows(0)("vf") = False Then
            erro_comum(pr0.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' wl_confirma tells the caller the insert succeeded.
        wl_confirma = True
        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        ' Closing here leaves wl_confirma unchanged.
        Me.Dispose()
    End Sub

End Class
