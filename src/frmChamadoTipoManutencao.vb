''' <summary>
''' Dialog for inserting or altering one call type, chosen by wc_operacao ("I" inserts). On confirm
''' it trims and checks the description, works out the code, and sends code, description and
''' operation to the web service. The service is called locally when wc_tipoacesso is "D" and
''' through criar_obj_web otherwise. On success it copies the change into frmChamadoTipo.tbPadrao,
''' so the list form shows it without reloading. stFormulario supplies the values shown on load and
''' the code used when altering.
''' </summary>
Public Class frmChamadoTipoManutencao

    Private Sub frmChamadoTipoManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Prefills the description from the record chosen on the list form.
        txtDescricao.Text = stFormulario.descricao

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim Tb As DataTable
        Dim w_codigo As Integer
        Dim vf_servidor As Boolean

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        vf_servidor = True
        Tb = New DataTable
        w_codigo = 0

        If wc_operacao = "I" Then

            ' A new code is the largest existing code plus one, never below 21. For example, an
            ' empty table or a maximum of 20 gives 21, and a maximum of 35 gives 36.
            For i = 0 To frmChamadoTipo.tbPadrao.Rows.Count - 1 Step 1
                With frmChamadoTipo.tbPadrao.Rows(i)
                    If w_codigo < .Item("codigo") Then
                        w_codigo = .Item("codigo")
                    End If
                End With
            Next
            If w_codigo <= 20 Then
                w_codigo = 21
            Else
                w_codigo = w_codigo + 1
            End If

        Else

            w_codigo = stFormulario.codigo

        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                Tb = webservicelocal.frmChamadoTipo_IncluirAlterar(wc_wregcliente, w_codigo, txtDescricao.Text,
                                                                   wc_operacao)
            Catch ex As Exception
                ' Any exception is reported as a connection failure, and Tb is then never read.
                vf_servidor = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objserver As New webSyteLio.ServiceSoapClient
                objserver = criar_obj_web(0)
                Tb = objserver.frmChamadoTipo_IncluirAlterar(wc_wregcliente, w_codigo, txtDescricao.Text,
                                                             wc_operacao)
            Catch ex As Exception
                vf_servidor = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf_servidor = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row's vf flag reports success. When it is false, its mensagem is shown and the
        ' local table stays unchanged.
        If Tb.Rows(0).Item("vf") = False Then
            Call erro_comum(Tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        If wc_operacao = "I" Then

            ' wl_confirma is set only after a successful insert.
            wl_confirma = True

            frmChamadoTipo.tbPadrao.Rows.Add()
            With frmChamadoTipo.tbPadrao.Rows(frmChamadoTipo.tbPadrao.Rows.Count - 1)
                .Item("codigo") = w_codigo
                .Item("descricao") = txtDescricao.Text
            End With
            frmChamadoTipo.tbPadrao.AcceptChanges()
        Else

            ' The row to alter is found through wn_linhadev on the list form's grid.
            With frmChamadoTipo.tbPadrao.Rows(wn_linhadev(frmChamadoTipo.GridView1))
                .Item("codigo") = w_codigo
                .Item("descricao") = txtDescricao.Text
                .AcceptChanges()
            End With

        End If


        ' The dialog closes only when the server and the local table have both been updated.
        ' Failure paths exit earlier and leave it open.
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
