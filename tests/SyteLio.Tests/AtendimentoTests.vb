Imports System.Data.SqlClient

''' <summary>The service jobs (tickets, prospecting, phone book, employees) and the main window's agenda: each form opens as the program opens it.</summary>
Public Class AtendimentoTests

    Private Shared Function CodigoCliente() As Integer
        CriarCadastros()
        Return Consultar("select codcli from clientes where nome=@pnome", "pnome", NomeCliente)
    End Function

    <Fact>
    Public Sub Tickets_open_their_change_movement_subtype_summary_folder_and_table_forms()
        AtrasDaLicenca()
        Dim codcli = ClientesTests.ClienteCompleto()
        PastaDigital()
        ' A subtype of the service type, then a ticket of the client as the ticket form saves it, with one movement.
        Consultar("if not exists (select * from ch_subtipo where cod_tipo=1) insert into ch_subtipo (cod_tipo,descricao) values (1,@pdescricao)", "pdescricao", "PRIMEIRO CONTATO")
        Dim subtipo As Integer = Consultar("select min(codigo) from ch_subtipo where cod_tipo=1")
        Dim codigo As Integer = webservicelocal.frmChamado_Incluir(wc_wregcliente, 1, 1, subtipo, 1, Today, 1, "LIGAR PARA O CLIENTE", codcli, 1).Rows(0)("codigo")
        webservicelocal.frmChamadoMovimento_Incluir(wc_wregcliente, codigo, "CLIENTE AVISADO", 1, 1, 1, Today, Today, 1, False, subtipo)
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        ' The ticket's movements: new, change, the client's summary, print.
        Dentro("frmChamadosMovimento") = {Sub(f As frmChamadosMovimento) Clique(f.navIncluir),
                                           Sub(f As frmChamadosMovimento) Clique(f.navEditar),
                                           Sub(f As frmChamadosMovimento) f.SimpleButton1.PerformClick(),
                                           Sub(f As frmChamadosMovimento) Clique(f.NavImprimir)}
        ' The client's record printed with all their policies.
        Dentro("frmImpressaoFichaOpcoes") = {Sub(f As frmImpressaoFichaOpcoes) f.SimpleButton2.PerformClick()}
        vistos.AddRange(Passos(falhas, Function()
                                           stChamado.cod_cliente = 0
                                           stChamado.cod_fornecedor = 0
                                           stChamado.sovisualizar = False
                                           abrir_form(Formularios.frmChamados, False)
                                           ' The user picks the client's ticket in the list.
                                           PagarTests.Focar(Formularios.frmChamados.GridView1, Formularios.frmChamados.tbChamados, "codigo", codigo)
                                           Return Formularios.frmChamados
                                       End Function,
                               Sub(f) f.ribIncluir.PerformClick(),
                               Sub(f) f.ribAlterar.PerformClick(),
                               Sub(f) f.ribVisualizarDescricao.PerformClick(),
                               Sub(f) f.ribMovimentação.PerformClick(),
                               Sub(f) f.ribAlterarTipo.PerformClick(),
                               Sub(f) f.ribResumo.PerformClick(),
                               Sub(f) f.ribFicha.PerformClick(),
                               Sub(f) f.ribDigital.PerformClick(),
                               Sub(f) f.ribImprimir.PerformClick()))
        ' The types the system brings cannot be changed: a new one opens the same form.
        vistos.AddRange(Passos(falhas, Function() Comando(Of frmChamadoTipo)("500405", Function() Formularios.frmChamadoTipo),
                               Sub(f) Clique(f.navIncluir)))
        vistos.AddRange(Passos(falhas, Function() Comando(Of frmChamadosSubTipo)("500410", Function() Formularios.frmChamadosSubTipo),
                               Sub(f) Clique(f.navIncluir),
                               Sub(f)
                                   ' The subtypes are grouped by type: the user first picks the subtype's row.
                                   f.GridView1.FocusedRowHandle = 0
                                   Clique(f.navAlterar)
                               End Sub))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmChamadoTipoSelecionar", "frmChamadosAlterar", "frmChamadosVerDescricao", "frmChamadosMovimento", "frmChamadosMovimentoManutencao", "frmChamadoMovimentoAlterar", "frmClientesResumo", "PrintPreviewWindow",
                      "frmChamadosAlterarSubtipo", "frmClientesResumo", "frmImpressaoFichaOpcoes", "PrintPreviewWindow", "frmDigital", "PrintPreviewWindow",
                      "frmChamadoTipoManutencao", "frmChamadosSubTipoManutencao", "frmChamadosSubTipoManutencao"}, vistos)
    End Sub

    <Fact>
    Public Sub Prospecting_opens_its_movements_client_proposal_folder_status_and_status_table_forms()
        AtrasDaLicenca()
        Dim codcli = ClientesTests.ClienteCompleto()
        PastaDigital()
        ' A prospect: a proposal of the client in prospecting (status 3) to be contacted today, with one contact.
        Consultar("if not exists (select * from ramos where descricao=@pdescricao) insert into ramos (descricao,codigo_tipo,iofpadrao,isspadrao,renovar) values (@pdescricao,1,0,0,0)", "pdescricao", "RAMO DA PROSPECÇÃO")
        Dim chave As Integer = Consultar("insert into seg_pasta (codcli,cod_ramo) select @pcodcli,codigo from ramos where descricao='RAMO DA PROSPECÇÃO'; " &
                                        "insert into seg_proposta (chavepasta,chaveorigem,cod_seguradora,cod_produto,cod_produtor,cod_tipoproposta,cod_status,cod_statusprospect,descricaoseguro,cmp_endosso,renovar,dtcadastro,dtprospeccao,hrprospeccao,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso,emitido,bloqueio,atual,gerarnome,obs,motivoinativo,cod_grupo,numeropasta,cod_usuario) " &
                                        "select scope_identity(),0,(select min(codigo) from seguradoras),0,codprodutor,1,3,1,'SEGURO EM PROSPECÇÃO','',0,@phoje,@phoje,'10:00',@phoje,@pfim,'','','',0,0,1,0,'','',(select min(codigo) from seg_grupo),'',1 from clientes where codcli=@pcodcli; select max(chave) from seg_proposta",
                                        "pcodcli", codcli, "phoje", Today, "pfim", Today.AddYears(1))
        webservicelocal.frmProspect_Incluir(wc_wregcliente, chave, "PRIMEIRO CONTATO", 1, Today, "10:00")
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Try
            Dentro("frmProspeccaoMovimento") = {Sub(f As frmProspeccaoMovimento) Clique(f.navIncluir),
                                                 Sub(f As frmProspeccaoMovimento) Clique(f.navAlterar),
                                                 Sub(f As frmProspeccaoMovimento) Clique(f.NavImprimir)}
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmProspeccao)("100260", Function() Formularios.frmProspeccao),
                                   Sub(f)
                                       ' Every producer's prospects of this month.
                                       f.radioProdutor.EditValue = 2
                                       f.SimpleButton5.PerformClick()
                                   End Sub,
                                   Sub(f) f.cmdMovimento.PerformClick(),
                                   Sub(f) f.cmdCliente.PerformClick(),
                                   Sub(f) f.cmdProposta.PerformClick(),
                                   Sub(f) f.cmdDigital.PerformClick(),
                                   Sub(f) f.cmdStatus.PerformClick(),
                                   Sub(f) f.cmdImprimir.PerformClick()))
            ' The statuses the system brings cannot be changed: a new one opens the same form.
            vistos.AddRange(Passos(falhas, Function() Comando(Of frmStatusProspect)("500277", Function() Formularios.frmStatusProspect),
                                   Sub(f) Clique(f.navIncluir)))
        Finally
            ' The branch goes again with its prospect.
            Dim pasta = Consultar("select chavepasta from seg_proposta where chave=@pchave", "pchave", chave)
            Consultar("delete from prospect where chaveproposta=@pchave; delete from seg_proposta where chave=@pchave; delete from seg_pasta where chave=@ppasta; delete from ramos where descricao='RAMO DA PROSPECÇÃO'", "pchave", chave, "ppasta", pasta)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmProspeccaoMovimento", "frmProspeccaoMovimentoIncluir", "frmProspeccaoMovimentoAlterar", "PrintPreviewWindow", "frmClientes", "frmCapaProposta",
                      "frmDigital", "frmProspeccaoAlteraStatus", "PrintPreviewWindow", "frmStatysProspectManutencao"}, vistos)
    End Sub

    <Fact>
    Public Sub Agenda_options_open_the_look_hours_shared_agenda_access_and_period_forms_and_a_new_appointment_is_saved()
        AtrasDaLicenca()
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        ' The login shows the user's own agenda.
        ' Another user who has shared her agenda with this one.
        Consultar("if not exists (select * from usuarios where nome=@pnome) insert into usuarios (nome,senha,cod_tipo,adm,ativo) values (@pnome,'',2,'N',1); " &
                 "insert into agenda_usuario (codpai,codfilho) select codigo,@pcodigo from usuarios where nome=@pnome and not exists (select * from agenda_usuario where codfilho=@pcodigo)",
                 "pnome", "SECRETÁRIA DA AGENDA", "pcodigo", stUsuario.codigo)
        ' The login keeps the user's access rows and agenda settings in the main window's dataset, then shows the user's own agenda.
        Ui.Run(Sub()
                   Formularios.frmInicial.dsAcesso = webservicelocal.frmPrincipal_validar_usuario_acesso(wc_wregcliente, stLogin.usuario, stUsuario.maquina, False)
                   Formularios.frmInicial.carregar_agenda_uso_atual()
               End Sub)
        ' (Its print preview needs a printer installed: Mono's page settings ask the printing system for the default one.)
        Dim opcoes As Func(Of frmAgendaOpcoes, DevExpress.XtraNavBar.NavBarItem)() = {Function(f) f.navDefinirVisual, Function(f) f.navDefinirHorario, Function(f) f.navEscolherUsuario,
                                                                                      Function(f) f.navLiberarUso, Function(f) f.navCarregarPeriodoAgenda}
        For Each opcao In opcoes
            Dentro("frmAgendaOpcoes") = {Sub(f As frmAgendaOpcoes) Clique(opcao(f))}
            vistos.AddRange(Dialogo(falhas, Sub() Clicado(Formularios.frmInicial.cmdOpcoesAgenda)))
        Next
        ' A new appointment, as a double click on a free hour opens it, saved.
        Dentro("AppointmentFormOutlook2007Style") = {Sub(f As AppointmentFormOutlook2007Style)
                                                         f.txtAssunto.Text = "VISITA AO CLIENTE"
                                                         f.cmdSalvar.PerformClick()
                                                     End Sub}
        vistos.AddRange(Dialogo(falhas, Sub() Formularios.frmInicial.SchedulerControl1.CreateAppointment(False, False)))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmAgendaOpcoes", "frmAgendaVisual", "frmAgendaOpcoes", "frmAgendaHorario", "frmAgendaOpcoes", "frmAgendaSelecionaUsuario", "frmAgendaOpcoes", "frmAgendaLiberarAcesso",
                      "frmAgendaOpcoes", "frmPegaData", "AppointmentFormOutlook2007Style"}, vistos)
        Assert.Equal(1, Consultar("select count(*) from Appointments where Subject=@psubject and ResourceID=@pusuario", "psubject", "VISITA AO CLIENTE", "pusuario", stUsuario.codigo))
    End Sub

    <Fact>
    Public Sub Employees_and_phone_book_open_their_record_folder_and_entry_forms()
        AtrasDaLicenca()
        PastaDigital()
        Consultar("if not exists (select * from func_cadastro where nome=@pnome) insert into func_cadastro (nome,cod_funcao,cod_tipo,cod_status,cod_sexo,cod_ecivil,cod_escolaridade,admissao,cpf,obs,motivodemissao) " &
                 "values (@pnome,(select min(codigo) from func_funcao),(select min(codigo) from func_tipo),1,1,1,(select min(codigo) from func_escolaridade),@phoje,'','','')",
                 "pnome", "FUNCIONÁRIA DA CORRETORA", "phoje", Today)
        webservicelocal.frmAgendaFoneSalvar(wc_wregcliente, 0, "OFICINA DO BAIRRO", "JOSÉ", "(19) 3232-0000", "")
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        vistos.AddRange(Passos(falhas, Function() Comando(Of frmCadastroFuncionarios)("100310", Function() Formularios.frmCadastroFuncionarios),
                               Sub(f) Clique(f.navIncluir),
                               Sub(f)
                                   ' The active employees, grouped: the user picks the employee's row.
                                   f.SimpleButton5.PerformClick()
                                   PagarTests.Focar(f.GridView1, f.tbFuncionarios, "nome", "FUNCIONÁRIA DA CORRETORA")
                               End Sub,
                               Sub(f) Clique(f.navAlterar),
                               Sub(f) Clique(f.navVerFicha),
                               Sub(f) Clique(f.navDigital),
                               Sub(f) Clique(f.navImprimir)))
        vistos.AddRange(Passos(falhas, Function() Comando(Of frmAgendaFone)("100300", Function() Formularios.frmAgendaFone),
                               Sub(f) Clique(f.navIncluir),
                               Sub(f)
                                   PagarTests.Focar(f.GridView1, f.tbFones, "nome", "OFICINA DO BAIRRO")
                                   Clique(f.navAlterar)
                               End Sub,
                               Sub(f) Clique(f.navImprimir)))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal({"frmFichaFuncionario", "frmFichaFuncionario", "frmFichaFuncionario", "frmDigital", "PrintPreviewWindow",
                      "frmAgendaFoneManutencao", "frmAgendaFoneManutencao", "PrintPreviewWindow"}, vistos)
    End Sub

End Class
