''' <summary>
''' Edit dialog for one producer record in frmProdutores.tbProdutores. Load fills the controls with
''' defaults when stVar.codigo is 0, or otherwise from the row at the grid's current position in
''' frmProdutores. Confirm validates through consiste_campos, asks the user, and sends every field
''' to frmProdutores_IncluirAlterar, either through webservicelocal or through a SOAP client. It
''' then copies the saved values into the local table and sets stVar.confirma. The wl_primeira field
''' is True only while Load runs, so the combo and lost-focus handlers do nothing while the controls
''' are being filled.
''' </summary>
Public Class frmProdutoresManutencao
    ' Funcao      = Produtores
    Private wl_primeira As Boolean

    Private Sub frmProdutoresManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Raised before any control is set so the EditValueChanged and LostFocus handlers skip
        ' their work while values are loaded.
        wl_primeira = True

        ' The three frames start visible; only a row with corretora = 1 hides them below.
        fraEmailUsuario.Visible = True
        fraFone.Visible = True
        fraConfigSMTP.Visible = True

        ' The lookup lists come from tables held by frmProdutores, so that form must have filled
        ' tbBanco, tbPessoa and tbTipochavepix before this dialog loads.
        AbancoBindingSource.DataSource = frmProdutores.tbBanco
        ApessoaBindingSource.DataSource = frmProdutores.tbPessoa
        ProdutorestipopixBindingSource.DataSource = frmProdutores.tbTipochavepix

        ' A codigo of 0 means a new producer, so the controls get defaults instead of a row's
        ' values.
        If stVar.codigo = 0 Then

            txtNome.Text = ""
            txtNomeCompleto.Text = ""
            txtEmail.Text = ""
            txtFones.Text = ""
            txtObs.Text = ""
            calRateio.Value = 0
            optRateioPL.EditValue = False
            txtNomeEmail.Text = ""
            txtDoc.Text = ""
            txtSMTP.Text = ""
            ' 587 is the default port, used both here and for corretora rows.
            spPorta.Value = 587
            txtSenha.Text = ""
            chkSSL.Checked = False
            txtUsuarioAlternativo.Text = ""

            txtFavorecido.Text = ""
            ' -1 is the "no bank" value; cmdConfirma_Click turns it back into DBNull when writing
            ' the row.
            cmbBanco1.EditValue = -1
            txtAgencia1.Text = ""
            txtConta1.Text = ""
            ' 1 selects the CPF field; posiciona_frame_pessoa1 shows the matching frame at the end
            ' of Load.
            cmbPessoa1.EditValue = 1
            txtCPF1.Text = ""
            txtCNPJ1.Text = ""
            ' A pix type of 0 means none, which lets consiste_campos skip the pix key check.
            cmbcodtipopix.EditValue = 0
            txtchavepix.Text = ""


        Else

            ' The row index comes from wn_linhadev on frmProdutores.GridView1; cmdConfirma_Click
            ' uses the same lookup to write the edited values back.
            With frmProdutores.tbProdutores.Rows(wn_linhadev(frmProdutores.GridView1))
                txtNome.Text = .Item("nome")
                txtNomeCompleto.Text = .Item("nomecompleto")

                txtObs.Text = .Item("obs")
                calRateio.Value = .Item("comissao")
                optRateioPL.EditValue = .Item("rateiopl")

                ' For a corretora row the email, phone and SMTP frames are hidden and their fields
                ' blanked, so a later save sends and stores these blank values and port 587.
                If .Item("corretora") = 1 Then
                    fraEmailUsuario.Visible = False
                    fraFone.Visible = False
                    fraConfigSMTP.Visible = False
                    txtEmail.Text = ""
                    txtFones.Text = ""
                    txtSMTP.Text = ""
                    spPorta.Value = 587
                    txtSenha.Text = ""
                    chkSSL.Checked = False
                Else

                    txtEmail.Text = .Item("email")
                    txtFones.Text = .Item("fones")
                    ' SMTP host and password are trimmed on load; consiste_campos trims them again
                    ' before saving.
                    txtSMTP.Text = Trim(.Item("smtp"))
                    spPorta.Value = .Item("porta")
                    txtSenha.Text = Trim(.Item("senha"))
                    chkSSL.Checked = .Item("chkssl")

                End If

                ' The following columns may be DBNull and fall back to an empty text, or to -1 for
                ' the bank.
                If IsDBNull(.Item("nomeemail")) Then
                    txtNomeEmail.Text = ""
                Else
                    txtNomeEmail.Text = .Item("nomeemail")

                End If
                txtDoc.Text = .Item("docrecibo")
                txtUsuarioAlternativo.Text = .Item("usuarioalternativo")

                If IsDBNull(.Item("favorecido")) Then
                    txtFavorecido.Text = ""
                Else
                    txtFavorecido.Text = .Item("favorecido")
                End If

                If IsDBNull(.Item("cod_banco")) Then
                    cmbBanco1.EditValue = -1
                Else
                    cmbBanco1.EditValue = .Item("cod_banco")

                End If

                If IsDBNull(.Item("agencia")) Then
                    txtAgencia1.Text = ""
                Else
                    txtAgencia1.Text = .Item("agencia")

                End If

                If IsDBNull(.Item("conta")) Then
                    txtConta1.Text = ""
                Else
                    txtConta1.Text = .Item("conta")

                End If

                ' When cod_pessoa is null the row opens as CPF (1); when cpfcnpj is null the
                ' document is empty.
                Dim cod_pessoa As Integer = 1
                Dim cpfcnpj As String = ""
                If Not IsDBNull(.Item("cod_pessoa")) Then
                    cod_pessoa = .Item("cod_pessoa")
                End If
                If Not IsDBNull(.Item("cpfcnpj")) Then
                    cpfcnpj = .Item("cpfcnpj")
                End If

                cmbPessoa1.EditValue = cod_pessoa
                ' One cpfcnpj column feeds both fields. For example, cod_pessoa 2 with
                ' "12345678000199" fills txtCNPJ1 and clears txtCPF1.
                If cod_pessoa = 1 Then
                    txtCPF1.Text = cpfcnpj
                    txtCNPJ1.Text = ""
                Else
                    txtCPF1.Text = ""
                    txtCNPJ1.Text = cpfcnpj
                End If

                cmbcodtipopix.EditValue = .Item("cod_tipopix")
                txtchavepix.Text = .Item("chavepix")


            End With

        End If
        ' Called directly because the EditValueChanged handler ignored the combo changes made
        ' while wl_primeira was True.
        posiciona_frame_pessoa1()
        ' From here on, combo changes and lost focus on the CPF/CNPJ fields run their handlers.
        wl_primeira = False
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Validation trims the fields in place, so the trimmed text is what gets sent and stored.
        If consiste_campos() = False Then
            Exit Sub
        End If
        If confirma("Salvar", "Pode salvar produtor ?", False) = False Then
            Exit Sub
        End If

        ' Only the document for the selected person type is sent; the text in the hidden field is
        ' ignored.
        Dim cpfcnpj As String
        If cmbPessoa1.EditValue = 1 Then
            cpfcnpj = txtCPF1.Text
        Else
            cpfcnpj = txtCNPJ1.Text
        End If

        ' Set to False by any exception from the service call, whichever route is used.
        Dim wl_retorno As Boolean = True
        Dim tb As DataTable = New DataTable

        ' An access type of "D" calls webservicelocal; any other value goes through a SOAP client.
        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                tb = webservicelocal.frmProdutores_IncluirAlterar(wc_wregcliente, stVar.codigo, txtNome.Text, txtNomeCompleto.Text, txtEmail.Text, txtFones.Text, txtObs.Text, calRateio.Value, txtNomeEmail.Text, txtDoc.Text, txtSMTP.Text, spPorta.Value, txtSenha.Text, chkSSL.Checked, optRateioPL.EditValue, txtUsuarioAlternativo.Text, txtFavorecido.Text, cmbPessoa1.EditValue, cpfcnpj, cmbBanco1.EditValue, txtAgencia1.Text, txtConta1.Text, cmbcodtipopix.EditValue, txtchavepix.Text)

            Catch ex As Exception
                wl_retorno = False
            Finally
                ' The waiting indicator is closed whether the call succeeded or threw.
                fechar_aguardando()
            End Try

        Else

            Try

                exibir_aguardando()
                Dim oWS As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                ' The client used for the call is the one returned by criar_obj_web(0).
                oWS = criar_obj_web(0)
                tb = oWS.frmProdutores_IncluirAlterar(wc_wregcliente, stVar.codigo, txtNome.Text, txtNomeCompleto.Text, txtEmail.Text, txtFones.Text, txtObs.Text, calRateio.Value, txtNomeEmail.Text, txtDoc.Text, txtSMTP.Text, spPorta.Value, txtSenha.Text, chkSSL.Checked, optRateioPL.EditValue, txtUsuarioAlternativo.Text, txtFavorecido.Text, cmbPessoa1.EditValue, cpfcnpj, cmbBanco1.EditValue, txtAgencia1.Text, txtConta1.Text, cmbcodtipopix.EditValue, txtchavepix.Text)

            Catch ex As Exception
                wl_retorno = False

            Finally
                fechar_aguardando()
            End Try

        End If

        ' On a failed call the local table is left unchanged and the dialog stays open.
        If Not wl_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a first row whose vf column reports success and whose mensagem
        ' column holds the error text. When vf is False the message is shown and nothing is
        ' written locally.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' A new producer gets a row appended at the end of tbProdutores. Its codprod comes from
        ' the codigo column returned by the service, and corretora 0, cod_status True and
        ' cod_padrao 0 are set locally.
        If stVar.codigo = 0 Then

            frmProdutores.tbProdutores.Rows.Add()
            With frmProdutores.tbProdutores.Rows(frmProdutores.tbProdutores.Rows.Count - 1)
                .Item("nome") = txtNome.Text
                .Item("nomecompleto") = txtNomeCompleto.Text
                .Item("email") = txtEmail.Text
                .Item("fones") = txtFones.Text
                .Item("obs") = txtObs.Text
                .Item("codprod") = tb.Rows(0).Item("codigo")
                .Item("corretora") = 0
                .Item("comissao") = calRateio.Value
                .Item("rateiopl") = optRateioPL.EditValue
                .Item("nomeemail") = txtNomeEmail.Text
                .Item("docrecibo") = txtDoc.Text
                .Item("cod_status") = True
                .Item("smtp") = txtSMTP.Text
                .Item("porta") = spPorta.Value
                .Item("senha") = txtSenha.Text
                .Item("chkssl") = chkSSL.Checked
                .Item("cod_padrao") = 0
                .Item("usuarioalternativo") = txtUsuarioAlternativo.Text
                .Item("favorecido") = txtFavorecido.Text
                .Item("cod_pessoa") = cmbPessoa1.EditValue
                If cmbPessoa1.EditValue = 1 Then
                    .Item("cpfcnpj") = txtCPF1.Text
                Else
                    .Item("cpfcnpj") = txtCNPJ1.Text
                End If
                ' Converts the -1 "no bank" value back to DBNull, so a row with no bank
                ' round-trips through Load unchanged.
                .Item("cod_banco") = IIf(cmbBanco1.EditValue = -1, DBNull.Value, cmbBanco1.EditValue)
                .Item("agencia") = txtAgencia1.Text
                .Item("conta") = txtConta1.Text
                .Item("cod_tipopix") = cmbcodtipopix.EditValue
                .Item("chavepix") = txtchavepix.Text

            End With

        Else
            ' The row is found again through the grid, so the values go to the row the grid points
            ' to now. An edit leaves codprod, corretora, cod_status and cod_padrao as they were.
            With frmProdutores.tbProdutores.Rows(wn_linhadev(frmProdutores.GridView1))
                .Item("nome") = txtNome.Text
                .Item("nomecompleto") = txtNomeCompleto.Text
                .Item("email") = txtEmail.Text
                .Item("fones") = txtFones.Text
                .Item("obs") = txtObs.Text
                .Item("comissao") = calRateio.Value
                .Item("rateiopl") = optRateioPL.EditValue
                .Item("nomeemail") = txtNomeEmail.Text
                .Item("docrecibo") = txtDoc.Text
                .Item("smtp") = txtSMTP.Text
                .Item("porta") = spPorta.Value
                .Item("senha") = txtSenha.Text
                .Item("chkssl") = chkSSL.Checked
                .Item("usuarioalternativo") = txtUsuarioAlternativo.Text
                .Item("favorecido") = txtFavorecido.Text
                .Item("cod_pessoa") = cmbPessoa1.EditValue
                If cmbPessoa1.EditValue = 1 Then
                    .Item("cpfcnpj") = txtCPF1.Text
                Else
                    .Item("cpfcnpj") = txtCNPJ1.Text
                End If
                .Item("cod_banco") = IIf(cmbBanco1.EditValue = -1, DBNull.Value, cmbBanco1.EditValue)
                .Item("agencia") = txtAgencia1.Text
                .Item("conta") = txtConta1.Text
                .Item("cod_tipopix") = cmbcodtipopix.EditValue
                .Item("chavepix") = txtchavepix.Text

            End With

        End If

        ' Rows are marked unchanged because the server already holds these values.
        frmProdutores.tbProdutores.AcceptChanges()

        ' Tells the calling form that a save happened; cancelling leaves this flag untouched.
        stVar.confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Trims most text fields in place (not txtNomeEmail, txtDoc or txtUsuarioAlternativo), then
    ''' checks the rules in order. On the first failure it shows a message, focuses that control and
    ''' returns False.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        txtNome.Text = Trim(txtNome.Text)
        txtNomeCompleto.Text = Trim(txtNomeCompleto.Text)
        txtEmail.Text = Trim(txtEmail.Text)
        txtFones.Text = Trim(txtFones.Text)
        txtObs.Text = Trim(txtObs.Text)

        txtSMTP.Text = Trim(txtSMTP.Text)
        txtSenha.Text = Trim(txtSenha.Text)
        txtFavorecido.Text = Trim(txtFavorecido.Text)
        txtCPF1.Text = Trim(txtCPF1.Text)
        txtCNPJ1.Text = Trim(txtCNPJ1.Text)
        txtAgencia1.Text = Trim(txtAgencia1.Text)
        txtConta1.Text = Trim(txtConta1.Text)
        txtchavepix.Text = Trim(txtchavepix.Text)


        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do produtor.")
            txtNome.Focus()
            Return False
        End If
        If txtNomeCompleto.Text = "" Then
            mensagem("Atenção!", "Informe o nome completo do produtor.")
            txtNomeCompleto.Focus()
            Return False
        End If

        ' Only an upper bound is enforced: 100 passes, 100.5 fails, and 0 is accepted.
        If calRateio.Value > 100 Then
            mensagem("Atenção!", "Valor máximo para rateio padrão é de 100%.")
            calRateio.Focus()
            Return False
        End If

        ' The pix key is required only when a pix type other than 0 is chosen.
        If cmbcodtipopix.EditValue <> 0 Then
            If txtchavepix.Text = "" Then
                mensagem("Atenção!", "Informe a Chave Pix.")
                txtchavepix.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub cmbPessoa1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa1.EditValueChanged
        ' Ignored during Load; Load calls posiciona_frame_pessoa1 itself once the values are set.
        If wl_primeira Then
            Exit Sub
        End If
        posiciona_frame_pessoa1()
    End Sub

    ''' <summary>
    ''' A value of 1 shows the CPF frame; any other value shows the CNPJ frame. The return value is
    ''' always True.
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
        ' Skipped during Load, so loaded documents are not coloured until the user leaves the
        ' field.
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
    ''' Marks the CPF field red with an " inválido" caption when Valida_CPF rejects it. Empty text,
    ''' or text equal to the punctuation-only literal, is treated as blank and reset to normal
    ''' colours. Saving is not blocked, because consiste_campos does not check the CPF.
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
    ''' Same logic as lost_focus_cpf1, using Valida_CNPJ, the CNPJ literal and the CNPJ caption; an
    ''' invalid CNPJ does not stop saving either.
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
    ''' Closing after confirmation leaves tbProdutores and stVar.confirma untouched.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If confirma("Sair", "Pode sair sem salvar ?", True) Then

            Me.Dispose()
        End If
    End Sub
End Class
