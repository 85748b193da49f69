' Loads a licensing-by-month configuration table and a months table from the server, binds them to
' the form, and sends the edited configuration back on save. Both loading and saving use the local
' web service when wc_tipoacesso is "D", and otherwise a SOAP client from criar_obj_web(0). The
' two DataTable fields are shared by loading, binding and saving. The form disposes itself when
' loading fails or a save succeeds.
Imports DevExpress.XtraNavBar

Public Class frmConfiguraLicenciamento
    Dim tbLicenciamento As New DataTable("licenciamento")
    Dim tbMeses As New DataTable

    Private Sub frmConfiguraLicenciamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the configuration table arrives with rows and both binding sources
    ''' are set. An exception or an empty configuration shows an error and returns False, which
    ''' makes the Load handler dispose the form.
    ''' </summary>
    Function carrega_dataset()
        tbLicenciamento.Rows.Clear()
        tbMeses.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLicenciamento = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_licenciamentomeses", "codigo", "")
                tbMeses = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_meses", "codigo", "")
            Else
                Dim oWS As New webSyteLio.ServiceSoapClient
                oWS = criar_obj_web(0)
                tbLicenciamento = oWS.carrega_cadastro_padrao(wc_wregcliente, "a_licenciamentomeses", "codigo", "")
                tbMeses = oWS.carrega_cadastro_padrao(wc_wregcliente, "a_meses", "codigo", "")
            End If
            fechar_aguardando()

            ' Only the configuration table is checked, so an empty months table is still bound.
            If tb_Vazia(tbLicenciamento) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            End If

            AlicenciamentomesesBindingSource.DataSource = tbLicenciamento
            AmesesBindingSource.DataSource = tbMeses

            Return (True)

        Catch ex As Exception
            erro_comum(ex.Message)
            Return (False)
        End Try

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits the pending grid edit into tbLicenciamento. AcceptChanges then resets its row
        ' states, even if the user declines the save.
        AlicenciamentomesesBindingSource.EndEdit()
        tbLicenciamento.AcceptChanges()
        If Not confirma("Salvar", "Pode salvar configuração?", True) Then
            Exit Sub
        End If

        Dim vftemp As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = webservicelocal.frmConfiguraLicenciamento_salvar(wc_wregcliente, tbLicenciamento)
            Catch ex As Exception
                vftemp = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim oWS As New webSyteLio.ServiceSoapClient
                oWS = criar_obj_web(0)
                tbRetorno = oWS.frmConfiguraLicenciamento_salvar(wc_wregcliente, tbLicenciamento)
            Catch ex As Exception
                vftemp = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A failed call is reported as a connection error. Otherwise the first row of the reply
        ' decides: when "vf" is False, its "mensagem" is shown and the form stays open.
        If vftemp = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        ElseIf tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The form closes only after a successful save, so after an error the user can try again.
        Me.Dispose()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
