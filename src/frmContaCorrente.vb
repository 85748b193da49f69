''' <summary>
''' Shows a bank-account statement: it loads the account list into a lookup, then fetches entries
''' for the chosen account and date range into a grid. Each server call goes either to
''' webservicelocal or to a SOAP client from criar_obj_web(0), chosen by wc_tipoacesso. Dialogs for
''' new, admin and edit entries share the stPagarNota.confirma flag, and the statement is reloaded
''' only when that flag comes back True. Delete, admin entry and admin edit first check that
''' stUsuario.adm equals "S".
''' </summary>
Public Class frmContaCorrente
    ''' <summary>
    ''' Holds the account list. Each load replaces it with a new table, which is then bound to
    ''' CpcontacorrenteBindingSource.
    ''' </summary>
    Public tbConta As New DataTable
    ''' <summary>
    ''' Replaced by each filter. The view and delete handlers read it at the row index that
    ''' wn_linhadev(GridView1) returns.
    ''' </summary>
    Public tbExtrato As New DataTable

    Private Sub frmContaCorrente_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The saved grid layout is restored under the form name. cmdSalvarLayout and
        ' cmdExcluirLayout use the same key.
        carregar_layout_grid(GridView1, Me.Name)

        ' Without accounts the form disposes itself, and none of the setup below runs.
        If carrega_dataset() <> True Then
            Me.Dispose()
            Exit Sub
        End If

        tbExtrato.Rows.Clear()
        ' The default period runs from seven days before today up to today.
        dtVence1.DateTime = Today.AddDays(-7)
        dtVence2.DateTime = Today
        ' Row 0 exists here because carrega_dataset returns True only after tb_Vazia has passed.
        ' No statement is loaded until the user clicks SimpleButton5.
        lookConta.EditValue = tbConta.Rows(0).Item("codigo")
        liberar_bloquear_botoes(NavBarControl1)
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(dtVence1, dtVence2)
    End Sub

    Function carrega_dataset() As Boolean
        tbConta.Rows.Clear()

        Try
            exibir_aguardando()
            ' The same access-type branch is used in filtrar_extrato and in the delete handler.
            If wc_tipoacesso = "D" Then
                tbConta = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
            Else
                Dim webservcompras As New SyteLio.webSyteLio.ServiceSoapClient
                webservcompras = criar_obj_web(0)
                tbConta = webservcompras.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
            End If
            ' The waiting indicator is closed both here and in the Catch, so it never stays open
            ' after a failure.
            fechar_aguardando()

            ' An empty account list is reported as a server failure, and the form then closes
            ' through the Load handler.
            If tb_Vazia(tbConta) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpcontacorrenteBindingSource.DataSource = tbConta

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_extrato()
    End Sub

    Function filtrar_extrato() As Boolean
        ' The old table's rows are cleared before the variable is pointed at the new result.
        tbExtrato.Rows.Clear()
        Dim dat1 As Date = data12(dtVence1.DateTime)
        Dim dat2 As Date = data12(dtVence2.DateTime)
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbExtrato = webservicelocal.dsPagar_extrato_cc(wc_wregcliente, dat1, dat2, CInt(lookConta.EditValue))
            Else
                Dim webservcompras As New SyteLio.webSyteLio.ServiceSoapClient
                webservcompras = criar_obj_web(0)
                tbExtrato = webservcompras.dsPagar_extrato_cc(wc_wregcliente, dat1, dat2, CInt(lookConta.EditValue))
            End If
            fechar_aguardando()

            ' An empty period gets the same server-failure message and returns False before the
            ' binding source is rebound.
            If tb_Vazia(tbExtrato) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpextratoverBindingSource.DataSource = tbExtrato
            GridView1.Focus()

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navNovo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovo.LinkClicked
        ' The flag is reset first, so the refresh runs only if the dialog sets it to True.
        stPagarNota.confirma = False
        frmContaCorrenteLancar.ShowDialog()

        If stPagarNota.confirma Then
            filtrar_extrato()
        End If
    End Sub

    Private Sub navVerLancamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerLancamento.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbExtrato.Rows(wn_linhadev(GridView1))
            ' Entries without cod_titulo have no payable-title detail. The title code reaches
            ' frmConsultaTituloPago through stPagarNota.codtitulo.
            If IsDBNull(.Item("cod_titulo")) Then
                mensagem("Atenção!", "Detalhe somente disponível para Contas a Pagar.")
                Exit Sub
            End If
            stPagarNota.codtitulo = .Item("cod_titulo")
        End With

        frmConsultaTituloPago.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The admin check runs after the row check, so a user with no row selected gets no admin
        ' message.
        If stUsuario.adm <> "S" Then
            mensagem("Atenção!", "Esta opção só pode ser usada pelo ADMINISTRADOR do sistema.")
            Exit Sub
        End If

        If confirma("Excluir!", "Tem certeza que deseja excluir o lançamento: " & tbExtrato.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?", True) <> True Then
            Exit Sub
        End If

        ' codigo and cod_cc together identify the entry sent to the server for deletion.
        Dim codigo, codcc As Integer
        With tbExtrato.Rows(wn_linhadev(GridView1))
            codigo = .Item("codigo")
            codcc = .Item("cod_cc")
        End With

        Dim vf As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then
            ' Any exception sets vf to False and is shown as a connection failure. Finally closes
            ' the indicator whether or not the call fails.
            Try
                exibir_aguardando()
                dt = webservicelocal.frmContaCorrente_Excluir(wc_wregcliente, codcc, codigo)
            Catch
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webservcompras As New SyteLio.webSyteLio.ServiceSoapClient
                webservcompras = criar_obj_web(0)
                dt = webservcompras.frmContaCorrente_Excluir(wc_wregcliente, codcc, codigo)
            Catch
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers in its first row, with a vf flag and a mensagem text that is shown on
        ' refusal.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The statement is reloaded only after the server reports success.
        filtrar_extrato()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title is built from the account text and both period dates formatted by
        ' format_data.
        botao_imprimir(GridControl1, GridView1, "Extrato da Conta: " & lookConta.Text & " - Período: " & format_data(dtVence1.DateTime) & " até " & format_data(dtVence2.DateTime), False)
    End Sub

    Private Sub navLancamentoADM_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLancamentoADM.LinkClicked
        If stUsuario.adm <> "S" Then
            mensagem("Atenção!", "Esta opção só pode ser usada pelo ADMINISTRADOR do sistema.")
            Exit Sub
        End If

        stPagarNota.confirma = False
        ' This handler uses the same confirma handshake as navNovo, but only after the admin
        ' check.
        frmContaCorrenteLancarADM.ShowDialog()

        If stPagarNota.confirma Then
            filtrar_extrato()
        End If
    End Sub

    Private Sub navEditarADM_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditarADM.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If stUsuario.adm <> "S" Then
            mensagem("Atenção!", "Esta opção só pode ser usada pelo ADMINISTRADOR do sistema.")
            Exit Sub
        End If

        stPagarNota.confirma = False
        ' No row data is passed from here. The selected-row check only guards whether the dialog
        ' opens.
        frmContaCorrenteEditarADM.ShowDialog()

        If stPagarNota.confirma Then
            filtrar_extrato()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Exit disposes the form in the same way a failed load does.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
