''' <summary>
''' Adds or edits one third party of a claim, reading its lookup tables from and writing its result
''' into frmSinistroProcesso.dsTabelasSinistro. When stSinistro.operacaoterceiro is "I", Load fills
''' defaults; otherwise it copies the row selected in frmSinistroProcesso.GridView2 into the
''' controls. The workshop choice lives in wl_oficina, wn_codoficina and wn_tipooficina, which the
''' pick, clear and open buttons update and cmdConfirma_Click writes out. CPF/CNPJ validity is
''' recorded in the frame captions on lost focus and read back at confirmation, so the fields must
''' be validated before confirming. Confirm and cancel both dispose the form.
''' </summary>
Public Class frmSinistroTerceiros
    ''' <summary>
    ''' True when a workshop is attached; when False the two codes below are kept at 0 and
    ''' confirmation stores DBNull for them.
    ''' </summary>
    Private wl_oficina As Boolean
    Private wn_codoficina As Integer
    Private wn_tipooficina As Integer
    ''' <summary>
    ''' True only while Load fills the controls, so the EditValueChanged and LostFocus handlers do
    ''' nothing during that time.
    ''' </summary>
    Private wl_primeira As Boolean

    Private Sub frmSinistroTerceiros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For region code 2 the plate mask is removed and up to 15 free characters are allowed.
        If stRegiao.codigo = 2 Then
            txtPlaca.Properties.Mask.EditMask = ""
            txtPlaca.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            txtPlaca.Properties.MaxLength = 15
        End If
        ' Set before any control is filled, because assigning cmbPessoa.EditValue below would
        ' otherwise fire cmbPessoa_EditValueChanged.
        wl_primeira = True
        mascara_cpf_cnpj(txtCPF)
        mascara_cpf_cnpj(txtCNPJ)

        texto_frameCPF(fraCPF)
        texto_frameCNPJ(fraCNPJ)

        ' The combos bind to the process form's shared tables, so these lookups must already be
        ' loaded there.
        SeguradorasBindingSource.DataSource = frmSinistroProcesso.dsTabelasSinistro.Tables("seguradoras")
        AcoresBindingSource.DataSource = frmSinistroProcesso.dsTabelasSinistro.Tables("a_cores")
        SinistrostatusBindingSource.DataSource = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_status")
        ApessoaBindingSource.DataSource = frmSinistroProcesso.dsTabelasSinistro.Tables("a_pessoa")

        If stSinistro.operacaoterceiro = "I" Then
            txtNome.Text = ""
            ' Defaults take the first row of each lookup table, so each table needs at least one
            ' row or Rows(0) throws.
            cmbStatus.EditValue = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_status").Rows(0)("codigo")
            txtFones.Text = ""
            txtVeiculo.Text = ""
            cmbCor.EditValue = frmSinistroProcesso.dsTabelasSinistro.Tables("a_cores").Rows(0)("codigo")
            txtPlaca.Text = ""
            optSeguradora.EditValue = False
            cmbSeguradora.EditValue = frmSinistroProcesso.dsTabelasSinistro.Tables("seguradoras").Rows(0)("codigo")
            cmbSeguradora.Enabled = False
            txtAviso.Text = ""
            txtDescricao.Text = ""
            txtDanos.Text = ""
            lblOficina.Text = "NÃO INFORMADO"
            wl_oficina = False
            wn_codoficina = 0
            wn_tipooficina = 0
            ' 1 selects the CPF frame; any other value selects the CNPJ frame, matching
            ' posiciona_frame_pessoa.
            cmbPessoa.EditValue = 1
            txtCPF.Text = ""
            txtCNPJ.Text = ""
            fraCPF.Visible = True
            fraCNPJ.Visible = False
        Else 'alteracao
            ' The index returned by wn_linhadev for GridView2 is used directly as a row index of
            ' the sinistro_terceiro table.
            With frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_terceiro").Rows(wn_linhadev(frmSinistroProcesso.GridView2))
                txtNome.Text = .Item("nome")
                cmbStatus.EditValue = .Item("cod_status")
                txtFones.Text = .Item("fones")
                txtVeiculo.Text = .Item("veiculo")
                cmbCor.EditValue = .Item("cod_cor")
                txtPlaca.Text = .Item("placa")
                optSeguradora.EditValue = .Item("infoseguradora")
                ' Without an insurer the stored cod_seguradora is not shown; the combo falls back
                ' to the first insurer and is disabled.
                If .Item("infoseguradora") Then
                    cmbSeguradora.EditValue = .Item("cod_seguradora")
                    cmbSeguradora.Enabled = True
                Else
                    cmbSeguradora.EditValue = frmSinistroProcesso.dsTabelasSinistro.Tables("seguradoras").Rows(0)("codigo")
                    cmbSeguradora.Enabled = False
                End If
                txtAviso.Text = .Item("naviso")
                txtDescricao.Text = .Item("descricao")
                txtDanos.Text = .Item("danos")
                ' The label is rebuilt from the lookup tables, giving the same two-line text that
                ' SimpleButton5 produces.
                If .Item("informaoficina") Then
                    lblOficina.Text = retorna_label_oficina(.Item("cod_clioficina"), .Item("cod_tipooficina"))
                    wl_oficina = True
                    wn_codoficina = .Item("cod_clioficina")
                    wn_tipooficina = .Item("cod_tipooficina")
                Else
                    lblOficina.Text = "NÃO INFORMADO"
                    wl_oficina = False
                    wn_codoficina = 0
                    wn_tipooficina = 0
                End If

                cmbPessoa.EditValue = .Item("codpessoa")
                If .Item("codpessoa") = 1 Then
                    txtCPF.Text = .Item("cpf")
                    txtCNPJ.Text = ""
                    fraCPF.Visible = True
                    fraCNPJ.Visible = False
                Else
                    txtCPF.Text = ""
                    txtCNPJ.Text = .Item("cnpj")
                    fraCPF.Visible = False
                    fraCNPJ.Visible = True
                End If
            End With
        End If
        ' Cleared so that user changes from now on run the handlers.
        wl_primeira = False
    End Sub

    Private Sub cmbPessoa_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa.EditValueChanged
        If wl_primeira Then Exit Sub
        posiciona_frame_pessoa()
    End Sub

    ''' <summary>
    ''' Always returns True; the caller ignores the result.
    ''' </summary>
    Function posiciona_frame_pessoa() As Boolean
        If cmbPessoa.EditValue = 1 Then
            fraCPF.Visible = True
            fraCNPJ.Visible = False
        Else
            fraCPF.Visible = False
            fraCNPJ.Visible = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Looks up the client name in nomes_condutor_oficinas and the type description in
    ''' sinistro_oficinatipo by codigo, and joins them with a line break.
    ''' </summary>
    Function retorna_label_oficina(wn_codcli As Integer, wn_codtipo As Integer) As String
        Dim wstnome As String = ""
        Dim wsttipo As String = ""
        wstnome = find_dataset(frmSinistroProcesso.dsTabelasSinistro.Tables("nomes_condutor_oficinas"), "codigo", "nome", wn_codcli)
        wsttipo = find_dataset(frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_oficinatipo"), "codigo", "descricao", wn_codtipo)
        Return wstnome & vbCrLf & wsttipo
    End Function

    ''' <summary>
    ''' Confirmation stores cod_seguradora only while this option is True, so the combo is enabled
    ''' only then.
    ''' </summary>
    Private Sub optSeguradora_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optSeguradora.SelectedIndexChanged
        If optSeguradora.EditValue Then
            cmbSeguradora.Enabled = True
        Else
            cmbSeguradora.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Reset before the dialog so that closing it without choosing leaves confirma False and
        ' nothing changes.
        stRelacionamentoEscolher.confirma = False
        stRelacionamentoEscolher.operacao = "I"
        stRelacionamentoEscolher.codigo = 0
        frmTipoOficinaEscolher.ShowDialog()
        If stRelacionamentoEscolher.confirma Then
            Dim wn_codigo As Integer = wn_codigoaux
            stClienteSeleciona.confirma = False
            stClienteSeleciona.codtipo = 7
            stClienteSeleciona.buscatodos = True
            stClienteSeleciona.novocadastro = True
            stClienteSeleciona.codclirelaciona = 0
            frmBuscarCadastro.ShowDialog()
            ' Whatever row is selected in the main form's client grid after the search is copied
            ' into stCliente.
            If linha_valida(frmInicial.GridView1) Then
                stCliente.codcli = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codcli")
                stCliente.nome = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("nome")
                stCliente.codtipo = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codtipo")
            End If
            ' The workshop is taken only when the search dialog confirmed a client; the type comes
            ' from the earlier type dialog.
            If stClienteSeleciona.confirma Then
                lblOficina.Text = stClienteSeleciona.nome & vbCrLf & stRelacionamentoEscolher.descricao
                wl_oficina = True
                wn_codoficina = stClienteSeleciona.codcli
                wn_tipooficina = stRelacionamentoEscolher.codigo
                'popular a tabela se o usuario informar uma oficina nova
                frmSinistroProcesso.dsTabelasSinistro.Tables("nomes_condutor_oficinas").Rows.Add()
                ' The chosen client is appended to the name lookup so retorna_label_oficina can
                ' find it when this third party is reopened. Picking the same client again adds
                ' another row with the same codigo.
                With frmSinistroProcesso.dsTabelasSinistro.Tables("nomes_condutor_oficinas").Rows(frmSinistroProcesso.dsTabelasSinistro.Tables("nomes_condutor_oficinas").Rows.Count - 1)
                    .Item("codigo") = stClienteSeleciona.codcli
                    .Item("nome") = stClienteSeleciona.nome
                    .AcceptChanges()
                End With
            End If
        End If
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Clearing makes confirmation write informaoficina False and DBNull for both workshop
        ' codes.
        lblOficina.Text = "NÃO INFORMADO"
        wl_oficina = False
        wn_codoficina = 0
        wn_tipooficina = 0
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        ' Does nothing when no workshop is attached.
        If Not wl_oficina Then Exit Sub

        ' stCliente is shared, so the caller's codcli is saved here and restored after the dialog.
        Dim wn_codcli_old As Integer = stCliente.codcli
        stCliente.codcli = wn_codoficina
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = False
        stCliente.sairdireto = True

        ' Disposing first makes the default instance be created again, so the dialog opens freshly
        ' for the workshop client in "A" mode.
        frmClientes.Dispose()
        frmClientes.ShowDialog()

        stCliente.codcli = wn_codcli_old
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The trimmed name is written back, so that is what gets stored.
        txtNome.Text = Trim(txtNome.Text)
        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do terceiro.")
            txtNome.Focus()
            Exit Sub
        End If

        ' Validity is read from the caption that lost_focus_cpf or lost_focus_cnpj left on the
        ' frame; the number itself is not checked again here.
        If cmbPessoa.EditValue = 1 Then
            If fraCPF.Text = "CPF inválido" Then
                mensagem("Atenção!", "CPF inválido.")
                txtCPF.Focus()
                Exit Sub
            End If
        Else
            If fraCNPJ.Text = "CNPJ inválido" Then
                mensagem("Atenção!", "CNPJ inválido.")
                txtCNPJ.Focus()
                Exit Sub
            End If
        End If
        Dim wn_linha As Integer
        ' On insert a blank row is appended and its index is the last one; on edit the grid's
        ' selected row is overwritten.
        If stSinistro.operacaoterceiro = "I" Then
            'popular as linhas do terceiro
            frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_terceiro").Rows.Add()
            wn_linha = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_terceiro").Rows.Count - 1
        Else
            wn_linha = wn_linhadev(frmSinistroProcesso.GridView2)
        End If
        With frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_terceiro").Rows(wn_linha)
            .Item("cod_status") = cmbStatus.EditValue
            .Item("infoseguradora") = optSeguradora.EditValue
            ' Optional references get DBNull when not chosen, so a row edited back to "none" loses
            ' its old codes.
            If optSeguradora.EditValue Then
                .Item("cod_seguradora") = cmbSeguradora.EditValue
            Else
                .Item("cod_seguradora") = DBNull.Value
            End If
            If wl_oficina Then
                .Item("informaoficina") = True
                .Item("cod_tipooficina") = wn_tipooficina
                .Item("cod_clioficina") = wn_codoficina
            Else
                .Item("informaoficina") = False
                .Item("cod_tipooficina") = DBNull.Value
                .Item("cod_clioficina") = DBNull.Value
            End If

            .Item("nome") = txtNome.Text
            .Item("veiculo") = txtVeiculo.Text
            .Item("fones") = txtFones.Text
            .Item("cod_cor") = cmbCor.EditValue
            .Item("placa") = txtPlaca.Text
            .Item("descricao") = txtDescricao.Text
            .Item("danos") = txtDanos.Text
            .Item("naviso") = txtAviso.Text

            .Item("codpessoa") = cmbPessoa.EditValue
            ' Only the document that matches the person type is kept; the other is stored as an
            ' empty string.
            If cmbPessoa.EditValue = 1 Then
                .Item("cpf") = txtCPF.Text
                .Item("cnpj") = ""
            Else
                .Item("cpf") = ""
                .Item("cnpj") = txtCNPJ.Text
            End If
            ' AcceptChanges leaves the row Unchanged, so its RowState does not mark it as added or
            ' modified.
            .AcceptChanges()
        End With

        ' Disposing closes the form; the process form reads the updated table.
        Me.Dispose()
    End Sub

    Private Sub txtCPF_LostFocus(sender As Object, e As EventArgs) Handles txtCPF.LostFocus
        ' Skipped during Load so that filling the field does not trigger validation.
        If wl_primeira Then Exit Sub
        lost_focus_cpf()
    End Sub

    Private Sub txtCNPJ_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ.LostFocus
        If wl_primeira Then Exit Sub
        lost_focus_cnpj()
    End Sub

    ''' <summary>
    ''' Text that is blank, or that is only the mask's literals, counts as empty and resets the
    ''' field. Otherwise Valida_CPF decides between red with " inválido" appended to the regional
    ''' label and the normal look. Always returns True.
    ''' </summary>
    Function lost_focus_cpf()
        If Trim(txtCPF.Text) <> "" And Trim(txtCPF.Text) <> ".   .   -" Then
            If Not Valida_CPF(txtCPF.Text) Then
                fraCPF.Text = stRegiao.literal_cpf & " inválido"
                txtCPF.Properties.Appearance.BackColor = Color.Red
                txtCPF.Properties.Appearance.ForeColor = Color.White
            Else
                fraCPF.Text = stRegiao.literal_cpf
                txtCPF.Properties.Appearance.BackColor = Color.Transparent
                txtCPF.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCPF.Text = stRegiao.literal_cpf
            txtCPF.Properties.Appearance.BackColor = Color.Transparent
            txtCPF.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function

    Function lost_focus_cnpj()
        ' Same rules as lost_focus_cpf, using the CNPJ mask literals, Valida_CNPJ and the regional
        ' CNPJ label.
        If Trim(txtCNPJ.Text) <> "" And Trim(txtCNPJ.Text) <> ".   .   /    -" Then
            If Not Valida_CNPJ(txtCNPJ.Text) Then
                fraCNPJ.Text = stRegiao.literal_cnpj & " inválido"
                txtCNPJ.Properties.Appearance.BackColor = Color.Red
                txtCNPJ.Properties.Appearance.ForeColor = Color.White
            Else
                fraCNPJ.Text = stRegiao.literal_cnpj
                txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
                txtCNPJ.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCNPJ.Text = stRegiao.literal_cnpj
            txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
            txtCNPJ.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without touching the dataset; on insert no row has been added yet.
        Me.Dispose()
    End Sub
End Class
