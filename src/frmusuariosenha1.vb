''' <summary>
''' Runs the login dialog: it lists user names from frmInicial's "usuarios" table, checks the typed
''' user and password against the access data a web service returns, and then configures frmInicial
''' for that user. validar_usuario fetches frmInicial.dsAcesso, either from webservicelocal directly
''' or through a SOAP client, depending on wc_tipoacesso. It then checks the first "retorno" row and
''' copies its values into the shared stLogin, stUsuario, stLocal and stAgenda structures. The
''' ribbon helpers below all read dsAcesso, so they only work after that fetch: they fill the
''' personalized buttons, enable items by access code, and disable parent submenus left with no
''' enabled children. The outcome reaches the caller through stLogin.confirma before Dispose closes
''' the form, and the group button's admin path picks a maintenance action from
''' stAdmAutorun.retorno.
''' </summary>
Public Class frmUsuarioSenha1
    Private Sub frmUsuarioSenha1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is requested again here because the call at the end of Load runs before the form
        ' is visible, when focusing a control may not take effect.
        txtSenha.Focus()
    End Sub

    Private Sub frmUsuarioSenha1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Preselects the user saved by the last successful validar_usuario. Items.Clear below
        ' empties only the drop-down list and leaves this text in place.
        cmbUsuarios.Text = stLocal.usuario

        cmbUsuarios.Properties.Items.Clear() 'Limpando ComboBox

        ' Adds one entry per row of dsInicial's "usuarios" table, in table order. That table must
        ' already be loaded on frmInicial before this form opens.
        For linha = 0 To frmInicial.dsInicial.Tables("usuarios").Rows.Count - 1
            With frmInicial.dsInicial.Tables("usuarios").Rows(linha)
                cmbUsuarios.Properties.Items.Add(.Item("nome"))
            End With
        Next

        txtSenha.Focus()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' On failure the form stays open; validar_usuario has already shown the reason. On success
        ' the caller learns the result from stLogin.confirma after Dispose closes the dialog.
        If Not validar_usuario(cmbUsuarios.Text, txtSenha.Text, stUsuario.maquina, stUsuario.serie, True) Then
        Else
            stLogin.confirma = True
            Dispose()
        End If
    End Sub

    Private Sub txtSenha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSenha.KeyPress
        ' Pressing Enter in the password box runs the same validation as the confirm button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If Not validar_usuario(cmbUsuarios.Text, txtSenha.Text, stUsuario.maquina, stUsuario.serie, True) Then
            Else
                stLogin.confirma = True
                Dispose()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Returns True only when every server-side and local check passes. wl_consistesenha False
    ''' skips both the empty-password check and the hash comparison, which the admin path relies on.
    ''' Apart from the password-box reset on a wrong password, failures leave the shared user
    ''' structures untouched and only show a message. Note that it reads and writes this form's
    ''' txtSenha whatever arguments are passed.
    ''' </summary>
    Public Function validar_usuario(wc_usuario As String, wc_senha As String, wc_maquina As String, wc_serie As String, wl_consistesenha As Boolean) As Boolean
        Dim wl_conecta As Boolean = True
        Dim tb_a As New DataTable


        ' Clearing first means a failed call leaves no tables from an earlier attempt in dsAcesso.
        frmInicial.dsAcesso.Tables.Clear()


        ' Trimming makes a whitespace-only password count as empty. The trimmed value is also what
        ' gets hashed and later stored in stLogin.senha.
        wc_senha = Trim(wc_senha)
        If wl_consistesenha = True Then
            If wc_senha = "" Then
                mensagem("Atenção", "Informe a senha do usuário.")
                Return False
            End If
        End If

        ' "D" calls webservicelocal in-process; any other value goes through the SOAP client built
        ' by criar_obj_web(0). Both send the same arguments. Any exception just sets wl_conecta to
        ' False, and Finally closes the waiting indicator on both success and error.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                frmInicial.dsAcesso = webservicelocal.frmPrincipal_validar_usuario_acesso(wc_wregcliente, wc_usuario, wc_maquina, stChamado.avisochamadoinicial)
            Catch ex As Exception
                wl_conecta = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()


                Dim caminhoWS = New webSyteLio.ServiceSoapClient
                caminhoWS = criar_obj_web(0)

                frmInicial.dsAcesso = caminhoWS.frmPrincipal_validar_usuario_acesso(wc_wregcliente, wc_usuario, wc_maquina, stChamado.avisochamadoinicial)
            Catch ex As Exception
                wl_conecta = False
            Finally
                fechar_aguardando()
            End Try
        End If


        ' A single message covers every exception raised by the service call, whatever its cause.
        If wl_conecta = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        Dim ds_validar As New DataSet
        ds_validar = frmInicial.dsAcesso


        ' Only the first row of "retorno" is read. The checks run in order: vf False shows the
        ' server's own message, codigo 0 means the user is unknown, and ativo False means the user
        ' is inactive.
        With frmInicial.dsAcesso.Tables("retorno").Rows(0)
            If .Item("vf") = False Then
                erro_comum(.Item("mensagem"))
                Return False
            End If

            If .Item("codigo") = 0 Then
                mensagem("Atenção", "Usuário não cadastrado.")
                Return False
            End If

            If .Item("ativo") = False Then
                mensagem("Atenção", "Usuário inativo.")
                Return False
            End If

            'Consistindo senha *****************************************************************************************************
            If wl_consistesenha = True Then
                ' The stored hash is compared with criptografa of the trimmed password, keyed by
                ' strzeron of the user's codigo with 4. On a mismatch the box is cleared and
                ' refocused so the user can type again.
                If criptografa(wc_senha, strzeron(.Item("codigo"), 4)) <> .Item("senhacripto") Then
                    mensagem("Atenção", "Senha inválida.")
                    txtSenha.Text = ""
                    txtSenha.Focus()
                    Return False
                End If
            End If
            '***********************************************************************************************************************

            'Consistindo horário autorizado
            If .Item("horariorestrito") = True Then
                ' The times are compared as strings, so the order matches time order only when
                ' both helpers return the same fixed-width format. Both bounds are inclusive: with
                ' "08:00" to "18:00", a current time of "18:00" passes and "18:01" fails. When
                ' horaincial is later than horafinal, no time can satisfy both conditions.
                Dim wc_hora, wc_horai, wc_horaf As String

                wc_hora = retorna_hora(.Item("horaatual"))
                wc_horai = retorna_hora_timespam(.Item("horaincial"))
                wc_horaf = retorna_hora_timespam(.Item("horafinal"))

                If wc_hora < wc_horai Or wc_hora > wc_horaf Then
                    mensagem("Atenção", "Horário de utilização inválido para o Usuário.")
                    Return False
                End If
            End If
            '************************************************************************************************************************

            'Consistir máquina ********************************************************************************************************

            If Not frmInicial.wl_entradaADMINISTRATIVA Then
                ' An empty serial means this computer is not registered. The text for
                ' frmConfirmaSuporte is passed through the shared wc_mensagem_corpo and
                ' wc_mensagem_titulo fields.
                If .Item("seriemaquina") = "" Then
                    Dim wc_mensagem As String = ""
                    wc_mensagem = wc_mensagem + "Computador não cadastrado para utilizar o SyteLio. Cadastre o computador com os seguintes dados:" + vbCrLf
                    wc_mensagem = wc_mensagem + "Nome: " + stUsuario.maquina + vbCrLf
                    wc_mensagem = wc_mensagem + "Série: " + stUsuario.serie
                    wc_mensagem_corpo = wc_mensagem
                    wc_mensagem_titulo = "Computador"

                    stAdmAutorun.confirma = False
                    abrir_form(frmConfirmaSuporte, True)

                    ' The dialog's answer becomes the return value directly, skipping the login
                    ' state and menu setup below.
                    Return stAdmAutorun.confirma
                End If

                ' The serial registered for this user must equal this computer's stUsuario.serie.
                ' After that, the row's autorizado flag must also be True.
                If .Item("seriemaquina") <> stUsuario.serie Then
                    mensagem("Atenção", "Computador inválido para utilizar o SyteLio.")
                    Return False
                End If

                If .Item("autorizado") = False Then
                    mensagem("Atenção", "Computador não autorizado a utilizar o SyteLio.")
                    Return False
                End If
            End If

        End With
        '***************************************************************************************************************************

        stLogin.usuario = wc_usuario
        ' stLogin.senha holds the trimmed password that was validated.
        stLogin.senha = wc_senha

        ' Reads the same "retorno" row again to fill the shared user state. Saving stLocal.usuario
        ' makes the next Load preselect this user.
        With frmInicial.dsAcesso.Tables("retorno").Rows(0)
            stUsuario.codigo = .Item("codigo")
            stUsuario.cod_tipo = .Item("codtipo")
            stUsuario.descricao = stLogin.usuario
            stUsuario.senha = stLogin.senha
            stUsuario.descr_tipo = .Item("descricaotipo")
            stUsuario.adm = .Item("adm")
            stUsuario.cod_produtor = .Item("cod_produtor")
            stUsuario.vercomissao = .Item("vercomissao")
            stUsuario.verrateio = .Item("verrateio")
            stUsuario.confirmaduplica = .Item("confirma_duplica")
            stUsuario.datachamado = .Item("datachamado")

            stLocal.usuario = stLogin.usuario

            stAgenda.codigousuario = .Item("codigo")
            stAgenda.nomeusuario = stLogin.usuario

            ' The scheduler opens on today, uses the view type stored for the user, starts its day
            ' view at 06:00, and binds to the "Appointments" and "agenda_usuario" tables from the
            ' same dsAcesso.
            frmInicial.SchedulerControl1.GoToDate(Today)
            frmInicial.SchedulerControl1.ActiveViewType = .Item("agenda_visual")
            frmInicial.SchedulerControl1.DayView.TopRowTime = New TimeSpan(6, 0, 0)
            definir_horario_agenda(.Item("agenda_horario"))

            frmInicial.lblUsuarioAgenda.Text = stLogin.usuario
            frmInicial.AppointmentsBindingSource.DataSource = frmInicial.dsAcesso.Tables("Appointments")
            frmInicial.UsuariosBindingSource.DataSource = frmInicial.dsAcesso.Tables("agenda_usuario")
        End With

        'Configurando menu dinâmico

        habilitar_desabilitar_menus(True)
        ' Runs after the main pages are made visible, because it may hide them again when the
        ' personalized rows are marked restrito.
        exibir_menu_personalizado()

        ' User type 1 gets every ribbon item enabled. Other types get per-item rights, and
        ' liberar_bloquear_opcoes may set pastadigital back to True.
        If stUsuario.cod_tipo = 1 Then
            stUsuario.pastadigital = True
            liberar_todos_botoes_tile(frmInicial.ribGeral)
        Else
            stUsuario.pastadigital = False
            liberar_bloquear_opcoes(frmInicial.ribGeral)
        End If

        ' Must run after the per-item enabling so that each parent submenu is judged on its
        ' children's final state.
        enable_menus_sem_opcoes_liberadas(frmInicial.ribGeral)

        frmInicial.splitInicial.Visible = True

        Return True
    End Function

    ''' <summary>
    ''' Hides the personalized page and all fifteen slot buttons, then fills slots in row order from
    ''' "acesso_personalizado". With no rows it selects page index 1 and returns False; otherwise it
    ''' selects page 0 and returns True. The Select Case has cases only for 1 to 15, so with 17
    ''' rows, rows 16 and 17 get no button.
    ''' </summary>
    Public Function exibir_menu_personalizado() As Boolean
        frmInicial.ribPersonalizado.Visible = False

        frmInicial.ribP01.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP02.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP03.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP04.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP05.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP06.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP07.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP08.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP09.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP10.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP11.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP12.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP13.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP14.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frmInicial.ribP15.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        If frmInicial.dsAcesso.Tables("acesso_personalizado").Rows.Count = 0 Then
            frmInicial.ribGeral.SelectedPage = frmInicial.ribGeral.Pages(1)
            Return False
        End If

        frmInicial.ribPersonalizado.Visible = True

        Dim num_linha As Integer
        Dim num_botao As Integer = 1

        For num_linha = 0 To frmInicial.dsAcesso.Tables("acesso_personalizado").Rows.Count - 1
            Dim linha As DataRow
            linha = frmInicial.dsAcesso.Tables("acesso_personalizado").Rows(num_linha)

            ' num_botao always equals num_linha + 1, so row n fills slot n + 1.
            Select Case num_botao
                Case 1
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP01)
                Case 2
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP02)
                Case 3
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP03)
                Case 4
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP04)
                Case 5
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP05)
                Case 6
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP06)
                Case 7
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP07)
                Case 8
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP08)
                Case 9
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP09)
                Case 10
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP10)
                Case 11
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP11)
                Case 12
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP12)
                Case 13
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP13)
                Case 14
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP14)
                Case 15
                    atribuir_botao(linha("cod_acessoprincipal").ToString, frmInicial.ribP15)
            End Select

            num_botao = num_botao + 1
        Next

        ' Only the first row's restrito flag decides whether the main ribbon pages stay visible.
        If frmInicial.dsAcesso.Tables("acesso_personalizado").Rows(0).Item("restrito") = False Then
            habilitar_desabilitar_menus(True)
        Else
            habilitar_desabilitar_menus(False)
        End If

        frmInicial.ribGeral.SelectedPage = frmInicial.ribGeral.Pages(0)

        Return True
    End Function


    ''' <summary>
    ''' Sets the same visibility on the main page and RibbonPage1 to RibbonPage5; the return value
    ''' is always True.
    ''' </summary>
    Public Function habilitar_desabilitar_menus(wl_habilitar As Boolean) As Boolean
        frmInicial.ribPrincipal.Visible = wl_habilitar
        frmInicial.RibbonPage1.Visible = wl_habilitar
        frmInicial.RibbonPage2.Visible = wl_habilitar
        frmInicial.RibbonPage3.Visible = wl_habilitar
        frmInicial.RibbonPage4.Visible = wl_habilitar
        frmInicial.RibbonPage5.Visible = wl_habilitar

        Return True
    End Function

    ''' <summary>
    ''' Copies the caption and SVG image of the ribGeral item whose Tag equals wc_tag onto the slot
    ''' button. The button is shown first and hidden again when no item has that tag, in which case
    ''' it returns False.
    ''' </summary>
    Public Function atribuir_botao(wc_tag As String, btPadrao As DevExpress.XtraBars.BarButtonItem) As Boolean
        Dim wn_linha As Integer

        btPadrao.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        wn_linha = retornar_indice_botao(wc_tag)

        If wn_linha < 0 Then
            btPadrao.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Return False
        End If

        With frmInicial.ribGeral.Items(wn_linha)
            btPadrao.Tag = wc_tag
            btPadrao.Caption = .Caption
            btPadrao.ImageOptions.SvgImage = .ImageOptions.SvgImage

            ' A source item without an SVG image gets the image from ribImagemPadrao instead.
            If IsNothing(.ImageOptions.SvgImage) Then
                btPadrao.ImageOptions.SvgImage = frmInicial.ribImagemPadrao.ImageOptions.SvgImage
            End If
        End With

        Return True
    End Function

    ''' <summary>
    ''' A linear search that returns the index of the first item whose Tag equals wc_tag, or -1 when
    ''' none matches.
    ''' </summary>
    Public Function retornar_indice_botao(wc_tag As String) As Integer
        Dim wn_indice As Integer = -1
        Dim num_botao As Integer

        For num_botao = 0 To frmInicial.ribGeral.Items.Count - 1
            With frmInicial.ribGeral.Items(num_botao)
                If .Tag = wc_tag Then
                    wn_indice = num_botao
                    Exit For
                End If
            End With
        Next

        Return wn_indice
    End Function

    ''' <summary>
    ''' Enables every item unconditionally, including the search item that the other helpers skip.
    ''' </summary>
    Public Function liberar_todos_botoes_tile(ribPadrao As DevExpress.XtraBars.Ribbon.RibbonControl) As Boolean
        Dim wn_index As Integer = 0
        For wn_index = 0 To ribPadrao.Items.Count - 1
            With ribPadrao.Items(wn_index)
                .Enabled = True
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Works out each ribbon item's enabled state from its Tag, skipping the search item. Numeric
    ''' tags in the fixed list are always enabled. Other numeric tags are disabled, then enabled
    ''' only when some "acesso_usuario_principal" row has a cod_principal equal to the tag. The
    ''' non-numeric tag "EXIBIR" is enabled, and every other non-numeric tag is disabled.
    ''' </summary>
    Public Function liberar_bloquear_opcoes(ribPadrao As DevExpress.XtraBars.Ribbon.RibbonControl) As Boolean
        Dim wn_index As Integer = 0
        Dim wl_confirma As Boolean
        Dim wc_tag As String

        For wn_index = 0 To ribPadrao.Items.Count - 1
            With ribPadrao.Items(wn_index)
                If .AccessibleName <> "Search Item" Then
                    wc_tag = .Tag

                    If my_isnumeric(wc_tag) Then
                        If wc_tag = "600130" Or wc_tag = "600140" Or wc_tag = "600150" Or wc_tag = "600170" _
                        Or wc_tag = "600190" Or wc_tag = "600195" Or wc_tag = "600200" Or wc_tag = "600210" Then
                            wl_confirma = True
                        Else
                            .Enabled = False
                            wl_confirma = False
                            For ni As Integer = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_principal").Rows.Count - 1
                                ' Set as a side effect of the scan, when a row with code 600120 is
                                ' reached before the scan exits on a match.
                                If frmInicial.dsAcesso.Tables("acesso_usuario_principal").Rows(ni).Item("cod_principal") = "600120" Then stUsuario.pastadigital = True

                                ' CInt is only reached here because my_isnumeric already accepted
                                ' the tag.
                                If CInt(.Tag) = frmInicial.dsAcesso.Tables("acesso_usuario_principal").Rows(ni).Item("cod_principal") Then
                                    wl_confirma = True
                                    Exit For
                                End If
                            Next
                        End If

                        If wl_confirma Then .Enabled = True
                    Else
                        If wc_tag = "EXIBIR" Then
                            .Enabled = True
                        Else
                            .Enabled = False
                        End If
                    End If
                End If
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Only items tagged "EXIBIR" whose runtime type name is exactly DevExpress.XtraBars.BarSubItem
    ''' are passed on.
    ''' </summary>
    Public Function enable_menus_sem_opcoes_liberadas(ribPadrao As DevExpress.XtraBars.Ribbon.RibbonControl) As Boolean
        ' Fazendo a desativação do menu PAI, quando não houver filhos com acesso
        Dim wn_index As Integer = 0
        Dim wc_tag As String

        For wn_index = 0 To ribPadrao.Items.Count - 1
            With ribPadrao.Items(wn_index)
                If .AccessibleName <> "Search Item" Then
                    wc_tag = .Tag

                    If wc_tag = "EXIBIR" Then
                        If .GetType().ToString = "DevExpress.XtraBars.BarSubItem" Then
                            enableSubItem(ribPadrao.Items(wn_index))
                        End If
                    End If
                End If
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Disables the submenu when none of its item links is enabled, so a submenu with zero links is
    ''' disabled too. It only ever disables, never enables; for example, links that are disabled,
    ''' disabled, enabled keep the submenu as it was.
    ''' </summary>
    Public Function enableSubItem(ribSub As DevExpress.XtraBars.BarSubItem) As Boolean
        Dim wn_index As Integer
        Dim wl_confirma As Boolean = True

        For wn_index = 0 To ribSub.ItemLinks.Count - 1
            If ribSub.ItemLinks(wn_index).Enabled = True Then
                wl_confirma = False
                Exit For
            End If
        Next

        If wl_confirma = True Then
            ribSub.Enabled = False
        End If

        Return True
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Cancel: the caller sees stLogin.confirma False.
        stLogin.confirma = False
        Dispose()
    End Sub

    ''' <summary>
    ''' Both frmAdmAutorun and frmAdmAutorunLogin must set stAdmAutorun.confirma, which is reset
    ''' before each, or the focus returns to the password box. stAdmAutorun.retorno then selects one
    ''' of four actions; any other value does nothing.
    ''' </summary>
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        stAdmAutorun.confirma = False
        abrir_form(frmAdmAutorun, True)
        If Not stAdmAutorun.confirma Then
            txtSenha.Focus()
            Exit Sub
        End If

        ' ANTES DE CONTINUAR, DEVE-SE LOGAR
        stAdmAutorun.confirma = False
        abrir_form(frmAdmAutorunLogin, True)
        If Not stAdmAutorun.confirma Then
            txtSenha.Focus()
            Exit Sub
        End If

        Select Case stAdmAutorun.retorno
            ' Calls frmUsuarioSenha_Gravar_U with the client id, a fixed string and 1. On success
            ' it preselects ADMINISTRADOR so the user can type a password.
            Case 1
                ' Acerto Geral do Usuário e Senha
                Dim wl_conecta As Boolean = True
                Dim tb_a As New DataTable

                If wc_tipoacesso = "D" Then
                    Try
                        exibir_aguardando()
                        tb_a = webservicelocal.frmUsuarioSenha_Gravar_U(wc_wregcliente, "123", 1)
                    Catch ex As Exception
                        wl_conecta = False
                    Finally
                        fechar_aguardando()
                    End Try
                Else
                    Try
                        exibir_aguardando()
                        Dim caminhoWS = New webSyteLio.ServiceSoapClient
                        caminhoWS = criar_obj_web(0)

                        tb_a = caminhoWS.frmUsuarioSenha_Gravar_U(wc_wregcliente, "123", 1)
                    Catch ex As Exception
                        wl_conecta = False
                    Finally
                        fechar_aguardando()
                    End Try
                End If

                If wl_conecta = False Then
                    mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Else
                    ' Reads the service's first result row: vf False shows the returned message.
                    If tb_a.Rows(0).Item("vf") = False Then
                        erro_comum(tb_a.Rows(0).Item("mensagem"))
                    Else
                        cmbUsuarios.Text = "ADMINISTRADOR"
                        txtSenha.Focus()
                    End If
                End If
            ' Logs in as ADMINISTRADOR without the password checks, but with the flag False the
            ' machine checks still apply. The flag stays set on frmInicial after this handler
            ' ends.
            Case 2
                ' Validar acesso ADMINISTRATIVO sem informar senha
                cmbUsuarios.Text = "ADMINISTRADOR"
                frmInicial.wl_entradaADMINISTRATIVA = False

                If Not validar_usuario(cmbUsuarios.Text, txtSenha.Text, stUsuario.maquina, stUsuario.serie, False) Then
                Else
                    stLogin.confirma = True
                    Dispose()
                End If
            ' Same as case 2, except that the flag set to True makes validar_usuario skip the
            ' machine checks.
            Case 3
                ' Validar acesso ADMINISTRATIVO sem informar senha
                cmbUsuarios.Text = "ADMINISTRADOR"
                frmInicial.wl_entradaADMINISTRATIVA = True

                If Not validar_usuario(cmbUsuarios.Text, txtSenha.Text, stUsuario.maquina, stUsuario.serie, False) Then
                Else
                    stLogin.confirma = True
                    Dispose()
                End If
            ' Calls frmAcertoVersao_Gravar_U for the client. Only failures are reported; on
            ' success the form stays open with nothing changed.
            Case 4
                ' Acerto Versão sem informar senha
                Dim wl_conecta As Boolean = True
                Dim tb_a As New DataTable

                If wc_tipoacesso = "D" Then
                    Try
                        exibir_aguardando()
                        tb_a = webservicelocal.frmAcertoVersao_Gravar_U(wc_wregcliente)
                    Catch ex As Exception
                        wl_conecta = False
                    Finally
                        fechar_aguardando()
                    End Try
                Else
                    Try
                        exibir_aguardando()
                        Dim caminhoWS = New webSyteLio.ServiceSoapClient
                        caminhoWS = criar_obj_web(0)

                        tb_a = caminhoWS.frmAcertoVersao_Gravar_U(wc_wregcliente)
                    Catch ex As Exception
                        wl_conecta = False
                    Finally
                        fechar_aguardando()
                    End Try

                End If

                If wl_conecta = False Then
                    mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Else
                    If tb_a.Rows(0).Item("vf") = False Then
                        erro_comum(tb_a.Rows(0).Item("mensagem"))
                    Else
                    End If
                End If
        End Select


    End Sub
End Class
