' Runs a two-step form for assigning a custom access menu to a user. On load, `carrega_datasets`
' fills the active users and the menus. The Avança button then calls `carrega_configurado` to read
' the chosen user's current assignment and preset the menu controls. Confirm sends the choice to
' `frmMenuPersonalizado_Atribuir`, and `SimpleButton6` returns to the user step. Every server call
' goes through `webservicelocal` when `wc_tipoacesso` is "D", and through a SOAP client from
' `criar_obj_web(0)` otherwise. The three tables are shared by all handlers.
Imports DevExpress.XtraEditors

Public Class frmCriarMenuPersonalizadoAtribuir
    Dim tbUsuario As New DataTable
    Dim tbMenu As New DataTable
    Dim tbConfigurado As New DataTable


    Private Sub frmCriarMenuPersonalizadoAtribuir_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If either lookup table fails to load, the form is disposed at once. The user step stays
        ' enabled, and the menu and confirm panels stay hidden until a user has been loaded.
        If carrega_datasets() = False Then
            Me.Dispose()
        Else
            fraUsuario.Enabled = True
            fraMenu.Visible = False
            fraConfirma.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns False when a request throws or when `tb_Vazia` flags either table. It returns True
    ''' only after both tables are bound and a user is preselected.
    ''' </summary>
    Function carrega_datasets() As Boolean

        tbUsuario.Rows.Clear()
        tbMenu.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbUsuario = webservicelocal.carrega_cadastro_padrao_bit(wc_wregcliente, "usuarios", "codigo,nome,cod_tipo", "ativo", True)
                tbMenu = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "acesso_personalizado", "descricao", "")
            Else
                Dim wss As New webSyteLio.ServiceSoapClient
                wss = criar_obj_web(0)

                tbUsuario = wss.carrega_cadastro_padrao_bit(wc_wregcliente, "usuarios", "codigo,nome,cod_tipo", "ativo", True)
                tbMenu = wss.carrega_cadastro_padrao(wc_wregcliente, "acesso_personalizado", "descricao", "")
            End If
            fechar_aguardando()

            If tb_Vazia(tbUsuario) Or tb_Vazia(tbMenu) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                UsuarioBindingSource.DataSource = tbUsuario
                AcessopersonalizadoBindingSource.DataSource = tbMenu


                ' Preselects the first active user so that `cmbUsuario.EditValue` already holds a
                ' code when Avança runs `CInt` on it.
                cmbUsuario.EditValue = tbUsuario.Rows(0)("codigo")

                Return True
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdAvanca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanca.Click
        ' The user panel is locked only after the user's configuration has loaded. On failure, the
        ' form stays on the first step.
        If carrega_configurado() Then

            fraUsuario.Enabled = False
            fraMenu.Visible = True
            fraConfirma.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the assignment rows for the selected user, keyed by `cod_usuario`.
    ''' </summary>
    Function carrega_configurado() As Boolean
        tbConfigurado.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbConfigurado = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "acesso_personalizado_usuario", "codigo", "cod_usuario", CInt(cmbUsuario.EditValue))
            Else
                Dim wss As New webSyteLio.ServiceSoapClient
                wss = criar_obj_web(0)

                tbConfigurado = wss.carrega_cadastro_padrao_int(wc_wregcliente, "acesso_personalizado_usuario", "codigo", "cod_usuario", CInt(cmbUsuario.EditValue))
            End If
            fechar_aguardando()

            If tb_Vazia(tbConfigurado) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' With no rows, the radio is preset to 1: the first menu is shown, and the menu
                ' and restricted controls are disabled and unchecked. With rows, the first row
                ' gives the radio value 2, the menu and the restricted flag.
                If tbConfigurado.Rows.Count = 0 Then
                    cmbMenu.EditValue = tbMenu.Rows(0)("codigo")
                    RadioGroup1.EditValue = 1
                    cmbMenu.Enabled = False
                    chkRestrito.Checked = False
                    chkRestrito.Enabled = False
                Else
                    cmbMenu.EditValue = tbConfigurado.Rows(0)("cod_menu")
                    RadioGroup1.EditValue = 2
                    cmbMenu.Enabled = True
                    chkRestrito.Checked = tbConfigurado.Rows(0)("restrito")
                    chkRestrito.Enabled = True
                End If
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Value 1 disables menu choice. Any other value enables both the menu combo and the
        ' restricted checkbox, matching what `carrega_configurado` presets.
        If RadioGroup1.EditValue = 1 Then
            cmbMenu.Enabled = False
            chkRestrito.Enabled = False
        Else
            cmbMenu.Enabled = True
            chkRestrito.Enabled = True
        End If


    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim p_cod_menu As Integer = 0
        Dim p_restrito As Boolean

        ' Radio 1 becomes menu code 0 and radio 2 takes the combo's code. The checkbox value is
        ' sent in both cases.
        If RadioGroup1.EditValue = 2 Then
            p_cod_menu = cmbMenu.EditValue
        Else
            p_cod_menu = 0
        End If

        p_restrito = chkRestrito.Checked

        ' The administrator check applies only when a menu code is set and restricted is ticked.
        ' For example, with radio 2, restricted ticked and a `cod_tipo` of 1, the form shows a
        ' warning and sends nothing. With radio 1 the code is 0, so the check is skipped.
        If p_cod_menu <> 0 Then
            If p_restrito = True Then
                Dim v_tipo_user As Integer = find_dataset_int(tbUsuario, "codigo", "cod_tipo", cmbUsuario.EditValue)
                If v_tipo_user = 1 Then
                    mensagem("Atenção!", "Liberar apenas menu personalizado não pode ser selecionado para usuários Administradores.")
                    Exit Sub
                End If
            End If
        End If


        ' `vf` records any exception from either service path, and only a generic connection
        ' message is shown. The wait indicator is closed in `Finally` on both paths.
        Dim vf As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmMenuPersonalizado_Atribuir(wc_wregcliente, cmbUsuario.EditValue, p_cod_menu, p_restrito)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wss As New webSyteLio.ServiceSoapClient
                wss = criar_obj_web(0)

                tb = wss.frmMenuPersonalizado_Atribuir(wc_wregcliente, cmbUsuario.EditValue, p_cod_menu, p_restrito)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries `vf` and `mensagem`. If `vf` is False, the message is
        ' shown and the form stays open; otherwise the form is disposed.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
        Else
            Me.Dispose()
        End If
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Undoes the Avança layout so that another user can be picked and loaded again.
        fraUsuario.Enabled = True
        fraMenu.Visible = False
        fraConfirma.Visible = False
        cmbUsuario.Focus()
    End Sub
End Class
