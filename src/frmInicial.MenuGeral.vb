' Routes each click on the main form's ribbon to one action, chosen by the clicked item's Tag, a
' six-digit string whose leading digit groups the menu area (1 clients and office, 2 commissions,
' payables and NFE, 3 mailing and printing, 4 production reports, 5 lookup tables, 6 properties
' and help). Most branches pass their input to another form by writing fields of shared st*
' structures just before abrir_form or ShowDialog. Several then read a confirma flag or a code
' back from the same structure once that call returns, so they expect the call to return only
' after the user has closed the form. Client actions act on the row of the in-memory dsInicial
' "clientes" table that matches GridView1's selection. Edits and deletions are written into that
' cached row directly, so the list reflects them without a reload.
Imports DevExpress.XtraBars
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Google.Apis.Drive.v3
Imports Google.Apis.Services
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Upload
Imports DevExpress.XtraReports.UI

Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Branches on the clicked item's Tag. A Tag that matches none of the Case strings falls
    ''' through, and the click does nothing. Each branch ends on its own, either by opening a form
    ''' or by leaving early through Exit Sub, so no code after the outer Select runs for any of
    ''' them.
    ''' </summary>
    Private Sub ribGeral_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ribGeral.ItemClick
        Select Case e.Item.Tag
            Case "100100" ' CLIENTES - ALTERAR
                ' Every client action from here down to the inactivate branch starts with this
                ' guard. The many wn_linhadev(Me.GridView1) row lookups that follow therefore run
                ' only when linha_valida accepts the grid's current row; otherwise the user is
                ' told to pick a client.
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                ' When the producer-access check returns False, the handler stops here without
                ' showing a message of its own. The same check guards most client actions, but
                ' chamados, new ticket, envelope, mailing and delete skip it.
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                ' Edit mode always sends codtipo 1 and operacao "A", whatever the row's own
                ' codtipo is. It also resets confirma, so the read-back below reacts only to a
                ' confirmation from this opening of frmClientes.
                stCliente.codtipo = 1
                stCliente.confirma = False
                stCliente.operacao = "A"
                stCliente.botaosalvar = True
                stCliente.sairdireto = False
                ' Disposing the default instance first means the next reference to frmClientes
                ' builds a fresh form. That form then reads the stCliente values just set, instead
                ' of showing a form left over from an earlier use.
                frmClientes.Dispose()
                Call abrir_form(frmClientes, False)
                ' frmClientes is expected to set stCliente.confirma and the edited fields before
                ' it closes. Only on confirmation are those five fields copied back into the
                ' cached grid row.
                If stCliente.confirma = True Then
                    dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome") = stCliente.nome
                    dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codtipo") = stCliente.codtipo
                    dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codstatus") = stCliente.codstatus
                    dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codigocliente") = stCliente.codigocliente
                    dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("fonesms") = stCliente.fonesms
                    ' AcceptChanges marks the row Unchanged, so the copied values count as the
                    ' row's current state and do not stay pending as local edits in dsInicial.
                    dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1)).AcceptChanges()
                End If
            ' Insurance uses the acesso_produtor_seguros variant of the access check. Unlike edit
            ' mode, it copies the row's real codtipo into stCliente.
            Case "100110" ' CLIENTES - SEGUROS
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_seguros(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                stCliente.codtipo = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codtipo")
                ' The layout is forced to "PADRAO" before frmPastas is rebuilt, so a layout left
                ' by an earlier use of stPasta does not carry over.
                stPasta.layout = "PADRAO"
                frmPastas.Dispose()
                Call abrir_form(frmPastas, False)
            ' Client documents need configura_pastas_digitais to succeed before frmDigital opens.
            ' If it returns False, the handler stops without opening the form.
            Case "100120" ' CLIENTES - DOCUMENTOS
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                If configura_pastas_digitais() = False Then Exit Sub
                stDigital.label1 = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                stDigital.label2 = ""
                ' frmDigital is keyed by the pair origem/codorigem, here 30 plus the client's
                ' codcli, and opens editable. The client digital folder branch further down uses
                ' origem 99 and opens read-only. The general office folder uses origem 1 with
                ' codorigem 0.
                stDigital.origem = 30
                stDigital.codorigem = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stDigital.somentevisualizar = False
                Call abrir_form(frmDigital, False)
            ' Contacts reuse frmClientes in edit mode, but with the save button off and sairdireto
            ' on. Nothing is read back afterwards. stCliente.nome is not set here, so it keeps
            ' whatever value an earlier action left in it.
            Case "100130" ' CLIENTES - ALTERAR CONTATOS CLIENTE
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.codtipo = 1
                stCliente.confirma = False
                stCliente.operacao = "A"
                stCliente.botaosalvar = False
                stCliente.sairdireto = True
                frmClientes.Dispose()
                Call abrir_form(frmClientes, False)
            ' Only the selection check and the access check run before frmScore opens; no st*
            ' field is written in this branch.
            Case "100140" ' CLIENTES - SCORE DE CRÉDITO
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                Call abrir_form(frmScore, False)
            ' The ticket list is opened read-only (sovisualizar True) for the selected client,
            ' with no supplier (cod_fornecedor 0). The general "new ticket" menu further down
            ' opens the same form with cod_cliente 0 and sovisualizar False.
            Case "100150" ' CLIENTES - CHAMADOS
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                stChamado.cod_cliente = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stChamado.cod_fornecedor = 0
                stChamado.sovisualizar = True
                Call abrir_form(frmChamados, False)
            Case "100160" ' CLIENTES - INCLUIR CHAMADOS
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                stChamado.confirma = False
                stChamado.nomeform = Me.Name
                ' The ticket description is prefilled from the trimmed client name. For example, a
                ' nome of "ANA SOUZA   " gives "CLIENTE: ANA SOUZA". The ticket type is fixed at 4
                ' with the label "CLIENTE", and Me.Name tells the ticket form which form called
                ' it.
                stChamado.descricao = "CLIENTE: " & Trim(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome"))
                stChamado.cod_tipo = 4
                stChamado.cod_cliente = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stChamado.descricao_tipo = "CLIENTE"
                Call abrir_form(frmChamadosIncluir, False)
            Case "100170" ' CLIENTES - INCLUIR RELACIONAMENTOS
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                ' Rows whose codtipo is 3 or 4 are refused with a message before the access check
                ' runs. Any other codtipo goes on.
                Select Case dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codtipo")
                    Case 3
                        mensagem("Atenção!", "Não pode ser incluído relacionamento para RELACIONAMENTOS.")
                        Exit Sub
                    Case 4
                        mensagem("Atenção!", "Não pode ser incluído relacionamento para CONDUTORES.")
                        Exit Sub
                End Select
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                ' The selected client is passed as codclirelaciona rather than codcli. This leaves
                ' stCliente.codcli as it was while frmRelacionamentos works.
                stCliente.codclirelaciona = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                Call abrir_form(frmRelacionamentos, False)
            Case "100180" 'cliente - imprimir envelope
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                stEndereco.confirma = False
                stEndereco.centralimpressao = True
                ' centralimpressao is set to True before the address picker opens. The picker is
                ' expected to leave the chosen address row in stEnderecoLinha and to set
                ' stEndereco.confirma.
                Call abrir_form(frmSelecionarEndereco, False)
                If stEndereco.confirma Then 'foi selecionado um endereco do cliente
                    stEnvelope.t1 = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                    ' Builds the five envelope lines from the chosen address row. The street line
                    ' is assembled by monta_linha_endereco from type, street, number and
                    ' complement; .ToString turns null columns into empty text. City and state are
                    ' trimmed and joined, so "CAMPINAS  " and "SP" give "CAMPINAS - SP". The
                    ' postcode gets a "CEP: " prefix.
                    stEnvelope.t2 = monta_linha_endereco(stEnderecoLinha("tipologradouro").ToString, stEnderecoLinha("logradouro").ToString, stEnderecoLinha("numero").ToString, stEnderecoLinha("complemento").ToString)
                    stEnvelope.t3 = stEnderecoLinha("bairro")
                    stEnvelope.t4 = Trim(stEnderecoLinha("cidade")) & " - " & Trim(stEnderecoLinha("estado"))
                    stEnvelope.t5 = "CEP: " & stEnderecoLinha("cep")
                    Call abrir_form(frmEnvelopeSelecao, False)
                End If
            ' The mailing panel is scoped to this client's codcli. The general mailing menu
            ' further down opens the same panel with cod_cliente 0.
            Case "100190" ' CLIENTES - ENVIO DE MALA DIRETA
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                stMail.cod_cliente = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                Call abrir_form(frmPainelEnvio, False)
            Case "100200" ' CLIENTES - CAMPOS EXTRAS
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                ' stExtras names the tables, filter columns, filter values, connector and order
                ' column that frmCamposExtras works from. Both c-filters test codpessoa, one
                ' against the row's codpessoa and one against 0, joined by "or". The v-filter ties
                ' the stored values to the client's codcli.
                stExtras.tabelac = "a_camposcliente"
                stExtras.campowherec1 = "codpessoa"
                stExtras.valorwherec1 = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codpessoa")
                stExtras.campowherec2 = "codpessoa"
                stExtras.valorwherec2 = 0
                stExtras.conector = "or"
                stExtras.orderc = "ordem"
                stExtras.tabelav = "clientes_campos"
                stExtras.campowherev = "codcli"
                stExtras.valorwherev = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stExtras.tituloform = "Campos Extras Cliente"
                stExtras.tituloframe = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                stExtras.mostrar_salvar = True
                frmCamposExtras.Dispose()
                Call abrir_form(frmCamposExtras, False)
            ' Claims pass the row's real codtipo together with codcli and nome. No confirmation is
            ' read back afterwards.
            Case "100210" ' CLIENTES - SINISTROS DO CLIENTE
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                stCliente.codtipo = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codtipo")

                Call abrir_form(frmSinistrosCliente, False)
            Case "100220" ' CLIENTES - PASTA DIGITAL CLIENTE
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                If configura_pastas_digitais() = False Then Exit Sub
                stDigital.label1 = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                stDigital.label2 = "ARQUIVO GERAL"
                ' This is the read-only view of the client's digital folder (somentevisualizar
                ' True) under origem 99, labelled "ARQUIVO GERAL". The documents branch above
                ' opens the same form editable under origem 30.
                stDigital.origem = 99
                stDigital.codorigem = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stDigital.somentevisualizar = True
                Call abrir_form(frmDigital, False)
            Case "100230" ' CLIENTES - EXCLUIR
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                ' Deletion skips the producer-access check and asks for confirmation with the
                ' client's name. Declining ends the handler before any server call is made.
                If confirma("Excluir", "Deseja excluir o cliente " & stCliente.nome & " ?", True) = False Then Exit Sub
                ' vf records whether the server could be reached at all. vt holds the server's
                ' answer table, whose first row carries its own success flag "vf" and a "mensagem"
                ' text.
                Dim vf As Boolean = True
                Dim vt As New DataTable
                ' When wc_tipoacesso is "D", the delete runs through webservicelocal. Any other
                ' value goes through a SOAP client from criar_obj_web(0). Both paths expect the
                ' same result table.
                If wc_tipoacesso = "D" Then 'acesso direto ao banco de dados
                    Try
                        Call exibir_aguardando()
                        ' Any exception from the call is caught and only turns vf to False; the
                        ' exception itself is not shown. Finally closes the waiting indicator on
                        ' both success and failure.
                        vt = webservicelocal.frmCliente_Excluir(wc_wregcliente, stCliente.codcli)
                    Catch ex As Exception
                        vf = False
                    Finally
                        Call fechar_aguardando()
                    End Try
                Else 'modo remoto
                    Try
                        Call exibir_aguardando()
                        Dim clienteWS As New webSyteLio.ServiceSoapClient
                        ' The client actually used for the call is the one returned by
                        ' criar_obj_web(0); it replaces the instance created on the line above.
                        clienteWS = criar_obj_web(0)
                        vt = clienteWS.frmCliente_Excluir(wc_wregcliente, stCliente.codcli)
                    Catch ex As Exception
                        vf = False
                    Finally
                        Call fechar_aguardando()
                    End Try
                End If
                ' A transport failure is reported as a generic connection message before vt is
                ' read. On that path vt is still the empty table created above and is never
                ' indexed.
                If vf = False Then
                    Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
                    Exit Sub
                End If
                ' The server can refuse the deletion. In that case its own message is shown
                ' through erro_comum and the cached row is kept.
                If vt.Rows(0)("vf") = False Then
                    Call erro_comum(vt.Rows(0)("mensagem"))
                    Exit Sub
                End If
                ' The local row is removed only after the server reports success. AcceptChanges
                ' then drops the Deleted row from the table for good, so it leaves the grid and
                ' does not stay pending.
                dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1)).Delete()
                dsInicial.Tables("clientes").AcceptChanges()

            ' Printing the record sheet needs only the client code; imprimir_ficha_cliente
            ' receives stCliente.codcli.
            Case "100235" 'clientes - imprime ficha cadastral do cliente
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                imprimir_ficha_cliente(stCliente.codcli)
            ' Opens frmVerificarVinculosCliente for the selected client after the access check,
            ' with its codcli and nome placed in stCliente.
            Case "100237" 'clientes - verificar vinculos do cliente
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                Call abrir_form(frmVerificarVinculosCliente, False)
            ' Opens frmAlteraDataCadastroCliente for the selected client after the access check,
            ' passing codcli and nome through stCliente.
            Case "100238"
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                Call abrir_form(frmAlteraDataCadastroCliente, False)
            Case "100239" 'clientes - inativar cliente
                If linha_valida(Me.GridView1) = False Then
                    mensagem("Atenção!", "Selecione um cliente na listagem.")
                    Exit Sub
                End If
                If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub
                stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("codcli")
                stCliente.nome = dsInicial.Tables("clientes").Rows(wn_linhadev(Me.GridView1))("nome")
                stCliente.codtipo = 1
                stCliente.confirma = False
                ' Inactivation reuses frmClientes with operacao "D". The form is rebuilt from a
                ' disposed instance, the same way as in edit mode.
                stCliente.operacao = "D"
                stCliente.botaosalvar = True
                stCliente.sairdireto = False
                frmClientes.Dispose()
                Call abrir_form(frmClientes, False)
                ' After a confirmed change, the list is reloaded through filtrar_clientes instead
                ' of being edited in place. The call passes 23, an empty text, the client's code
                ' and today's date twice.
                If stCliente.confirma = True Then filtrar_clientes(23, "", stCliente.codcli, Today, Today)
            ' Adding a client needs no selected row. codcli is reset to 0 so that frmClientes
            ' starts a new record.
            Case "100240" 'CLIENTES - INCLUIR
                stCliente.codcli = 0
                stCliente.codtipo = 1
                stCliente.confirma = False
                stCliente.operacao = "I"
                stCliente.botaosalvar = True
                stCliente.sairdireto = False
                frmClientes.Dispose()
                Call abrir_form(frmClientes, False)
                ' The reload uses stCliente.codcli as frmClientes left it after confirming, so it
                ' looks up the newly created client.
                If stCliente.confirma = True Then filtrar_clientes(23, "", stCliente.codcli, Today, Today)
            ' frmPropostasGeral is shared by three menus, told apart by stPropostasGeral.codigo: 1
            ' here, 3 and 2 in the production consultations further down.
            Case "100250"  'PRODUTOS - PROPOSTAS DE SEGURO
                stPropostasGeral.codigo = 1
                Call abrir_form(frmPropostasGeral, False)
            Case "100260"  'PRODUTOS - PROSPECÇÃO
                Call abrir_form(frmProspeccao, False)
            ' The general ticket screen is editable and not tied to any client or supplier, since
            ' both codes are 0.
            Case "100270" ' CHAMADOS - NOVO
                stChamado.cod_cliente = 0
                stChamado.cod_fornecedor = 0
                stChamado.sovisualizar = False
                Call abrir_form(frmChamados, False)
            ' This and the following entries open their forms with no prepared state.
            Case "100280"  'BUSTINE - SINISTROS
                Call abrir_form(frmSinistroAcompanhamento, False)
            Case "100290" 'BUSTINE - PASTA DIGITAL GERAL
                If configura_pastas_digitais() = False Then Exit Sub
                ' The label comes from the "razao" column of the first row of
                ' parametros_corretora, so that table must hold at least one row when this menu is
                ' used.
                stDigital.label1 = dsInicial.Tables("parametros_corretora").Rows(0)("razao")
                stDigital.label2 = ""
                stDigital.origem = 1
                stDigital.codorigem = 0
                stDigital.somentevisualizar = False
                Call abrir_form(frmDigital, False)
            Case "100300" 'BUSTINE - AGENDA TELEFÔNICA
                Call abrir_form(frmAgendaFone, False)
            Case "100310" 'BUSTINE - CADASTRO DE FUNCIONÁRIOS
                Call abrir_form(frmCadastroFuncionarios, False)
            ' The commission and payables entries mostly open their forms directly. Fixed tables
            ' go through the generic chamar_cadastro_padrao editor instead.
            Case "200100" 'COMISSÕES - BAIXA DE COMISSÕES
                Call abrir_form(frmBaixaComisao, False)
            Case "200110" 'COMISSÕES - LANÇAR COMISSÕES LIVRES
                Call abrir_form(frmLancaComissaoLivre, False)
            Case "200120" 'COMISSÕES - EXTRATOS DE CONTAS CORRENTES
                Call abrir_form(frmContaCorrenteProdutor, False)
            Case "200130" 'COMISSÕES - GRÁFICOS - PAGAMENTOS PRODUTORES
                Call abrir_form(frmPagamentosProdutores, False)
            Case "200140" 'COMISSÕES - GRÁFICOS - MUDANÇAS DE STATUS
                Call abrir_form(frmEstornaComisao, False)
            Case "200145" ' COMISSÕES - GRÁFICOS - SALDO PRODUTORES
                Call abrir_form(frmSaldoProdutores, False)
            Case "200150" 'COMISSÕES - GRÁFICOS - NOTAS DE DÉBITO
                Call abrir_form(frmNotas, False)
            Case "200160" 'COMISSÕES - CONTAS A PAGAR - EM ABERTO
                Call abrir_form(frmTitulo_Pagar, False)
            Case "200170" 'COMISSÕES - CONTAS A PAGAR - PAGOS
                Call abrir_form(frmTitulo_Pagos, False)
            Case "200175" 'COMISSÕES - CONTAS A PAGAR - TRANSFERIR SUBGRUPO
                Call abrir_form(frmCP_TransferirSubGrupo, False)
            Case "200180" 'COMISSÕES - CONTAS A PAGAR - ACUMULADO DIA
                Call abrir_form(frmCP_AcumuladoDia, False)
            Case "200190" 'COMISSÕES - CONTAS A PAGAR - GRÁFICO GRUPO
                Call abrir_form(frmCP_GraficoGrupo, False)
            Case "200200" 'COMISSÕES - CONTAS A PAGAR - GRÁFICO SUBGRUPO
                Call abrir_form(frmCP_GraficoSubgrupo, False)
            Case "200210" 'COMISSÕES - CONTAS A PAGAR - GRÁFICO CENTRO CUSTO
                Call abrir_form(frmCP_GraficoCentroCusto, False)
            Case "200215" 'COMISSÕES - CONTAS A PAGAR - GRÁFICO CUSTO ANUAL
                Call abrir_form(frmCP_GraficoAnual, False)
            Case "200220" 'COMISSÕES - CONTAS A PAGAR E RECEBER - EXTRATO CONTAS CORRENTES
                Call abrir_form(frmContaCorrente, False)
            Case "200225" 'COMISSÕES - CONTAS A PAGAR E RECEBER - CONTAS A PAGAR E RECEBER
                Call abrir_form(frmPagarReceber, False)
            Case "200227" 'COMISSÕES - CONTAS A PAGAR - ANUAL
                Call abrir_form(frmConsultaAnual, False)
            Case "200230" 'COMISSÕES - TABELAS - GRUPOS DE CONTA
                ' chamar_cadastro_padrao receives, in order, the table name, key column,
                ' description column, one or two ordering columns (empty when there is no second
                ' one), the window title and a number that varies per table, from 20 to 150.
                chamar_cadastro_padrao("cp_grupo", "codigo", "descricao", "descricao", "", "Grupo de Conta", 25)
            Case "200240" 'COMISSÕES - TABELAS - SUBGRUPOS DE CONTA
                Call abrir_form(frmCP_SubgrupoConta, False)
            Case "200250" 'COMISSÕES - TABELAS - CENTROS DE CUSTO
                Call abrir_form(frmCP_Ccusto, False)
            Case "200260" 'COMISSÕES - CONTAS A PAGAR - CONTAS CORRENTES
                chamar_cadastro_padrao("cp_contacorrente", "codigo", "descricao", "descricao", "", "Contas Correntes", 25)
            Case "200270" 'COMISSÕES - FORMAS DE PAGAMENTO
                chamar_cadastro_padrao("cp_formapagto", "codigo", "descricao", "descricao", "", "Formas de Pagamento", 25)
            Case "200280" 'COMISSÕES - LOCAL DE PAGAMENTO
                Call abrir_form(frmCP_LocalTitulo, False)
            ' All four stFornecedor flags are cleared before the supplier form opens, so options
            ' set by an earlier use of the shared structure do not carry over.
            Case "200290" ' COMISSÕES - FORNECEDORES
                stFornecedor.mostrarelecionar = False
                stFornecedor.mostrartodos = False
                stFornecedor.somenteselecionar = False
                stFornecedor.permitirindefinido = False
                Call abrir_form(frmFornecedor, False)
            ' The NFE entries open their own forms. The service-code table uses the generic editor
            ' with 150 as its trailing number, the largest value passed in this handler.
            Case "200400" 'NFE-ENDEREÇO DA SEDE
                Call abrir_form(frmNFE_Prestadores, False)
            Case "200410" 'NFE-TOMADORES
                Call abrir_form(frmNFE_Tomadores, False)
            Case "200420" 'NFE- CADASTROS DE SERVIÇOS
                chamar_cadastro_padrao("nfe_codigoservico", "codigo", "descricao", "descricao", "", "Cadastro de Serviços", 150)
            Case "200430" 'NFE-PREFERÊNCIAS
                Call abrir_form(frmNFE_Preferencias, False)
            Case "200440" 'NFE- RPS
                Call abrir_form(frmNFE_RPS, False)
            Case "200450" 'NFE-IMPOSTOS
                Call abrir_form(frmImpostos, False)
            ' cod_cliente 0 opens the mailing panel for all clients, while the client menu's
            ' mailing entry passes a specific codcli.
            Case "300100" 'ATENDIMENTO- - ENVIO DE MALA DIRETA GERAL
                stMail.cod_cliente = 0
                Call abrir_form(frmPainelEnvio, False)
            Case "300110" ' ATENDIMENTO- - APAGA ENTRADAS DO HISTÓRICO
                Call abrir_form(frmMailLimpa, False)
            Case "300120" ' ATENDIMENTO- - ARQUIVOS ENVIADOS POR CLIENTE
                Call abrir_form(frmMailCliente, False)
            Case "300130" ' ATENDIMENTO- - CAPA DA PROPOSTA
                Call abrir_form(frmMailCapaProposta, False)
            Case "300140" ' ATENDIMENTO- - ITENS DO AUTOMÓVEL
                Call abrir_form(frmMailItemAuto, False)
            Case "300150" ' ATENDIMENTO- - PARCELAS DA PROPOSTA
                Call abrir_form(frmMailParcela, False)
            Case "300160" ' ATENDIMENTO- - TEXTOS
                Call abrir_form(frmMailTexto, False)
            Case "300170" ' FINANCEIRO - CONFIGURAÇÃO DE CONTAS PARA LICENCIAMENTO
                Call abrir_form(frmConfiguraLicenciamento, False)
            Case "300174" ' FINANCEIRO - PAINEL DE IMPRESSÃO
                Call abrir_form(frmPainelImpressao, False)
            Case "300175" ' FINANCEIRO - CADASTRO DO CLIENTE
                Call abrir_form(frmImpCliente, False)
            Case "300176" ' FINANCEIRO - CAPA DA PROPOSTA
                Call abrir_form(frmImpCapaProposta, False)
            Case "300177" ' FINANCEIRO - ITENS AUTOMÓVEL
                Call abrir_form(frmImpItemAuto, False)
            Case "300178" ' FINANCEIRO - PARCELAS DA PROPOSTA
                Call abrir_form(frmImpParcela, False)
            Case "300180" ' FINANCEIRO - ENVELOPES
                Call abrir_form(frmEnvelopes, False)
            ' All five envelope lines are blanked so the selection form opens empty. Otherwise
            ' text left by the client envelope branch would show up.
            Case "300190" ' FINANCEIRO - ENVELOPES - SOMENTE CLIENTE
                stEnvelope.t1 = ""
                stEnvelope.t2 = ""
                stEnvelope.t3 = ""
                stEnvelope.t4 = ""
                stEnvelope.t5 = ""
                Call abrir_form(frmEnvelopeSelecao, False)
            ' frmEnvelopeOutros is expected to fill stEnvelope and set confirma. The print
            ' selection opens only when the user confirmed there.
            Case "300200" 'FINANCEIRO - ENVELOPES - OUTROS IMPRIMIR
                stEnvelope.confirma = False
                Call abrir_form(frmEnvelopeOutros, False)
                If stEnvelope.confirma = True Then
                    Call abrir_form(frmEnvelopeSelecao, False)
                End If
            Case "300210" ' FINANCEIRO - ETIQUETAS REMETENTE
                Call abrir_form(frmEtiquetaRemetente, False)
            Case "400100" 'ADM - PRODUÇÃO - CONSULTAR PROPOSTAS DE SEGURO
                stPropostasGeral.codigo = 3
                Call abrir_form(frmPropostasGeral, False)
            Case "400110" ' ADM - PRODUÇÃO - CONSULTAR PROPOSTAS POR VIDAS
                stPropostasGeral.codigo = 2
                Call abrir_form(frmPropostasGeral, False)
            Case "400115" 'ADM - PRODUÇÃO - LOCAIS DE RISCO DOS CLIENTES
                Call abrir_form(frmPropostasLocalRisco, False)
            Case "400120" ' ADM - PRODUÇÃO - SEGUROS ATIVOS POR COMPANHIA
                Call abrir_form(frmSegurosAtivos, False)
            Case "400125" ' ADM - PRODUÇÃO - PARCELAS A VENCER (CLIENTE)
                Call abrir_form(frmParcelasCliente, False)
            Case "400127" 'ADM - PRODUÇÃO - CONSULTAS DE VIDAS
                Call abrir_form(frmConsultaVidas, False)
            ' stUsoGeral.numero picks the period basis on three shared forms: 1 for payment month,
            ' 2 for receipt month, 3 for status month. The same three values repeat for the
            ' general, per-producer and grouped per-producer commission reports.
            Case "400130" ' ADM - PRODUÇÃO - COMISSÕES - MÊS DO PAGAMENTO
                stUsoGeral.numero = 1
                Call abrir_form(frmComissoesGeral, False)
            Case "400140" ' ADM - PRODUÇÃO - COMISSÕES - MÊS DO RECEBIMENTO
                stUsoGeral.numero = 2
                Call abrir_form(frmComissoesGeral, False)
            Case "400145" ' ADM - PRODUÇÃO - COMISSÕES - MÊS DO STATUS
                stUsoGeral.numero = 3
                Call abrir_form(frmComissoesGeral, False)
            Case "400150" ' ADM - PRODUÇÃO - COMISSÕES PRODUTOR - MÊS DO PAGAMENTO
                stUsoGeral.numero = 1
                Call abrir_form(frmComissoesProdutor, False)
            Case "400160" ' ADM - PRODUÇÃO - COMISSÕES PRODUTOR - MÊS DO RECEBIMENTO
                stUsoGeral.numero = 2
                Call abrir_form(frmComissoesProdutor, False)
            Case "400165" ' ADM - PRODUÇÃO - COMISSÕES PRODUTOR - MÊS DO STATUS
                stUsoGeral.numero = 3
                Call abrir_form(frmComissoesProdutor, False)
            Case "400166" ' ADM - PRODUÇÃO - COMISSÕES PRODUTOR - MÊS DO PAGAMENTO - AGRUPADO
                stUsoGeral.numero = 1
                Call abrir_form(frmComissoesProdutorAgrupado, False)
            Case "400167" ' ADM - PRODUÇÃO - COMISSÕES PRODUTOR - MÊS DO RECEBIMENTO - AGRUPADO
                stUsoGeral.numero = 2
                Call abrir_form(frmComissoesProdutorAgrupado, False)
            Case "400168" ' ADM - PRODUÇÃO - COMISSÕES PRODUTOR - MÊS DO STATUS - AGRUPADO
                stUsoGeral.numero = 3
                Call abrir_form(frmComissoesProdutorAgrupado, False)
            Case "400170" ' ADM - PRODUÇÃO - GRÁFICO - COMISSÕES
                Call abrir_form(frmGraficoComissao, False)
            Case "400175" ' ADM - PRODUÇÃO - GRÁFICO - EXTRATO DE COMISSÕES
                Call abrir_form(frmGraficoExtrato, False)
            Case "400176" ' ADM - PRODUÇÃO - GRÁFICO - COMISSÕES ABATIDAS PRODUTOR
                Call abrir_form(frmGraficoComissaoProdutor, False)
            Case "400180" 'ADM - PRODUÇÃO - GRÁFICO - PRODUÇÃO DETALHADA
                Call abrir_form(frmProducaoDetalhada, False)
            Case "400190" ' ADM - PRODUÇÃO - GRÁFICO - EVOLUÇÃO DA PRODUÇÃO
                Call abrir_form(frmEvolucaoProducao, False)
            Case "400192" 'ADM - PRODUÇÃO - GRÁFICO - EVOLUÇÃO DA PRODUÇÃO POR PARCELAS
                Call abrir_form(frmEvolucaoParcelas, False)
            Case "400200" ' ADM - PRODUÇÃO - GRÁFICO - PIZZA(CLIENTES, PRODUTO, COMISSÕES, NECESSIDADES(VADEMECUM))
                Call abrir_form(frmGraficoProducao, False)
            Case "400210" ' ADM - PRODUÇÃO - GRÁFICO - COMPARATIVO DE PRODUTORES
                Call abrir_form(frmComparativoProdutores, False)
            Case "400220" 'ADM - PRODUÇÃO - MELHORES CLIENTES
                Call abrir_form(frmMelhoresClientes, False)
            Case "400230" ' ADM - PRODUÇÃO - GRÁFICO - NEGÓCIOS ATIVOS POR COMPANHIA
                Call abrir_form(frmNegociosAtivos, False)
            Case "400240" 'ADM - PRODUÇÃO - GRÁFICO - SINISTROS
                Call abrir_form(frmGraficoSinistro, False)
            ' The lookup tables below mostly use the generic editor. Profissões, ramos de
            ' atividade and tipo de uso list "ordem" before "descricao" as their ordering columns;
            ' the rest order by "descricao" alone.
            Case "500100" 'TABELAS - TIPOS DE DOCUMENTOS
                Call chamar_cadastro_padrao("a_tipodoc", "codigo", "descricao", "descricao", "", "Tipos de Documento", 20)
            Case "500110" 'TABELAS - PROFISSÕES
                Call chamar_cadastro_padrao("a_profissao", "codigo", "descricao", "ordem", "descricao", "Profissões", 60)
            Case "500120" 'TABELAS - RAMO DE ATIVIDADES
                Call chamar_cadastro_padrao("a_atividade", "codigo", "descricao", "ordem", "descricao", "Ramos de Atividade", 60)
            Case "500130" 'TABELAS - TIPOS DE LOGRADOURO
                Call chamar_cadastro_padrao("a_endereco", "codigo", "descricao", "descricao", "", "Tipos de Endereço", 20)
            Case "500140" 'TABELAS - TIPOS DE TELEFONE
                Call chamar_cadastro_padrao("a_fone", "codigo", "descricao", "descricao", "", "Tipos de Telefone", 20)
            Case "500150" 'TABELAS - TIPOS DE CONTATOS DE INTERNET
                Call chamar_cadastro_padrao("a_internet", "codigo", "descricao", "descricao", "", "Contatos Internet", 20)
            Case "500160" 'TABELAS - BANCOS
                Call abrir_form(frmBancos, False)
            Case "500170" 'TABELAS - BANDEIRAS DE CARTÃO DE CRÉDITO
                Call chamar_cadastro_padrao("a_bandeiracartao", "codigo", "descricao", "descricao", "", "Bandeiras Cartão", 25)
            Case "500180" 'TABELAS - TIPOS DE RELACIONAMENTOS
                Call chamar_cadastro_padrao("a_tiporelacao", "codigo", "descricao", "descricao", "", "Tipos de Relacionamento", 20)
            Case "500190" 'TABELAS - CAMPOS EXTRAS DO CLIENTE
                Call abrir_form(frmCamposCliente, False)
            Case "500192" 'TABELAS - STATUS CADASTRAL DO CLIENTE
                Call abrir_form(frmStatusCliente, False)
            Case "500194" 'TABELAS - FAIXAS DE RENDA DO CLIENTE
                Call abrir_form(frmFaixaRenda, False)
            Case "500195" 'TABELAS - INTERMEDIÁRIO
                Call chamar_cadastro_padrao("clientes_intermedio", "codigo", "descricao", "descricao", "", "Intermédio", 20)
            ' The insurance-line form is opened modally through ShowDialog instead of abrir_form.
            ' stRamo.tipo chooses its mode: 1 here, 2 when it acts as a picker for coverages,
            ' notes and extra fields, and 3 for import.
            Case "500200" 'TABELAS - RAMOS DE SEGURO
                stRamo.confirma = False
                stRamo.tipo = 1
                stRamo.configuraimportacao = False
                frmRamos.ShowDialog()
            Case "500210" 'TABELAS - SEGURADORAS
                frmSeguradoras.ShowDialog()
            Case "500220" 'TABELAS - PRODUTORES
                Call abrir_form(frmProdutores, False)
            Case "500230" 'TABELAS - TIPOS DE COBERTURA
                ' In picker mode the follow-up dialog opens only if the user confirmed a line in
                ' frmRamos. Cancelling there skips the follow-up dialog.
                stRamo.confirma = False
                stRamo.tipo = 2
                stRamo.configuraimportacao = False
                frmRamos.ShowDialog()
                If stRamo.confirma Then
                    frmCoberturas.ShowDialog()
                End If
            Case "500240" 'TABELAS - OBSERVACOES
                stRamo.confirma = False
                stRamo.tipo = 2
                stRamo.configuraimportacao = False
                frmRamos.ShowDialog()
                If stRamo.confirma Then
                    frmClausulas.ShowDialog()
                End If
            Case "500250" 'TABELAS - TIPOS DE ACESSÓRIOS
                chamar_cadastro_padrao("acessorios_tipo", "codigo", "descricao", "descricao", "", "Tipos de Acessório", 20)
            ' The franchise-type table can be edited only when stRegiao.codigo is 2; every other
            ' region gets a message and nothing opens.
            Case "500255" 'TABELAS - TIPOS DE FRANQUIAS
                If stRegiao.codigo <> 2 Then
                    Call mensagem("Atenção!", "Cadastro indisponível para alteração.")
                    Exit Sub
                End If
                Call abrir_form(frmTipoFranquia, False)
            Case "500260" 'TABELAS - ACESSÓRIOS
                Call abrir_form(frmAcessorios, False)
            Case "500265" 'TABELAS - TIPOS DE USO DE VEÍCULO
                Call chamar_cadastro_padrao("a_usoveiculo", "codigo", "descricao", "ordem", "descricao", "Tipo de Uso Veículo", 25)
            Case "500270" 'TABELAS - NATUREZAS DE SINISTRO
                Call abrir_form(frmSinistroNatureza, False)
            Case "500275" 'TABELAS - TIPOS DE STATUS DE SINISTRO
                Call chamar_cadastro_padrao("sinistro_status", "codigo", "descricao", "descricao", "", "Status do Sinistro", 25)
            Case "500277" 'TABELAS - STATUS DE PROSPECTS
                Call abrir_form(frmStatusProspect, False)
            Case "500278" 'TABELAS - RECIBOS DE CLIENTES
                Call abrir_form(frmCadastroRecibos, False)
            Case "500280" 'TABELAS - GRUPOS DA PROPOSTA
                Call chamar_cadastro_padrao("seg_grupo", "codigo", "descricao", "descricao", "", "Grupo da Proposta", 20)
            Case "500290" 'TABELAS - PRODUTOS
                Call abrir_form(frmProdutos, False)
            Case "500300" 'TABELAS - ITENS DO PRODUTO
                Call abrir_form(frmProdutosItem, False)
            Case "500310" 'TABELAS - TIPOS DE ENDOSSO
                Call abrir_form(frmTipoEndosso, False)
            ' Extra fields for the proposal header and for each item share frmCamposCapaItem. The
            ' chosen line's code and description go along, with tipo "C" and table a_camposcapa
            ' here, and "I" and a_campositem in the next branch.
            Case "500320" 'TABELAS - CAMPOS EXTRAS DA CAPA DA PROPOSTA
                stRamo.confirma = False
                stRamo.tipo = 2
                stRamo.configuraimportacao = False
                frmRamos.ShowDialog()
                If stRamo.confirma Then
                    stExtrasCadastro.codramo = stRamo.codigo
                    stExtrasCadastro.descrramo = stRamo.descricao
                    stExtrasCadastro.tipo = "C"
                    stExtrasCadastro.nometabela = "a_camposcapa"
                    frmCamposCapaItem.ShowDialog()
                End If
            Case "500330" 'TABELAS - CAMPOS EXTRAS DO ITEM DE CADA QUADRO
                stRamo.confirma = False
                stRamo.tipo = 2
                stRamo.configuraimportacao = False
                frmRamos.ShowDialog()
                If stRamo.confirma Then
                    stExtrasCadastro.codramo = stRamo.codigo
                    stExtrasCadastro.descrramo = stRamo.descricao
                    stExtrasCadastro.tipo = "I"
                    stExtrasCadastro.nometabela = "a_campositem"
                    frmCamposCapaItem.ShowDialog()
                End If
            Case "500335" 'TABELAS - FORMAS DE PAGAMENTO DA SEGURADORA
                Call abrir_form(frmFormaPagamentoSeguro, False)
            ' The import picker runs frmRamos with tipo 3, ramocompativel 1 and
            ' configuraimportacao True. frmImportaRCoberturas opens only after a confirmed choice.
            Case "500340" 'TABELAS - IMPORTAR RAMO EXTERNO
                stRamo.confirma = False
                stRamo.tipo = 3
                stRamo.ramocompativel = 1
                stRamo.configuraimportacao = True
                frmRamos.ShowDialog()
                If stRamo.confirma Then
                    frmImportaRCoberturas.ShowDialog()
                End If
            Case "500350" 'TABELAS - IMPORTAR FORMAS DE PAGAMENTO
                Call abrir_form(frmImportaRFormas, False)
            Case "500360" 'TABELAS - IMPORTAR SEGURADORAS EXTERNAS
                Call abrir_form(frmImportaRSeguradoras, False)
            ' The profile questionnaire is told which form called it through stPerfil.nomeform.
            Case "500370" 'TABELAS - PERFIL DO CLIENTE
                stPerfil.nomeform = Me.Name
                Call abrir_form(frmQuestionarioPerfil, False)
            Case "500380" 'TABELAS - PERGUNTAS E RESPOSTAS
                Call abrir_form(frmPerfilPerguntasRespostas, False)
            Case "500390" 'TABELAS - CONFIGURA COMISSÃO
                Call abrir_form(frmConfiguraComissao, False)
            Case "500395" 'TABELAS - GRADE
                Call abrir_form(frmGrade, False)
            Case "500400" 'TABELAS - TIPOS DE COMISSÃOES EXTRAS
                Call chamar_cadastro_padrao("com_tipoextra", "codigo", "descricao", "descricao", "", "Tipos de Comissão Extra", 50)
            Case "500405" 'TABELAS - TICKETS - CHAMADOS - TIPO DE CHAMADO
                Call abrir_form(frmChamadoTipo, False)
            Case "500410" 'TABELAS - TICKETS - CHAMADOS - SUB-TIPO DE CHAMADO
                Call abrir_form(frmChamadosSubTipo, False)
            Case "500420" 'TABELAS - ARQUIVOS - TIPOS DE DOCUMENTOS
                Call abrir_form(frmDigitalTipoDocumento, False)
            Case "500430" 'TABELAS - FUNÇÕES PARA FUNCIONÁRIOS
                chamar_cadastro_padrao("func_funcao", "codigo", "descricao", "descricao", "", "Funções para Funcionários", 50)
            ' Every properties entry passes True as abrir_form's second argument, while the menus
            ' above pass False.
            Case "600100" 'PROPRIEDADES - CONFIGURAÇÕES
                Call abrir_form(frmConfiguracoes, True)
            ' Syncing between digital folders first needs configura_pastas_digitais to succeed. It
            ' is refused when the server and local folder paths are equal, since there would be
            ' nothing to copy between them.
            Case "600110" ' PROPRIEDADES - ATUALIZAR ENTRE PASTAS DIGITAIS
                If configura_pastas_digitais() = False Then Exit Sub
                If stDigital.pastadigitalservidor = stDigital.pastadigitallocal Then
                    mensagem("Atenção!", "A Pasta Digital Servidor é a mesma que a Pasta Digital Local. Atualização não pode ser feita.")
                    Exit Sub
                End If
                Call abrir_form(frmDigitalAtualiza, True)
            Case "600120" 'PROPRIEDADES - ORGANIZAR PASTA DIGITAL
                Call abrir_form(frmDigitalPastas, True)
            Case "600125" 'PROPRIEDADES - ORGANIZAR CORES
                Call abrir_form(frmCores, True)
            ' Mass deletion needs two things in this order: the server digital folder must be
            ' active (stDigital.local False), and the user's adm flag must be "S". Each failed
            ' condition shows its own message.
            Case "600127" 'PROPRIEDADES - EXCLUSÃO EM MASSA DA PASTA DIGITAL
                If stDigital.local Then
                    mensagem("Atenção!", "Você só pode EXCLUIR arquivos quando está usando a Pasta Digital do Servidor.")
                    Exit Sub
                End If
                If stUsuario.adm <> "S" Then
                    mensagem("Atenção!", "Apenas o usuário ADMINISTRADOR MASTER do sistema pode utilizar esta opção.")
                    Exit Sub
                End If
                Call abrir_form(frmDigitalExclusaoLote, True)
            Case "600130" ' PROPRIEDADES - USUÁRIOS
                Call abrir_form(frmUsuarios, True)
            ' Access control is limited to users whose cod_tipo is 1. Computers and mass deletion
            ' test the separate adm flag instead.
            Case "600140" 'PROPRIEDADES - CONTROLE DE ACESSO
                If stUsuario.cod_tipo <> 1 Then
                    mensagem("Atenção!", "Apenas usuários do tipo ADMINISTRADOR podem utilizar esta opção.")
                    Exit Sub
                End If
                Call abrir_form(frmControleAcesso, True)
            ' Both custom-menu screens are opened modally through ShowDialog, bypassing
            ' abrir_form.
            Case "600145" 'PROPRIEDADES - CADASTRO MENU PERSONALIZADO
                frmCriarMenuPersonalizado.ShowDialog()
            Case "600146" 'PROPRIEDADES - ATRELAR MENU A USUÁRIO/GRUPO
                frmCriarMenuPersonalizadoAtribuir.ShowDialog()
            ' Computer registration checks stUsuario.adm, not cod_tipo.
            Case "600150" 'PROPRIEDADES - COMPUTADORES
                If stUsuario.adm <> "S" Then
                    mensagem("Atenção!", "Somente o usuário ADMINISTRADOR pode usar esta opção.")
                    Exit Sub
                End If
                Call abrir_form(frmComputadores, True)
            ' Backup is refused when wc_tipoacesso is "W". The database migration entry applies
            ' the same test.
            Case "600160" 'PROPRIEDADES - BACKUP
                If wc_tipoacesso = "W" Then
                    mensagem("Atenção!", "Esta opção é de uso apenas para clientes com Banco de Dados Local.")
                    Exit Sub
                End If
                Call abrir_form(frmBackup, True)
            ' The path is built from CurDir(), the process's current directory, which need not be
            ' the program's own folder. Checking that the file exists first avoids the exception
            ' Process.Start raises for a missing file.
            Case "600170" 'PROPRIEDADES - ACESSO REMOTO
                Dim fil As New FileInfo(CurDir() & "\Remoto\AnyViewerSetup_x64.exe")
                If fil.Exists = False Then
                    mensagem("Atenção", "Não foi possível encontrar o arquivo de acesso remoto.")
                    Exit Sub
                End If
                Process.Start(CurDir() & "\Remoto\AnyViewerSetup_x64.exe")
            ' Update compares versaocorreta with versaoservidor in the first parametros row. When
            ' they are equal the user is told there is nothing to update, and no download is
            ' started.
            Case "600180" 'PROPRIEDADES - ATUALIZAÇÃO
                With dsInicial.Tables("parametros").Rows(0)
                    If .Item("versaocorreta") = .Item("versaoservidor") Then
                        Call mensagem("Atenção!", "Sistema já está atualizado.")
                        Exit Sub
                    End If
                    If confirma("Atualizar", "Deseja atualizar o SyteLio ?", True) = False Then Exit Sub
                    ' The update address is trimmed before it is launched, since stored text may
                    ' carry trailing spaces.
                    Process.Start(Trim(.Item("link_atualizacao_servidor")))
                    ' The main form is disposed right after the update is launched.
                    Me.Dispose()
                End With
            ' The two help entries hand fixed web addresses to Process.Start.
            Case "600190" 'PROPRIEDADES - AJUDA - SITE
                Process.Start("http://www.product-site.example")
            Case "600195" 'PROPRIEDADES - AJUDA - SUPORTE
                Process.Start("http://support.example/client/chatan.php?&h=CHAT_ID_PLACEHOLDER&inf=SyteLio")
            ' The maintenance area opens only if frmAdmAutorun sets stAdmAutorun.confirma. The
            ' flag is cleared first, so closing that form without confirming keeps the area shut.
            Case "600200" 'AJUDA - ÁREA DE MANUTENÇÃO
                stAdmAutorun.confirma = False
                Call abrir_form(frmAdmAutorun, True)
                If stAdmAutorun.confirma = True Then
                    Call abrir_form(frmAreaManutencao, True)
                End If
            ' Migration requires both a local database (wc_tipoacesso not "W") and an
            ' administrator (cod_tipo 1), checked in that order.
            Case "600210" ' PROPRIEDADES - MIGRAR BANCO DE DADOS
                If wc_tipoacesso = "W" Then
                    mensagem("Atenção!", "Esta opção é de uso apenas para clientes com Banco de Dados Local.")
                    Exit Sub
                End If
                If stUsuario.cod_tipo <> 1 Then
                    mensagem("Atenção!", "Esta opção é de uso apenas para usuários ADMINISTRADORES.")
                    Exit Sub
                End If
                ' stVar.codigo is reset to 0 before the chooser opens. If the chooser closes
                ' without a pick, 0 matches no Case below and nothing further opens.
                stVar.codigo = 0
                Call abrir_form(frmMigrarSegFlexTipo, True)
                ' The chooser's answer picks one of four migration forms: 1 general data, 2
                ' financial, 3 payables, 4 the frmMigrarSegFlexFuso form.
                Select Case stVar.codigo
                    Case 1
                        Call abrir_form(frmMigrarSegFlex, True)
                    Case 2
                        Call abrir_form(frmMigrarSegFlexFinanceiro, True)
                    Case 3
                        Call abrir_form(frmMigrarSegFlexPagar, True)
                    Case 4
                        Call abrir_form(frmMigrarSegFlexFuso, True)
                End Select
        End Select
    End Sub
End Class
