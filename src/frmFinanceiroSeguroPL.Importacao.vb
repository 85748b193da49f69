' Imports an insurance proposal into this financial entry form and handles the other
' navigation-bar actions: free commission flow, the restitution calculator, tab order and an
' expected-date edit flag. On import, the in-memory tables dsImportaMemoria.cab_parcelas, parcelas
' and premios are cleared, the import dialog fills them, and stImporta.confirma says whether to
' continue. After that, the screen is set up for the movement type, missing due dates are filled
' in, the first installment is copied into controls (and the second when it differs), premium
' values are loaded and commission is calculated. Payment-form codes are looked up in
' frmFinanceiroSeguro.dsFinanceiroWeb's seg_formapag table.
Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navImportar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImportar.LinkClicked
        Dim lc_forma As String
        stImporta.local = "F"
        ' Clearing all three tables first means that after the dialog they hold only rows from
        ' this import, never leftovers from an earlier one.
        dsImportaMemoria.cab_parcelas.Rows.Clear()
        dsImportaMemoria.parcelas.Rows.Clear()
        dsImportaMemoria.premios.Clear()

        ' Reset before the dialog so that closing it without confirming leaves False and nothing
        ' is imported.
        stImporta.confirma = False
        frmImportaProposta.ShowDialog()
        If stImporta.confirma = True Then
            ' AcceptChanges marks the imported rows as unchanged, so they do not count as pending
            ' edits.
            dsImportaMemoria.cab_parcelas.AcceptChanges()
            dsImportaMemoria.parcelas.AcceptChanges()
            dsImportaMemoria.premios.AcceptChanges()
            Try
                ' Reads the first header row. If the dialog confirmed without adding one, the
                ' exception is reported by the Catch below.
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    If .Item("tipomovimento") = 3 Then ' endosso sem movimento
                        mensagem("Atenção!", "Endosso SEM MOVIMENTO não pode ser importado.")
                        Exit Sub
                    End If
                    ' Screen setup runs before any field is filled, so the restitution limits and
                    ' zeroed cost fields are in place first.
                    configurar_tela_normal_restituicao(.Item("tipomovimento"))
                    spinQtdParcelas.Value = .Item("qtdparcelas")
                End With
                ' Both checks are needed: the header's installment count and the actual parcelas
                ' rows can disagree, and both give the same message.
                If spinQtdParcelas.Value = 0 Then
                    mensagem("Atenção!", "Lançamento SEM PARCELAS não pode ser importado.")
                    Exit Sub
                End If
                If dsImportaMemoria.parcelas.Rows.Count = 0 Then
                    mensagem("Atenção!", "Lançamento SEM PARCELAS não pode ser importado.")
                    Exit Sub
                End If
                ' This must run before lancar_parcela_1 and verifica_parcelas_diferentes. Both
                ' assign vencimento to Date, and a DBNull there would throw.
                acertar_vencimento_nulo()
                variacao_spin_parcela(spinQtdParcelas.Value)
                With dsImportaMemoria.parcelas.Rows(0)
                    ' The imported id_formapag maps to the local codigo through the id_importacao
                    ' column. That code's tipodado then picks the layout applied by
                    ' variacao_combo_forma1.
                    cmbForma1.EditValue = find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "id_importacao", "codigo", .Item("id_formapag"))
                    lc_forma = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "codigo", "tipodado", cmbForma1.EditValue)
                End With
                variacao_combo_forma1(lc_forma)
                lancar_parcela_1()
                ' A second installment block is opened only when there are at least two rows and
                ' they are not a plain monthly repeat of the first.
                If dsImportaMemoria.parcelas.Rows.Count > 1 Then
                    If verifica_parcelas_diferentes() Then
                        optSegunda.EditValue = 2
                        exibe_Segunda_parcela()
                        With dsImportaMemoria.parcelas.Rows(1)
                            cmbForma2.EditValue = find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "id_importacao", "codigo", .Item("id_formapag"))
                            lc_forma = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "codigo", "tipodado", cmbForma2.EditValue)
                        End With
                        variacao_combo_forma2(lc_forma)
                        lancar_parcela_2()
                    End If

                End If
                ' With no premium row, the premium fields keep whatever values they already had.
                If dsImportaMemoria.premios.Rows.Count <> 0 Then
                    With dsImportaMemoria.premios.Rows(0)

                        calPremioLiquido.Value = .Item("premioliquido")
                        ' The broker discount is loaded only for movement type 1. A value of -1 is
                        ' skipped, so the discount field keeps its current value.
                        If dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1 Then  'im
                            If .Item("descontocorretor") <> -1 Then
                                calDesconto.Value = .Item("descontocorretor")
                            End If
                        End If

                        CalCustoApolice.Value = .Item("custoapolice")
                        calIOF.Value = .Item("iof")
                        calAdicional.Value = .Item("adicional")
                    End With
                End If
                comissao_com_desconto()
                If dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1 Or dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2 Then

                    If consiste_botao_calcular() = False Then   'esse teste deve ficar entre os if da 1 e da 2
                        Exit Sub
                    End If
                    calcula_comissao_total()
                End If
            Catch ex As Exception
                ' Any error in the import path is reported through erro_comum with
                ' Err.Description, and the form stays partly filled.
                erro_comum(Err.Description)
            End Try
        End If
    End Sub
    Private Sub navFluxoLivre_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFluxoLivre.LinkClicked
        ' Both "Não Configurado" and "Livre" count as already free, so the confirmation is not
        ' shown again.
        If lblConfiguracao.Text = "Não Configurado" Or lblConfiguracao.Text = "Livre" Then
            mensagem("Atenção!", "Fluxo de comissão já está liberado.")
            Exit Sub
        End If
        If confirma("Fluxo Livre", "Confirma fluxo livre de comissão?", True) = False Then
            Exit Sub
        End If
        ' Removing the calculated commission items and unlocking vlprevisto lets the user type the
        ' expected values by hand.
        frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows.Clear()
        GridView1.Columns("vlprevisto").OptionsColumn.AllowEdit = True
        GridView1.Columns("vlprevisto").OptionsColumn.AllowFocus = True
        lblConfiguracao.Text = "Livre"
        spinQtdParcelasComissao.Enabled = True
    End Sub

    Private Sub navCalculoRestituicao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCalculoRestituicao.LinkClicked
        frmCalculadoraPremioRestituicao.ShowDialog()
    End Sub



    ''' <summary>
    ''' Each click flips wc_tab_pl between "R" and "P" and rotates the tabs. The current first page
    ''' is moved to index 2, and the page that becomes first is selected.
    ''' </summary>
    Private Sub navOrdem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navOrdem.LinkClicked
        If wc_tab_pl = "R" Then
            wc_tab_pl = "P"
        Else
            wc_tab_pl = "R"
        End If
        XtraTabControl1.TabPages.Move(2, XtraTabControl1.TabPages(0))
        XtraTabControl1.SelectedTabPage = XtraTabControl1.TabPages(0)
    End Sub
    ''' <summary>
    ''' Copies parcelas row 0 into the first installment controls and always returns True.
    ''' </summary>
    Public Function lancar_parcela_1() As Boolean
        With dsImportaMemoria.parcelas.Rows(0)
            dtVence1.DateTime = .Item("vencimento")
            calValor1.Value = .Item("valor")
            ' A codbanco of 0 means there is no bank data, so the bank fields keep their current
            ' values. Likewise, a codbandeira of 0 leaves the card fields alone.
            If .Item("codbanco") <> 0 Then
                cmbBanco1.EditValue = .Item("codbanco")
                txtAgencia1.Text = .Item("agencia")
                txtConta1.Text = .Item("conta")
                ' A pessoa of "F" selects type 1 and fills the CPF field. Any other value selects
                ' type 2 and fills the CNPJ field. The unused field is blanked either way.
                If .Item("pessoa") = "F" Then
                    cmbPessoa1.EditValue = 1
                    txtCPF1.Text = .Item("cpfcnpj")
                    txtCNPJ1.Text = ""
                Else
                    cmbPessoa1.EditValue = 2
                    txtCPF1.Text = ""
                    txtCNPJ1.Text = .Item("cpfcnpj")
                End If
            End If
            If .Item("codbandeira") <> 0 Then
                cmbBandeira1.EditValue = .Item("codbandeira")
                txtNCartao1.Text = .Item("ncartao")
                txtValidade1.Text = .Item("validadecartao")
            End If
        End With
        Return True
    End Function
    ''' <summary>
    ''' Same as lancar_parcela_1, but for parcelas row 1 and the second set of controls. The caller
    ''' ensures a second row exists.
    ''' </summary>
    Public Function lancar_parcela_2() As Boolean
        With dsImportaMemoria.parcelas.Rows(1)
            dtVence2.DateTime = .Item("vencimento")
            calValor2.Value = .Item("valor")
            If .Item("codbanco") <> 0 Then
                cmbBanco2.EditValue = .Item("codbanco")
                txtAgencia2.Text = .Item("agencia")
                txtConta2.Text = .Item("conta")
                If .Item("pessoa") = "F" Then
                    cmbPessoa2.EditValue = 1
                    txtCPF2.Text = .Item("cpfcnpj")
                    txtCNPJ2.Text = ""
                Else
                    cmbPessoa2.EditValue = 2
                    txtCPF2.Text = ""
                    txtCNPJ2.Text = .Item("cpfcnpj")
                End If
            End If
            If .Item("codbandeira") <> 0 Then
                cmbBandeira2.EditValue = .Item("codbandeira")
                txtNCartao2.Text = .Item("ncartao")
                txtValidade2.Text = .Item("validadecartao")
            End If
        End With
        Return True
    End Function
    ''' <summary>
    ''' Fills each null due date with today plus the row index in months. For example, row 2 gets
    ''' today plus 2 months. AcceptChanges then clears the resulting pending edits.
    ''' </summary>
    Public Function acertar_vencimento_nulo() As Boolean
        Dim li_x As Integer
        For li_x = 0 To dsImportaMemoria.parcelas.Rows.Count - 1
            With dsImportaMemoria.parcelas.Rows(li_x)
                If IsDBNull(.Item("vencimento")) Then
                    .Item("vencimento") = Today.AddMonths(li_x)
                End If
            End With
        Next
        dsImportaMemoria.parcelas.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Returns True when row 1 is not an exact copy of row 0 moved one month later. For example, 10
    ''' Jan followed by 10 Feb passes the date test and the remaining fields are compared, but 15
    ''' Feb returns True. AddMonths clamps to month end, so 31 Jan expects 28 or 29 Feb.
    ''' </summary>
    Public Function verifica_parcelas_diferentes() As Boolean
        Dim ldtmp1 As Date
        Dim ldtmp2 As Date

        ldtmp1 = dsImportaMemoria.parcelas.Rows(0).Item("vencimento")
        ldtmp2 = dsImportaMemoria.parcelas.Rows(1).Item("vencimento")
        ldtmp1 = ldtmp1.AddMonths(1)
        If ldtmp1 <> ldtmp2 Then
            Return True
        End If
        With dsImportaMemoria.parcelas.Rows(0)
            If .Item("id_formapag") <> dsImportaMemoria.parcelas.Rows(1).Item("id_formapag") Then Return True
            If .Item("valor") <> dsImportaMemoria.parcelas.Rows(1).Item("valor") Then Return True
            If .Item("codbanco") <> dsImportaMemoria.parcelas.Rows(1).Item("codbanco") Then Return True
            If .Item("agencia") <> dsImportaMemoria.parcelas.Rows(1).Item("agencia") Then Return True
            If .Item("conta") <> dsImportaMemoria.parcelas.Rows(1).Item("conta") Then Return True
            If .Item("pessoa") <> dsImportaMemoria.parcelas.Rows(1).Item("pessoa") Then Return True
            If .Item("cpfcnpj") <> dsImportaMemoria.parcelas.Rows(1).Item("cpfcnpj") Then Return True
            If .Item("codbandeira") <> dsImportaMemoria.parcelas.Rows(1).Item("codbandeira") Then Return True
            If .Item("ncartao") <> dsImportaMemoria.parcelas.Rows(1).Item("ncartao") Then Return True
            If .Item("validadecartao") <> dsImportaMemoria.parcelas.Rows(1).Item("validadecartao") Then Return True
        End With
        Return False
    End Function
    ''' <summary>
    ''' carrega_lancamento_novo always runs first. Type 1 allows up to 99 installments and enables
    ''' the cost fields. Type 2 allows one installment, zeros and disables the cost fields and the
    ''' default IOF, and marks the entry as a restitution. Any other type gets only the initial
    ''' load.
    ''' </summary>
    Public Function configurar_tela_normal_restituicao(ByVal wn_tipo As Integer) As Boolean
        carrega_lancamento_novo()
        Select Case wn_tipo
            Case 1   'normal
                spinQtdParcelas.Properties.MaxLength = 2
                spinQtdParcelas.Properties.MaxValue = 99
                CalCustoApolice.Enabled = True
                calAdicional.Enabled = True
                calIOF.Enabled = True
                calFGA.Enabled = True
                spinQtdParcelasComissao.Enabled = True
                stFinanceiro.restituicao = False
            Case 2  'restituicao
                spinQtdParcelas.Properties.MaxLength = 1
                spinQtdParcelas.Properties.MaxValue = 1
                CalCustoApolice.Enabled = False
                calAdicional.Enabled = False
                calIOF.Enabled = False
                calFGA.Enabled = False
                spinQtdParcelasComissao.Enabled = False
                wn_iofpadrao = 0
                calIOF.Value = 0
                calFGA.Value = 0
                CalCustoApolice.Value = 0
                calAdicional.Value = 0
                lblConfiguracao.Text = "Não há"
                stFinanceiro.restituicao = True
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Records that the user changed the expected date, so other code can tell a manual edit apart
    ''' from the initial value.
    ''' </summary>
    Private Sub dtPrevista_EditValueChanged(sender As Object, e As EventArgs) Handles dtPrevista.EditValueChanged
        wl_editoudataprevisa = True
    End Sub
End Class
