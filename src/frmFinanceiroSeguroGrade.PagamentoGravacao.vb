' Runs the payment and save step of this insurance finance form, where the client pays in a single
' installment. The chosen payment method's tipodado ("N", "B" or "C" in seg_formapag) decides
' which account or card panels are shown. The person-type and CPF/CNPJ handlers do nothing while
' wl_primeira is True. The lookup buttons open modal dialogs and copy their result back through
' the shared stContaCliente and stCartaoCliente structures. Saving validates the fields, builds a
' seven-table DataSet and sends it to either the local service or the SOAP service. Only after the
' server accepts does it update the cached client accounts and cards, set stFinanceiro.confirma
' and dispose the form.
Partial Public Class frmFinanceiroSeguroGrade
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Scans seg_parcelas from the top and returns the index of the first row whose cod_cabec
    ''' equals wn_codcabec, or -1 when no row matches or the table is empty.
    ''' </summary>
    Public Function busca_linha_parcela(ByVal wn_codcabec As Integer) As Integer
        For i As Integer = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            Dim row = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(i)
            If row("cod_cabec") = wn_codcabec Then
                Return i
            End If
        Next i
        Return -1
    End Function

    Private Sub cmbForma1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma1.EditValueChanged
        ' The row is found by cmbForma1.ItemIndex, so the combo items must be in the same order as
        ' the seg_formapag rows. With no selection, ItemIndex is -1 and Rows(-1) throws. A
        ' tipodado other than N, B or C leaves the layout unchanged.
        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado")
            Case "N"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = False
                ' "N" needs no account or card data, so both detail panels are hidden and the
                ' frame shrinks to 74 pixels high. "B" and "C" enlarge it to 242 to show the
                ' account or card panel and the lookup button.
                fraPrimeira.Size = New Drawing.Point(352, 74)
                cmdBuscar1.Text = "Buscar Conta"
            Case "B"
                fraContaPrimeira.Visible = True
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Drawing.Point(352, 242)
                cmdBuscar1.Text = "Buscar Conta"
            Case "C"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = True
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Drawing.Point(352, 242)
                cmdBuscar1.Text = "Buscar Cartão"
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same layout as the EditValueChanged handler, so moving through the combo with
    ''' the keyboard also refreshes the panels. Any change to the layout must be made in both
    ''' places.
    ''' </summary>
    Private Sub cmbForma1_KeyUp(sender As Object, e As KeyEventArgs) Handles cmbForma1.KeyUp
        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado")
            Case "N"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = False
                fraPrimeira.Size = New Drawing.Point(352, 74)
                cmdBuscar1.Text = "Buscar Conta"
            Case "B"
                fraContaPrimeira.Visible = True
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Drawing.Point(352, 242)
                cmdBuscar1.Text = "Buscar Conta"
            Case "C"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = True
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Drawing.Point(352, 242)
                cmdBuscar1.Text = "Buscar Cartão"
        End Select
    End Sub

    Private Sub cmbPessoa1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa1.EditValueChanged
        ' While wl_primeira is True the frame switch is skipped, so setting cmbPessoa1 in code at
        ' that time does not toggle the CPF/CNPJ panels.
        If wl_primeira = True Then
            Return
        End If
        posiciona_frame_pessoa1()
    End Sub

    Function posiciona_frame_pessoa1() As Boolean
        ' The code treats EditValue 1 as CPF and any other value as CNPJ, and the same rule
        ' decides which field is saved as cpfcnpj. The function always returns True.
        If cmbPessoa1.EditValue = 1 Then
            fraCPF1.Visible = True
            fraCNPJ1.Visible = False
        Else 'CNPJ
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

    Function lost_focus_cpf1()
        'CPF
        If Trim(txtCPF1.Text) <> "" And Trim(txtCPF1.Text) <> ".   .   -" Then
            If Not Rotinas.Valida_CPF(txtCPF1.Text) Then
                ' An invalid CPF shows the word "inválido" in the frame caption and paints the
                ' field red with white text. The user is only warned here; nothing blocks saving.
                Me.fraCPF1.Text = stRegiao.literal_cpf & " inválido"
                txtCPF1.Properties.Appearance.BackColor = Color.Red
                txtCPF1.Properties.Appearance.ForeColor = Color.White
            Else
                Me.fraCPF1.Text = stRegiao.literal_cpf
                txtCPF1.Properties.Appearance.BackColor = Color.Transparent
                txtCPF1.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            Me.fraCPF1.Text = stRegiao.literal_cpf
            txtCPF1.Properties.Appearance.BackColor = Color.Transparent
            txtCPF1.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function

    Function lost_focus_cnpj1()
        'CNPJ
        If Trim(txtCNPJ1.Text) <> "" And Trim(txtCNPJ1.Text) <> ".   .   /    -" Then
            If Not Rotinas.Valida_CNPJ(txtCNPJ1.Text) Then
                Me.fraCNPJ1.Text = stRegiao.literal_cnpj & " inválido"
                txtCNPJ1.Properties.Appearance.BackColor = Color.Red
                txtCNPJ1.Properties.Appearance.ForeColor = Color.White
            Else
                Me.fraCNPJ1.Text = stRegiao.literal_cnpj
                txtCNPJ1.Properties.Appearance.BackColor = Color.Transparent
                txtCNPJ1.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            Me.fraCNPJ1.Text = stRegiao.literal_cnpj
            txtCNPJ1.Properties.Appearance.BackColor = Color.Transparent
            txtCNPJ1.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function

    Private Sub calValor1_EditValueChanged(sender As Object, e As EventArgs) Handles calValor1.EditValueChanged
        ' Copies each change of the client installment into the calculation installment, so the
        ' calculation value starts equal to it. The user can still edit calParcelaCalculo
        ' afterwards, and consiste_campos requires it to be above zero.
        calParcelaCalculo.EditValue = calValor1.EditValue
    End Sub

    Private Sub cmdCPFCliente1_Click(sender As Object, e As EventArgs) Handles cmdCPFCliente1.Click
        ' Setting cmbPessoa1 raises its EditValueChanged handler, which (unless wl_primeira is
        ' True) shows the CPF or CNPJ frame before the document number is written. Only the field
        ' matching codpessoa is filled; the other keeps its old text.
        cmbPessoa1.EditValue = stVisible.codpessoa
        If stVisible.codpessoa = 1 Then
            txtCPF1.Text = stVisible.cpf
        Else
            txtCNPJ1.Text = stVisible.cnpj
        End If

    End Sub

    Private Sub cmdBuscar1_Click(sender As Object, e As EventArgs) Handles cmdBuscar1.Click
        'busca conta ou cartao
        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado")
            Case "B"
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem contas cadastradas.")
                    Exit Sub
                End If
                ' confirma is reset before the modal dialog opens, so a True left from an earlier
                ' lookup cannot copy stale account data if the dialog is closed without choosing.
                stContaCliente.confirma = False
                frmContasCliente.ShowDialog()
                If stContaCliente.confirma = True Then
                    cmbBanco1.EditValue = stContaCliente.codbanco
                    txtAgencia1.Text = stContaCliente.agencia
                    txtConta1.Text = stContaCliente.conta
                    ' Setting the person type first switches the visible CPF/CNPJ frame, and then
                    ' the document number goes into the matching field.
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
                ' A card lookup fills only the card fields. The person type and CPF/CNPJ are left
                ' unchanged.
                If stCartaoCliente.confirma Then
                    cmbBandeira1.EditValue = stCartaoCliente.codbandeira
                    txtNCartao1.Text = stCartaoCliente.ncartao
                    txtValidade1.Text = stCartaoCliente.validade
                    txtObs1.Text = stCartaoCliente.obs
                End If
        End Select
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        'seguro
        Dim novosdados As DataSet
        Dim new_dtcomissao As DataTable
        Dim new_cabcomissao As DataTable
        Dim new_parcelas As DataTable
        Dim new_contas As DataTable
        Dim new_cartoes As DataTable
        Dim wn_count As Integer
        Dim wl_connect As Boolean
        Dim table As DataTable

        ' The checks run in this order, and any failure stops the save before the user is asked to
        ' confirm. calcula_comissao_total runs before wn_valcomissao is read below for the header
        ' and the expected commission installment.
        If Not consiste_campos() Then
            Exit Sub
        End If
        If Not monta_grade() Then
            Exit Sub
        End If
        If Not consiste_botao_calcular() Then
            Exit Sub
        End If

        calcula_comissao_total()

        If Not Rotinas.confirma("Salvar", "Pode salvar financeiro da proposta ?", True) Then
            Exit Sub
        End If

        novosdados = New DataSet

        new_dtcomissao = New DataTable("grade")
        new_dtcomissao.Columns.Add("nparcela", GetType(Integer))
        new_dtcomissao.Columns.Add("comissao", GetType(Single))
        new_dtcomissao.Columns.Add("valorcomissao", GetType(Single))

        ' Only commission rows with a nonzero valorcomissao are sent. For example, grid rows with
        ' values 50, 0 and 30 give a "grade" table of two rows, keeping nparcela 1 and 3 with
        ' their percentages.
        For i As Integer = 0 To tbComissao.Rows.Count - 1
            Dim row = tbComissao.Rows(i)
            If row("valorcomissao") <> 0 Then
                new_dtcomissao.Rows.Add()
                new_dtcomissao.Rows(new_dtcomissao.Rows.Count - 1)("nparcela") = row("nparcela")
                new_dtcomissao.Rows(new_dtcomissao.Rows.Count - 1)("comissao") = row("comissao")
                new_dtcomissao.Rows(new_dtcomissao.Rows.Count - 1)("valorcomissao") = row("valorcomissao")
            End If
        Next i
        ' Marks the copied rows as Unchanged, so the table is sent with no pending-add row states.
        new_dtcomissao.AcceptChanges()

        new_cabcomissao = New DataTable("ComCabec")
        new_cabcomissao.Columns.Add("cod_proposta", GetType(Integer))
        new_cabcomissao.Columns.Add("cod_tipolanca", GetType(Integer))
        new_cabcomissao.Columns.Add("cod_dc", GetType(Integer))
        new_cabcomissao.Columns.Add("qtd_comissao", GetType(Integer))
        new_cabcomissao.Columns.Add("qtd_parcelas", GetType(Integer))
        new_cabcomissao.Columns.Add("dtproducao", GetType(DateTime))
        new_cabcomissao.Columns.Add("premioliquido", GetType(Single))
        new_cabcomissao.Columns.Add("custoapolice", GetType(Single))
        new_cabcomissao.Columns.Add("adicional", GetType(Single))
        new_cabcomissao.Columns.Add("iof", GetType(Single))
        new_cabcomissao.Columns.Add("fga", GetType(Single))
        new_cabcomissao.Columns.Add("impostoretido", GetType(Single))
        new_cabcomissao.Columns.Add("parcelacalculo", GetType(Single))
        new_cabcomissao.Columns.Add("comissaobruta", GetType(Single))
        new_cabcomissao.Columns.Add("desconto", GetType(Single))
        new_cabcomissao.Columns.Add("comissaotrab", GetType(Single))
        new_cabcomissao.Columns.Add("valorcomissao", GetType(Single))
        new_cabcomissao.Columns.Add("tipo_data", GetType(Integer))
        new_cabcomissao.Columns.Add("tipo_segunda", GetType(Integer))
        new_cabcomissao.Columns.Add("obs", GetType(String))

        ' A single header row with the fixed codes the existing comments name (3 seguro, 1 credit)
        ' and one commission and one installment. The premium and gross fields are sent as zero.
        ' comissaotrab is never assigned, so it travels as DBNull.
        new_cabcomissao.Rows.Add()
        With new_cabcomissao.Rows(0)
            .Item("cod_proposta") = stProposta.chave
            .Item("cod_tipolanca") = 3 'seguro
            .Item("cod_dc") = 1   'Crédito
            .Item("qtd_comissao") = 1
            .Item("qtd_parcelas") = 1
            .Item("dtproducao") = Rotinas.data12(dtProducao.DateTime)
            .Item("premioliquido") = 0
            .Item("custoapolice") = 0
            .Item("adicional") = 0
            .Item("iof") = 0
            .Item("fga") = 0
            .Item("impostoretido") = calImposto.Value
            .Item("parcelacalculo") = calParcelaCalculo.Value
            .Item("comissaobruta") = 0
            .Item("desconto") = 0
            .Item("valorcomissao") = wn_valcomissao
            .Item("tipo_data") = 1
            .Item("tipo_segunda") = 1
            .Item("obs") = Trim(txtObs.Text)
        End With

        ' com_parcelas is cleared and rebuilt on every attempt, so a repeated click after a failed
        ' save still sends exactly one expected installment. Its value is the computed commission
        ' wn_valcomissao.
        DsFinanceiroSeguro.Tables("com_parcelas").Rows.Clear()
        DsFinanceiroSeguro.Tables("com_parcelas").Rows.Add()
        With DsFinanceiroSeguro.Tables("com_parcelas").Rows(0)
            .Item("dtPrevista") = Rotinas.data12(dtPrevista.DateTime)
            .Item("vlprevisto") = wn_valcomissao
        End With

        new_parcelas = New DataTable("SegParcelas")
        new_parcelas.Columns.Add("dtvencimento", GetType(DateTime))
        new_parcelas.Columns.Add("valor", GetType(Single))
        new_parcelas.Columns.Add("cod_formapagto", GetType(Integer))
        new_parcelas.Columns.Add("tipodado", GetType(String))
        new_parcelas.Columns.Add("cod_banco", GetType(Integer))
        new_parcelas.Columns.Add("agencia", GetType(String))
        new_parcelas.Columns.Add("conta", GetType(String))
        new_parcelas.Columns.Add("cod_pessoa", GetType(Integer))
        new_parcelas.Columns.Add("cpfcnpj", GetType(String))
        new_parcelas.Columns.Add("cod_bandeira", GetType(Integer))
        new_parcelas.Columns.Add("ncartao", GetType(String))
        new_parcelas.Columns.Add("validade", GetType(String))
        new_parcelas.Columns.Add("obscartao", GetType(String))

        ' Only one client installment is built, taken from the "1" controls. tipodado is stored
        ' with it so the receiver knows which columns apply. For "N" the bank and card columns
        ' stay DBNull.
        new_parcelas.Rows.Add()
        With new_parcelas.Rows(0)
            .Item("dtvencimento") = Rotinas.data12(dtVence1.DateTime)
            .Item("valor") = calValor1.Value
            .Item("cod_formapagto") = cmbForma1.EditValue
            .Item("tipodado") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado")
            Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado")
                Case "N"
                Case "B"
                    .Item("cod_banco") = cmbBanco1.EditValue
                    .Item("agencia") = Trim(txtAgencia1.Text)
                    .Item("conta") = Trim(txtConta1.Text)
                    .Item("cod_pessoa") = cmbPessoa1.EditValue
                    ' The document number follows the person type: CPF text when cmbPessoa1 is 1,
                    ' otherwise CNPJ text. For example, pessoa 2 with a filled CPF field still
                    ' sends the CNPJ field.
                    .Item("cpfcnpj") = IIf(cmbPessoa1.EditValue = 1, Trim(txtCPF1.Text), Trim(txtCNPJ1.Text))
                Case "C"
                    .Item("cod_bandeira") = cmbBandeira1.EditValue
                    .Item("ncartao") = Trim(txtNCartao1.Text)
                    .Item("validade") = Trim(txtValidade1.Text)
                    .Item("obscartao") = Trim(txtObs1.Text)
            End Select
        End With

        ' Both tables start empty. Below they are handed, together with new_parcelas and the
        ' client's cached lists, to Rotinas.novas_contas and Rotinas.novos_cartoes. After a
        ' successful save, the same tables are passed to the _principal routines.
        new_contas = New DataTable("clientes_contas")
        new_contas.Columns.Add("codcli", GetType(Integer))
        new_contas.Columns.Add("codbanco", GetType(Integer))
        new_contas.Columns.Add("agencia", GetType(String))
        new_contas.Columns.Add("conta", GetType(String))
        new_contas.Columns.Add("codpessoa", GetType(Integer))
        new_contas.Columns.Add("cpfcnpj", GetType(String))

        new_cartoes = New DataTable("clientes_cartoes")
        new_cartoes.Columns.Add("codcli", GetType(Integer))
        new_cartoes.Columns.Add("codbandeira", GetType(Integer))
        new_cartoes.Columns.Add("ncartao", GetType(String))
        new_cartoes.Columns.Add("validade", GetType(String))

        Rotinas.novas_contas(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), new_parcelas, new_contas)
        Rotinas.novos_cartoes(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), new_parcelas, new_cartoes)

        novosdados.Tables.Add(new_dtcomissao)
        novosdados.Tables.Add(new_cabcomissao)
        ' Copy is required because a DataTable can belong to only one DataSet. Adding the
        ' DsFinanceiroSeguro tables directly would throw, and it would also take them away from
        ' this form's bindings.
        novosdados.Tables.Add(DsFinanceiroSeguro.Tables("com_parcelas").Copy)
        novosdados.Tables.Add(DsFinanceiroSeguro.Tables("com_rateio").Copy)
        novosdados.Tables.Add(new_parcelas)
        novosdados.Tables.Add(new_contas)
        novosdados.Tables.Add(new_cartoes)

        wn_count = 0
        wl_connect = True
        table = New DataTable
        ' wc_tipoacesso "D" calls the local service object. Any other value calls the SOAP client
        ' returned by criar_obj_web(0). Both receive the same arguments: wc_wregcliente, the
        ' optAutomatica value and the DataSet.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                table = webservicelocal.frmFinanceiroSeguroGrade_Salvar(wc_wregcliente, optAutomatica.EditValue, novosdados)
            Catch ex As Exception
                ' Any exception, including server-side or timeout errors, is reported to the user
                ' only as a connection failure. The waiting indicator is closed in Finally on both
                ' paths.
                wl_connect = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                table = servico.frmFinanceiroSeguroGrade_Salvar(wc_wregcliente, optAutomatica.EditValue, novosdados)
            Catch ex As Exception
                wl_connect = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_connect Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the returned table carries the verdict in vf and the text in mensagem.
        ' On rejection the form stays open, so the user can correct the data and save again.
        If table.Rows(0)("vf") = False Then
            Rotinas.erro_comum(table.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Runs only after the server accepted the save, so the client's cached account and card
        ' lists are never updated for a rejected save.
        Rotinas.novas_contas_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), new_contas)
        Rotinas.novos_cartoes_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), new_cartoes)

        ' confirma tells the calling form that the finance data was saved. Dispose closes this
        ' form.
        stFinanceiro.confirma = True
        Dispose()
    End Sub

    Function consiste_campos() As Boolean

        ' Each check shows one message, focuses the offending control where there is one and
        ' returns False at the first failure. Imposto retido is accepted from 0 to 99 inclusive.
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
        If calImposto.Value < 0 Or calImposto.Value > 99 Then
            mensagem("Atenção!", "Imposto retido inválido.")
            calImposto.Focus()
            Return False
        End If

        If DsFinanceiroSeguro.Tables("com_rateio").Rows.Count = 0 Then
            mensagem("Atencão!", "Deve haver pelo menos um Produtor para o Rateio de Comissão.")
            Return False
        End If

        Dim wn_total As Single = 0
        Dim wc_nome As String = ""
        For i As Integer = 0 To DsFinanceiroSeguro.Tables("com_rateio").Rows.Count - 1
            Dim row = DsFinanceiroSeguro.Tables("com_rateio").Rows(i)
            ' Each percentage is rounded to two decimals and written back into the rateio table,
            ' and AcceptChanges commits it. The stored value therefore changes even when a later
            ' check rejects the save.
            row("rateio") = Math.Round(row("rateio"), 2)
            row.AcceptChanges()
            If row("rateio") <= 0 Then
                ' The producer's name is looked up by cod_produtor in the cached produtores table,
                ' only to build the error message.
                wc_nome = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "nome", row("cod_produtor"))
                mensagem("Atenção!", "Percentual de Rateio inválido para o Produtor: " & wc_nome & ".")
                Return False
            End If
            wn_total = wn_total + row("rateio")
        Next i
        ' The total is rounded before the exact comparison because Single addition drifts. For
        ' example, 33.33 + 33.33 + 33.34 may sum to about 99.99999 and rounds to 100, so it
        ' passes. Entries of 33.333 each round to 33.33 and total 99.99, so they are rejected.
        wn_total = Math.Round(wn_total, 2)
        If wn_total <> 100 Then
            mensagem("Atenção!", "Somatória do Rateio de Produtores deve ser igual a 100%.")
            Return False
        End If

        Return True
    End Function

End Class
