''' <summary>
''' Collects a single client-paid installment for a proposal and sends it to the server as one save
''' request. On load, the lookup grids are bound to tables already loaded in
''' frmFinanceiroSeguro.dsFinanceiroWeb, and carrega_lancamento_novo resets the inputs to defaults.
''' The payment-form choice decides whether the bank-account or card panel is shown, and it also
''' decides which of those fields are saved. The search button can fill those panels from the
''' client's stored accounts or cards through modal dialogs that report back via shared structures.
''' Saving validates the value, builds a six-table DataSet, and calls the web service either
''' in-process or remotely. On success it merges new accounts and cards into the local lists, sets
''' stFinanceiro.confirma and disposes the form.
''' </summary>
Public Class frmFinanceiroSeguroParcelasCliente
    ''' <summary>
    ''' True only while Load binds the lookup sources, so the EditValueChanged and LostFocus
    ''' handlers below do nothing while controls settle on their first values.
    ''' </summary>
    Dim wl_primeira As Boolean
    Public wn_valcomissao As Single
    ''' <summary>
    ''' The CS_NOCLOSE window class style; OR-ing it into ClassStyle disables the title-bar close
    ''' box, so the form is meant to close through navSalvar or navSair.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmFinanceiroSeguroParcelasCliente_Load(sender As Object, e As EventArgs) Handles Me.Load

        mascara_cpf_cnpj(txtCPF1)
        mascara_cpf_cnpj(txtCNPJ1)

        texto_frameCPF(fraCPF1)
        texto_frameCNPJ(fraCNPJ1)
        ' The region-2 label is set once here; carrega_lancamento_novo only rewrites this caption
        ' when the region is not 2, so this text survives every reset.
        If stRegiao.codigo = 2 Then
            cmdCPFCliente1.Text = "NIF do Cliente"
        End If

        ' Starts with an empty installment table; navSalvar later clears it again and writes
        ' exactly one row.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()

        wl_primeira = True

        SegformapagBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag")
        AbancoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco")
        ApessoaBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_pessoa")
        AbandeiracartaoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao")

        ProdutoresBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores")

        ' Bindings are done, so later value changes (including those made by
        ' carrega_lancamento_novo) run their handlers normally.
        wl_primeira = False

        carrega_lancamento_novo()


    End Sub
    ''' <summary>
    ''' Puts every input back to its default state: one replication, only the basic frame visible,
    ''' today's date and a zero value. Each lookup is set to the codigo in row 0 of its table, so
    ''' those tables must hold at least one row.
    ''' </summary>
    Public Function carrega_lancamento_novo() As Boolean

        spinReplicar.Value = 1
        fraReplicar.Visible = True
        fraPrimeira.Visible = True
        fraContaPrimeira.Visible = False
        fraCartaoPrimeira.Visible = False
        fraBuscaPrimeira.Visible = False

        dtVence1.DateTime = Today
        calValor1.Value = 0
        ' Setting the form of payment fires cmbForma1_EditValueChanged, which resizes fraPrimeira
        ' and shows the panels that match row 0's tipodado.
        cmbForma1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(0).Item("codigo")
        cmbBanco1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
        txtAgencia1.Text = ""
        txtConta1.Text = ""
        ' Value 1 selects the CPF frame in posiciona_frame_pessoa1; any other value shows the CNPJ
        ' frame.
        cmbPessoa1.EditValue = 1
        txtCPF1.Text = ""
        txtCNPJ1.Text = ""
        cmbBandeira1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
        txtNCartao1.Text = ""
        txtValidade1.Text = ""
        txtObs1.Text = ""
        cmdBuscar1.Text = "Buscar Conta"

        If stRegiao.codigo <> 2 Then
            If stVisible.codpessoa = 1 Then
                cmdCPFCliente1.Text = "CPF do Cliente"
            Else
                cmdCPFCliente1.Text = "CNPJ do Cliente"
            End If
        End If

        ' Called explicitly so the CPF/CNPJ frames match cmbPessoa1 even if its EditValueChanged
        ' did not fire, for example when the value was already 1.
        posiciona_frame_pessoa1()

        Return True

    End Function
    Private Sub cmbForma1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma1.EditValueChanged

        ' ItemIndex is used as a row position in seg_formapag, which relies on the combo listing
        ' that table in the same order through SegformapagBindingSource. "N" collapses the frame
        ' to 74 pixels high; "B" and "C" expand it to 242 and show the account or the card panel
        ' with the search frame.
        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")

            Case "N"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = False
                fraPrimeira.Size = New Point(352, 74)
                cmdBuscar1.Text = "Buscar Conta"

            Case "B"
                fraContaPrimeira.Visible = True
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 242)
                cmdBuscar1.Text = "Buscar Conta"

            Case "C"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = True
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 242)
                cmdBuscar1.Text = "Buscar Cartão"

        End Select

    End Sub
    Private Sub cmbForma1_KeyUp(sender As Object, e As KeyEventArgs) Handles cmbForma1.KeyUp

        ' Repeats the layout switch from cmbForma1_EditValueChanged on key release; both blocks
        ' must be kept identical when a tipodado or size changes.
        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")

            Case "N"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = False
                fraPrimeira.Size = New Point(352, 74)
                cmdBuscar1.Text = "Buscar Conta"

            Case "B"
                fraContaPrimeira.Visible = True
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 242)
                cmdBuscar1.Text = "Buscar Conta"

            Case "C"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = True
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 242)
                cmdBuscar1.Text = "Buscar Cartão"

        End Select

    End Sub
    Private Sub cmbPessoa1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa1.EditValueChanged
        ' Skipped during load binding; after that, any change of person type swaps the visible
        ' CPF/CNPJ frame.
        If wl_primeira Then
            Exit Sub
        End If
        posiciona_frame_pessoa1()
    End Sub
    Public Function posiciona_frame_pessoa1() As Boolean

        If cmbPessoa1.EditValue = 1 Then
            fraCPF1.Visible = True
            fraCNPJ1.Visible = False
        Else
            fraCPF1.Visible = False
            fraCNPJ1.Visible = True
        End If

        Return True

    End Function
    ''' <summary>
    ''' Validation runs only once loading has finished, so clearing or binding the field at startup
    ''' does not mark it red.
    ''' </summary>
    Private Sub txtCPF1_LostFocus(sender As Object, e As EventArgs) Handles txtCPF1.LostFocus
        If wl_primeira Then
            Exit Sub
        End If
        lost_focus_cpf1()
    End Sub
    Private Sub txtCNPJ1_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ1.LostFocus
        If wl_primeira Then
            Exit Sub
        End If
        lost_focus_cnpj1()
    End Sub
    Public Function lost_focus_cpf1()

        ' A blank field, or one showing only the mask separators, counts as empty and resets the
        ' frame caption and colours. Any other text goes to Valida_CPF, and a failure paints the
        ' box red with "inválido" appended to the regional CPF label.
        If Trim(txtCPF1.Text) <> "" And Trim(txtCPF1.Text) <> ".   .   -" Then
            If Not Valida_CPF(txtCPF1.Text) Then
                fraCPF1.Text = stRegiao.literal_cpf & " inválido"
                txtCPF1.Properties.Appearance.BackColor = Color.Red
                txtCPF1.Properties.Appearance.ForeColor = Color.White
            Else
                fraCPF1.Text = stRegiao.literal_cpf
                txtCPF1.Properties.Appearance.BackColor = Color.Transparent
                txtCPF1.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCPF1.Text = stRegiao.literal_cpf
            txtCPF1.Properties.Appearance.BackColor = Color.Transparent
            txtCPF1.Properties.Appearance.ForeColor = Color.Black
        End If

        Return True

    End Function
    Public Function lost_focus_cnpj1()

        ' Same rule as lost_focus_cpf1, using the CNPJ separator pattern, Valida_CNPJ and the
        ' regional CNPJ label.
        If Trim(txtCNPJ1.Text) <> "" And Trim(txtCNPJ1.Text) <> ".   .   /    -" Then
            If Not Valida_CNPJ(txtCNPJ1.Text) Then
                fraCNPJ1.Text = stRegiao.literal_cnpj & " inválido"
                txtCNPJ1.Properties.Appearance.BackColor = Color.Red
                txtCNPJ1.Properties.Appearance.ForeColor = Color.White
            Else
                fraCNPJ1.Text = stRegiao.literal_cnpj
                txtCNPJ1.Properties.Appearance.BackColor = Color.Transparent
                txtCNPJ1.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCNPJ1.Text = stRegiao.literal_cnpj
            txtCNPJ1.Properties.Appearance.BackColor = Color.Transparent
            txtCNPJ1.Properties.Appearance.ForeColor = Color.Black
        End If

        Return True

    End Function
    Private Sub cmdCPFCliente1_Click(sender As Object, e As EventArgs) Handles cmdCPFCliente1.Click

        ' Setting the person type first fires cmbPessoa1_EditValueChanged, which shows the
        ' matching frame before the client's CPF or CNPJ is copied into it.
        cmbPessoa1.EditValue = stVisible.codpessoa

        If stVisible.codpessoa = 1 Then
            txtCPF1.Text = stVisible.cpf
        Else
            txtCNPJ1.Text = stVisible.cnpj
        End If

    End Sub
    ''' <summary>
    ''' For "N" nothing happens. For "B" and "C", the client must already have rows in
    ''' clientes_contas or clientes_cartoes, otherwise a warning is shown and no dialog opens.
    ''' </summary>
    Private Sub cmdBuscar1_Click(sender As Object, e As EventArgs) Handles cmdBuscar1.Click

        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")

            Case "B"

                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem contas cadastradas.")
                    Exit Sub
                End If

                ' Cleared before the dialog so that a confirma left true by an earlier search
                ' cannot copy stale account data when the dialog is cancelled.
                stContaCliente.confirma = False
                frmContasCliente.ShowDialog()

                If stContaCliente.confirma Then
                    cmbBanco1.EditValue = stContaCliente.codbanco
                    txtAgencia1.Text = stContaCliente.agencia
                    txtConta1.Text = stContaCliente.conta
                    ' The account's person type is applied before its document, so the document
                    ' lands in the CPF box when codpessoa is 1 and in the CNPJ box otherwise.
                    cmbPessoa1.EditValue = stContaCliente.codpessoa
                    If stContaCliente.codpessoa = 1 Then
                        txtCPF1.Text = stContaCliente.cpfcnpj
                    Else
                        txtCNPJ1.Text = stContaCliente.cpfcnpj
                    End If
                End If

            Case "C"

                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem cartões cadastrados.")
                    Exit Sub
                End If

                ' Reset for the same reason as stContaCliente.confirma; card fields are copied
                ' only after the dialog reports confirmation.
                stCartaoCliente.confirma = False
                frmCartoesCliente.ShowDialog()

                If stCartaoCliente.confirma Then
                    cmbBandeira1.EditValue = stCartaoCliente.codbandeira
                    txtNCartao1.Text = stCartaoCliente.ncartao
                    txtValidade1.Text = stCartaoCliente.validade
                    txtObs1.Text = stCartaoCliente.obs
                End If

        End Select

    End Sub
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' Validation and user confirmation both come before any table is built, so cancelling
        ' leaves com_parcelas and com_rateio as they were.
        If Not consiste_campos() Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode salvar Parcelas do Cliente ?", True) Then
            Exit Sub
        End If

        Dim dsMsg As New DataSet

        ' tabela cabecalho
        Dim dt As New DataTable("ComCabec")
        dt.Columns.Add("cod_proposta", GetType(Integer))
        dt.Columns.Add("cod_tipolanca", GetType(Integer))
        dt.Columns.Add("cod_dc", GetType(Integer))
        dt.Columns.Add("qtd_comissao", GetType(Integer))
        dt.Columns.Add("qtd_parcelas", GetType(Integer))
        dt.Columns.Add("dtproducao", GetType(Date))
        dt.Columns.Add("premioliquido", GetType(Single))
        dt.Columns.Add("custoapolice", GetType(Single))
        dt.Columns.Add("adicional", GetType(Single))
        dt.Columns.Add("iof", GetType(Single))
        dt.Columns.Add("fga", GetType(Single))
        dt.Columns.Add("impostoretido", GetType(Single))
        dt.Columns.Add("parcelacalculo", GetType(Single))
        dt.Columns.Add("comissaobruta", GetType(Single))
        dt.Columns.Add("desconto", GetType(Single))
        dt.Columns.Add("comissaotrab", GetType(Single))
        dt.Columns.Add("valorcomissao", GetType(Single))
        dt.Columns.Add("tipo_data", GetType(Integer))
        dt.Columns.Add("tipo_segunda", GetType(Integer))
        dt.Columns.Add("obs", GetType(String))

        ' Exactly one header row: launch type 5, cod_dc 1, every monetary field zero, and
        ' qtd_parcelas taken from the replication spinner. The due date, passed through data12,
        ' becomes dtproducao.
        dt.Rows.Add()
        With dt.Rows(0)
            .Item("cod_proposta") = stProposta.chave
            .Item("cod_tipolanca") = 5
            .Item("cod_dc") = 1
            .Item("qtd_comissao") = 0
            .Item("qtd_parcelas") = spinReplicar.Value
            .Item("dtproducao") = data12(dtVence1.DateTime)
            .Item("premioliquido") = 0
            .Item("custoapolice") = 0
            .Item("adicional") = 0
            .Item("iof") = 0
            .Item("fga") = 0
            .Item("impostoretido") = 0
            .Item("parcelacalculo") = 0
            .Item("comissaobruta") = 0
            .Item("desconto") = 0
            .Item("comissaotrab") = 0
            .Item("valorcomissao") = 0
            .Item("tipo_data") = 1
            .Item("tipo_segunda") = 1
            .Item("obs") = ""
        End With

        ' The typed installment table is rebuilt with one row numbered by spinNparcela and a zero
        ' previsto value; the actual amount travels in SegParcelas.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        DsFinanceiroSeguro.com_parcelas.Rows.Add()
        With DsFinanceiroSeguro.com_parcelas.Rows(0)
            .Item("nparcela") = spinNparcela.Value
            .Item("dtPrevista") = data12(dtVence1.DateTime)
            .Item("vlprevisto") = 0
        End With

        ' tabela rateio
        Dim nCodProd As Integer = find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "corretora", "codprod", 1)
        DsFinanceiroSeguro.com_rateio.Rows.Clear()
        DsFinanceiroSeguro.com_rateio.Rows.Add()
        DsFinanceiroSeguro.com_rateio.Rows(0).Item("cod_produtor") = nCodProd
        DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = 100
        DsFinanceiroSeguro.com_rateio.Rows(0).Item("vlprevisto") = 0

        ' tabela parcelas do lancamento
        Dim dt4 As New DataTable("SegParcelas")
        dt4.Columns.Add("dtvencimento", GetType(Date))
        dt4.Columns.Add("valor", GetType(Single))
        dt4.Columns.Add("cod_formapagto", GetType(Integer))
        dt4.Columns.Add("tipodado", GetType(String))
        dt4.Columns.Add("cod_banco", GetType(Integer))
        dt4.Columns.Add("agencia", GetType(String))
        dt4.Columns.Add("conta", GetType(String))
        dt4.Columns.Add("cod_pessoa", GetType(Integer))
        dt4.Columns.Add("cpfcnpj", GetType(String))
        dt4.Columns.Add("cod_bandeira", GetType(Integer))
        dt4.Columns.Add("ncartao", GetType(String))
        dt4.Columns.Add("validade", GetType(String))
        dt4.Columns.Add("obscartao", GetType(String))

        dt4.Rows.Add()

        ' Only the fields belonging to the chosen tipodado are filled; the rest stay DBNull. For
        ' example, with "C" the bank, agency, account, person and document columns are left empty.
        With dt4.Rows(0)
            .Item("dtvencimento") = data12(dtVence1.DateTime)
            .Item("valor") = calValor1.Value
            .Item("cod_formapagto") = cmbForma1.EditValue
            .Item("tipodado") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")
            Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")

                Case "N"

                Case "B"
                    .Item("cod_banco") = cmbBanco1.EditValue
                    .Item("agencia") = Trim(txtAgencia1.Text)
                    .Item("conta") = Trim(txtConta1.Text)
                    .Item("cod_pessoa") = cmbPessoa1.EditValue
                    ' The document is taken from whichever box matches the person type: CPF when
                    ' cmbPessoa1 is 1, CNPJ otherwise.
                    .Item("cpfcnpj") = IIf(cmbPessoa1.EditValue = 1, Trim(txtCPF1.Text), Trim(txtCNPJ1.Text))

                Case "C"
                    .Item("cod_bandeira") = cmbBandeira1.EditValue
                    .Item("ncartao") = Trim(txtNCartao1.Text)
                    .Item("validade") = Trim(txtValidade1.Text)
                    .Item("obscartao") = Trim(txtObs1.Text)

            End Select

        End With

        ' atualizacao do tipo de dado
        Dim dt1 As New DataTable("clientes_contas")
        dt1.Columns.Add("codcli", GetType(Integer))
        dt1.Columns.Add("codbanco", GetType(Integer))
        dt1.Columns.Add("agencia", GetType(String))
        dt1.Columns.Add("conta", GetType(String))
        dt1.Columns.Add("codpessoa", GetType(Integer))
        dt1.Columns.Add("cpfcnpj", GetType(String))

        Dim dt2 As New DataTable("clientes_cartoes")
        dt2.Columns.Add("codcli", GetType(Integer))
        dt2.Columns.Add("codbandeira", GetType(Integer))
        dt2.Columns.Add("ncartao", GetType(String))
        dt2.Columns.Add("validade", GetType(String))

        novas_contas(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), dt4, dt1)
        novos_cartoes(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), dt4, dt2)

        ' Table order in dsMsg is header, installments, rateio, payment details, accounts, cards;
        ' the same DataSet is sent on both connection paths.
        dsMsg.Tables.Add(dt)
        dsMsg.Tables.Add(DsFinanceiroSeguro.com_parcelas.Copy)
        dsMsg.Tables.Add(DsFinanceiroSeguro.com_rateio.Copy)
        dsMsg.Tables.Add(dt4)
        dsMsg.Tables.Add(dt1)
        dsMsg.Tables.Add(dt2)

        Dim n_qtd_parc As Integer = spinReplicar.Value - 1

        ' conectando com o webservice
        Dim vf As Boolean = True
        Dim dtr As New DataTable
        ' Access mode "D" calls webservicelocal directly; any other mode builds a SOAP client
        ' through criar_obj_web(0). Both paths pass identical arguments.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                dtr = webservicelocal.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, 0, False, True, "", dsMsg, False)
            Catch ex As Exception
                ' Any exception, whether in connecting or inside the call, only clears vf; the
                ' Finally block always closes the waiting indicator so the form is never left
                ' blocked.
                vf = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim ws_seg As New webSyteLio.ServiceSoapClient
                ws_seg = criar_obj_web(0)
                dtr = ws_seg.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, 0, False, True, "", dsMsg, False)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try


        End If

        ' On a connection failure the form stays open with all inputs intact, so the user can try
        ' saving again.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' retorno do serviço
        ' vf As Boolean, mensagem As String

        If dtr.Rows(0).Item("vf") = False Then
            ' A server-side refusal shows its message and keeps the form open; nothing is merged
            ' locally and stFinanceiro.confirma is not set.
            erro_comum(dtr.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The local account and card lists are updated only after the server accepted the save, so
        ' the search dialogs see the new entries the next time they open.
        novas_contas_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), dt1)
        novos_cartoes_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), dt2)

        ' Signals the calling screen that a save happened; navSair closes without touching this
        ' flag.
        stFinanceiro.confirma = True

        Me.Dispose()

    End Sub
    Public Function consiste_campos() As Boolean

        ' The only required field is a value greater than zero. Focus returns to it on failure so
        ' navSalvar can stop before building anything.
        If calValor1.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor da Parcela do Cliente.")
            calValor1.Focus()
            Return False
        End If

        Return True

    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub GroupControl7_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl7.Paint

    End Sub
End Class
