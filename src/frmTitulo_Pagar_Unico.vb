''' <summary>
''' Settles one payable title picked in the frmTitulo_Pagar grid. On load it fetches the account and
''' payment-method lists from the server, then fills the labels and editors from the selected row of
''' frmTitulo_Pagar.tbTitulo. While the form is open it keeps the paid value equal to original minus
''' discount plus interest. On confirm it packs the choices into a one-row "baixa" table and sends
''' it to frmTitulo_Pagar_Multiplo_Confirma, either through webservicelocal or through the SOAP
''' client, depending on wc_tipoacesso. Only a success sets stPagarNota.confirma before the form
''' disposes itself. Cancel or a failed load disposes it without setting the flag.
''' </summary>
Public Class frmTitulo_Pagar_Unico
    ''' <summary>
    ''' Lookup tables for the account and payment-method editors; carrega_dataset replaces both with
    ''' the server results and binds them.
    ''' </summary>
    Dim tbContaCorrente As New DataTable, tbFormaPagto As New DataTable
    ''' <summary>
    ''' Original amount of the title, read at load; acerta_valores uses it as the base and it stays
    ''' 0 until load sets it.
    ''' </summary>
    Dim wl_vloriginal As Decimal = 0

    '############################################################################################
    Private Sub frmTitulo_Pagar_Unico_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' If either lookup fails, the form disposes itself before reading the grid row, so no
        ' field is filled.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Dim wr_linha As DataRow
        ' The row is found by the index wn_linhadev gives for the caller's grid; cmdConfirma reads
        ' it again the same way, so that grid's selection must stay put while this form is open.
        wr_linha = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))
        wl_vloriginal = wr_linha.Item("vloriginal")
        lblFornecedor.Text = wr_linha.Item("fornecedor_descricao")
        lblCentroCusto.Text = wr_linha.Item("ccusto_descricao")
        lblGrupo.Text = wr_linha.Item("grupo_descricao")
        lblSubgrupo.Text = wr_linha.Item("subgrupo_descricao")
        lblVloriginal.Text = Format(wr_linha.Item("vloriginal"), "n2")
        lblVencimento.Text = format_data(wr_linha.Item("dtvencimento"))
        lblLocal.Text = wr_linha.Item("localtitulo_descricao")
        ' Setting the discount fires calDesconto_EditValueChanged, which recalculates the paid
        ' value; the next lines then set interest to 0 and the paid value directly, e.g. original
        ' 100.00 with discount 5.00 gives 95.00.
        calDesconto.Value = wr_linha.Item("vldesconto")
        calJuros.Value = 0
        calPago.Value = wr_linha.Item("vloriginal") - wr_linha.Item("vldesconto")
        ' A null account or payment method becomes 0, which cmdConfirma treats as nothing
        ' selected.
        If IsDBNull(wr_linha.Item("cod_cc")) Then
            lookConta.EditValue = 0
        Else
            lookConta.EditValue = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1)).Item("cod_cc")
        End If
        If IsDBNull(wr_linha.Item("cod_formapagto")) Then
            lookForma.EditValue = 0
        Else
            lookForma.EditValue = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1)).Item("cod_formapagto")
        End If
        wr_linha = Nothing

        dtePagamento.DateTime = Today
        txtDocumento.Text = ""
    End Sub
    '############################################################################################

    '############################################################################################
    Function carrega_dataset() As Boolean
        ' Rows are cleared first; on success both tables are then replaced by the objects the
        ' service returns.
        tbContaCorrente.Rows.Clear()
        tbFormaPagto.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" routes the calls to webservicelocal; any other value uses the SOAP client from
            ' criar_obj_web(0), which replaces the instance created just above.
            If wc_tipoacesso = "D" Then
                tbContaCorrente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            Else
                Dim myservico As New webSyteLio.ServiceSoapClient
                myservico = criar_obj_web(0)
                tbContaCorrente = myservico.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = myservico.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            End If
            fechar_aguardando()

            ' An empty result in either table counts as failure; Or evaluates both checks.
            If tb_Vazia(tbContaCorrente) Or tb_Vazia(tbFormaPagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            CpformapagtoBindingSource.DataSource = tbFormaPagto

            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the close above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    '############################################################################################

    Private Sub calDesconto_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles calDesconto.EditValueChanged
        acerta_valores()
    End Sub

    '############################################################################################
    Private Sub calJuros_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles calJuros.EditValueChanged
        acerta_valores()
    End Sub
    '############################################################################################

    Function acerta_valores() As Boolean
        ' Paid equals original minus discount plus interest, e.g. 200.00 - 10.00 + 3.50 = 193.50;
        ' nothing here bounds the result.
        calPago.Value = wl_vloriginal - calDesconto.Value + calJuros.Value
        Return True
    End Function

    '############################################################################################
    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        ' 0 is the value load gives when the title has no account, so the user must pick one.
        If lookConta.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a CONTA CORRENTE para o título.")
            Exit Sub
        End If

        If lookForma.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a FORMA DE PAGAMENTO para o título.")
            Exit Sub
        End If

        ' These column names and types are the record layout sent to the server; exactly one row
        ' is added.
        Dim tbgrava As New DataTable("baixa")
        tbgrava.Columns.Add("codigo", GetType(Integer))
        tbgrava.Columns.Add("cod_nota", GetType(Integer))
        tbgrava.Columns.Add("cod_cc", GetType(Integer))
        tbgrava.Columns.Add("cod_formapagto", GetType(Integer))
        tbgrava.Columns.Add("cod_local", GetType(Integer))
        tbgrava.Columns.Add("dtvencimento", GetType(Date))
        tbgrava.Columns.Add("dtpagamento", GetType(Date))
        tbgrava.Columns.Add("vloriginal", GetType(Decimal))
        tbgrava.Columns.Add("vldesconto", GetType(Decimal))
        tbgrava.Columns.Add("vljuros", GetType(Decimal))
        tbgrava.Columns.Add("vlpago", GetType(Decimal))
        tbgrava.Columns.Add("titulo", GetType(String))
        tbgrava.Columns.Add("documento", GetType(String))
        tbgrava.Columns.Add("automatico", GetType(String))
        tbgrava.Columns.Add("cod_usuario", GetType(Integer))
        tbgrava.Columns.Add("descricao", GetType(String))

        Dim wr_linha As DataRow
        wr_linha = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))

        tbgrava.Rows.Add()
        ' Rows.Count - 1 addresses the single row just added.
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("codigo") = wr_linha.Item("codigo")
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("cod_nota") = wr_linha.Item("cod_nota")
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("cod_cc") = lookConta.EditValue
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("cod_formapagto") = lookForma.EditValue
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("cod_local") = wr_linha.Item("cod_local")
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("dtvencimento") = wr_linha.Item("dtvencimento")
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("dtpagamento") = dtePagamento.EditValue
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("vloriginal") = wr_linha.Item("vloriginal")
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("vldesconto") = calDesconto.Value
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("vljuros") = calJuros.Value
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("vlpago") = calPago.Value
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("titulo") = wr_linha.Item("titulo")
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("documento") = txtDocumento.Text
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("automatico") = wr_linha.Item("automatico")
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("cod_usuario") = stUsuario.codigo
        ' Description is "group/subgroup", a line break, then the supplier, each part trimmed,
        ' e.g. "Rent/Office" + CRLF + "Supplier X".
        tbgrava.Rows(tbgrava.Rows.Count - 1).Item("descricao") = Trim(wr_linha.Item("grupo_descricao")) + "/" + Trim(wr_linha.Item("subgrupo_descricao")) + vbCrLf + Trim(wr_linha.Item("fornecedor_descricao"))
        wr_linha = Nothing

        '#############################################################################################
        Dim wv_ok As Boolean = True
        Dim tbconfirma As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbconfirma = webservicelocal.frmTitulo_Pagar_Multiplo_Confirma(wc_wregcliente, tbgrava)
            Catch ex As Exception
                wv_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim myservico As New webSyteLio.ServiceSoapClient
                myservico = criar_obj_web(0)
                tbconfirma = myservico.frmTitulo_Pagar_Multiplo_Confirma(wc_wregcliente, tbgrava)
            Catch ex As Exception
                wv_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wv_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers in its first row: vf False means rejected, and its mensagem is shown
        ' while the form stays open for correction.
        If tbconfirma.Rows(0).Item("vf") = False Then
            erro_comum(tbconfirma.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        '#############################################################################################
        stPagarNota.confirma = True
        Me.Dispose()
    End Sub
    '############################################################################################

    '############################################################################################
    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        ' Closing here leaves stPagarNota.confirma untouched, so the caller sees no confirmation.
        Me.Dispose()
    End Sub
    '############################################################################################

End Class
