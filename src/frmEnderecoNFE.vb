''' <summary>
''' Edits one prestador ("P") or tomador ("T") record: name, CPF or CNPJ, and address, plus the
''' emission city, last receipt number and RPS series for prestadores. On load it fetches the
''' address-type, state and person-type lists. It then either blanks the fields for an insert or
''' copies the row selected in the parent form's grid for an update. Confirming validates the fields
''' and sends a one-row table to PrestadorTomador_Manutencao. When the server reports success, it
''' writes the same values into the parent form's table so its grid shows them without a reload. The
''' wl_primeira flag stays True throughout Load so the focus and lookup handlers ignore values the
''' form sets itself.
''' </summary>
Public Class frmEnderecoNFE
    ''' <summary>
    ''' These tables are replaced whole by carrega_dataset, not filled in place, so the binding
    ''' sources are pointed at the new instances there after each load.
    ''' </summary>
    Dim tbAEndereco As New DataTable
    Dim tbAEstado As New DataTable
    Dim tbAPessoa As New DataTable
    Dim wl_primeira As Boolean

    ''' <summary>
    ''' Shown fires after Load has finished, so focus lands on the name field only once the form is
    ''' visible and filled.
    ''' </summary>
    Private Sub frmEnderecoNFE_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtRazao.Focus()
    End Sub

    Private Sub frmEnderecoNFE_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wl_primeira = True

        '    Formatações -----------------------------------------------------------------------------------------------------
        texto_frameEstado(fraEstado)
        mascara_cpf_cnpj(txtCPF)
        mascara_cpf_cnpj(txtCNPJ)
        texto_frameCNPJ(fraCNPJ)

        ' With region code 2 the CEP lookup button is hidden and the field becomes unmasked free
        ' text of up to 9 characters, captioned "Cod.Postal".
        If stRegiao.codigo = 2 Then
            cmdBuscaCEP.Visible = False
            txtCEP.Properties.Mask.EditMask = ""
            txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            txtCEP.Properties.MaxLength = 9
            fraCEP.Text = "Cod.Postal"
        End If

        ' The mode in descricao decides the caption and whether the prestador-only frame is shown;
        ' any other value leaves both as designed.
        Select Case stVar.descricao
            Case "P" : Me.Text = "Prestador" : fraDetalhePrestador.Visible = True
            Case "T" : Me.Text = "Tomador" : fraDetalhePrestador.Visible = False
        End Select

        '    CARREGA DATASET --------------------------------------------------------------------------------------------------
        If Not carrega_dataset() Then
            ' If the lists cannot be loaded, the form disposes itself from inside Load, so none of
            ' the field setup below runs.
            Me.Dispose()
        Else
            carrega_combo_tipo_logradouro(cmbTipoLogradouro)
            ' "I" means insert: fields are blanked and defaults set. Any other operation loads the
            ' parent grid's selected row, located through wn_linhadev.
            If wc_operacao = "I" Then
                ' wl_primeira is still True, so EditValueChanged ignores this change, which is why
                ' the CPF/CNPJ frames are toggled by hand just below.
                LookUpEdit1.EditValue = 2
                LookUpEdit1.Enabled = True
                fraCNPJ.Visible = True
                fraCPF.Visible = False
                txtRazao.Text = ""
                txtCNPJ.Text = ""
                If stRegiao.codigo = 2 Then
                    ' carrega_dataset has already rejected an empty state table, so row 0 exists;
                    ' it is the first state in the sigla order requested.
                    cmbEstado.EditValue = tbAEstado.Rows(0).Item("sigla")
                Else
                    cmbEstado.EditValue = "SP"
                End If
                cmbTipoLogradouro.Text = "RUA"
                txtCEP.Text = ""
                txtLogradouro.Text = ""
                txtNumero.Text = ""
                txtComplemento.Text = ""
                txtBairro.Text = ""
                txtCidade.Text = ""
                txtCidadeEmissao.Text = ""
                spUltimo.Value = 0
                txtSerie.Text = ""
            Else
                Select Case stVar.descricao
                    Case "P" : inicializa_update(frmNFE_Prestadores.tbPrestadores.Rows(wn_linhadev(frmNFE_Prestadores.GridView1)))
                    Case "T" : inicializa_update(frmNFE_Tomadores.tbTomadores.Rows(wn_linhadev(frmNFE_Tomadores.GridView1)))
                End Select
            End If
        End If

        wl_primeira = False

    End Sub

    ''' <summary>
    ''' Copies a parent-grid row into the controls, using the same column names that
    ''' acerta_forma_chamada writes back. Prestador-only columns are read only in "P" mode.
    ''' cod_pessoa 1 shows the CPF frame and any other value the CNPJ frame, matching
    ''' LookUpEdit1_EditValueChanged, which is muted during Load.
    ''' </summary>
    Function inicializa_update(tbForm As DataRow) As Boolean
        With tbForm
            txtRazao.Text = .Item("razao")
            LookUpEdit1.EditValue = .Item("cod_pessoa")
            txtCNPJ.Text = .Item("cnpj")
            txtCPF.Text = .Item("cpf")
            cmbEstado.EditValue = .Item("estado")
            cmbTipoLogradouro.Text = .Item("tipologradouro")
            txtCEP.Text = .Item("cep")
            txtLogradouro.Text = .Item("logradouro")
            txtNumero.Text = .Item("numero")
            txtComplemento.Text = .Item("complemento")
            txtBairro.Text = .Item("bairro")
            txtCidade.Text = .Item("cidade")
            If stVar.descricao = "P" Then
                txtCidadeEmissao.Text = .Item("cidade_emissao")
                spUltimo.Value = .Item("ultimo_recibo")
                txtSerie.Text = .Item("serie")
            End If
            If .Item("cod_pessoa") = 1 Then
                fraCPF.Visible = True
                fraCNPJ.Visible = False
            Else
                fraCPF.Visible = False
                fraCNPJ.Visible = True
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Returns True only when the address-type and state lists both arrive non-empty and are bound
    ''' to their binding sources; otherwise it shows an error and returns False.
    ''' </summary>
    Function carrega_dataset()
        tbAEndereco.Rows.Clear()
        tbAEstado.Rows.Clear()
        tbAPessoa.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls the local service object directly; any other type goes through
            ' the SOAP client, with the same three table requests.
            If wc_tipoacesso = "D" Then
                tbAEndereco = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_endereco", "descricao", "")
                tbAEstado = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_estado", "sigla", "")
                tbAPessoa = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "codigo", "")
            Else
                Dim objwebRensaRa As New webSyteLio.ServiceSoapClient
                ' The client built on the line above is discarded in favour of the one
                ' criar_obj_web configures.
                objwebRensaRa = criar_obj_web(0)
                tbAEndereco = objwebRensaRa.carrega_cadastro_padrao(wc_wregcliente, "a_endereco", "descricao", "")
                tbAEstado = objwebRensaRa.carrega_cadastro_padrao(wc_wregcliente, "a_estado", "sigla", "")
                tbAPessoa = objwebRensaRa.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "codigo", "")
            End If
            fechar_aguardando()
            ' Only the address-type and state lists are required; an empty person-type list still
            ' passes.
            If tb_Vazia(tbAEndereco) Or tb_Vazia(tbAEstado) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AenderecoBindingSource.DataSource = tbAEndereco
            AestadoBindingSource.DataSource = tbAEstado
            ApessoaBindingSource.DataSource = tbAPessoa

            Return True
        Catch ex As Exception
            ' Any exception from either service path is reported with its message and turns into a
            ' False result, which makes Load dispose the form.
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs validation, then a yes/no confirmation, then the server call; each step can stop the
    ''' save with the form left open and the input kept.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not consiste_campos() Then Exit Sub

        If Not confirma("Salvar", "Pode salvar ?", True) Then Exit Sub

        ' The column set and names form the payload PrestadorTomador_Manutencao receives, with
        ' exactly one row.
        Dim wd_envio As New DataTable("envio")
        wd_envio.Columns.Add("prestador_tomador", GetType(String))
        wd_envio.Columns.Add("cnpj", GetType(String))
        wd_envio.Columns.Add("razao", GetType(String))
        wd_envio.Columns.Add("tipologradouro", GetType(String))
        wd_envio.Columns.Add("logradouro", GetType(String))
        wd_envio.Columns.Add("numero", GetType(String))
        wd_envio.Columns.Add("complemento", GetType(String))
        wd_envio.Columns.Add("bairro", GetType(String))
        wd_envio.Columns.Add("cidade", GetType(String))
        wd_envio.Columns.Add("estado", GetType(String))
        wd_envio.Columns.Add("cep", GetType(String))
        wd_envio.Columns.Add("cidade_emissao", GetType(String))
        wd_envio.Columns.Add("ultimo_recibo", GetType(Integer))
        wd_envio.Columns.Add("serie", GetType(String))
        wd_envio.Columns.Add("cod_pessoa", GetType(Integer))
        wd_envio.Columns.Add("cpf", GetType(String))

        wd_envio.Rows.Add()

        With wd_envio.Rows(0)
            wd_envio.Rows(0).Item("prestador_tomador") = stVar.descricao
            ' Value 2 sends the CNPJ and blanks the CPF; any other value does the reverse, so only
            ' one document number is sent.
            If LookUpEdit1.EditValue = 2 Then
                wd_envio.Rows(0).Item("cnpj") = txtCNPJ.Text
                wd_envio.Rows(0).Item("cpf") = ""
            Else
                wd_envio.Rows(0).Item("cpf") = txtCPF.Text
                wd_envio.Rows(0).Item("cnpj") = ""
            End If
            wd_envio.Rows(0).Item("razao") = Trim(txtRazao.Text)
            wd_envio.Rows(0).Item("tipologradouro") = Trim(cmbTipoLogradouro.Text)
            wd_envio.Rows(0).Item("logradouro") = Trim(txtLogradouro.Text)
            wd_envio.Rows(0).Item("numero") = Trim(txtNumero.Text)
            wd_envio.Rows(0).Item("complemento") = Trim(txtComplemento.Text)
            wd_envio.Rows(0).Item("bairro") = Trim(txtBairro.Text)
            wd_envio.Rows(0).Item("cidade") = Trim(txtCidade.Text)
            ' The server receives the state's displayed text, while acerta_forma_chamada stores
            ' cmbEstado.EditValue in the local row.
            wd_envio.Rows(0).Item("estado") = Trim(cmbEstado.Text)
            wd_envio.Rows(0).Item("cep") = Trim(txtCEP.Text)
            wd_envio.Rows(0).Item("cidade_emissao") = Trim(txtCidadeEmissao.Text)
            wd_envio.Rows(0).Item("ultimo_recibo") = spUltimo.Value
            wd_envio.Rows(0).Item("serie") = Trim(txtSerie.Text)

            wd_envio.Rows(0).Item("cod_pessoa") = LookUpEdit1.EditValue
        End With

        Dim wl_conexao As Boolean = True
        Dim wd_historico As New DataTable
        ' The key stays 0 for an insert; for an update it is the chave of the parent grid's
        ' selected row, read at save time.
        Dim wn_chave As Integer = 0
        If wc_operacao = "A" Then
            Select Case stVar.descricao
                Case "P" : wn_chave = frmNFE_Prestadores.tbPrestadores.Rows(wn_linhadev(frmNFE_Prestadores.GridView1))("chave")
                Case "T" : wn_chave = frmNFE_Tomadores.tbTomadores.Rows(wn_linhadev(frmNFE_Tomadores.GridView1))("chave")
            End Select
        End If
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wd_historico = webservicelocal.PrestadorTomador_Manutencao(wc_wregcliente, wn_chave, wd_envio)
            Catch ex As Exception
                ' Any exception during the call is reduced to this flag and reported below as a
                ' generic connection failure; the Finally block closes the waiting indicator on
                ' both paths.
                wl_conexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objwebRensaRa As New webSyteLio.ServiceSoapClient
                objwebRensaRa = criar_obj_web(0)
                wd_historico = objwebRensaRa.PrestadorTomador_Manutencao(wc_wregcliente, wn_chave, wd_envio)
            Catch ex As Exception
                wl_conexao = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_conexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Row 0 of the server reply carries vf as the success flag and mensagem as the reason
        ' shown when it is False.
        If wd_historico.Rows(0).Item("vf") = False Then
            erro_comum(wd_historico.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Select Case stVar.descricao
            Case "P"
                ' An insert passes the new codigo returned by the server so the local row gets its
                ' key; an update passes the selected row index and a dummy 0.
                If wc_operacao = "I" Then
                    acerta_forma_chamada(frmNFE_Prestadores.tbPrestadores, 0, "P", "I", wd_historico.Rows(0).Item("codigo"))
                Else
                    acerta_forma_chamada(frmNFE_Prestadores.tbPrestadores, wn_linhadev(frmNFE_Prestadores.GridView1), "P", "A", 0)
                End If
            Case "T"
                If wc_operacao = "I" Then
                    acerta_forma_chamada(frmNFE_Tomadores.tbTomadores, 0, "T", "I", wd_historico.Rows(0).Item("codigo"))
                Else
                    acerta_forma_chamada(frmNFE_Tomadores.tbTomadores, wn_linhadev(frmNFE_Tomadores.GridView1), "T", "A", 0)
                End If
        End Select

        ' Closing only after the parent table is updated means the grid already shows the saved
        ' values when the form disappears.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the saved values into the parent form's table so its grid reflects the change without
    ''' fetching from the server again. Always returns True.
    ''' </summary>
    Function acerta_forma_chamada(tbTabela As DataTable, wn_linha As Integer, wc_tipo As String, wc_tipooperacao As String, wn_chaveinclusao As Integer) As Boolean
        If wc_tipooperacao = "I" Then
            tbTabela.Rows.Add()
            ' For insert the incoming index is ignored: with 5 existing rows, the new row lands at
            ' index 5.
            wn_linha = tbTabela.Rows.Count - 1
        End If

        With tbTabela.Rows(wn_linha)
            .Item("cnpj") = txtCNPJ.Text
            .Item("cod_pessoa") = LookUpEdit1.EditValue
            ' LookUpEdit1 value 1 keeps the CPF; any other value keeps the CNPJ, consistent with
            ' the payload built in cmdConfirma_Click.
            If LookUpEdit1.EditValue = 1 Then
                .Item("cnpj") = ""
                .Item("cpf") = txtCPF.Text
            Else
                .Item("cnpj") = txtCNPJ.Text
                .Item("cpf") = ""
            End If
            .Item("razao") = Trim(txtRazao.Text)
            .Item("tipologradouro") = Trim(cmbTipoLogradouro.Text)
            .Item("logradouro") = Trim(txtLogradouro.Text)
            .Item("numero") = Trim(txtNumero.Text)
            .Item("complemento") = Trim(txtComplemento.Text)
            .Item("bairro") = Trim(txtBairro.Text)
            .Item("cidade") = Trim(txtCidade.Text)
            .Item("estado") = cmbEstado.EditValue
            .Item("cep") = Trim(txtCEP.Text)
            ' Prestador-only columns are written only in "P" mode, so a tomador table need not
            ' have them.
            If wc_tipo = "P" Then
                .Item("cidade_emissao") = Trim(txtCidadeEmissao.Text)
                .Item("ultimo_recibo") = spUltimo.Value
                .Item("serie") = Trim(txtSerie.Text)
            End If
            ' The key is set only on insert; an update keeps the row's existing chave.
            If wc_tipooperacao = "I" Then
                .Item("chave") = wn_chaveinclusao
            End If
            ' The server has already stored the data, so the rows are marked Unchanged and the
            ' table holds no pending edits.
            tbTabela.AcceptChanges()
        End With

        Return True

    End Function

    ''' <summary>
    ''' Checks fields in screen order and stops at the first problem, showing a message and focusing
    ''' that field. Prestador-only fields are required only in "P" mode.
    ''' </summary>
    Function consiste_campos() As Boolean

        If Trim(txtRazao.Text) = "" Then
            mensagem("Atenção!", "Informe a Razão Social.")
            txtRazao.Focus()
            Return False
        End If

        If LookUpEdit1.EditValue = 2 Then
            If Trim(txtCNPJ.Text) = "" Then
                mensagem("Atenção!", "Informe o CNPJ.")
                txtCNPJ.Focus()
                Return False
            End If

            ' Validity comes from the frame caption that lost_focus_cnpj sets. This test matches
            ' only when that caption reads exactly "CNPJ inválido".
            If fraCNPJ.Text = "CNPJ inválido" Then
                mensagem("Atenção!", "CNPJ inválido.")
                txtCNPJ.Focus()
                Return False
            End If
        Else

            If Trim(txtCPF.Text) = "" Then
                mensagem("Atenção!", "Informe o CPF.")
                txtCPF.Focus()
                Return False
            End If

            If fraCPF.Text = "CPF inválido" Then
                mensagem("Atenção!", "CPF inválido.")
                txtCPF.Focus()
                Return False
            End If
        End If

        ' Unlike the other checks, the CEP text is compared without trimming.
        If txtCEP.Text = "" Then
            mensagem("Atenção!", "Informe o CEP.")
            txtCEP.Focus()
            Return False
        End If

        If Trim(txtLogradouro.Text) = "" Then
            mensagem("Atenção!", "Informe o Logradouro.")
            txtLogradouro.Focus()
            Return False
        End If

        If Trim(txtNumero.Text) = "" Then
            mensagem("Atenção!", "Informe o Número.")
            txtNumero.Focus()
            Return False
        End If

        If Trim(txtBairro.Text) = "" Then
            mensagem("Atenção!", "Informe o Bairro.")
            txtBairro.Focus()
            Return False
        End If

        If Trim(txtCidade.Text) = "" Then
            mensagem("Atenção!", "Informe a Cidade.")
            txtCidade.Focus()
            Return False
        End If

        If stVar.descricao = "P" Then
            If Trim(txtCidadeEmissao.Text) = "" Then
                mensagem("Atenção!", "Informe a Cidade de Emissão.")
                txtCidadeEmissao.Focus()
                Return False
            End If

            If Trim(txtSerie.Text) = "" Then
                mensagem("Atenção!", "Informe a Série do RPS.")
                txtSerie.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Disposes without saving, so the parent table and server data stay as they were.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdBuscaCEP_Click(sender As Object, e As EventArgs) Handles cmdBuscaCEP.Click
        ' With the mask the text reads like 12345-678, so the dash is dropped and fewer than 8
        ' digits means the code is incomplete.
        If Len(Trim(txtCEP.Text.Replace("-", ""))) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If

        ' Clearing first stops a previous lookup's row from being read if this search returns
        ' nothing.
        DsComunicacao.completa_cep.Rows.Clear()
        popular_tabela_cep(txtCEP.Text, 1, DsComunicacao.completa_cep)

        If DsComunicacao.completa_cep.Count = 0 Then
            mensagem("Atenção", "CEP não encontrado.")
            txtCEP.Focus()
            Exit Sub
        End If

        With DsComunicacao.completa_cep.Rows(0)
            ' Values are cut to 10, 60 or 40 characters and uppercased; a 45-character city, for
            ' example, keeps only its first 40 characters.
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")
            If stVar.descricao = "P" Then
                ' For a prestador the found city also fills the emission city, which the user can
                ' still change.
                txtCidadeEmissao.Text = UCase(Mid(.Item("cidade"), 1, 40))
            End If
        End With

        txtNumero.Focus()
    End Sub

    Private Sub txtCPF_LostFocus(sender As Object, e As EventArgs) Handles txtCPF.LostFocus
        ' Skipped during Load so filling a saved record does not trigger validation colouring.
        If wl_primeira Then Exit Sub
        lost_focus_cpf()
    End Sub

    Function lost_focus_cpf()
        ' The dotted text is the mask with no digits typed, so it is treated the same as blank and
        ' restores the normal look.
        If Trim(txtCPF.Text) <> "" And Trim(txtCPF.Text) <> ".   .   -" Then
            If Not Valida_CPF(txtCPF.Text) Then
                ' Invalid input turns the field red with white text and sets a caption ending in "
                ' inválido", which consiste_campos then checks.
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

    Private Sub txtCNPJ_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ.LostFocus
        If wl_primeira Then Exit Sub
        lost_focus_cnpj()
    End Sub

    Function lost_focus_cnpj()
        ' Same scheme as lost_focus_cpf, with the CNPJ mask's empty pattern treated as blank.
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

    ''' <summary>
    ''' After Load, value 1 shows the CPF frame and any other value the CNPJ frame; the hidden field
    ''' keeps its text but is not saved.
    ''' </summary>
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        If wl_primeira Then Exit Sub
        If LookUpEdit1.EditValue = 1 Then
            fraCPF.Visible = True
            fraCNPJ.Visible = False
        Else
            fraCPF.Visible = False
            fraCNPJ.Visible = True
        End If

    End Sub

End Class
