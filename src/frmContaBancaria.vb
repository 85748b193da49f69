' Lets the user insert or edit one bank account (bank, branch, account, person type, CPF or CNPJ,
' notes) for the client or supplier screen named in wc_nomeformcontabancaria. On load it points
' the binding sources at that screen's a_pessoa and a_banco tables. It then either presets
' defaults when wc_operacao is "I" or copies the values of the screen's stContaLinha row. The
' person type in LookUpEdit1 decides which of the CPF and CNPJ frames is shown, and each number is
' checked on leaving its box, with the result kept in the frame caption. Confirm reads those
' captions, writes the fields back into stContaLinha and sets wl_confirma, while cancel just
' disposes the form.
Imports DevExpress.XtraEditors
Public Class frmContaBancaria

    ''' <summary>
    ''' True only while Load sets the data sources, so the EditValueChanged and LostFocus handlers
    ''' do nothing during that setup.
    ''' </summary>
    Dim wl_primeira As Boolean

    Private Sub frmContaBancaria_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wl_primeira = True

        Call mascara_cpf_cnpj(txtCPF)
        Call mascara_cpf_cnpj(txtCNPJ)

        Call texto_frameCPF(fraCPF)
        Call texto_frameCNPJ(fraCNPJ)

        ' Only the two screen names below are handled; any other value leaves both binding sources
        ' unset and the button caption unchanged.
        Select Case wc_nomeformcontabancaria
            Case "frmClientes"
                ApessoaBindingSource.DataSource = frmClientes.dsClienteWeb.Tables("a_pessoa")
                AbancoBindingSource.DataSource = frmClientes.dsClienteWeb.Tables("a_banco")
                SimpleButton1.Text = "Usar do Cliente"
            Case "frmFornecedorManutencao"
                ApessoaBindingSource.DataSource = frmFornecedorManutencao.dsFornecedorWeb.Tables("a_pessoa")
                AbancoBindingSource.DataSource = frmFornecedorManutencao.dsFornecedorWeb.Tables("a_banco")
                SimpleButton1.Text = "Usar do Fornecedor"
        End Select

        ' Cleared before the fields are filled, so the LookUpEdit1 change below may already
        ' reposition the frames; the call at the end of Load does it again either way.
        wl_primeira = False

        If wc_operacao = "I" Then

            Select Case wc_nomeformcontabancaria

                Case "frmClientes"
                    ' Preselects the first bank row, so a_banco must hold at least one row; person
                    ' type 1 (CPF frame) is the client default, 2 (CNPJ frame) the supplier
                    ' default.
                    LookUpEdit2.EditValue = frmClientes.dsClienteWeb.Tables("a_banco").Rows(0).Item("codigo")
                    LookUpEdit1.EditValue = 1

                Case "frmFornecedorManutencao"
                    LookUpEdit2.EditValue = frmFornecedorManutencao.dsFornecedorWeb.Tables("a_banco").Rows(0).Item("codigo")
                    LookUpEdit1.EditValue = 2

            End Select

            txtAgencia.Text = ""
            txtConta.Text = ""
            txtCPF.Text = ""
            txtCNPJ.Text = ""
            txtObs.Text = ""

        Else

            ' Editing copies the stored row; cpfcnpj goes into the CPF box only when codpessoa is
            ' 1, otherwise into the CNPJ box, so the other box stays empty.
            Select Case wc_nomeformcontabancaria

                Case "frmClientes"

                    With frmClientes

                        LookUpEdit2.EditValue = .stContaLinha("codbanco")
                        txtAgencia.Text = .stContaLinha("agencia")
                        txtConta.Text = .stContaLinha("conta")
                        LookUpEdit1.EditValue = .stContaLinha("codpessoa")

                        If .stContaLinha("codpessoa") = 1 Then
                            txtCPF.Text = .stContaLinha("cpfcnpj")
                            txtCNPJ.Text = ""
                        Else
                            txtCPF.Text = ""
                            txtCNPJ.Text = .stContaLinha("cpfcnpj")
                        End If
                        txtObs.Text = .stContaLinha("obs")

                    End With

                ' Same copy as the client branch, reading the supplier screen's stContaLinha
                ' instead.
                Case "frmFornecedorManutencao"

                    With frmFornecedorManutencao

                        LookUpEdit2.EditValue = .stContaLinha("codbanco")
                        txtAgencia.Text = .stContaLinha("agencia")
                        txtConta.Text = .stContaLinha("conta")
                        LookUpEdit1.EditValue = .stContaLinha("codpessoa")

                        If .stContaLinha("codpessoa") = 1 Then
                            txtCPF.Text = .stContaLinha("cpfcnpj")
                            txtCNPJ.Text = ""
                        Else
                            txtCPF.Text = ""
                            txtCNPJ.Text = .stContaLinha("cpfcnpj")
                        End If
                        txtObs.Text = .stContaLinha("obs")

                    End With

            End Select

        End If

        ' Sets frame visibility for both modes, since the EditValueChanged handler stayed silent
        ' while wl_primeira was True.
        Call posiciona_frame_pessoa()

    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        If wl_primeira Then Exit Sub
        Call posiciona_frame_pessoa()
    End Sub

    ''' <summary>
    ''' Shows the CPF frame when the person type is 1 and the CNPJ frame for any other value,
    ''' including an empty one; the result is always True and callers ignore it.
    ''' </summary>
    Function posiciona_frame_pessoa() As Boolean

        If LookUpEdit1.EditValue = 1 Then
            fraCPF.Visible = True
            fraCNPJ.Visible = False
        Else
            fraCPF.Visible = False
            fraCNPJ.Visible = True
        End If

        posiciona_frame_pessoa = True

    End Function

    Private Sub txtCPF_LostFocus(sender As Object, e As EventArgs) Handles txtCPF.LostFocus

        ' Skipped while Load is still setting the data sources, so no caption or colour is changed
        ' then.
        If wl_primeira Then Exit Sub

        Call lost_focus_cpf()

    End Sub

    Private Sub txtCNPJ_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ.LostFocus

        If wl_primeira Then Exit Sub

        Call lost_focus_cnpj()

    End Sub

    ''' <summary>
    ''' Stores the CPF check result in the frame caption, which cmdConfirma later compares: an
    ''' invalid number gets " inválido" appended and red/white colours, a valid one gets the plain
    ''' caption. Example: trimmed text ".   .   -" is the mask with no digits typed, so it is
    ''' treated like an empty box and reset to the plain caption without calling Valida_CPF.
    ''' </summary>
    Function lost_focus_cpf()

        If Trim(txtCPF.Text) <> "" And Trim(txtCPF.Text) <> ".   .   -" Then

            If Valida_CPF(txtCPF.Text) = False Then
                fraCPF.Text = stRegiao.literal_cpf + " inválido"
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

        lost_focus_cpf = True

    End Function

    ''' <summary>
    ''' Same scheme as lost_focus_cpf for the CNPJ box; ".   .   /    -" is its mask with no digits,
    ''' treated like an empty box.
    ''' </summary>
    Function lost_focus_cnpj()

        If Trim(txtCNPJ.Text) <> "" And Trim(txtCNPJ.Text) <> ".   .   /    -" Then

            If Valida_CNPJ(txtCNPJ.Text) = False Then
                fraCNPJ.Text = stRegiao.literal_cnpj + " inválido"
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

        lost_focus_cnpj = True

    End Function

    ''' <summary>
    ''' Fills person type and number from the calling screen's current person; bank, branch, account
    ''' and notes are left as they are.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Select Case wc_nomeformcontabancaria

            Case "frmClientes"

                With frmClientes

                    ' Commits pending edits in the client binding so row 0 of tbCliente holds what
                    ' is currently on the client screen.
                    .BindingSourceCliente.EndEdit()

                    Dim row1 As DataRow = .tbCliente.Rows(0)
                    LookUpEdit1.EditValue = row1.Item("codpessoa")

                    If row1.Item("codpessoa") = 1 Then
                        txtCPF.Text = row1.Item("cpf")
                        txtCNPJ.Text = ""
                    Else
                        txtCPF.Text = ""
                        txtCNPJ.Text = row1.Item("cnpj")
                    End If

                End With

            Case "frmFornecedorManutencao"

                ' For a supplier the values are read straight from the supplier screen's controls
                ' rather than from a table row.
                LookUpEdit1.EditValue = frmFornecedorManutencao.cmbPessoa.EditValue

                If frmFornecedorManutencao.cmbPessoa.EditValue = 1 Then
                    txtCPF.Text = frmFornecedorManutencao.txtCPF.Text
                    txtCNPJ.Text = ""
                Else
                    txtCPF.Text = ""
                    txtCNPJ.Text = frmFornecedorManutencao.txtCNPJ.Text
                End If

        End Select

        ' The copied number is checked as if typed, so the frame captions match the boxes.
        Call lost_focus_cpf()
        Call lost_focus_cnpj()

    End Sub

    ''' <summary>
    ''' Closes without touching stContaLinha or wl_confirma, so the caller's row keeps its earlier
    ''' values.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in order branch, account, then the number of the selected person type; each
    ''' failure shows a message, focuses the box and stops.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Trim(txtAgencia.Text) = "" Then
            Call mensagem("Atenção!", "Informe a agência.")
            txtAgencia.Focus()
            Exit Sub
        End If

        If Trim(txtConta.Text) = "" Then
            Call mensagem("Atenção!", "Informe a conta.")
            txtConta.Focus()
            Exit Sub
        End If

        ' Validity is read from the frame caption set by lost_focus_cpf or lost_focus_cnpj, not
        ' recomputed here; a blank number keeps the plain caption and so passes this check.
        If LookUpEdit1.EditValue = 1 Then
            If fraCPF.Text <> stRegiao.literal_cpf Then
                Call mensagem("Atenção!", "Informe um CPF válido.")
                txtCPF.Focus()
                Exit Sub
            End If
        Else
            If fraCNPJ.Text <> stRegiao.literal_cnpj Then
                Call mensagem("Atenção!", "Informe um CNPJ válido.")
                txtCNPJ.Focus()
                Exit Sub
            End If
        End If

        Select Case wc_nomeformcontabancaria

            Case "frmClientes"

                With frmClientes

                    ' The writes sit between BeginEdit and EndEdit so they are applied to the row
                    ' as one edit; branch and account are trimmed, and only the number for the
                    ' chosen person type goes into cpfcnpj.
                    .stContaLinha.BeginEdit()
                    .stContaLinha.Item("codbanco") = LookUpEdit2.EditValue
                    .stContaLinha.Item("agencia") = Trim(txtAgencia.Text)
                    .stContaLinha.Item("conta") = Trim(txtConta.Text)
                    .stContaLinha.Item("codpessoa") = LookUpEdit1.EditValue

                    If LookUpEdit1.EditValue = 1 Then
                        .stContaLinha.Item("cpfcnpj") = txtCPF.Text
                    Else
                        .stContaLinha.Item("cpfcnpj") = txtCNPJ.Text
                    End If

                    .stContaLinha.Item("obs") = txtObs.Text

                    .stContaLinha.EndEdit()

                End With

            Case "frmFornecedorManutencao"

                With frmFornecedorManutencao

                    ' Same write-back as the client branch, into the supplier screen's
                    ' stContaLinha.
                    .stContaLinha.BeginEdit()
                    .stContaLinha.Item("codbanco") = LookUpEdit2.EditValue
                    .stContaLinha.Item("agencia") = Trim(txtAgencia.Text)
                    .stContaLinha.Item("conta") = Trim(txtConta.Text)
                    .stContaLinha.Item("codpessoa") = LookUpEdit1.EditValue

                    If LookUpEdit1.EditValue = 1 Then
                        .stContaLinha.Item("cpfcnpj") = txtCPF.Text
                    Else
                        .stContaLinha.Item("cpfcnpj") = txtCNPJ.Text
                    End If

                    .stContaLinha.Item("obs") = txtObs.Text

                    .stContaLinha.EndEdit()

                End With


        End Select

        ' Set only on this successful path, unlike cmdCancela, marking that stContaLinha was
        ' updated.
        wl_confirma = True
        Me.Dispose()

    End Sub

End Class
