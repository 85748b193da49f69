''' <summary>
''' Builds and previews a payment receipt for the title selected in either the payable or the paid
''' titles grid, with wc_nomeform choosing which one. On load, carrega_dataset fetches banks,
''' payment methods, the title's supplier and the broker row, and inicializa_variaveis then fills
''' the fields from the grid row and those tables. While wl_primeira is True during load, changes to
''' cmbForma do not toggle the cheque panel; after load, each change does. Confirming writes the
''' receipt text into rptReciboParcelaPagar, shows its preview and disposes the form, as cancelling
''' also does.
''' </summary>
Public Class frmCP_ReciboPagamento
    Dim tbBancos As New DataTable
    Dim tbFormaPagto As New DataTable
    Dim tbFornecedor As New DataTable
    Dim tbCorretora As New DataTable
    ''' <summary>
    ''' True only while Load runs, so cmbForma_EditValueChanged ignores the combo changes made while
    ''' the fields are being filled.
    ''' </summary>
    Dim wl_primeira As Boolean
    Private Sub frmCP_ReciboPagamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True
        ' When loading fails the form is disposed and the fields are never filled; wl_primeira is
        ' still reset afterwards.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            inicializa_variaveis()
        End If
        wl_primeira = False
    End Sub
    ''' <summary>
    ''' Returns True only when none of the four tables is empty according to tb_Vazia and the bank
    ''' and payment-method bindings are set. An exception or an empty table shows erro_comum and
    ''' returns False.
    ''' </summary>
    Public Function carrega_dataset()
        tbBancos.Rows.Clear()
        tbFormaPagto.Rows.Clear()
        tbFornecedor.Rows.Clear()
        tbCorretora.Rows.Clear()
        ' Stays 0 when wc_nomeform matches neither case, and the supplier query then runs with
        ' code 0.
        Dim wn_codfornecedor As Integer

        Select Case wc_nomeform
            Case "frmTitulo_Pagar"
                ' The row is found in the caller's tbTitulo at the index wn_linhadev returns for
                ' that form's GridView1.
                Dim linha As DataRow = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))
                wn_codfornecedor = linha("cod_fornecedor")
                linha = Nothing

            Case "frmTitulo_Pagos"
                Dim linha As DataRow = frmTitulo_Pagos.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagos.GridView1))

                wn_codfornecedor = linha("cod_fornecedor")
                linha = Nothing

        End Select

        Try

            exibir_aguardando()

            ' "D" uses webservicelocal, and any other value uses a web client. Both paths send the
            ' same four queries with the same arguments.
            If wc_tipoacesso = "D" Then
                tbBancos = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "descricao", "")
                tbFormaPagto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
                tbFornecedor = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "fornecedor", "codigo", "codigo", wn_codfornecedor)
                ' The broker row is fetched with corretora = 1, and its docrecibo column later
                ' fills txtDocCorretora.
                tbCorretora = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "produtores", "corretora", "corretora", 1)
            Else
                Dim servico As New webSyteLio.ServiceSoapClient
                ' The client built on the previous line is replaced by the one criar_obj_web(0)
                ' returns.
                servico = criar_obj_web(0)
                tbBancos = servico.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "descricao", "")
                tbFormaPagto = servico.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
                tbFornecedor = servico.carrega_cadastro_padrao_int(wc_wregcliente, "fornecedor", "codigo", "codigo", wn_codfornecedor)
                tbCorretora = servico.carrega_cadastro_padrao_int(wc_wregcliente, "produtores", "corretora", "corretora", 1)
            End If

            fechar_aguardando()

            ' Or evaluates all four checks without short-circuiting, and any empty table aborts
            ' the load.
            If tb_Vazia(tbBancos) Or tb_Vazia(tbFormaPagto) Or tb_Vazia(tbFornecedor) Or tb_Vazia(tbCorretora) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            AbancoBindingSource.DataSource = tbBancos
            CpformapagtoBindingSource.DataSource = tbFormaPagto


            Return True


        Catch ex As Exception
            ' The waiting indicator is closed here as well, so it does not stay open after an
            ' exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function
    ''' <summary>
    ''' Relies on carrega_dataset having succeeded, because it reads row 0 of tbFornecedor,
    ''' tbFormaPagto, tbBancos and tbCorretora without checking row counts.
    ''' </summary>
    Function inicializa_variaveis() As Boolean
        ' The cheque panel's visibility is set once the payment method is chosen (below).
        txtTitulo.Text = "RECIBO"
        Dim linha As DataRow
        linha = tbFornecedor.Rows(0)
        txtFavorecido.Text = linha("razao")
        ' A codpessoa of 1 selects option 1 and the CPF label, and any other value selects option
        ' 2 and the CNPJ label. RadioGroup1 later chooses between "Recebi de " and "Recebemos de
        ' ".
        If linha("codpessoa") = 1 Then
            RadioGroup1.EditValue = 1
            txtCPFCNPJ.Text = "CPF: " & linha("cpf")
        Else
            RadioGroup1.EditValue = 2
            txtCPFCNPJ.Text = "CNPJ: " & linha("cnpj")
        End If
        linha = Nothing
        ' The first payment method is the default for payable titles. Paid titles replace it with
        ' the code matching their recorded method.
        Dim wn_codpagto As Integer = tbFormaPagto.Rows(0).Item("codigo")

        Select Case wc_nomeform

            Case "frmTitulo_Pagar"
                linha = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))
                txtRef.Text = Trim(linha("grupo_descricao")) & " - " & Trim(linha("subgrupo_descricao"))

                txtNParcela.Text = linha("nparcela")
                dtVence.DateTime = linha("dtvencimento")
                calValor.Value = linha("vloriginal")
                txtNtitulo.Text = linha("titulo")
                cmbForma.EditValue = wn_codpagto
                cmbBanco.EditValue = tbBancos.Rows(0).Item("codigo")

                txtAgencia.Text = ""
                txtConta.Text = ""
                txtCheque.Text = ""
                txtObs.Text = ""
                linha = Nothing

            Case "frmTitulo_Pagos"
                linha = frmTitulo_Pagos.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagos.GridView1))
                ' find_dataset_string maps the paid title's payment-method description to its code
                ' in tbFormaPagto.
                wn_codpagto = find_dataset_string(tbFormaPagto, "descricao", "codigo", linha("formapagamento_descricao"))

                txtRef.Text = Trim(linha("grupo_descricao")) & " - " & Trim(linha("subgrupo_descricao"))
                txtNParcela.Text = linha("nparcela")
                dtVence.DateTime = linha("dtvencimento")
                calValor.Value = linha("vloriginal")
                txtNtitulo.Text = linha("titulo")
                cmbForma.EditValue = wn_codpagto
                cmbBanco.EditValue = tbBancos.Rows(0).Item("codigo")

                txtAgencia.Text = ""
                txtConta.Text = ""
                txtCheque.Text = ""
                txtObs.Text = ""
                linha = Nothing

        End Select

        ' Called directly because wl_primeira is still True here, so setting cmbForma.EditValue
        ' above did not trigger the change handler.
        verifica_forma_cheque()

        ' The broker name and city come from row 0 of parametros_corretora in
        ' frmInicial.dsInicial. They fall back to "CORRETORA" and "CIDADE" when the column is null
        ' or blank.
        Dim wc_corretora As String = "CORRETORA"
        If Not IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome")) Then
            If Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome")) <> "" Then
                wc_corretora = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome"))
            End If
        End If

        txtCorretora.Text = wc_corretora
        txtDocCorretora.Text = tbCorretora.Rows(0).Item("docrecibo")

        Dim wc_cidade As String = "CIDADE"
        If Not IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("cidade")) Then
            If Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("cidade")) <> "" Then
                wc_cidade = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("cidade"))
            End If
        End If

        txtLocal.Text = wc_cidade
        dtRecibo.DateTime = Today

        Return True

    End Function

    Private Sub cmbForma_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma.EditValueChanged
        If wl_primeira Then Exit Sub
        verifica_forma_cheque()

    End Sub
    Function verifica_forma_cheque() As Boolean

        ' Matches the displayed text exactly against "CHEQUE"; every other method hides the panel.
        ' The function returns True in both cases.
        If cmbForma.Text = "CHEQUE" Then
            fraCheque.Visible = True
            Return True
        End If

        fraCheque.Visible = False
        Return True
    End Function

    ''' <summary>
    ''' Example: with option 1, an empty broker document and stRegiao.codigo not 2, the text starts
    ''' "Recebi de CORRETORA, o valor de R$ ". The formatted amount, its Extenso in parentheses, the
    ''' reference, the installment and the due date follow.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim report As New rptReciboParcelaPagar
        Dim texto As String = ""
        texto = texto & IIf(RadioGroup1.EditValue = 1, "Recebi de ", "Recebemos de ")


        texto = texto & Trim(txtCorretora.Text)
        If Trim(txtDocCorretora.Text) <> "" Then
            texto = texto & ", " & Trim(txtDocCorretora.Text)
        End If

        ' Region code 2 puts stRegiao.literal_moeda after the amount, while other regions put "R$
        ' " before it. The same rule sets lblValor below.
        If stRegiao.codigo = 2 Then
            texto = texto & ", o valor de " & format_decimal(calValor.Value) & " " & stRegiao.literal_moeda
        Else
            texto = texto & ", o valor de R$ " & format_decimal(calValor.Value)
        End If

        texto = texto & " (" & Extenso(calValor.Value) & ")"

        texto = texto & ", referente ao pagamento de " & Trim(txtRef.Text)
        texto = texto & ", parcela " & Trim(txtNParcela.Text)
        texto = texto & " com vencimento em " & format_data(dtVence.DateTime)
        texto = texto & "."

        report.lblTitulo.Text = Trim(txtTitulo.Text)
        If stRegiao.codigo = 2 Then
            report.lblValor.Text = "(" & format_decimal(calValor.Value) & " " & stRegiao.literal_moeda & ")"

        Else
            report.lblValor.Text = "(R$ " & format_decimal(calValor.Value) & ")"

        End If

        report.lblTexto.Text = texto

        report.lblForma.Text = Trim(cmbForma.Text)


        report.lblCheque.Text = ""
        ' Bank, agency, account and cheque number are printed only for "CHEQUE" after trimming;
        ' for other methods the line stays empty.
        Select Case Trim(cmbForma.Text)
            Case "CHEQUE"
                report.lblCheque.Text = "Banco: " & cmbBanco.Text & " - Agência: " & txtAgencia.Text _
                    & " - Conta: " & txtConta.Text & " - Nº do Cheque: " & txtCheque.Text

        End Select

        report.lblObs.Text = Trim(txtObs.Text)


        ' The day and year are integers joined as text, so day 5 prints as "5" with no leading
        ' zero, and mes_extenso supplies the month name.
        Dim wc_local As String = Trim(txtLocal.Text) & ", " & dtRecibo.DateTime.Day & " de " & mes_extenso(dtRecibo.DateTime.Month) & " de " & dtRecibo.DateTime.Year
        wc_local = Trim(wc_local)

        report.lblLocal.Text = wc_local

        ' The payee signs the receipt, so the signature block shows the supplier's name and its
        ' CPF or CNPJ label.
        report.lblAssina.Text = Trim(txtFavorecido.Text)
        report.lblDocAssina.Text = Trim(txtCPFCNPJ.Text)
        ' The form is disposed as soon as ShowPreview returns.
        report.ShowPreview()
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
