' Loads one customer record with its addresses, phones, internet contacts, bank accounts and
' cards, and prepares it for operation "I", "D" or "A" in stCliente.operacao. carrega_dataset
' fetches everything into dsClienteWeb, either through webservicelocal or through a SOAP client,
' depending on wc_tipoacesso. The Load handler then works out the customer code and fills
' defaults, and copies the customer tables into form-owned tables that feed the binding sources.
' While Load runs, the shared flag wl_primeira makes the lost-focus and edit-value handlers return
' at once. Address and phone buttons pass a row through shared structures to dialog forms and add
' it to the table only when the dialog confirms.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit
Imports DevExpress.Utils

Partial Public Class frmClientes
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmClientes_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        wn_font = 11
    End Sub
    ''' <summary>
    ''' Runs the whole preparation in order: visibility and masks, then the dataset load, then the
    ''' code calculation, then per-operation defaults, then copying and binding. Each later step
    ''' reads tables that the earlier steps filled.
    ''' </summary>
    Private Sub frmClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wn_font = 11
        ' The save and import navigation items both follow the same stCliente.botaosalvar flag.
        ' For region 2, import is hidden again a few lines below.
        Me.navSalvar.Visible = stCliente.botaosalvar
        Me.navImportar.Visible = stCliente.botaosalvar

        ' The masks are applied before any data is bound, so the bound values are shown through
        ' them.
        mascara_cpf_cnpj(Me.txtCPF)
        mascara_cpf_cnpj(Me.txtCNPJ)
        texto_frameCPF(fraCPF)
        texto_frameCNPJ(fraCNPJ)

        ' Region code 2 renames the postal-code and state grid columns, widens the address column,
        ' and hides import. It also gives the SMS phone field the same mask routine used for the
        ' CPF/CNPJ fields.
        If stRegiao.codigo = 2 Then
            Me.GridView4.Columns("cep").Caption = "Cod.Postal"
            Me.GridView4.Columns("estado").Caption = "Província"
            Me.GridView4.Columns("endereco").Width = 290
            Me.GridView4.Columns("estado").Width = 75
            Me.GridView2.Columns("cpfcnpj").Caption = stRegiao.literal_cpf
            Me.navImportar.Visible = False
            Me.fraDadosCNH.Text = "C.C."
            mascara_cpf_cnpj(Me.txtFoneSMS)
        End If

        ' Keeps the LostFocus and EditValueChanged handlers inert while controls are filled and
        ' bound. It is reset only at the end of this method.
        wl_primeira = True


        ' On a failed load the form is disposed and the method leaves before wl_primeira is
        ' cleared. None of the tables are copied or bound.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        Else

            Dim wn_ultimo_codigo As Integer = 0
            Dim wr_cliente As DataRow

            ' Operations "I" and "D" always compute the next code from ultimo_codigo. With no row,
            ' the code is "000001". A blank stored code leaves the new code empty. Otherwise Val
            ' of the trimmed code plus one goes to strzeron with width 6; for example, "123"
            ' becomes 124. A stored 999999 becomes 1000000, which hits the limit and leaves the
            ' code empty.
            If stCliente.operacao = "I" Or stCliente.operacao = "D" Then
                If dsClienteWeb.Tables("ultimo_codigo").Rows.Count = 0 Then
                    wc_novocodigocliente = "000001"
                Else
                    If Trim(dsClienteWeb.Tables("ultimo_codigo").Rows(0).Item("codigocliente")) = "" Then
                        wc_novocodigocliente = ""
                    Else
                        wn_ultimo_codigo = Val(Trim(dsClienteWeb.Tables("ultimo_codigo").Rows(0).Item("codigocliente")))
                        wn_ultimo_codigo = wn_ultimo_codigo + 1
                        If wn_ultimo_codigo >= 1000000 Then
                            wc_novocodigocliente = ""
                        Else
                            wc_novocodigocliente = strzeron(wn_ultimo_codigo, 6)
                        End If
                    End If
                End If
                Me.LookUpEdit5.Enabled = True
            Else
                ' For other operations, the first clientes row is read. A customer with codtipo 1
                ' keeps its own code. Any other type gets a newly computed next code, using the
                ' same rules as the branch above.
                wr_cliente = dsClienteWeb.Tables("clientes").Rows(0)
                If wr_cliente.Item("codtipo") = 1 Then
                    wc_codigoclienteload = wr_cliente.Item("codigocliente")
                    wc_novocodigocliente = wr_cliente.Item("codigocliente")
                Else
                    If dsClienteWeb.Tables("ultimo_codigo").Rows.Count = 0 Then
                        wc_novocodigocliente = "000001"
                    Else
                        If Trim(dsClienteWeb.Tables("ultimo_codigo").Rows(0).Item("codigocliente")) = "" Then
                            wc_novocodigocliente = ""
                        Else
                            wn_ultimo_codigo = Val(Trim(dsClienteWeb.Tables("ultimo_codigo").Rows(0).Item("codigocliente")))
                            wn_ultimo_codigo = wn_ultimo_codigo + 1
                            If wn_ultimo_codigo >= 1000000 Then
                                wc_novocodigocliente = ""
                            Else
                                wc_novocodigocliente = strzeron(wn_ultimo_codigo, 6)
                            End If
                        End If
                    End If
                    ' With sugerircodigoefetivo set, the load-time code is kept blank rather than
                    ' the suggested one.
                    If stCliente.sugerircodigoefetivo Then
                        wc_codigoclienteload = ""
                    Else
                        wc_codigoclienteload = wc_novocodigocliente
                    End If
                End If
                wr_cliente = Nothing




                ' The producer lookup is locked only when alteraprodutor is set and the user is
                ' not an administrator ("S"). In every other case it stays editable.
                If stCliente.alteraprodutor Then
                    If Not stUsuario.adm = "S" Then
                        Me.LookUpEdit5.Enabled = False
                    Else
                        Me.LookUpEdit5.Enabled = True
                    End If
                Else
                    Me.LookUpEdit5.Enabled = True
                End If
            End If


            Select Case stCliente.operacao
                Case "I"
                    Dim wr_cliente2 As DataRow
                    ' Rows.Add with no values appends a row of column defaults. Rows(0) is then
                    ' treated as that new row, which holds only when clientes came back empty.
                    dsClienteWeb.Tables("clientes").Rows.Add()
                    wr_cliente2 = dsClienteWeb.Tables("clientes").Rows(0)
                    wr_cliente2.Item("nome") = ""
                    wr_cliente2.Item("apelidocliente") = ""
                    If stCliente.sugerircodigoefetivo Then
                        ' IIf evaluates both branches. The code is filled only for codtipo 1 and
                        ' is blank for other types.
                        wr_cliente2.Item("codigocliente") = IIf(stCliente.codtipo = 1, wc_novocodigocliente, "")
                    Else
                        wr_cliente2.Item("codigocliente") = wc_novocodigocliente
                    End If
                    wr_cliente2.Item("codpessoa") = 1
                    wr_cliente2.Item("cpf") = ""
                    wr_cliente2.Item("cnpj") = ""
                    ' The type, status, profession, activity, income and intermedio defaults all
                    ' take the first row of their lookup tables. Each of those tables must hold at
                    ' least one row, or the index throws outside any Try.
                    wr_cliente2.Item("codtipodoc") = dsClienteWeb.Tables("a_tipodoc").Rows(0).Item("codigo")
                    wr_cliente2.Item("rg_numero") = ""
                    wr_cliente2.Item("rg_orgao") = ""
                    wr_cliente2.Item("obs") = ""
                    wr_cliente2.Item("contato") = ""
                    wr_cliente2.Item("codsexo") = 1
                    wr_cliente2.Item("codecivil") = 1
                    wr_cliente2.Item("codstatus") = dsClienteWeb.Tables("a_statuscliente").Rows(0).Item("codigo")
                    wr_cliente2.Item("codtipo") = stCliente.codtipo
                    ' A user with a nonzero cod_produtor becomes the producer. Otherwise the value
                    ' comes from find_dataset_int over the produtores table.
                    If Not stUsuario.cod_produtor = 0 Then
                        wr_cliente2.Item("codprodutor") = stUsuario.cod_produtor
                    Else
                        wr_cliente2.Item("codprodutor") = find_dataset_int(dsClienteWeb.Tables("produtores"), "cod_padrao", "codprod", 1)
                    End If
                    wr_cliente2.Item("datacadastro") = Today
                    wr_cliente2.Item("cnh_numero") = ""
                    wr_cliente2.Item("cnh_categoria") = ""
                    wr_cliente2.Item("codprofissao") = dsClienteWeb.Tables("a_profissao").Rows(0).Item("codigo")
                    wr_cliente2.Item("codatividade") = dsClienteWeb.Tables("a_atividade").Rows(0).Item("codigo")
                    wr_cliente2.Item("codrenda") = dsClienteWeb.Tables("a_renda").Rows(0).Item("codigo")
                    wr_cliente2.Item("fantasia") = ""
                    wr_cliente2.Item("fonesms") = ""
                    wr_cliente2.Item("email") = ""
                    wr_cliente2.Item("cod_intermedio") = dsClienteWeb.Tables("clientes_intermedio").Rows(0).Item("codigo")
                    lbDataCadastro.Text = format_data(Today)
                    wr_cliente2 = Nothing
                ' Reuses the loaded row but blanks its name, nickname, CPF, CNPJ and code.
                ' stCliente.codcli is set to 0, and that is the value later passed to the
                ' duplicate checks.
                Case "D"
                    Dim wr_cliente2 As DataRow
                    wr_cliente2 = dsClienteWeb.Tables("clientes").Rows(0)
                    wr_cliente2.Item("nome") = ""
                    wr_cliente2.Item("apelidocliente") = ""
                    wr_cliente2.Item("cpf") = ""
                    wr_cliente2.Item("cnpj") = ""
                    If stCliente.sugerircodigoefetivo Then
                        wr_cliente2.Item("codigocliente") = IIf(stCliente.codtipo = 1, wc_novocodigocliente, "")
                    Else
                        wr_cliente2.Item("codigocliente") = wc_novocodigocliente
                    End If
                    wr_cliente2 = Nothing
                    stCliente.codcli = 0
                    lbDataCadastro.Text = format_data(Today)
                Case "A"
                    lbDataCadastro.Text = format_data(dsClienteWeb.Tables("clientes").Rows(0).Item("datacadastro"))

            End Select

            ' Marks the defaults and blanked fields as the unchanged baseline, so they are not
            ' pending edits when the table is copied.
            dsClienteWeb.Tables("clientes").AcceptChanges()

            ' DataTable.Copy gives the form separate tables with the same structure and data.
            ' Edits in the grids therefore change tbCliente and its siblings, not dsClienteWeb.
            Me.tbCliente = dsClienteWeb.Tables("clientes").Copy()
            Me.tbEndereco = dsClienteWeb.Tables("clientes_enderecos").Copy()
            Me.tbFone = dsClienteWeb.Tables("clientes_fones").Copy()
            Me.tbInternet = dsClienteWeb.Tables("clientes_internet").Copy()
            Me.tbConta = dsClienteWeb.Tables("clientes_contas").Copy()
            Me.tbCartao = dsClienteWeb.Tables("clientes_cartoes").Copy()

            Me.BindingSourceCliente.DataSource = Me.tbCliente
            Me.ClientesenderecosBindingSource.DataSource = Me.tbEndereco
            Me.ClientesfonesBindingSource.DataSource = Me.tbFone
            Me.ClientesinternetBindingSource.DataSource = Me.tbInternet
            Me.ClientescontasBindingSource.DataSource = Me.tbConta
            Me.ClientescartoesBindingSource.DataSource = Me.tbCartao
        End If


        ' Clearing the flag re-enables the handlers. The person frame is set explicitly because
        ' the EditValueChanged call during binding was skipped.
        wl_primeira = False
        posiciona_frame_pessoa()

    End Sub
    ''' <summary>
    ''' Returns False when the service call throws or returns a dataset with no tables; in both
    ''' cases an error message is shown. It returns True once the lookup binding sources are set.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' Existing tables are cleared before the call, so dsClienteWeb never mixes old and new
        ' data even if the call fails.
        dsClienteWeb.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls webservicelocal directly. Any other value builds a SOAP client
            ' through criar_obj_web(0). Both paths call the same operation with wc_wregcliente and
            ' the current codcli.
            If wc_tipoacesso = "D" Then
                dsClienteWeb = webservicelocal.dsCliente_fichacompleta(wc_wregcliente, stCliente.codcli, 0)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dsClienteWeb = ws.dsCliente_fichacompleta(wc_wregcliente, stCliente.codcli, 0)
            End If
            fechar_aguardando()
            If dsClienteWeb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Lookup binding sources point straight at dsClienteWeb tables, unlike the customer
            ' tables, which are bound through copies in the Load handler.
            Me.ProdutoresBindingSource.DataSource = dsClienteWeb.Tables("produtores")
            Me.AbandeiracartaoBindingSource.DataSource = dsClienteWeb.Tables("a_bandeiracartao")
            Me.AbancoBindingSource.DataSource = dsClienteWeb.Tables("a_banco")
            Me.AenderecoBindingSource.DataSource = dsClienteWeb.Tables("a_endereco")
            Me.AfoneBindingSource.DataSource = dsClienteWeb.Tables("a_fone")
            Me.AinternetBindingSource.DataSource = dsClienteWeb.Tables("a_internet")
            Me.AatividadeBindingSource.DataSource = dsClienteWeb.Tables("a_atividade")
            Me.AsexoBindingSource.DataSource = dsClienteWeb.Tables("a_sexo")
            Me.ArendaBindingSource.DataSource = dsClienteWeb.Tables("a_renda")
            Me.AecivilBindingSource.DataSource = dsClienteWeb.Tables("a_ecivil")
            Me.AprofissaoBindingSource.DataSource = dsClienteWeb.Tables("a_profissao")
            Me.AstatusclienteBindingSource.DataSource = dsClienteWeb.Tables("a_statuscliente")
            Me.AtipodocBindingSource.DataSource = dsClienteWeb.Tables("a_tipodoc")
            Me.ApessoaBindingSource.DataSource = dsClienteWeb.Tables("a_pessoa")
            Me.AtipoclienteBindingSource.DataSource = dsClienteWeb.Tables("a_tipocliente")
            Me.ClientesintermedioBindingSource.DataSource = dsClienteWeb.Tables("clientes_intermedio")
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        If wl_primeira Then Exit Sub
        posiciona_frame_pessoa()
    End Sub
    ''' <summary>
    ''' Person type 1 shows the individual frame. Any other value, including an empty one, shows the
    ''' company frame. The method always returns True.
    ''' </summary>
    Function posiciona_frame_pessoa() As Boolean
        If Me.LookUpEdit1.EditValue = 1 Then
            Me.fraFisica.Visible = True
            Me.fraJuridica.Visible = False
        Else
            Me.fraFisica.Visible = False
            Me.fraJuridica.Visible = True
        End If
        Return True
    End Function

    Private Sub txtCPF_LostFocus(sender As Object, e As EventArgs) Handles txtCPF.LostFocus
        If wl_primeira Then Exit Sub
        lost_focus_cpf()
    End Sub

    Private Sub txtCNPJ_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ.LostFocus
        If wl_primeira Then Exit Sub
        lost_focus_cnpj()
    End Sub

    Private Sub txtCodigoCliente_LostFocus(sender As Object, e As EventArgs) Handles txtCodigoCliente.LostFocus
        If wl_primeira Then Exit Sub
        lost_focus_CodigoCliente()
    End Sub
    ''' <summary>
    ''' Text that is empty, or equal to the bare literal compared here, counts as blank and restores
    ''' the normal label and colours. Otherwise a failed Valida_CPF marks the field invalid. A
    ''' server duplicate check runs only after the format check passes. Both failures paint the
    ''' field red with white text.
    ''' </summary>
    Function lost_focus_cpf()
        If Trim(Me.txtCPF.Text) <> "" And Trim(Me.txtCPF.Text) <> ".   .   -" Then
            If Not Valida_CPF(Me.txtCPF.Text) Then
                fraCPF.Text = stRegiao.literal_cpf + " inválido"
                Me.txtCPF.Properties.Appearance.BackColor = Color.Red
                Me.txtCPF.Properties.Appearance.ForeColor = Color.White
            Else
                If verifica_cpf_cadastrado(Me.txtCPF.Text, stCliente.codcli) Then
                    fraCPF.Text = stRegiao.literal_cpf + " já cadastrado"
                    Me.txtCPF.Properties.Appearance.BackColor = Color.Red
                    Me.txtCPF.Properties.Appearance.ForeColor = Color.White
                Else
                    fraCPF.Text = stRegiao.literal_cpf
                    Me.txtCPF.Properties.Appearance.BackColor = Color.Transparent
                    Me.txtCPF.Properties.Appearance.ForeColor = Color.Black
                End If
            End If
        Else
            fraCPF.Text = stRegiao.literal_cpf
            Me.txtCPF.Properties.Appearance.BackColor = Color.Transparent
            Me.txtCPF.Properties.Appearance.ForeColor = Color.Black
        End If

        Return True
    End Function
    ''' <summary>
    ''' Same sequence as the CPF check, using Valida_CNPJ, the CNPJ literal and the CNPJ duplicate
    ''' query.
    ''' </summary>
    Function lost_focus_cnpj()
        If Trim(Me.txtCNPJ.Text) <> "" And Trim(Me.txtCNPJ.Text) <> ".   .   /    -" Then
            If Not Valida_CNPJ(Me.txtCNPJ.Text) Then
                fraCNPJ.Text = stRegiao.literal_cnpj + " inválido"
                Me.txtCNPJ.Properties.Appearance.BackColor = Color.Red
                Me.txtCNPJ.Properties.Appearance.ForeColor = Color.White
            Else
                If verifica_cnpj_cadastrado(Me.txtCNPJ.Text, stCliente.codcli) Then
                    fraCNPJ.Text = stRegiao.literal_cnpj + " já cadastrado"
                    Me.txtCNPJ.Properties.Appearance.BackColor = Color.Red
                    Me.txtCNPJ.Properties.Appearance.ForeColor = Color.White
                Else
                    fraCNPJ.Text = stRegiao.literal_cnpj
                    Me.txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
                    Me.txtCNPJ.Properties.Appearance.ForeColor = Color.Black
                End If
            End If
        Else
            fraCNPJ.Text = stRegiao.literal_cnpj
            Me.txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
            Me.txtCNPJ.Properties.Appearance.ForeColor = Color.Black
        End If

        Return True
    End Function
    ''' <summary>
    ''' Checks only for duplicates, with no format check. A blank code is always shown as normal.
    ''' </summary>
    Function lost_focus_CodigoCliente()
        If Trim(Me.txtCodigoCliente.Text) <> "" Then
            If verifica_codigo_cadastrado(Me.txtCodigoCliente.Text, stCliente.codcli) Then
                fraCodigoCliente.Text = "Código Duplicado"
                Me.txtCodigoCliente.Properties.Appearance.BackColor = Color.Red
                Me.txtCodigoCliente.Properties.Appearance.ForeColor = Color.White
            Else
                fraCodigoCliente.Text = "Código Cliente"
                Me.txtCodigoCliente.Properties.Appearance.BackColor = Color.Transparent
                Me.txtCodigoCliente.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCodigoCliente.Text = "Código Cliente"
            Me.txtCodigoCliente.Properties.Appearance.BackColor = Color.Transparent
            Me.txtCodigoCliente.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function
    ''' <summary>
    ''' Shows the wait indicator, asks the server whether the CPF is already registered for a
    ''' customer other than wn_codcli, and hides the indicator. Any exception shows the message and
    ''' returns False, so a failed call reads as "not registered".
    ''' </summary>
    Function verifica_cpf_cadastrado(ByVal wc_cpf As String, ByVal wn_codcli As Integer) As Boolean
        Dim wl_retorno As Boolean = False
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                wl_retorno = webservicelocal.dsCliente_verifica_cpf_cadastrado(wc_wregcliente, wc_cpf, wn_codcli)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wl_retorno = ws.dsCliente_verifica_cpf_cadastrado(wc_wregcliente, wc_cpf, wn_codcli)
            End If
            fechar_aguardando()
            Return wl_retorno
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as the CPF query, using the CNPJ operation. An exception likewise returns
    ''' False.
    ''' </summary>
    Function verifica_cnpj_cadastrado(ByVal wc_cnpj As String, ByVal wn_codcli As Integer) As Boolean
        Dim wl_retorno As Boolean = False
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                wl_retorno = webservicelocal.dsCliente_verifica_cnpj_cadastrado(wc_wregcliente, wc_cnpj, wn_codcli)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wl_retorno = ws.dsCliente_verifica_cnpj_cadastrado(wc_wregcliente, wc_cnpj, wn_codcli)
            End If
            fechar_aguardando()
            Return wl_retorno
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as the CPF query, using the customer-code operation. A failed call is treated
    ''' as "no duplicate".
    ''' </summary>
    Function verifica_codigo_cadastrado(ByVal wc_codigo As String, ByVal wn_codcli As Integer) As Boolean
        Dim wl_retorno As Boolean = False
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                wl_retorno = webservicelocal.dsCliente_verifica_codigo_cadastrado(wc_wregcliente, wc_codigo, wn_codcli)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wl_retorno = ws.dsCliente_verifica_codigo_cadastrado(wc_wregcliente, wc_codigo, wn_codcli)
            End If
            fechar_aguardando()
            Return wl_retorno
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Opens the address dialog for a new row. The row comes from tbEndereco.NewRow, stays detached
    ''' while the dialog runs, and is added only if stEndereco.confirma comes back True. The state
    ''' is preset to "SP".
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEndereco.estado = "SP"
        stEnderecoLinha = tbEndereco.NewRow
        frmEndereco.ShowDialog()
        If stEndereco.confirma Then
            tbEndereco.Rows.Add(stEnderecoLinha)
        End If
    End Sub

    ''' <summary>
    ''' Passes the existing tbEndereco row at the index returned by wn_linhadev(GridView4). confirma
    ''' is reset but not read after the dialog closes.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Not linha_valida(Me.GridView4) Then Exit Sub
        stEndereco.operacao = "A"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(Me.GridView4))
        frmEndereco.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shares the selected row through stEnderecoLinha before excluir_endereco receives tbEndereco.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not linha_valida(Me.GridView4) Then Exit Sub
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(Me.GridView4))
        excluir_endereco(tbEndereco)
    End Sub

    ''' <summary>
    ''' After a confirmed new phone, the SMS phone is filled only when it is still blank and the new
    ''' phone's codtipofone is 3. It is filled only if retornar_celular_valido accepts the number.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        stFone.operacao = "I"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.NewRow
        frmFone.ShowDialog()
        If stFone.confirma Then
            tbFone.Rows.Add(stFoneLinha)
            If Trim(tbCliente.Rows(0).Item("fonesms")) = "" Then
                If stFoneLinha.Item("codtipofone") = 3 Then
                    Dim wc_celularsms As String
                    wc_celularsms = retornar_celular_valido(stFoneLinha.Item("fone"))
                    If Not wc_celularsms = "" Then
                        tbCliente.Rows(0).Item("fonesms") = wc_celularsms
                        ' AcceptChanges commits every pending change in tbCliente, not just
                        ' fonesms, so earlier edits to the customer row also lose their modified
                        ' state.
                        tbCliente.AcceptChanges()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps only digits and accepts exactly 10 or 11 of them; anything else returns an empty
    ''' string. For example, "11 2345-6789" gives 1123456789, formatted as "(11) 2345-6789". "(11)
    ''' 92345-6789" gives 11 digits, formatted as "(11) 92345-6789".
    ''' </summary>
    Function retornar_celular_valido(wc_celular As String) As String
        Dim wc_celularformatado As String = ""
        wc_celular = Trim(wc_celular)
        If wc_celular = "" Then Return ""
        wc_celular = conteudo_string_caracteres_validos(wc_celular, "0123456789")
        If wc_celular = "" Then Return ""
        If Len(wc_celular) <> 10 And Len(wc_celular) <> 11 Then Return ""
        If Len(wc_celular) = 10 Then
            wc_celularformatado = "(" + Mid(wc_celular, 1, 2) + ") " + Mid(wc_celular, 3, 4) + "-" + Mid(wc_celular, 7, 4)
        Else
            wc_celularformatado = "(" + Mid(wc_celular, 1, 2) + ") " + Mid(wc_celular, 3, 5) + "-" + Mid(wc_celular, 8, 4)
        End If
        Return wc_celularformatado
    End Function

    ''' <summary>
    ''' Works like the address edit: the selected tbFone row is passed to the dialog, and confirma
    ''' is not read afterwards.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        If Not linha_valida(Me.GridView1) Then Exit Sub
        stFone.operacao = "A"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.Rows(wn_linhadev(Me.GridView1))
        frmFone.ShowDialog()

    End Sub


End Class
