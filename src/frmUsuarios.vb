' A user-maintenance form that loads user and lookup tables from a service, shows the users in a
' DevExpress grid, and lets the logged-in user create users, edit them, change passwords and
' switch active and web status. When wc_tipoacesso is "D" the data comes through webservicelocal;
' otherwise it comes through a ServiceSoapClient taken from criar_obj_web(0). Each action first
' passes linha_valida and then uses wn_linhadev(GridView1) as the row index into tbusuario.
' Dialogs are driven by shared globals such as wc_operacao, wl_confirma, wc_nomeform and
' stUsuario, which are set before ShowDialog. Status changes go to the server first, and the local
' row is flipped only after the reply reports success.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Imports SyteLio.webSyteLio
Public Class frmUsuarios
    ''' <summary>
    ''' Each table field is replaced as a whole by the table the service returns; the Public ones
    ''' can also be read from outside this form.
    ''' </summary>
    Dim tbstatus_geral As New DataTable
    Public tbProdutores As New DataTable
    Public tbusuario_tipo As New DataTable
    Public tbusuario As New DataTable
    Dim tbatrufalse As New DataTable
    ''' <summary>
    ''' Not bound to any control; only row 0's limitemaquinas is read, in navStatusWeb_LinkClicked.
    ''' </summary>
    Dim tbparametrossistema As New DataTable
    Private Sub frmUsuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid layout is applied before any data is loaded and is keyed by this form's Name.
        carregar_layout_grid(GridView1, Me.Name)
        ' If loading fails, the form is disposed and the visibility setup below never runs.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        Else
            ' By default only active users are listed, so a user who is deactivated drops out of
            ' view.
            GridView1.ActiveFilterString = "[ativo] = true"
        End If
        ' The web-access group and column are shown only when wc_tipoacesso is "W".
        If wc_tipoacesso = "W" Then
            NavBarGroup2.Visible = True
            GridView1.Columns("usuarioweb").Visible = True
        Else
            NavBarGroup2.Visible = False
            GridView1.Columns("usuarioweb").Visible = False
        End If
    End Sub

    Function carrega_datasets() As Boolean
        ' These Clear calls act on the current instances; the assignments below then replace each
        ' field with a new table.
        tbstatus_geral.Rows.Clear()
        tbProdutores.Rows.Clear()
        tbusuario_tipo.Rows.Clear()
        tbusuario.Rows.Clear()
        tbparametrossistema.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbstatus_geral = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "codigo", "")
                tbProdutores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbusuario_tipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios_tipo", "codigo", "")
                tbusuario = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                tbatrufalse = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
                tbparametrossistema = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "parametros_sistema", "codigo", "")
            Else
                Dim oSt As New webSyteLio.ServiceSoapClient
                oSt = criar_obj_web(0)
                tbstatus_geral = oSt.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "codigo", "")
                tbProdutores = oSt.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbusuario_tipo = oSt.carrega_cadastro_padrao(wc_wregcliente, "usuarios_tipo", "codigo", "")
                tbusuario = oSt.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                tbatrufalse = oSt.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
                tbparametrossistema = oSt.carrega_cadastro_padrao(wc_wregcliente, "parametros_sistema", "codigo", "")
            End If
            fechar_aguardando()
            ' Only these four tables must be non-empty. tbatrufalse and tbparametrossistema are
            ' not checked here.
            If tb_Vazia(tbstatus_geral) Or tb_Vazia(tbProdutores) Or tb_Vazia(tbusuario_tipo) Or tb_Vazia(tbusuario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            StatusgeralBindingSource.DataSource = tbstatus_geral
            ProdutoresBindingSource.DataSource = tbProdutores
            UsuariotipoBindingSource.DataSource = tbusuario_tipo
            UsuarioBindingSource.DataSource = tbusuario
            AtruefalseBindingSource.DataSource = tbatrufalse
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reloads only the users table and rebinds UsuarioBindingSource so the grid shows the new
    ''' rows; it follows the same local/SOAP branching and emptiness rule as carrega_datasets.
    ''' </summary>
    Function carrega_usuario() As Boolean
        tbusuario.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbusuario = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
            Else
                Dim oSt As New webSyteLio.ServiceSoapClient
                oSt = criar_obj_web(0)
                tbusuario = oSt.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbusuario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            UsuarioBindingSource.DataSource = tbusuario
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navNovoUsuario_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navNovoUsuario.LinkClicked
        ' Creating a user needs stUsuario.adm = "S", while editing and status changes check
        ' cod_tipo = 1 instead.
        If Not stUsuario.adm = "S" Then
            mensagem("Atenção!", "Somente o usuário ADMINISTRADOR pode cadastrar novos usuários.")
            Exit Sub
        End If
        ' wl_confirma is reset so that a reload happens only if it is True once the dialog closes.
        wc_operacao = "I"
        wl_confirma = False
        frmUsuariosNovo.ShowDialog()
        If wl_confirma Then carrega_usuario()
    End Sub

    Private Sub navAlteraUsuario_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlteraUsuario.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The permission check depends only on the logged-in user's cod_tipo, not on the selected
        ' row.
        With tbusuario.Rows(wn_linhadev(GridView1))
            If Not (stUsuario.cod_tipo = 1) Then
                mensagem("Atenção!", "Apenas usuários do tipo ADMINISTRADOR podem alterar cadastro de usuários.")
                Exit Sub
            End If

        End With
        ' "A" puts frmUsuariosNovo in edit mode. This handler does not reload the users
        ' afterwards.
        wc_operacao = "A"
        wl_confirma = False
        frmUsuariosNovo.ShowDialog()
    End Sub
    Private Sub navAlterarSenha_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterarSenha.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        With tbusuario.Rows(wn_linhadev(GridView1))
            ' Non-admins may change only their own password, which is checked by matching
            ' stUsuario.codigo to the row's codigo.
            If Not stUsuario.adm = "S" Then
                If Not stUsuario.codigo = .Item("codigo") Then
                    mensagem("Senha", "O usuário " & stUsuario.descricao & " não pode alterar a senha do usuário " & .Item("nome") & ".")
                    Exit Sub
                End If
            End If
        End With
        ' wc_nomeform records this form as the caller before the password dialog opens.
        wc_nomeform = Me.Name
        frmUsuariosSenha.ShowDialog()
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim wn_codusuario As Integer
        Dim wl_status As Boolean
        Dim tbai As DataTable
        Dim wl_vai As Boolean
        With tbusuario.Rows(wn_linhadev(GridView1))
            ' A row flagged adm "S" is refused before the caller's type is even checked.
            If .Item("adm") = "S" Then
                mensagem("Atenção!", "Usuário ADMINISTRADOR não pode ser alterado.")
                Exit Sub
            End If
            If Not (stUsuario.cod_tipo = 1) Then
                mensagem("Atenção!", "Apenas usuários do tipo ADMINISTRADOR podem alterar status de usuários.")
                Exit Sub
            End If
        End With
        With tbusuario.Rows(wn_linhadev(GridView1))
            wn_codusuario = .Item("codigo")
            ' wl_status keeps the value from before the change and is sent as is. For example, an
            ' active user sends True to the server.
            wl_status = .Item("ativo")
            Dim wc_msg As String
            If .Item("ativo") = False Then
                wc_msg = "Pode ativar o usuário : " & .Item("nome") & " ?"
            Else
                wc_msg = "Pode desativar o usuário : " & .Item("nome") & " ?"
            End If
            If Not confirma("Ativação", wc_msg, True) Then
                Exit Sub
            End If

        End With
        ' wl_vai only records whether the call threw. The exception itself is discarded, so every
        ' failure is reported as a connection problem.
        wl_vai = True
        tbai = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbai = webservicelocal.frmUsuarios_AlterarStatus(wc_wregcliente, wl_status, wn_codusuario)
            Catch ex As Exception
                wl_vai = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim osT As New webSyteLio.ServiceSoapClient
                osT = criar_obj_web(0)
                tbai = osT.frmUsuarios_AlterarStatus(wc_wregcliente, wl_status, wn_codusuario)
            Catch ex As Exception
                wl_vai = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_vai Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply is read from its first row: vf False means the server refused, and its
        ' mensagem column is shown.
        If tbai.Rows(0).Item("vf") = False Then
            erro_comum(tbai.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        With tbusuario.Rows(wn_linhadev(GridView1))
            ' Flipping the row only after the server succeeds keeps the grid in line with the
            ' server. AcceptChanges commits the edit so the row is not left Modified.
            .Item("ativo") = IIf(.Item("ativo") = True, False, True)
            tbusuario.AcceptChanges()
        End With
    End Sub


    Private Sub navAlterarSenhaWEB_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterarSenhaWEB.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        With tbusuario.Rows(wn_linhadev(GridView1))
            If Not stUsuario.adm = "S" Then
                If Not stUsuario.codigo = .Item("codigo") Then
                    mensagem("Senha", "O usuário " & stUsuario.descricao & " não pode alterar a senha WEB do usuário " & .Item("nome") & ".")
                    Exit Sub
                End If
            End If
            ' The selected row's web password is copied into stUsuario.senhaweb before the
            ' web-password dialog opens.
            stUsuario.senhaweb = .Item("senhaweb")
        End With
        frmUsuariosSenhaWEB.ShowDialog()
    End Sub

    Private Sub navStatusWeb_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navStatusWeb.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim wn_codusuario As Integer
        Dim wl_status As Boolean
        Dim tbai As DataTable
        Dim wl_vai As Boolean
        With tbusuario.Rows(wn_linhadev(GridView1))
            If Not stUsuario.cod_tipo = 1 Then
                mensagem("Atenção!", "Apenas usuários do tipo ADMINISTRADOR podem alterar status WEB de usuários.")
                Exit Sub
            End If
        End With
        With tbusuario.Rows(wn_linhadev(GridView1))
            Dim wc_msg As String
            ' The licence limit and password checks apply only when activating. Deactivating skips
            ' straight to confirmation.
            If .Item("usuarioweb") = False Then
                ' QUANTOS USUÁRIOS JÁ ESTÃO ATIVOS PARA WEB ?
                Dim wn_row, wn_linhas, wn_nusuariosweb As Integer
                wn_nusuariosweb = 0
                ' The count covers every row in tbusuario, including inactive users hidden by the
                ' grid filter. With limitemaquinas 3 and three rows already web-enabled, 3 <= 3
                ' blocks the activation.
                wn_linhas = tbusuario.Rows.Count - 1
                For wn_row = 0 To wn_linhas
                    With tbusuario.Rows(wn_row)
                        If (.Item("usuarioweb") = True) Then
                            wn_nusuariosweb += 1
                        End If
                    End With
                Next
                If tbparametrossistema.Rows(0).Item("limitemaquinas") <= wn_nusuariosweb Then
                    mensagem("Atenção!", "O limite máximo de usuários para consulta WEB já foi cadastrado de acordo com sua licença de uso. Entre em contato com o suporte do SyteLio.")
                    Exit Sub
                Else
                    ' A user needs a non-empty senhaweb before being enabled for the web.
                    If .Item("senhaweb") = "" Then
                        mensagem("Atenção!", "Antes de ATIVAR o usuário para consultas WEB, cadastre uma senha para o mesmo.")
                        Exit Sub
                    End If
                End If
            End If
            wn_codusuario = .Item("codigo")
            ' As in navStatus, the pre-toggle value is what gets sent to the server.
            wl_status = .Item("usuarioweb")
            If .Item("usuarioweb") = False Then
                wc_msg = "Pode ativar o usuário : " & .Item("nome") & " na WEB ?"
            Else
                wc_msg = "Pode desativar o usuário : " & .Item("nome") & " na WEB ?"
            End If
            If Not confirma("Ativação WEB", wc_msg, True) Then
                Exit Sub
            End If

        End With
        wl_vai = True
        tbai = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbai = webservicelocal.frmUsuarios_AlterarStatusWEB(wc_wregcliente, wl_status, wn_codusuario)
            Catch ex As Exception
                wl_vai = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim osT As New webSyteLio.ServiceSoapClient
                osT = criar_obj_web(0)
                tbai = osT.frmUsuarios_AlterarStatusWEB(wc_wregcliente, wl_status, wn_codusuario)
            Catch ex As Exception
                wl_vai = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_vai Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Uses the same reply convention as navStatus: the first row's vf decides success, and
        ' mensagem explains a refusal.
        If tbai.Rows(0).Item("vf") = False Then
            erro_comum(tbai.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        With tbusuario.Rows(wn_linhadev(GridView1))
            ' The local web flag is flipped and committed only after the server accepts the
            ' change.
            .Item("usuarioweb") = IIf(.Item("usuarioweb") = True, False, True)
            tbusuario.AcceptChanges()
        End With
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it without saving anything further.
        Me.Dispose()
    End Sub
End Class
