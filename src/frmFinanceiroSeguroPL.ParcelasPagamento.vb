' Runs the installment-payment part of the insurance financial form. The number of installments
' and the second-installment option decide which installment panels are shown. The payment-method
' type code ("N", "B" or "C"), read from the seg_formapag table of frmFinanceiroSeguro's dataset,
' decides which account, card and search fields each panel shows. CPF/CNPJ entries are checked
' when they lose focus, and account or card data come back from modal dialogs through shared
' structures whose confirma flag is cleared before each dialog opens. The wl_primeira flag keeps
' several handlers idle during initial loading. Calculate validates the inputs, fills the premium
' boxes, defaults the expected date and only then computes the total commission.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraRichEdit.Forms.Dialogs
Imports System.Net.Mail
Imports DevExpress.Data.Filtering.Helpers
Imports System.ServiceModel.Channels
Imports Google.Apis.Drive.v3.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraEditors.Mask.Design


Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the seg_parcelas row index for an installment of a header, in up to three passes
    ''' over the table. The first pass returns the exact (cod_cabec, nparcela) match. Otherwise the
    ''' second pass finds the header's lowest installment number. For installment 1 that row is
    ''' returned, or -1 if the header has no rows. For any other number, the third pass returns the
    ''' first row, in table order, whose number is above that lowest one.
    ''' </summary>
    Public Function busca_linha_parcela(ByVal wn_parcela As Integer, ByVal wn_codcabec As Integer) As Integer
        Dim codrec As Integer
        Dim parcelaanterior As Integer
        Dim linhaparcelaanterior As Integer
        Dim xrt As DataRow
        'Busca a linha da parcela anterior
        For codrec = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            xrt = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(codrec)
            If xrt("cod_cabec") = wn_codcabec And xrt("nparcela") = wn_parcela Then
                Return codrec
            End If
            xrt = Nothing
        Next
        ' 100000 is the starting upper bound for the minimum search, so any installment number
        ' below it can become the lowest. Example: header 7 with nparcela 3, 2, 5 in table order
        ' leaves parcelaanterior = 2 at the second row.
        parcelaanterior = 100000
        linhaparcelaanterior = -1
        For codrec = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            xrt = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(codrec)
            If xrt("cod_cabec") = wn_codcabec And xrt("nparcela") < parcelaanterior Then
                linhaparcelaanterior = codrec
                parcelaanterior = xrt("nparcela")
            End If
            xrt = Nothing
        Next
        ' A missing first installment falls back to the header's lowest-numbered row, which is -1
        ' when the header has no rows at all.
        If wn_parcela = 1 Then
            Return linhaparcelaanterior
        End If
        linhaparcelaanterior = -1
        ' Continuing the example, a request for installment 4 of header 7 returns the first row,
        ' which holds 3, because it is the first row in table order above 2.
        For codrec = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            xrt = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(codrec)
            If xrt("cod_cabec") = wn_codcabec And xrt("nparcela") > parcelaanterior Then
                Return codrec
            End If
            xrt = Nothing
        Next
        Return -1
    End Function


    Private Sub spinQtdParcelas_EditValueChanged(sender As Object, e As EventArgs) Handles spinQtdParcelas.EditValueChanged
        variacao_spin_parcela(spinQtdParcelas.Value)
    End Sub

    ''' <summary>
    ''' A count of 0 hides every installment panel. A count of 1 shows only the first panel, and 2
    ''' or more also shows the second-installment pattern and due-date options. Ending with
    ''' exibe_Segunda_parcela keeps the second-installment panel consistent with the new count.
    ''' </summary>
    Public Function variacao_spin_parcela(ByVal wn_qtdparcelas As Integer) As Boolean
        If wn_qtdparcelas > 0 Then
            fraPrimeira.Visible = True
            If wn_qtdparcelas < 2 Then
                fraPadraoSegunda.Visible = False
                fraVencimento.Visible = False
            Else
                fraPadraoSegunda.Visible = True
                fraVencimento.Visible = True

            End If
        Else
            fraPrimeira.Visible = False
            fraPadraoSegunda.Visible = False
            fraVencimento.Visible = False

        End If
        exibe_Segunda_parcela()
        Return True
    End Function


    ''' <summary>
    ''' After the second panel's visibility is refreshed, the layout for the currently selected
    ''' second payment method is applied again. The index guard avoids reading Rows(-1) when no
    ''' method is chosen.
    ''' </summary>
    Private Sub optSegunda_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optSegunda.SelectedIndexChanged
        exibe_Segunda_parcela()
        If cmbForma2.ItemIndex < 0 Then
            Exit Sub
        End If

        variacao_combo_forma2(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma2.ItemIndex)("tipodado"))

    End Sub
    ''' <summary>
    ''' The second installment gets its own panel only when option 2 is selected and there are at
    ''' least two installments. Its due date is then re-derived from the first due date each time
    ''' this runs.
    ''' </summary>
    Public Function exibe_Segunda_parcela() As Boolean
        If optSegunda.EditValue = 2 And spinQtdParcelas.Value >= 2 Then
            fraSegunda.Visible = True
            ' Option 1 keeps the same day next month, and AddMonths clamps a month-end day to the
            ' shorter month's last day. Any other option adds a flat 30 days, so the two rules can
            ' give dates a day or more apart.
            If optVencimento.EditValue = 1 Then
                dtVence2.DateTime = dtVence1.DateTime.AddMonths(1)
            Else
                dtVence2.DateTime = dtVence1.DateTime.AddDays(30)
            End If
        Else
            fraSegunda.Visible = False
        End If
        Return True

    End Function
    ''' <summary>
    ''' ItemIndex is used directly as a row number in seg_formapag, so the combo's list order must
    ''' match the table's row order for the right type code to be read.
    ''' </summary>
    Private Sub cmbForma1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma1.EditValueChanged
        If cmbForma1.ItemIndex < 0 Then
            Exit Sub
        End If

        variacao_combo_forma1(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado"))

    End Sub

    ''' <summary>
    ''' Keyboard navigation in the combo re-applies the layout here, on top of the EditValueChanged
    ''' handler.
    ''' </summary>
    Private Sub cmbForma1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbForma1.KeyUp
        If cmbForma1.ItemIndex < 0 Then
            Exit Sub
        End If
        variacao_combo_forma1(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado"))
    End Sub

    ''' <summary>
    ''' Code "N" collapses the first panel to its short height with no account, card or search
    ''' fields. "B" shows the bank-account fields and "C" the card fields, both at the tall height
    ''' and with a matching search caption. Any other code leaves the layout unchanged.
    ''' </summary>
    Public Function variacao_combo_forma1(ByVal wc_tipodado As String) As Boolean
        Select Case wc_tipodado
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

        Return True
    End Function

    ''' <summary>
    ''' While wl_primeira is set, the form is still being filled, so the person-type switch is
    ''' skipped.
    ''' </summary>
    Private Sub cmbPessoa1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa1.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If
        posiciona_frame_pessoa1()
    End Sub
    ''' <summary>
    ''' A value of 1 shows the CPF field, and any other value, including an empty one, shows the
    ''' CNPJ field.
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
    ''' <summary>
    ''' Text that is blank or is only the bare CPF mask counts as not entered and resets the normal
    ''' look. A non-empty number that fails Valida_CPF turns the field red and appends " inválido"
    ''' to the caption. Always returns True.
    ''' </summary>
    Public Function lost_focus_cpf1()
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
    ''' <summary>
    ''' Same rule as the CPF check, with the CNPJ mask literal and Valida_CNPJ.
    ''' </summary>
    Public Function lost_focus_cnpj1()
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

    ''' <summary>
    ''' Recomputes the second due date with the same month-or-30-days rule as exibe_Segunda_parcela,
    ''' even while the second panel is hidden, so it is already current if that panel is shown
    ''' later.
    ''' </summary>
    Private Sub dtVence1_EditValueChanged(sender As Object, e As EventArgs) Handles dtVence1.EditValueChanged
        If optVencimento.EditValue = 1 Then
            dtVence2.DateTime = dtVence1.DateTime.AddMonths(1)
        Else
            dtVence2.DateTime = dtVence1.DateTime.AddDays(30)
        End If
    End Sub

    ''' <summary>
    ''' Each change to the first installment's value is copied to the second as its default, which
    ''' replaces anything typed there before.
    ''' </summary>
    Private Sub calValor1_EditValueChanged(sender As Object, e As EventArgs) Handles calValor1.EditValueChanged
        calValor2.EditValue = calValor1.EditValue
    End Sub

    ''' <summary>
    ''' Copies the client's own person type and document from stVisible. Setting the person type
    ''' first lets its change handler show the matching CPF or CNPJ field before the text is filled.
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
    ''' Opens the account or card picker that fits the first installment's payment method. Methods
    ''' of type "N" or any other code do nothing.
    ''' </summary>
    Private Sub cmdBuscar1_Click(sender As Object, e As EventArgs) Handles cmdBuscar1.Click
        Dim xcombo As Object

        If cmbForma1.ItemIndex < 0 Then
            Exit Sub
        End If
        xcombo = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex)("tipodado")
        Select Case xcombo
            Case "B"
                ' With no registered accounts the dialog would have nothing to offer, so a message
                ' is shown instead.
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem contas cadastradas.")
                    Exit Sub
                End If

                ' The flag is cleared before the dialog opens so only a confirmation made in this
                ' dialog fills the fields; closing without confirming leaves them untouched.
                stContaCliente.confirma = False
                frmContasCliente.ShowDialog()
                If VariaveisPublicas.stContaCliente.confirma Then
                    cmbBanco1.EditValue = VariaveisPublicas.stContaCliente.codbanco
                    txtAgencia1.Text = VariaveisPublicas.stContaCliente.agencia
                    txtConta1.Text = VariaveisPublicas.stContaCliente.conta
                    ' The person type is set before the document text so the right CPF/CNPJ field
                    ' is visible when filled.
                    cmbPessoa1.EditValue = VariaveisPublicas.stContaCliente.codpessoa
                    If VariaveisPublicas.stContaCliente.codpessoa = 1 Then
                        txtCPF1.Text = VariaveisPublicas.stContaCliente.cpfcnpj
                    Else
                        txtCNPJ1.Text = VariaveisPublicas.stContaCliente.cpfcnpj
                    End If

                End If
            Case "C"
                ' Card branch: the same empty-list guard and confirm-flag handshake as the account
                ' branch, filling flag, number, validity and notes.
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem cartões cadastrados.")
                    Exit Sub
                End If

                stCartaoCliente.confirma = False
                frmCartoesCliente.ShowDialog()
                If VariaveisPublicas.stCartaoCliente.confirma Then
                    cmbBandeira1.EditValue = VariaveisPublicas.stCartaoCliente.codbandeira
                    txtNCartao1.Text = VariaveisPublicas.stCartaoCliente.ncartao
                    txtValidade1.Text = VariaveisPublicas.stCartaoCliente.validade
                    txtObs1.Text = VariaveisPublicas.stCartaoCliente.obs

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Second-installment counterpart of the first combo handler, with the same ItemIndex-to-row
    ''' assumption.
    ''' </summary>
    Private Sub cmbForma2_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma2.EditValueChanged
        If cmbForma2.ItemIndex < 0 Then
            Exit Sub
        End If

        variacao_combo_forma2(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma2.ItemIndex)("tipodado"))

    End Sub
    Private Sub cmbForma2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbForma2.KeyUp
        If cmbForma2.ItemIndex < 0 Then
            Exit Sub
        End If
        variacao_combo_forma2(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma2.ItemIndex)("tipodado"))
    End Sub
    ''' <summary>
    ''' Same N/B/C layout rules as variacao_combo_forma1, applied to the second installment's panel
    ''' and search button.
    ''' </summary>
    Public Function variacao_combo_forma2(ByVal wc_tipodado As String) As Boolean
        Select Case wc_tipodado
            Case "N"
                fraContaSegunda.Visible = False
                fraCartaoSegunda.Visible = False
                fraBuscaSegunda.Visible = False
                fraSegunda.Size = New Point(352, 74)
                cmdBuscar2.Text = "Buscar Conta"
            Case "B"
                fraContaSegunda.Visible = True
                fraCartaoSegunda.Visible = False
                fraBuscaSegunda.Visible = True
                fraSegunda.Size = New Point(352, 242)
                cmdBuscar2.Text = "Buscar Conta"
            Case "C"
                fraContaSegunda.Visible = False
                fraCartaoSegunda.Visible = True
                fraBuscaSegunda.Visible = True
                fraSegunda.Size = New Point(352, 242)
                cmdBuscar2.Text = "Buscar Cartão"
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Skipped during initial loading, like the first installment's person handler.
    ''' </summary>
    Private Sub cmbPessoa2_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa2.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If
        posiciona_frame_pessoa2()
    End Sub
    ''' <summary>
    ''' Value 1 shows CPF, and anything else shows CNPJ for the second installment.
    ''' </summary>
    Public Function posiciona_frame_pessoa2() As Boolean
        If cmbPessoa2.EditValue = 1 Then
            fraCPF2.Visible = True
            fraCNPJ2.Visible = False
        Else
            fraCPF2.Visible = False
            fraCNPJ2.Visible = True
        End If
        Return True

    End Function

    Private Sub txtCPF2_LostFocus(sender As Object, e As EventArgs) Handles txtCPF2.LostFocus
        If wl_primeira Then
            Exit Sub
        End If
        lost_focus_cpf2()
    End Sub

    Private Sub txtCNPJ2_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ2.LostFocus
        If wl_primeira Then
            Exit Sub
        End If
        lost_focus_cnpj2()
    End Sub
    ''' <summary>
    ''' Mask-only or blank text resets the look. Otherwise an invalid CPF is flagged in red with the
    ''' caption suffixed. Always returns True.
    ''' </summary>
    Public Function lost_focus_cpf2()
        If Trim(txtCPF2.Text) <> "" And Trim(txtCPF2.Text) <> ".   .   -" Then
            If Not Valida_CPF(txtCPF2.Text) Then
                fraCPF2.Text = stRegiao.literal_cpf & " inválido"
                txtCPF2.Properties.Appearance.BackColor = Color.Red
                txtCPF2.Properties.Appearance.ForeColor = Color.White
            Else
                fraCPF2.Text = stRegiao.literal_cpf
                txtCPF2.Properties.Appearance.BackColor = Color.Transparent
                txtCPF2.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCPF2.Text = stRegiao.literal_cpf
            txtCPF2.Properties.Appearance.BackColor = Color.Transparent
            txtCPF2.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True

    End Function
    ''' <summary>
    ''' Same validation rule for the second installment's CNPJ.
    ''' </summary>
    Public Function lost_focus_cnpj2()
        If Trim(txtCNPJ2.Text) <> "" And Trim(txtCNPJ2.Text) <> ".   .   /    -" Then
            If Not Valida_CNPJ(txtCNPJ2.Text) Then
                fraCNPJ2.Text = stRegiao.literal_cnpj & " inválido"
                txtCNPJ2.Properties.Appearance.BackColor = Color.Red
                txtCNPJ2.Properties.Appearance.ForeColor = Color.White
            Else
                fraCNPJ2.Text = stRegiao.literal_cnpj
                txtCNPJ2.Properties.Appearance.BackColor = Color.Transparent
                txtCNPJ2.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCNPJ2.Text = stRegiao.literal_cnpj
            txtCNPJ2.Properties.Appearance.BackColor = Color.Transparent
            txtCNPJ2.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True

    End Function
    ''' <summary>
    ''' Fills the second installment's document with the client's own, setting the person type first
    ''' so the right field shows.
    ''' </summary>
    Private Sub cmdCPFCliente2_Click(sender As Object, e As EventArgs) Handles cmdCPFCliente2.Click
        cmbPessoa2.EditValue = stVisible.codpessoa

        If stVisible.codpessoa = 1 Then
            txtCPF2.Text = stVisible.cpf
        Else
            txtCNPJ2.Text = stVisible.cnpj
        End If

    End Sub

    ''' <summary>
    ''' Account or card picker for the second installment, with the same guards and confirm-flag
    ''' handshake as cmdBuscar1_Click.
    ''' </summary>
    Private Sub cmdBuscar2_Click(sender As Object, e As EventArgs) Handles cmdBuscar2.Click
        Dim xcombo As Object

        If cmbForma2.ItemIndex < 0 Then
            Exit Sub
        End If
        xcombo = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma2.ItemIndex)("tipodado")
        Select Case xcombo
            Case "B"
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem contas cadastradas.")
                    Exit Sub
                End If

                ' Cleared before the dialog so an earlier confirmation cannot fill these fields.
                stContaCliente.confirma = False
                frmContasCliente.ShowDialog()
                If VariaveisPublicas.stContaCliente.confirma Then
                    cmbBanco2.EditValue = VariaveisPublicas.stContaCliente.codbanco
                    txtAgencia2.Text = VariaveisPublicas.stContaCliente.agencia
                    txtConta2.Text = VariaveisPublicas.stContaCliente.conta
                    cmbPessoa2.EditValue = VariaveisPublicas.stContaCliente.codpessoa
                    If VariaveisPublicas.stContaCliente.codpessoa = 1 Then
                        txtCPF2.Text = VariaveisPublicas.stContaCliente.cpfcnpj
                    Else
                        txtCNPJ2.Text = VariaveisPublicas.stContaCliente.cpfcnpj
                    End If

                End If
            Case "C"
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem cartões cadastrados.")
                    Exit Sub
                End If

                ' Same handshake for the card dialog, writing into the second installment's card
                ' fields.
                stCartaoCliente.confirma = False
                frmCartoesCliente.ShowDialog()
                If VariaveisPublicas.stCartaoCliente.confirma Then
                    cmbBandeira2.EditValue = VariaveisPublicas.stCartaoCliente.codbandeira
                    txtNCartao2.Text = VariaveisPublicas.stCartaoCliente.ncartao
                    txtValidade2.Text = VariaveisPublicas.stCartaoCliente.validade
                    txtObs2.Text = VariaveisPublicas.stCartaoCliente.obs

                End If

        End Select

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Disposing closes the form and releases its controls, so any unsaved entries on it are lost.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The commission total is computed only after every input check passes and the premium boxes
    ''' have been filled.
    ''' </summary>
    Private Sub cmdCalcular_Click(sender As Object, e As EventArgs) Handles cmdCalcular.Click
        If Not consiste_botao_calcular() Then
            Exit Sub
        End If


        calcula_comissao_total()
    End Sub
    ''' <summary>
    ''' Checks run in a fixed order, and the first failure shows its message, moves focus to that
    ''' field and returns False, so later checks are not reached. Zero installments are accepted
    ''' only for a refund (stFinanceiro.restituicao). Commission worked and net premium must be
    ''' strictly positive, while the other percentages and amounts must only be non-negative.
    ''' </summary>
    Public Function consiste_botao_calcular() As Boolean
        If spinQtdParcelas.Value = 0 And stFinanceiro.restituicao = False Then
            mensagem("Atenção!", "Informe a quantidade de parcelas do cliente.")
            spinQtdParcelas.Focus()
            Return False
        End If
        If calTrabalhada.Value < 0 Then
            mensagem("Atenção!", "Percentual de comissão inválido.")
            calTrabalhada.Focus()
            Return False
        End If
        If calTrabalhada.Value = 0 Then
            mensagem("Atenção!", "Informe o % de comissão trabalhada.")
            calTrabalhada.Focus()
            Return False
        End If
        If calPremioLiquido.Value = 0 Then
            mensagem("Atenção!", "Informe o prêmio líquido.")
            calPremioLiquido.Focus()
            Return False
        End If
        If calPremioLiquido.Value < 0 Then
            mensagem("Atenção!", "Prêmio líquido inválido.")
            calPremioLiquido.Focus()
            Return False
        End If
        If calComissao.Value < 0 Then
            mensagem("Atenção!", "Percentual de comissão inválido.")
            calComissao.Focus()
            Return False
        End If

        If calDesconto.Value < 0 Then
            mensagem("Atenção!", "Percentual de desconto inválido.")
            calDesconto.Focus()
            Return False
        End If

        If calImposto.Value < 0 Then
            mensagem("Atenção!", "Percentual de imposto inválido.")
            calImposto.Focus()
            Return False
        End If

        If CalCustoApolice.Value < 0 Then
            mensagem("Atenção!", "Custo de apólice inválido.")
            CalCustoApolice.Focus()
            Return False
        End If

        If calAdicional.Value < 0 Then
            mensagem("Atenção!", "Adicional francionamento inválido.")
            calAdicional.Focus()
            Return False
        End If
        If calIOF.Value < 0 Then
            mensagem("Atenção!", "IOF inválido.")
            calIOF.Focus()
            Return False
        End If

        ' Premium and installment boxes are filled only once all checks have passed, so invalid
        ' inputs never reach them.
        preenche_box_premios_parcelas()

        ' The expected date is defaulted only while it still shows today and the user has not
        ' edited it (wl_editoudataprevisa). Its default is the first due date plus five days, so a
        ' first due date on the 10th gives the 15th.
        If dtPrevista.DateTime = Today Then
            If Not wl_editoudataprevisa Then
                dtPrevista.DateTime = dtVence1.DateTime.AddDays(5)
            End If
        End If
        Return True
    End Function

End Class
