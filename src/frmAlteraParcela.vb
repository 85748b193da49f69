''' <summary>
''' Edits one installment by copying its row from the financial form's seg_parcelas table into a
''' one-row local table, binding the form's controls to that copy, and writing the edited fields
''' back only after the server accepts the save. Load finds the row whose codigo matches
''' stFinanceiro.codigoparcela, fills missing person, bank and card-brand codes, and shows the
''' account or card frames for the payment kind. The wl_primeira flag stays True for the whole of
''' Load, so change and focus handlers ignore events raised while controls bind. Saving validates,
''' asks for confirmation, calls the local or SOAP service, then updates the source row and its
''' description and sets stFinanceiro.confirmaoutras.
''' </summary>
Public Class frmAlteraParcela
    ''' <summary>
    ''' True only while Load runs; every handler checks it first so binding does not trigger frame
    ''' changes or CPF/CNPJ validation.
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' Replaced in Load by a schema clone; after copia_campos_linha it holds the single row that
    ''' all later code reads as Rows(0).
    ''' </summary>
    Dim tbParcelas As New DataTable("SegParcelas")
    ''' <summary>
    ''' Index of the edited row in the source seg_parcelas table; save writes back to this same
    ''' index.
    ''' </summary>
    Dim wn_linha As Integer
    ''' <summary>
    ''' Payment kind code: "N", "B" or "C" select the frames in variacao_frame_parcela.
    ''' </summary>
    Dim wc_tipodado As String

    Private Sub frmAlteraParcela_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True

        ' Clone copies columns but no rows, so edits go to a detached copy and the source row is
        ' untouched if the user leaves.
        tbParcelas = DsFinanceiroSeguro.seg_parcelas.Clone

        ' Clears read-only on codigo so copia_campos_linha can assign it in the new row.
        tbParcelas.Columns("codigo").ReadOnly = False

        Dim wn_contador As Integer
        Dim rowX As DataRow
        ' Linear search by codigo; if nothing matches, wn_linha keeps the value it already holds
        ' and that row is copied instead.
        For wn_contador = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            rowX = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_contador)
            If rowX("codigo") = stFinanceiro.codigoparcela Then
                wn_linha = wn_contador
                Exit For
            End If
            rowX = Nothing
        Next

        ' Must run before the With block below, which assumes tbParcelas.Rows(0) exists.
        Call copia_campos_linha(wn_linha, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas"))

        ' Nulls get defaults: person 1, which posiciona_frame_pessoa1 treats as the CPF case, and
        ' the first bank and card brand, so a_banco and a_bandeiracartao need at least one row.
        With tbParcelas.Rows(0)
            If IsDBNull(.Item("cod_pessoa")) Then
                .Item("cod_pessoa") = 1
            End If
            If IsDBNull(.Item("cod_banco")) Then
                .Item("cod_banco") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
            End If
            If IsDBNull(.Item("cod_bandeira")) Then
                .Item("cod_bandeira") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
            End If
        End With

        ' The kind comes from seg_formapag for the row's cod_formapagto; CInt throws if that code
        ' is null.
        wc_tipodado = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "codigo", "tipodado", CInt(tbParcelas.Rows(0).Item("cod_formapagto")))

        Call variacao_frame_parcela(wc_tipodado)

        SegformapagBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag")
        AbancoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco")
        ApessoaBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_pessoa")
        AbandeiracartaoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao")

        ' Bound after the lookup sources, so the combos already have their lists when the parcel
        ' values arrive.
        SegparcelasBindingSource.DataSource = tbParcelas

        ' Runs after binding so cmbPessoa1.EditValue already holds the row's cod_pessoa.
        Call posiciona_frame_pessoa1()

        wl_primeira = False
    End Sub

    ''' <summary>
    ''' Adds an empty row, then copies each column by name from row wn_linha of tbOrigem; every
    ''' column of tbParcelas must also exist in tbOrigem, or Item throws. Returns True in every case
    ''' that does not throw.
    ''' </summary>
    Function copia_campos_linha(wn_linha As Integer, tbOrigem As DataTable) As Boolean
        Dim wn_coluna As Integer
        Dim wc_nome As String = ""

        tbParcelas.Rows.Add()

        Dim row As DataRow = tbParcelas.Rows(tbParcelas.Rows.Count - 1)
        For wn_coluna = 0 To tbParcelas.Columns.Count - 1
            wc_nome = tbParcelas.Columns(wn_coluna).ColumnName
            row.Item(wc_nome) = tbOrigem.Rows(wn_linha).Item(wc_nome)
        Next
        row = Nothing

        Return True
    End Function

    Private Sub cmbForma1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma1.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If
        ' Passing "" makes variacao_frame_parcela read the kind from the combo's current item, not
        ' from wc_tipodado.
        Call variacao_frame_parcela("")
    End Sub

    Private Sub cmbForma1_KeyUp(sender As Object, e As EventArgs) Handles cmbForma1.KeyUp
        If wl_primeira Then
            Exit Sub
        End If
        ' Repeats the refresh after keyboard changes.
        Call variacao_frame_parcela("")
    End Sub

    ''' <summary>
    ''' With wc_tipo empty, the kind is read from seg_formapag at cmbForma1.ItemIndex, which assumes
    ''' combo order matches table order and a selected item. Example: "C" hides the account frame,
    ''' shows card and search frames, sets height 240 and labels the button "Buscar Cartão"; "N"
    ''' hides all three and shrinks to 74. Any other code leaves the layout unchanged.
    ''' </summary>
    Function variacao_frame_parcela(wc_tipo As String) As Boolean
        If wc_tipo = "" Then
            wc_tipo = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")
        End If
        Select Case wc_tipo
            Case "N" ' nenhum
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = False
                fraPrimeira.Size = New Point(352, 74)
                cmdBuscar1.Text = "Buscar Conta"
            Case "B" ' boleto ou conta-corrente
                fraContaPrimeira.Visible = True
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 240)
                cmdBuscar1.Text = "Buscar Conta"
            Case "C" ' cartão
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = True
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 240)
                cmdBuscar1.Text = "Buscar Cartão"
        End Select

        Return True
    End Function

    Private Sub cmbPessoa1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa1.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If
        Call posiciona_frame_pessoa1()
    End Sub

    ''' <summary>
    ''' Person type 1 shows the CPF frame; any other value shows the CNPJ frame.
    ''' </summary>
    Function posiciona_frame_pessoa1() As Boolean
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
        Call lost_focus_cpf1()
    End Sub

    Private Sub txtCNPJ1_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ1.LostFocus
        If wl_primeira Then
            Exit Sub
        End If
        Call lost_focus_cnpj1()
    End Sub

    Function lost_focus_cpf1()
        ' An empty box or the bare mask text counts as blank, which clears the error look instead
        ' of validating.
        If Trim(txtCPF1.Text) <> "" And Trim(txtCPF1.Text) <> ".   .   -" Then
            If Not Valida_CPF(txtCPF1.Text) Then
                ' A failed Valida_CPF marks the field red with white text and appends " inválido"
                ' to the frame caption; a valid or blank entry restores the plain caption and
                ' colours.
                fraCPF1.Text = stRegiao.literal_cpf + " inválido"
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

    Function lost_focus_cnpj1()
        ' Same rules as lost_focus_cpf1, with the CNPJ mask as the blank pattern.
        If Trim(txtCNPJ1.Text) <> "" And Trim(txtCNPJ1.Text) <> ".   .   /    -" Then
            If Not Valida_CNPJ(txtCNPJ1.Text) Then
                fraCNPJ1.Text = stRegiao.literal_cnpj + " inválido"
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
        ' Takes the row selected in frmInicial.GridView1; setting cmbPessoa1 fires
        ' EditValueChanged, which switches the CPF/CNPJ frame before the document is filled.
        Dim rowX As DataRow = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1))
        cmbPessoa1.EditValue = rowX("codpessoa")
        If rowX("codpessoa") = 1 Then
            txtCPF1.Text = rowX("cpf")
        Else
            txtCNPJ1.Text = rowX("cnpj")
        End If
        rowX = Nothing
    End Sub

    Private Sub cmdBuscar1_Click(sender As Object, e As EventArgs) Handles cmdBuscar1.Click
        ' Branches on the currently selected payment form, so kind "N" or an unknown code does
        ' nothing.
        Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")
            Case "B" ' boleto ou conta-corrente
                ' Empty account list: warn and skip the dialog.
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem contas cadastradas.")
                    Exit Sub
                End If
                '
                stContaCliente.confirma = False
                '
                frmContasCliente.ShowDialog()
                '
                If stContaCliente.confirma Then
                    cmbBanco1.EditValue = stContaCliente.codbanco
                    txtAgencia1.Text = stContaCliente.agencia
                    txtConta1.Text = stContaCliente.conta
                    ' The person type is set before the document so the matching CPF or CNPJ box
                    ' receives it.
                    cmbPessoa1.EditValue = stContaCliente.codpessoa
                    If stContaCliente.codpessoa = 1 Then
                        txtCPF1.Text = stContaCliente.cpfcnpj
                    Else
                        txtCNPJ1.Text = stContaCliente.cpfcnpj
                    End If
                End If
                '
            Case "C" ' cartão
                ' Empty card list: warn and skip the dialog.
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes").Rows.Count = 0 Then
                    mensagem("Atenção!", "Cliente não tem cartões cadastrados.")
                    Exit Sub
                End If
                '
                stCartaoCliente.confirma = False
                '
                frmCartoesCliente.ShowDialog()
                '
                If stCartaoCliente.confirma Then
                    ' The card branch fills only card fields; person and document stay as they
                    ' are.
                    cmbBandeira1.EditValue = stCartaoCliente.codbandeira
                    txtNCartao1.Text = stCartaoCliente.ncartao
                    txtValidade1.Text = stCartaoCliente.validade
                    txtObs1.Text = stCartaoCliente.obs
                End If
                '
        End Select
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' Pushes pending control edits into tbParcelas so consiste_campos and the save see the
        ' typed values.
        SegparcelasBindingSource.EndEdit()
        If Not consiste_campos() Then
            Exit Sub
        End If
        If Not confirma("Salvar", "Pode salvar a alteração ?", True) Then
            Exit Sub
        End If
        ' tbParcelas is replaced by what loop12 returns; later lines still expect its first row.
        tbParcelas = loop12(tbParcelas, "dtvencimento", "dtpagamento", "", "", "")
        ' The save clears the fields of the other payment kinds by the kind chosen now, not the one loaded.
        wc_tipodado = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "codigo", "tipodado", CInt(tbParcelas.Rows(0).Item("cod_formapagto")))
        '
        Dim wl_retorno As Boolean = True
        Dim wserviceSoap As webSyteLio.ServiceSoapClient
        Dim dt As New DataTable
        ' Access type "D" calls webservicelocal directly; any other value goes through the SOAP
        ' client from criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = webservicelocal.frmAlteraParcela_Salvar(wc_wregcliente, wc_tipodado, stFinanceiro.codigoparcela, tbParcelas)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                wserviceSoap = New webSyteLio.ServiceSoapClient
                wserviceSoap = criar_obj_web(0)
                dt = wserviceSoap.frmAlteraParcela_Salvar(wc_wregcliente, wc_tipodado, stFinanceiro.codigoparcela, tbParcelas)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Any exception on either path ends here as the same connection message; the form stays
        ' open.
        If Not wl_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply's first row carries the outcome: vf False shows its mensagem and keeps the
            ' form open for correction.
            If dt.Rows(0).Item("vf") = False Then
                erro_comum(dt.Rows(0).Item("mensagem"))
            Else
                ' Only these fields go back to the source row; codigo and dtpagamento there are
                ' not overwritten.
                With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_linha)
                    .Item("cod_formapagto") = tbParcelas.Rows(0).Item("cod_formapagto")
                    .Item("cod_banco") = tbParcelas.Rows(0).Item("cod_banco")
                    .Item("cod_bandeira") = tbParcelas.Rows(0).Item("cod_bandeira")
                    .Item("cod_pessoa") = tbParcelas.Rows(0).Item("cod_pessoa")
                    .Item("dtvencimento") = tbParcelas.Rows(0).Item("dtvencimento")
                    .Item("valor") = tbParcelas.Rows(0).Item("valor")
                    .Item("agencia") = tbParcelas.Rows(0).Item("agencia")
                    .Item("conta") = tbParcelas.Rows(0).Item("conta")
                    .Item("cpfcnpj") = tbParcelas.Rows(0).Item("cpfcnpj")
                    .Item("ncartao") = tbParcelas.Rows(0).Item("ncartao")
                    .Item("validade") = tbParcelas.Rows(0).Item("validade")
                    .Item("obscartao") = tbParcelas.Rows(0).Item("obscartao")
                    Dim wc_descricao As String
                    With frmFinanceiroSeguro.dsFinanceiroWeb
                        ' Computed after the assignments above, because it reads the updated row
                        ' at wn_linha.
                        wc_descricao = descricao_forma_pagto(.Tables("seg_parcelas"), .Tables("seg_formapag"), .Tables("a_banco"), .Tables("a_bandeiracartao"), wn_linha)
                    End With
                    .Item("descricao") = wc_descricao
                    ' Marks the source row unchanged, so the edit is not left pending in the
                    ' dataset.
                    .AcceptChanges()
                End With
                '
                stFinanceiro.confirmaoutras = True
                Me.Dispose()
            End If
        End If
    End Sub

    Function consiste_campos() As Boolean
        With tbParcelas.Rows(0)
            ' Valor is the only field checked; empty, zero or negative is rejected.
            If IsDBNull(.Item("valor")) OrElse .Item("valor") <= 0 Then
                mensagem("Atenção!", "Valor da Parcela do Cliente inválido.")
                calValor1.Focus()
                Return False
            End If
        End With

        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving discards tbParcelas; the source row was never modified.
        Me.Dispose()
    End Sub

    Private Sub cmbForma1_LostFocus(sender As Object, e As EventArgs) Handles cmbForma1.LostFocus

    End Sub
End Class
