' Loads three tables (true/false values, mail types and mail texts), binds them to the form's
' binding sources, and lets the user toggle the active status of a mail text or delete it. Every
' server call follows one pattern: when wc_tipoacesso is "D" the webservicelocal object is used,
' otherwise a SOAP client from criar_obj_web(0). The waiting indicator is shown around each call.
' Status and delete change the local table only when the first row returned has a true "vf"
' column. New and edit set stMail.operacao before showing the maintenance dialog modally.
Imports SyteLio.webSyteLio
Public Class frmMailTexto

    Private tbTrueFalse As DataTable = New DataTable
    ''' <summary>
    ''' Public tables are replaced by carrega_dataset, so any reference taken to an earlier instance
    ''' keeps pointing at the old table.
    ''' </summary>
    Public tbMailTipo As DataTable = New DataTable
    Public tbMailTexto As DataTable = New DataTable

    Private Sub frmMailTexto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On a failed load the form is disposed before liberar_bloquear_botoes runs.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        liberar_bloquear_botoes(NavBarControl1)

    End Sub

    ''' <summary>
    ''' Returns True only when all three tables come back non-empty and are bound. An empty table or
    ''' any exception shows an error and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        tbTrueFalse.Rows.Clear()
        tbMailTipo.Rows.Clear()
        tbMailTexto.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbTrueFalse = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
                tbMailTipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "mail_tipo", "codigo", "")
                tbMailTexto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "mail_texto", "cod_tipo", "titulo")

            Else

                Dim obj_exporta As New webSyteLio.ServiceSoapClient
                obj_exporta = criar_obj_web(0)

                tbTrueFalse = obj_exporta.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
                tbMailTipo = obj_exporta.carrega_cadastro_padrao(wc_wregcliente, "mail_tipo", "codigo", "")
                tbMailTexto = obj_exporta.carrega_cadastro_padrao(wc_wregcliente, "mail_texto", "cod_tipo", "titulo")

            End If

            ' The indicator is closed before the emptiness check so it is not left open when
            ' returning False.
            fechar_aguardando()

            ' Or evaluates every tb_Vazia call. A single empty table fails the whole load.
            If tb_Vazia(tbTrueFalse) Or tb_Vazia(tbMailTipo) Or tb_Vazia(tbMailTexto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after all three tables loaded, so the sources never get a
            ' partial set.
            AtruefalseBindingSource.DataSource = tbTrueFalse
            MailtipoBindingSource.DataSource = tbMailTipo
            MailtextoBindingSource.DataSource = tbMailTexto

            Return True

        Catch ex As Exception
            ' Closes the indicator here too, since an exception skips the close above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navNovo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovo.LinkClicked
        stMail.operacao = "I"
        frmMailTextoManutencao.ShowDialog()
    End Sub

    Private Sub navEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked
        stMail.operacao = "A"
        frmMailTextoManutencao.ShowDialog()
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked

        If linha_valida(GridView1) <> True Then Exit Sub

        ' The text whose codigo is 1 is blocked here and in the delete handler. The index from
        ' wn_linhadev(GridView1) is used for every access to tbMailTexto.Rows.
        If tbMailTexto.Rows(wn_linhadev(GridView1))("codigo") = 1 Then
            mensagem("Atenção!", "Este texto não pode ser alterado.")
            Exit Sub
        End If

        If confirma("Status", "Pode alterar Status do texto " & tbMailTexto.Rows(wn_linhadev(GridView1))("titulo") & " ?", True) <> True Then Exit Sub

        Dim wregistro As Integer
        Dim wativo As Boolean
        Dim wvf As Boolean

        With tbMailTexto.Rows(wn_linhadev(GridView1))
            wregistro = .Item("codigo")
            ' Sends the inverse of the current flag: ativo True sends False, False sends True.
            wativo = IIf(.Item("ativo") = True, False, True)
        End With

        ' wvf records only a failed call; a refusal by the server comes back in tbExec instead.
        wvf = True
        Dim tbExec As DataTable = New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tbExec = webservicelocal.frmMailTexto_status(wc_wregcliente, wregistro, wativo)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()

                Dim obj_exporta As New webSyteLio.ServiceSoapClient
                obj_exporta = criar_obj_web(0)

                tbExec = obj_exporta.frmMailTexto_status(wc_wregcliente, wregistro, wativo)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' Example: a row with ativo True sends False; if the server answers vf True, the row is
        ' set to False and AcceptChanges leaves no pending edit.
        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The first result row is expected to carry the "vf" and "mensagem" columns; its
            ' message is shown when vf is False.
            If tbExec.Rows(0)("vf") = False Then
                erro_comum(tbExec.Rows(0)("mensagem"))
            Else
                tbMailTexto.Rows(wn_linhadev(GridView1))("ativo") = wativo
                tbMailTexto.AcceptChanges()
            End If
        End If

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If linha_valida(GridView1) <> True Then Exit Sub

        If tbMailTexto.Rows(wn_linhadev(GridView1))("codigo") = 1 Then
            mensagem("Atenção!", "Este texto não pode ser excluido.")
            Exit Sub
        End If

        If confirma("Excluir", "Pode excluir texto " & tbMailTexto.Rows(wn_linhadev(GridView1))("titulo") & " ?", True) <> True Then Exit Sub

        Dim wregistro As Integer

        With tbMailTexto.Rows(wn_linhadev(GridView1))
            wregistro = .Item("codigo")
        End With

        Dim wvf As Boolean = True
        Dim tbExec As DataTable = New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tbExec = webservicelocal.frmMailTexto_excluir(wc_wregcliente, wregistro)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()

                Dim obj_exporta As New webSyteLio.ServiceSoapClient
                obj_exporta = criar_obj_web(0)

                tbExec = obj_exporta.frmMailTexto_excluir(wc_wregcliente, wregistro)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If tbExec.Rows(0)("vf") = False Then
                erro_comum(tbExec.Rows(0)("mensagem"))
            Else
                ' Delete followed by AcceptChanges removes the row from the table at once rather
                ' than leaving it in Deleted state.
                tbMailTexto.Rows(wn_linhadev(GridView1)).Delete()
                tbMailTexto.AcceptChanges()
            End If
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and releases its controls.
        Me.Dispose()
    End Sub

End Class
