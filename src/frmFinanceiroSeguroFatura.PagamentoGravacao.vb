' Handles the payment part of an insurance finance form and saves it through a web service. For
' the payment method chosen in cmbForma1, it shows the matching bank-account or card panel,
' validates the CPF/CNPJ boxes and keeps the calculation installment equal to the client value
' minus IOF. It also lets the user pull a stored account or card through a dialog. Saving runs the
' field checks, recalculates commission, builds one DataSet of header, installment, apportionment,
' payment, account and card tables, and sends it locally or over SOAP depending on wc_tipoacesso.
' On success it merges new accounts and cards into the shared client tables of
' frmFinanceiroSeguro.dsFinanceiroWeb and closes.
Imports DevExpress.XtraNavBar
Partial Public Class frmFinanceiroSeguroFatura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The method type is read from the seg_formapag row at cmbForma1.ItemIndex, so that table's
    ''' row order must match the combo's item order, and an item must be selected. "N" hides the
    ''' account, card and search panels and shrinks fraPrimeira to height 74. "B" shows the account
    ''' panel, "C" shows the card panel, and both show the search panel at height 242. Any other
    ''' tipodado leaves the layout as it was.
    ''' </summary>
    Private Sub cmbForma1_KeyUp(sender As Object, e As KeyEventArgs) Handles cmbForma1.KeyUp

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
    ''' <summary>
    ''' While wl_primeira is True the CPF/CNPJ frame is not switched, so values set by code during
    ''' that phase do not change which frame is visible.
    ''' </summary>
    Private Sub cmbPessoa1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa1.EditValueChanged
        If wl_primeira = True Then
            Exit Sub
        End If
        posiciona_frame_pessoa1()
    End Sub
    ''' <summary>
    ''' EditValue 1 selects the CPF frame and any other value selects CNPJ. The same 1-means-CPF
    ''' rule is used when filling from the client, from a chosen account and when building cpfcnpj
    ''' on save. It always returns True.
    ''' </summary>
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
    Private Sub txtCPF1_LostFocus(sender As Object, e As EventArgs) Handles txtCPF1.LostFocus
        If wl_primeira = True Then
            Exit Sub
        End If
        lost_focus_cpf1()
    End Sub
    Private Sub txtCNPJ1_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ1.LostFocus
        If wl_primeira = True Then
            Exit Sub
        End If
        lost_focus_cnpj1()
    End Sub
    ''' <summary>
    ''' A blank box, or one holding only the mask literals ".   .   -", counts as no input and
    ''' restores the normal look. Otherwise Valida_CPF decides between the normal look and a red box
    ''' with " inválido" appended to the frame caption. It always returns True.
    ''' </summary>
    Public Function lost_focus_cpf1()
        If Trim(txtCPF1.Text) <> "" And Trim(txtCPF1.Text) <> ".   .   -" Then
            If Not Valida_CPF(Me.txtCPF1.Text) Then
                fraCPF1.Text = stRegiao.literal_cpf + " inválido"
                txtCPF1.Properties.Appearance.BackColor = Color.Red
                txtCPF1.Properties.Appearance.ForeColor = Color.White
            Else
                fraCPF1.Text = stRegiao.literal_cpf
                txtCPF1.Properties.Appearance.BackColor = Color.Transparent
                txtCPF1.Properties.Appearance.ForeColor = Color.Black
            End If
        Else '------------------- se estiver vazio ou ".   .   -" --------------
            fraCPF1.Text = stRegiao.literal_cpf
            txtCPF1.Properties.Appearance.BackColor = Color.Transparent
            txtCPF1.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function
    ''' <summary>
    ''' Works like lost_focus_cpf1, but with the CNPJ mask ".   .   /    -" and Valida_CNPJ.
    ''' </summary>
    Public Function lost_focus_cnpj1()
        If Trim(txtCNPJ1.Text) <> "" And Trim(txtCNPJ1.Text) <> ".   .   /    -" Then
            If Not Valida_CNPJ(Me.txtCNPJ1.Text) Then
                fraCNPJ1.Text = stRegiao.literal_cnpj + " inválido"
                txtCNPJ1.Properties.Appearance.BackColor = Color.Red
                txtCNPJ1.Properties.Appearance.ForeColor = Color.White
            Else
                fraCNPJ1.Text = stRegiao.literal_cnpj
                txtCNPJ1.Properties.Appearance.BackColor = Color.Transparent
                txtCNPJ1.Properties.Appearance.ForeColor = Color.Black
            End If
        Else ' estiver em branco .  .   /    -
            fraCNPJ1.Text = stRegiao.literal_cnpj
            txtCNPJ1.Properties.Appearance.BackColor = Color.Transparent
            txtCNPJ1.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function
    Private Sub calValor1_EditValueChanged(sender As Object, e As EventArgs) Handles calValor1.EditValueChanged

        calcula_parcela_calculo()

    End Sub
    Private Sub calIOF_EditValueChanged(sender As Object, e As EventArgs) Handles calIOF.EditValueChanged

        calcula_parcela_calculo()

    End Sub
    ''' <summary>
    ''' Both calValor1 and calIOF call this on every change, so the calculation installment tracks
    ''' them. For example, value 1000 with IOF 73.80 gives 926.20. A negative result is possible
    ''' here and is rejected later by consiste_campos.
    ''' </summary>
    Public Function calcula_parcela_calculo() As Boolean
        calParcelaCalculo.EditValue = calValor1.EditValue - calIOF.Value

        Return True
    End Function
    ''' <summary>
    ''' Setting cmbPessoa1.EditValue raises its EditValueChanged handler, which switches the visible
    ''' frame before the matching document box is filled. Only the CPF or the CNPJ box is written;
    ''' the other keeps its old text.
    ''' </summary>
    Private Sub cmdCPFCliente1_Click(sender As Object, e As EventArgs) Handles cmdCPFCliente1.Click
        cmbPessoa1.EditValue = stVisible.codpessoa
        If stVisible.codpessoa = 1 Then
            txtCPF1.Text = stVisible.cpf
        Else
            txtCNPJ1.Text = stVisible.cnpj
        End If
    End Sub
    ''' <summary>
    ''' With method "N" nothing happens. For "B" and "C", an empty client table stops the search
    ''' with a message. The confirma flag is cleared before each dialog, so fields are copied only
    ''' when the dialog itself sets it to True; a leftover True from an earlier pick would otherwise
    ''' refill the fields on cancel.
    ''' </summary>
    Private Sub cmdBuscar1_Click(sender As Object, e As EventArgs) Handles cmdBuscar1.Click

        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")

            Case "B"
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem contas cadastradas.")
                    Exit Sub
                End If

                stContaCliente.confirma = False
                frmContasCliente.ShowDialog()

                If stContaCliente.confirma = True Then
                    cmbBanco1.EditValue = stContaCliente.codbanco
                    txtAgencia1.Text = stContaCliente.agencia
                    txtConta1.Text = stContaCliente.conta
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

                stCartaoCliente.confirma = False
                frmCartoesCliente.ShowDialog()

                If stCartaoCliente.confirma = True Then
                    cmbBandeira1.EditValue = stCartaoCliente.codbandeira
                    txtNCartao1.Text = stCartaoCliente.ncartao
                    txtValidade1.Text = stCartaoCliente.validade
                    txtObs1.Text = stCartaoCliente.obs
                End If
        End Select
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        '------------------------------------------------------------------------------------
        Dim dtComCabec As DataTable
        Dim dtParcelasWEB As DataTable
        Dim dtContasWEB As DataTable
        Dim dtCartoesWEB As DataTable
        Dim dtRetorno As DataTable
        Dim vi_cont As Integer
        Dim vl_tudo_ok As Boolean

        ' Both checks run before anything is built or sent, and either one failing ends the save
        ' silently after its own message.
        If Not consiste_campos() Then Exit Sub
        If Not consiste_botao_calcular() Then Exit Sub

        ' ------------------------ recalcula comissao -----------------------
        calcula_comissao_total()

        ' Commission is recalculated before this prompt, so wn_valcomissao, which is written below
        ' to both the header and the installment, reflects the current inputs even if the user
        ' cancels here.
        If Not confirma("Salvar", "Pode salvar financeiro da proposta ?", True) Then
            Exit Sub
        End If
        ' Each DataTable name set below travels with its table into dsWEB, so the names are part
        ' of the payload sent to frmFinanceiroSeguroPL_Salvar.
        Dim dsWEB As New DataSet
        '----------------------------------- customiza xml------------------------
        dtComCabec = New DataTable("ComCabec")
        dtComCabec.Columns.Add("cod_proposta", GetType(Integer))
        dtComCabec.Columns.Add("cod_tipolanca", GetType(Integer))
        dtComCabec.Columns.Add("cod_dc", GetType(Integer))
        dtComCabec.Columns.Add("qtd_comissao", GetType(Integer))
        dtComCabec.Columns.Add("qtd_parcelas", GetType(Integer))
        dtComCabec.Columns.Add("dtproducao", GetType(DateTime))
        dtComCabec.Columns.Add("premioliquido", GetType(Single))
        dtComCabec.Columns.Add("custoapolice", GetType(Single))
        dtComCabec.Columns.Add("adicional", GetType(Single))
        dtComCabec.Columns.Add("iof", GetType(Single))
        dtComCabec.Columns.Add("fga", GetType(Single))
        dtComCabec.Columns.Add("impostoretido", GetType(Single))
        dtComCabec.Columns.Add("parcelacalculo", GetType(Single))
        dtComCabec.Columns.Add("comissaobruta", GetType(Single))
        dtComCabec.Columns.Add("desconto", GetType(Single))
        dtComCabec.Columns.Add("comissaotrab", GetType(Single))
        dtComCabec.Columns.Add("valorcomissao", GetType(Single))
        dtComCabec.Columns.Add("tipo_data", GetType(Integer))
        dtComCabec.Columns.Add("tipo_segunda", GetType(Integer))
        dtComCabec.Columns.Add("obs", GetType(String))
        dtComCabec.Rows.Add()
        ' The header always has exactly one row. Type, debit/credit, commission count and
        ' installment count are fixed codes. Premium, policy cost, additional, FGA, gross
        ' commission and discount are sent as zero. Only IOF, withheld tax, calculation
        ' installment, worked commission, commission value, production date and notes come from
        ' the form.
        With dtComCabec.Rows(0)
            .Item("cod_proposta") = stProposta.chave
            .Item("cod_tipolanca") = 3
            .Item("cod_dc") = 1 ' credito
            .Item("qtd_comissao") = 1
            .Item("qtd_parcelas") = 1
            .Item("dtproducao") = data12(Me.dtProducao.DateTime)
            .Item("premioliquido") = 0
            .Item("custoapolice") = 0
            .Item("adicional") = 0
            .Item("iof") = calIOF.Value
            .Item("fga") = 0
            .Item("impostoretido") = calImposto.Value
            .Item("parcelacalculo") = calParcelaCalculo.Value
            .Item("comissaobruta") = 0
            .Item("desconto") = 0
            .Item("comissaotrab") = calTrabalhada.Value
            .Item("valorcomissao") = wn_valcomissao
            .Item("tipo_data") = 1
            .Item("tipo_segunda") = 1
            .Item("obs") = Trim(txtObs.Text)
        End With
        '--------------------------- parcelas --------------------------
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        ' The table is cleared first, so exactly one commission installment is sent, whatever rows
        ' it held before. Its expected value equals the header's valorcomissao.
        DsFinanceiroSeguro.com_parcelas.Rows.Add()
        With DsFinanceiroSeguro.com_parcelas.Rows(0)
            .Item("nparcela") = spinNparcela.Value
            .Item("dtPrevista") = data12(Me.dtPrevista.DateTime)
            .Item("vlprevisto") = Me.wn_valcomissao
        End With
        '------------------ campos web --------------------------------------
        dtParcelasWEB = New DataTable("SegParcelas")
        dtParcelasWEB.Columns.Add("dtvencimento", GetType(DateTime))
        dtParcelasWEB.Columns.Add("valor", GetType(Single))
        dtParcelasWEB.Columns.Add("cod_formapagto", GetType(Integer))
        dtParcelasWEB.Columns.Add("tipodado", GetType(String))
        dtParcelasWEB.Columns.Add("cod_banco", GetType(Integer))
        dtParcelasWEB.Columns.Add("agencia", GetType(String))
        dtParcelasWEB.Columns.Add("conta", GetType(String))
        dtParcelasWEB.Columns.Add("cod_pessoa", GetType(Integer))
        dtParcelasWEB.Columns.Add("cpfcnpj", GetType(String))
        dtParcelasWEB.Columns.Add("cod_bandeira", GetType(Integer))
        dtParcelasWEB.Columns.Add("ncartao", GetType(String))
        dtParcelasWEB.Columns.Add("validade", GetType(String))
        dtParcelasWEB.Columns.Add("obscartao", GetType(String))
        dtParcelasWEB.Rows.Add()
        ' There is a single payment row. tipodado is copied into it and only the columns for that
        ' method are filled: bank data for "B", card data for "C". For "N", and for the unused
        ' group, the columns stay DBNull.
        With dtParcelasWEB.Rows(0)
            .Item("dtvencimento") = data12(Me.dtVence1.DateTime)
            .Item("valor") = Me.calValor1.Value
            .Item("cod_formapagto") = Me.cmbForma1.EditValue
            .Item("tipodado") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")
            Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")
                Case "N"

                Case "B"
                    .Item("cod_banco") = Me.cmbBanco1.EditValue
                    .Item("agencia") = Trim(Me.txtAgencia1.Text)
                    .Item("conta") = Trim(Me.txtConta1.Text)
                    .Item("cod_pessoa") = Me.cmbPessoa1.EditValue
                    ' The document comes from the CPF box when cmbPessoa1 is 1 and from the CNPJ
                    ' box otherwise, matching the frame shown by posiciona_frame_pessoa1.
                    .Item("cpfcnpj") = IIf(Me.cmbPessoa1.EditValue = 1, Trim(Me.txtCPF1.Text), Trim(Me.txtCNPJ1.Text))
                Case "C"
                    .Item("cod_bandeira") = Me.cmbBandeira1.EditValue
                    .Item("ncartao") = Trim(Me.txtNCartao1.Text)
                    .Item("validade") = Trim(Me.txtValidade1.Text)
                    .Item("obscartao") = Trim(Me.txtObs1.Text)

            End Select
        End With
        '-------------------------- contas -------------------------
        dtContasWEB = New DataTable("clientes_contas")
        ' The account and card tables start empty and take the same names as the shared client
        ' tables. After novas_contas and novos_cartoes work on them, the same instances are both
        ' sent and later passed to the _principal calls.
        dtContasWEB.Columns.Add("codcli", GetType(Integer))
        dtContasWEB.Columns.Add("codbanco", GetType(Integer))
        dtContasWEB.Columns.Add("agencia", GetType(String))
        dtContasWEB.Columns.Add("conta", GetType(String))
        dtContasWEB.Columns.Add("codpessoa", GetType(Integer))
        dtContasWEB.Columns.Add("cpfcnpj", GetType(String))
        '--------------------------- cartoes -----------------------
        dtCartoesWEB = New DataTable("clientes_cartoes")
        dtCartoesWEB.Columns.Add("codcli", GetType(Integer))
        dtCartoesWEB.Columns.Add("codbandeira", GetType(Integer))
        dtCartoesWEB.Columns.Add("ncartao", GetType(String))
        dtCartoesWEB.Columns.Add("validade", GetType(String))

        '--------------------------- contas -----------------------
        novas_contas(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), dtParcelasWEB, dtContasWEB)
        novos_cartoes(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), dtParcelasWEB, dtCartoesWEB)

        '------------- anexar todos os datables ao dataset -------------------------
        dsWEB.Tables.Add(dtComCabec)
        ' Copies are attached because a DataTable can belong to only one DataSet. Adding the
        ' DsFinanceiroSeguro tables themselves would throw, and the originals stay bound to this
        ' form.
        dsWEB.Tables.Add(DsFinanceiroSeguro.com_parcelas.Copy)
        dsWEB.Tables.Add(DsFinanceiroSeguro.com_rateio.Copy)
        dsWEB.Tables.Add(dtParcelasWEB)
        dsWEB.Tables.Add(dtContasWEB)
        dsWEB.Tables.Add(dtCartoesWEB)

        ' The server receives the replica count minus one, e.g. 3 gives 2 and 1 gives 0.
        vi_cont = spinReplicar.Value - 1

        vl_tudo_ok = True

        dtRetorno = New DataTable
        ' Access type "D" calls webservicelocal directly; any other value goes through a SOAP
        ' client from criar_obj_web(0). The arguments are identical in both paths. An exception
        ' only clears vl_tudo_ok, and Finally closes the waiting indicator in either outcome.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = webservicelocal.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, vi_cont, optAutomatica.EditValue, False, "", dsWEB, False)
            Catch ex As Exception
                vl_tudo_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient()
                ws = criar_obj_web(0)

                dtRetorno = ws.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, vi_cont, optAutomatica.EditValue, False, "", dsWEB, False)
            Catch ex As Exception
                vl_tudo_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Any exception from either path lands here, so even a failure that is not about
        ' connectivity shows the "could not connect" message and keeps the form open.
        If vl_tudo_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply must have at least one row. If its vf column is False, the server's mensagem
        ' text is shown and the form stays open, so nothing is merged locally and the user can
        ' correct and save again.
        If dtRetorno.Rows(0).Item("vf") = False Then
            erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' ---------------- salvar novas contas no principal ---------------

        novas_contas_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), dtContasWEB)
        ' The merge into the shared client tables happens only after the server accepts the save,
        ' so a failed or cancelled save leaves those tables unchanged. confirma is set before
        ' Dispose so the calling form can tell that a save happened.
        novos_cartoes_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), dtCartoesWEB)
        stFinanceiro.confirma = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The checks run in order and stop at the first failure, showing a message and, for the value
    ''' fields, moving focus to the offending control. Values must be positive, withheld tax must be
    ''' from 0 to 99 inclusive, and the apportionment must exist, be positive per producer and total
    ''' 100.
    ''' </summary>
    Public Function consiste_campos() As Boolean

        If calValor1.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor da Parcela do Cliente.")
            calValor1.Focus()
            Return False
        End If
        If calParcelaCalculo.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor da Parcela Cálculo.")
            calParcelaCalculo.Focus()
            Return False
        End If
        If calTrabalhada.Value <= 0 Then
            mensagem("Atenção!", "Informe o % de Comissão Trabalhada.")
            calTrabalhada.Focus()
            Return False
        End If

        If calImposto.Value < 0 Or calImposto.Value > 99 Then
            mensagem("Atenção!", "Imposto retido inválido.")
            calImposto.Focus()
            Return False
        End If

        '----------------------------- rateio por produtor ------------------------
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            mensagem("Atencão!", "Deve haver pelo menos um Produtor para o Rateio de Comissão.")
            Return False
        End If

        Dim vi_nlinha As Integer
        Dim vn_soma As Single = 0
        Dim vc_produtor As String = ""

        ' Each share is rounded to two decimals and written back with AcceptChanges, so the
        ' rounded value is kept and the row is not left marked as modified. A zero or negative
        ' share is reported by producer name, looked up in produtores by cod_produtor.
        For vi_nlinha = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1

            With DsFinanceiroSeguro.com_rateio.Rows(vi_nlinha)
                .Item("rateio") = Math.Round(.Item("rateio"), 2)
                .AcceptChanges()

                If .Item("rateio") <= 0 Then
                    vc_produtor = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "nome", .Item("cod_produtor"))
                    mensagem("Atenção!", "Percentual de Rateio inválido para o Produtor: " + vc_produtor + ".")
                    Return False
                End If
                vn_soma += .Item("rateio")
            End With
        Next

        ' The Single sum is rounded before the exact comparison so accumulation error such as
        ' 99.99999 does not fail. Shares of 33.33, 33.33 and 33.34 pass, while three of 33.33 give
        ' 99.99 and are rejected.
        vn_soma = Math.Round(vn_soma, 2)

        If Not vn_soma = 100 Then
            mensagem("Atenção!", "Somatória do Rateio de Produtores deve ser igual a 100%.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Closing here does not set stFinanceiro.confirma; only a successful navSalvar sets it to
    ''' True.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
