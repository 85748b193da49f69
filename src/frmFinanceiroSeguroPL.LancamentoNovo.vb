' Resets the insurance premium entry form to a blank "new entry" state and then fills in the
' commission figures. carrega_lancamento_novo reads the shared dataset on frmFinanceiroSeguro to
' seed the combos, the rates and the production date. It also clears the local installment and
' apportionment tables. When the proposal's key differs from its origin key, it calls
' utiliza_ultima_comissao_usada, which fetches the last commission used for the origin proposal
' and overwrites the commission fields. Restitution values from stFinanceiro are applied last, so
' they take precedence over both.
Imports DevExpress.XtraEditors
Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Always returns True when it finishes. Each Rows(0) lookup throws if its table is empty, and
    ''' that exception is not caught here.
    ''' </summary>
    Public Function carrega_lancamento_novo() As Boolean
        spinQtdParcelas.Value = 0

        optVencimento.EditValue = 1
        optSegunda.EditValue = 1

        fraPadraoSegunda.Visible = False
        fraVencimento.Visible = False

        fraPrimeira.Visible = False
        fraContaPrimeira.Visible = False
        fraCartaoPrimeira.Visible = False
        fraBuscaPrimeira.Visible = False
        ' The first installment defaults to today. The second defaults to a month later, and
        ' AddMonths clamps to the month's end, so Jan 31 gives Feb 28 (or 29).
        dtVence1.DateTime = Today
        calValor1.Value = 0
        ' Each combo starts on the first row of its lookup table, which must therefore contain at
        ' least one row.
        cmbForma1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "seg_formapag").Rows(0)("codigo")
        cmbBanco1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "a_banco").Rows(0)("codigo")
        txtAgencia1.Text = ""
        txtConta1.Text = ""
        cmbPessoa1.EditValue = 1
        txtCPF1.Text = ""
        txtCNPJ1.Text = ""
        cmbBandeira1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "a_bandeiracartao").Rows(0)("codigo")
        txtNCartao1.Text = ""
        txtValidade1.Text = ""
        txtObs1.Text = ""
        cmdBuscar1.Text = "Buscar Conta"
        ' When stRegiao.codigo is 2, the caption is not touched and keeps whatever text it already
        ' had.
        If stRegiao.codigo <> 2 Then
            If stVisible.codpessoa = 1 Then
                cmdCPFCliente1.Text = "CPF do Cliente"
            Else
                cmdCPFCliente1.Text = "CNPJ do Cliente"
            End If
        End If
        fraSegunda.Visible = False
        fraContaSegunda.Visible = False
        fraCartaoSegunda.Visible = False
        fraBuscaSegunda.Visible = False
        dtVence2.DateTime = Today.AddMonths(1)
        calValor2.Value = 0
        cmbForma2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "seg_formapag").Rows(0)("codigo")
        cmbBanco2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "a_banco").Rows(0)("codigo")
        txtAgencia2.Text = ""
        txtConta2.Text = ""
        cmbPessoa2.EditValue = 1
        txtCPF2.Text = ""
        txtCNPJ2.Text = ""
        cmbBandeira2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "a_bandeiracartao").Rows(0)("codigo")
        txtNCartao2.Text = ""
        txtValidade2.Text = ""
        txtObs2.Text = ""
        cmdBuscar2.Text = "Buscar Conta"
        If stRegiao.codigo <> 2 Then
            If stVisible.codpessoa = 1 Then
                cmdCPFCliente2.Text = "CPF do Cliente"
            Else
                cmdCPFCliente2.Text = "CNPJ do Cliente"
            End If
        End If

        ' Runs after both person combos have been reset to 1, so it sees the reset values.
        posiciona_frame_pessoa1()

        ' Emptied so that installments and apportionments left over from an earlier entry do not
        ' carry into the new one.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        DsFinanceiroSeguro.com_rateio.Rows.Clear()


        ' The first ramos row supplies the default ISS rate to calImposto and the default IOF to
        ' wn_iofpadrao. The calIOF field itself still starts at 0.
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "ramos").Rows(0)
            calImposto.Value = .Item("isspadrao")
            wn_iofpadrao = .Item("iofpadrao")
        End With
        calPremioLiquido.Value = 0
        calAdicional.Value = 0
        calDesconto.Value = 0
        calIOF.Value = 0
        calFGA.Value = 0

        lblPremioTotal.Text = ""
        lblPremioTotal.ForeColor = Color.Black
        fraPremioTotal.BackColor = Color.Transparent

        lblParcelasTotal.Text = ""
        lblParcelasTotal.ForeColor = Color.Black
        fraParcelasTotal.BackColor = Color.Transparent

        dtPrevista.DateTime = Today
        txtObs.Text = ""

        dtProducao.DateTime = Today
        ' The parameter option whose codigo is 1 picks the production date: 1 uses the start of
        ' validity, 2 the issue date and 3 the registration date. Any other value keeps today.
        Select Case find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("parametros_opcoes"), "codigo", "valor", 1)
            Case = 1
                dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "seg_proposta").Rows(0)("dtiniciovig")
            Case = 2
                dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "seg_proposta").Rows(0)("dtemissao")
            Case = 3
                dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "seg_proposta").Rows(0)("dtcadastro")
        End Select

        ' With no commission configuration row, every value starts at zero and both the spin
        ' control and the vlprevisto column stay editable. With a configuration row, its values
        ' are loaded and those same controls are locked.
        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "com_calculocabec").Rows.Count = 0 Then
            lblConfiguracao.Text = "Não Configurado"
            calComissao.Value = 0
            calDesconto.Value = 0
            calTrabalhada.Value = 0
            CalCustoApolice.Value = 0
            spinQtdParcelasComissao.Value = 1
            spinQtdParcelasComissao.Enabled = True

            GridView1.Columns.Item("vlprevisto").OptionsColumn.AllowEdit = True
            GridView1.Columns.Item("vlprevisto").OptionsColumn.AllowFocus = True
        Else
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "com_calculocabec").Rows(0)
                ' A cod_tipo other than 1, 2 or 3 leaves the label with its previous text.
                Select Case .Item("cod_tipo")
                    Case = 1
                        lblConfiguracao.Text = "Seguradora"
                    Case = 2
                        lblConfiguracao.Text = "Ramo"
                    Case = 3
                        lblConfiguracao.Text = "Produto"
                End Select
                calComissao.Value = .Item("comissaobase")
                calTrabalhada.Value = .Item("comissaobase")
                CalCustoApolice.Value = .Item("custoapolice")
                spinQtdParcelasComissao.Value = 1
                spinQtdParcelasComissao.Enabled = False

                GridView1.Columns.Item("vlprevisto").OptionsColumn.AllowEdit = False
                GridView1.Columns.Item("vlprevisto").OptionsColumn.AllowFocus = False
            End With
        End If

        Dim wn_atual, wn_origem As Integer
        wn_origem = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "seg_proposta").Rows(0)("chaveorigem")
        wn_atual = frmFinanceiroSeguro.dsFinanceiroWeb.Tables( "seg_proposta").Rows(0)("chave")

        ' For example, with chaveorigem 100 and chave 105, the last commission from proposal 100
        ' replaces the commission, discount and worked commission set above. The policy cost and
        ' tax are left unchanged.
        If wn_atual <> wn_origem Then
            utiliza_ultima_comissao_usada(wn_origem)
        End If

        If stFinanceiro.restituicao Then
            ' The override applies only when a nonzero base commission was stored for restitution,
            ' and it also replaces the tax.
            If stFinanceiro.comissaobaserestituir <> 0 Then
                calComissao.Value = stFinanceiro.comissaobaserestituir
                calDesconto.Value = stFinanceiro.descontorestituir
                calTrabalhada.Value = stFinanceiro.comissaotrabrestituir
                calImposto.Value = stFinanceiro.impostorestituir
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Returns False when the service gives back an empty table (as judged by tb_Vazia) or when any
    ''' exception occurs. Otherwise it returns True, even when no row was returned and no field
    ''' changed.
    ''' </summary>
    Public Function utiliza_ultima_comissao_usada(ByVal wn_chaveproposta As Integer) As Boolean
        Dim dt_comissao As DataTable = New DataTable
        Try
            ' The waiting indicator is closed on both the success path and the exception path.
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dt_comissao = webservicelocal.frmFinanceiroSeguroPL_UltimaComissao(wc_wregcliente, wn_chaveproposta)
            Else
                Dim srv As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                ' The client created with New is replaced at once by the one from
                ' criar_obj_web(0).
                srv = criar_obj_web(0)

                dt_comissao = srv.frmFinanceiroSeguroPL_UltimaComissao(wc_wregcliente, wn_chaveproposta)
            End If
            fechar_aguardando()
            If tb_Vazia(dt_comissao) = True Then
                Return False
            End If
            ' Zero rows leaves the commission fields as they are.
            If dt_comissao.Rows.Count = 0 Then
            Else
                With dt_comissao.Rows(0)
                    calComissao.Value = .Item("comissaobruta")
                    calDesconto.Value = .Item("desconto")
                    calTrabalhada.Value = .Item("comissaotrab")
                End With
            End If
            Return True


        Catch ex As Exception
            ' The error is reported through erro_comum instead of being rethrown, so the caller
            ' only sees False.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Class
