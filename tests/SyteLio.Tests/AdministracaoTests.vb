Imports System.Data.SqlClient

''' <summary>The administration area: users, access control, personal menus, computers, the maintenance area and the support screens, behind the licence.</summary>
Public Class AdministracaoTests

    Private Const Usuario As String = "USUÁRIO DA ADMINISTRAÇÃO"

    ''' <summary>A user of type USUÁRIO (access control configures only those) and a personal menu, as the administrator registers them.</summary>
    Private Shared Sub Registros()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("if not exists (select * from usuarios where nome=@pnome) insert into usuarios (nome,senha,ativo,cod_tipo,cod_produtor,adm) select @pnome,'',1,2,codprod,'N' from produtores where cod_padrao=1; " &
                                      "if not exists (select * from acesso_personalizado where descricao=@pmenu) insert into acesso_personalizado (descricao,padrao) values (@pmenu,0); " &
                                      "select codigo from usuarios where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", Usuario)
            cmd.Parameters.AddWithValue("pmenu", "MENU DA ADMINISTRAÇÃO")
            Dim codigo As Integer = cmd.ExecuteScalar()
            ' A new user's password is 123, kept as the user form keeps it.
            cmd = New SqlCommand("update usuarios set senha=@psenha where codigo=@pcodigo", c)
            cmd.Parameters.AddWithValue("psenha", Senhas.criptografa("123", strzeron(codigo, 4)))
            cmd.Parameters.AddWithValue("pcodigo", codigo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub Administration_screens_open_their_forms_and_the_support_gate_stays_shut()
        AtrasDaLicenca()
        CriarUsuarioEComputador()
        Registros()
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As New List(Of String)
        vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmUsuarios, False), "frmUsuarios", {"navNovoUsuario", "navAlteraUsuario", "navAlterarSenha", "navAlterarSenhaWEB"}, falhas, mensagens))
        ' Access control on the user of type USUÁRIO; its routines screen reads the user from the list, which stays open.
        vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmControleAcesso, False), "frmControleAcesso", {"navCopiarAcesso", "navConfigurar"}, falhas, mensagens,
                                Sub(f)
                                    Dim acesso = DirectCast(f, frmControleAcesso)
                                    acesso.GridView1.FocusedRowHandle = acesso.tbusuario.Rows.IndexOf(acesso.tbusuario.Select("nome='" & Usuario & "'")(0))
                                End Sub, manter:=True))
        ' The options of a routine that has some (the policy folder, 100110), marked to allow as the user marks it.
        vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmControleAcessoPrincipal, False), "frmControleAcessoPrincipal", {"navConfigurar"}, falhas, mensagens,
                                Sub(f)
                                    Dim principal = DirectCast(f, frmControleAcessoPrincipal)
                                    Dim rotina = principal.tbAcessoPrincipal.Select("codigo=100110")(0)
                                    rotina("permitir") = True
                                    principal.GridView1.FocusedRowHandle = principal.tbAcessoPrincipal.Rows.IndexOf(rotina)
                                End Sub))
        Ui.Run(Sub() Formularios.frmControleAcesso.Dispose())
        vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmCriarMenuPersonalizado, False), "frmCriarMenuPersonalizado", {"navIncluir", "navStatus", "navOrdenar"}, falhas, mensagens,
                                Sub(f)
                                    Dim menu = DirectCast(f, frmCriarMenuPersonalizado)
                                    menu.GridView1.FocusedRowHandle = menu.tbMenu.Rows.IndexOf(menu.tbMenu.Select("descricao='MENU DA ADMINISTRAÇÃO'")(0))
                                End Sub))
        ' A new computer: the licence's machine limit (which only the licence server raises) is already taken by this registered one.
        vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmComputadores, False), "frmComputadores", {"navIncluir"}, falhas, mensagens))
        Assert.Contains(mensagens, Function(m) m.Contains("limite máximo de computadores"))
        ' The maintenance area lies behind the support sign-in, which refuses; it is opened directly.
        vistos.AddRange(Abrindo(Sub() abrir_form(Formularios.frmAreaManutencao, False), "frmAreaManutencao", {"SimpleButton10"}, falhas, mensagens))
        ' An unknown computer at login: registering it asks the support sign-in, which refuses.
        vistos.AddRange(Abrindo(Sub()
                                    wc_mensagem_corpo = "Computador não cadastrado"
                                    wc_mensagem_titulo = "Computador"
                                    stAdmAutorun.confirma = False
                                    abrir_form(Formularios.frmConfirmaSuporte, False)
                                End Sub, "frmConfirmaSuporte", {"SimpleButton2"}, falhas, mensagens))
        Assert.False(stAdmAutorun.confirma)
        Dim esperados = {"frmUsuariosNovo", "frmUsuariosSenha", "frmUsuariosSenhaWEB", "frmControleAcessoCopiar", "frmControleAcessoPrincipal",
                         "frmControleAcessoOpcao", "frmCriarMenuPersonalizadoManutencao", "frmCriarMenuPersonalizadoOrdenar",
                         "testedata", "frmAdmAutorun"}
        Dim faltam = esperados.Where(Function(e) Not vistos.Contains(e)).ToList()
        Assert.True(falhas.Count = 0 AndAlso faltam.Count = 0, "not opened: " & String.Join(", ", faltam) & vbLf & String.Join(vbLf, falhas) & vbLf & "seen: " & String.Join(", ", vistos) & vbLf & "messages: " & String.Join(" | ", mensagens))
    End Sub

    <Fact>
    Public Sub A_user_of_type_USUARIO_is_granted_a_client_command_and_the_login_reads_it()
        AtrasDaLicenca()
        CriarUsuarioEComputador()
        Registros()
        Mensagens.Clear()
        ' The client's personal documents (100120), allowed and saved in the routines screen of access control.
        Dim falhas = SalvarRotinas(Usuario, 100120, True)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Dim login = webservicelocal.frmPrincipal_validar_usuario_acesso(wc_wregcliente, Usuario, stUsuario.maquina, False)
        Assert.Contains(login.Tables("acesso_usuario_principal").Rows.Cast(Of DataRow)(), Function(r) r("cod_principal") = 100120)
    End Sub

    <Fact>
    Public Sub Removing_a_routine_from_a_user_removes_its_options_though_another_user_keeps_it()
        AtrasDaLicenca()
        Const Dono As String = "USUÁRIO DAS OPÇÕES", Vizinho As String = "USUÁRIO VIZINHO DAS OPÇÕES"
        ' Both users hold the policy folder (100110); the first also one of its options (100110115).
        Dim limpar = "delete from acesso_usuario_opcao where cod_usuario in (select codigo from usuarios where nome in (@pdono,@pvizinho)); " &
                     "delete from acesso_usuario_principal where cod_usuario in (select codigo from usuarios where nome in (@pdono,@pvizinho)); " &
                     "delete from usuarios where nome in (@pdono,@pvizinho)"
        Consultar(limpar & "; insert into usuarios (nome,senha,ativo,cod_tipo,cod_produtor,adm) select @pdono,'',1,2,codprod,'N' from produtores where cod_padrao=1; " &
                  "insert into usuarios (nome,senha,ativo,cod_tipo,cod_produtor,adm) select @pvizinho,'',1,2,codprod,'N' from produtores where cod_padrao=1; " &
                  "insert into acesso_usuario_principal (cod_principal,cod_usuario) select 100110,codigo from usuarios where nome in (@pdono,@pvizinho); " &
                  "insert into acesso_usuario_opcao (cod_opcao,cod_usuario) select 100110115,codigo from usuarios where nome=@pdono", "pdono", Dono, "pvizinho", Vizinho)
        Dim falhas As List(Of String)
        Dim opcoes As Object
        Mensagens.Clear()
        Try
            falhas = SalvarRotinas(Dono, 100110, False)
            opcoes = Consultar("select count(*) from acesso_usuario_opcao where cod_usuario in (select codigo from usuarios where nome=@pdono)", "pdono", Dono)
        Finally
            Consultar(limpar, "pdono", Dono, "pvizinho", Vizinho)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal(0, CInt(opcoes))
    End Sub

    ' In access control, the user's routines screen (Configurar) allows or forbids one routine and saves, confirming.
    Private Shared Function SalvarRotinas(ByVal usuario As String, ByVal rotina As Integer, ByVal permitir As Boolean) As List(Of String)
        Dim falhas As New List(Of String)
        Dentro("frmControleAcessoPrincipal") = {Sub(f)
                                                    Dim principal = DirectCast(f, frmControleAcessoPrincipal)
                                                    principal.tbAcessoPrincipal.Select("codigo=" & rotina)(0)("permitir") = permitir
                                                    Clique(principal.navSalvar)
                                                End Sub}
        Dentro("frmConfirma") = {Sub(f) DirectCast(f, frmConfirma).SimpleButton2.PerformClick()}
        Passos(falhas, Function()
                           abrir_form(Formularios.frmControleAcesso, False)
                           Return Formularios.frmControleAcesso
                       End Function,
               Sub(f)
                   PagarTests.Focar(f.GridView1, f.tbusuario, "nome", usuario)
                   Clique(f.navConfigurar)
               End Sub)
        Return falhas
    End Function

    <Fact>
    Public Sub A_personal_menu_sorted_by_name_moves_down_the_routine_the_user_focused()
        AtrasDaLicenca()
        Const Menu As String = "MENU DA ORDENAÇÃO"
        ' Three routines in the menu's order; by name EXTRATO DO PRODUTOR, the second, comes first.
        Dim rotinas = {100280, 200120, 100110}
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into acesso_personalizado (descricao,padrao) values (@pmenu,0); select codigo from acesso_personalizado where descricao=@pmenu", c)
            cmd.Parameters.AddWithValue("pmenu", Menu)
            Dim codmenu As Integer = cmd.ExecuteScalar()
            For i As Integer = 0 To rotinas.Length - 1
                cmd = New SqlCommand("insert into acesso_personalizado_item (cod_acessoprincipal,cod_menu,cod_ordem) values (@protina,@pmenu,@pordem)", c)
                cmd.Parameters.AddWithValue("protina", rotinas(i))
                cmd.Parameters.AddWithValue("pmenu", codmenu)
                cmd.Parameters.AddWithValue("pordem", i + 1)
                cmd.ExecuteNonQuery()
            Next
        End Using
        Dim falhas As New List(Of String)
        Dim ordens As New Dictionary(Of Integer, Integer)
        Mensagens.Clear()
        Try
            ' The order screen sorted by its name column, EXTRATO DO PRODUTOR focused there and moved down.
            Dentro("frmCriarMenuPersonalizadoOrdenar") = {Sub(f)
                                                              Dim ordenar = DirectCast(f, frmCriarMenuPersonalizadoOrdenar)
                                                              ordenar.coldescricao.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                                                              ordenar.GridView1.FocusedRowHandle = Enumerable.Range(0, ordenar.GridView1.RowCount).First(Function(h) ordenar.GridView1.GetRowCellValue(h, "descricao").ToString = "FINANCEIRO - EXTRATO DO PRODUTOR")
                                                              Clique(ordenar.navDescer)
                                                          End Sub}
            Passos(falhas, Function()
                               abrir_form(Formularios.frmCriarMenuPersonalizado, False)
                               Return Formularios.frmCriarMenuPersonalizado
                           End Function,
                   Sub(f)
                       f.GridView1.FocusedRowHandle = f.tbMenu.Rows.IndexOf(f.tbMenu.Select("descricao='" & Menu & "'")(0))
                       Clique(f.navOrdenar)
                   End Sub)
            Using c As New SqlConnection(wc_cnDireta)
                c.Open()
                Dim cmd As New SqlCommand("select i.cod_acessoprincipal,i.cod_ordem from acesso_personalizado_item i inner join acesso_personalizado m on i.cod_menu=m.codigo where m.descricao=@pmenu", c)
                cmd.Parameters.AddWithValue("pmenu", Menu)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        ordens(r.GetInt32(0)) = r.GetInt32(1)
                    End While
                End Using
            End Using
        Finally
            Using c As New SqlConnection(wc_cnDireta)
                c.Open()
                Dim cmd As New SqlCommand("delete from acesso_personalizado_item where cod_menu in (select codigo from acesso_personalizado where descricao=@pmenu); delete from acesso_personalizado where descricao=@pmenu", c)
                cmd.Parameters.AddWithValue("pmenu", Menu)
                cmd.ExecuteNonQuery()
            End Using
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        ' EXTRATO DO PRODUTOR changed places with the routine after it in the menu's order.
        Assert.Equal(1, ordens(100280))
        Assert.Equal(3, ordens(200120))
        Assert.Equal(2, ordens(100110))
    End Sub

    <Fact>
    Public Sub Maintenance_area_update_writes_the_values_as_typed()
        AtrasDaLicenca()
        Dim nome As String = "CONTATO DA MANUTENÇÃO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim codigo As Integer
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into agenda_fone (nome,contato,fones,obs) values (@pnome,'','',''); select codigo from agenda_fone where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", nome)
            codigo = cmd.ExecuteScalar()
        End Using
        Dim falhas As New List(Of String)
        Dim contato As Object = Nothing
        Mensagens.Clear()
        Try
            ' An UPDATE typed in the maintenance area, run and confirmed.
            Dentro("frmConfirma") = {Sub(f) DirectCast(f, frmConfirma).SimpleButton2.PerformClick()}
            Passos(falhas, Function()
                               abrir_form(Formularios.frmAreaManutencao, False)
                               Return Formularios.frmAreaManutencao
                           End Function,
                   Sub(f)
                       f.txtUpdate.Text = "UPDATE agenda_fone SET contato='Maria Souza' WHERE codigo=" & codigo
                       f.SimpleButton3.PerformClick()
                   End Sub)
            contato = Consultar("select contato from agenda_fone where codigo=@pcodigo", "pcodigo", codigo)
        Finally
            Consultar("delete from agenda_fone where codigo=@pcodigo", "pcodigo", codigo)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Contains("frmMensagem: Comando efetuado com sucesso!", Mensagens)
        Assert.Equal("Maria Souza", contato)
    End Sub

End Class
