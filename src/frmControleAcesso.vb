' Lists users for access control. On load, it fills three tables (general statuses, user types and
' users) from either a local service object or a SOAP client. It then binds them to the form's
' binding sources, or closes the form if loading throws or any table comes back empty. Nav bar
' links open the access-configuration or copy dialogs, but only after a valid grid row is
' selected.
Imports DevExpress.XtraEditors
Public Class frmControleAcesso
    Dim tbstatus_geral As New DataTable
    Dim tbusuario_tipo As New DataTable
    Public tbusuario As New DataTable

    Private Sub frmControleAcesso_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' When loading fails, the form disposes itself before the nav bar buttons are enabled or
        ' blocked.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If
        liberar_bloquear_botoes(NavBarControl1)
    End Sub
    Function carrega_datasets() As Boolean
        tbstatus_geral.Rows.Clear()
        tbusuario_tipo.Rows.Clear()
        tbusuario.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" uses the local service object; any other value builds a web client
            ' through criar_obj_web(0) and makes the same three calls.
            If wc_tipoacesso = "D" Then
                tbstatus_geral = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "codigo", "")
                tbusuario_tipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios_tipo", "codigo", "")
                tbusuario = webservicelocal.dsLogin_usuario_acesso(wc_wregcliente)
            Else
                Dim wo_login As New webSyteLio.ServiceSoapClient
                wo_login = criar_obj_web(0)
                tbstatus_geral = wo_login.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "codigo", "")
                tbusuario_tipo = wo_login.carrega_cadastro_padrao(wc_wregcliente, "usuarios_tipo", "codigo", "")
                tbusuario = wo_login.dsLogin_usuario_acesso(wc_wregcliente)
            End If
            fechar_aguardando()

            ' Or (not OrElse) evaluates all three checks, and any single empty table fails the
            ' whole load.
            If tb_Vazia(tbstatus_geral) Or
               tb_Vazia(tbusuario_tipo) Or
               tb_Vazia(tbusuario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            StatusgeralBindingSource.DataSource = tbstatus_geral
            UsuariotipoBindingSource.DataSource = tbusuario_tipo
            UsuarioBindingSource.DataSource = tbusuario
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the close above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navConfigurar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfigurar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim linha As DataRow
        linha = tbusuario.Rows(wn_linhadev(GridView1))
        ' A cod_tipo of 1 already has full access, so the configuration dialog is never opened for
        ' it.
        If linha.Item("cod_tipo") = 1 Then ' administrador
            mensagem("Atenção!", "Usuário tipo ADMINISTRADOR está liberado para usar qualquer rotina. " &
                                  "Não é necessário configurar acesso.")
            Exit Sub
        End If
        linha = Nothing
        frmControleAcessoPrincipal.ShowDialog()
    End Sub

    Private Sub navCopiarAcesso_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiarAcesso.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        frmControleAcessoCopiar.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
