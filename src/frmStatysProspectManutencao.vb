''' <summary>
''' Saves a prospect status description through a web service and mirrors the result in
''' frmStatusProspect's grid table. Load reads the description from stFormulario, and confirm trims
''' it and rejects empty text. It then calls frmStatusProspect_IncluirAlterar on webservicelocal
''' when wc_tipoacesso is "D", or on the client from criar_obj_web(0) otherwise, with a wait
''' indicator around the call. A caught exception shows a connection message, and a first result row
''' with vf False shows its mensagem. For wc_operacao "I", a new row gets the returned codigo and
''' wl_confirma is set; otherwise the row at wn_linhadev(GridView1) gets the new description.
''' </summary>
Public Class frmStatysProspectManutencao

    Private Sub frmStatysProspectManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtDescricao.Text = stFormulario.descricao

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim vf As Boolean = True
        Dim dtConsulta As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtConsulta = webservicelocal.frmStatusProspect_IncluirAlterar(wc_wregcliente, stFormulario.codigo, txtDescricao.Text)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsGeral As New webSyteLio.ServiceSoapClient
                wsGeral = criar_obj_web(0)
                dtConsulta = wsGeral.frmStatusProspect_IncluirAlterar(wc_wregcliente, stFormulario.codigo, txtDescricao.Text)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If dtConsulta.Rows(0).Item("vf") = False Then
            erro_comum(dtConsulta.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        If wc_operacao = "I" Then
            wl_confirma = True
            frmStatusProspect.tbPadrao.Rows.Add()
            With frmStatusProspect.tbPadrao.Rows(frmStatusProspect.tbPadrao.Rows.Count - 1)
                .Item("codigo") = dtConsulta.Rows(0).Item("codigo")
                .Item("descricao") = txtDescricao.Text
            End With
            frmStatusProspect.tbPadrao.AcceptChanges()
        Else
            With frmStatusProspect.tbPadrao.Rows(wn_linhadev(frmStatusProspect.GridView1))
                .Item("descricao") = txtDescricao.Text
                .AcceptChanges()
            End With
        End If
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
