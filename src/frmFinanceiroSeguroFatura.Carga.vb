' Prepares the installment-billing form when it opens. CreateParams adds a class-style bit to the
' base window's styles. The Load handler sets CPF/CNPJ masks and shows commission columns and the
' apportionment tab only per the user's flags. It then binds the lookups to tables of
' frmFinanceiroSeguro.dsFinanceiroWeb, with wl_primeira True only while binding. A zero
' stFinanceiro.codigocabec calls carrega_lancamento_novo. Any other value calls
' carrega_lancamento_salvo, then runs calcula_comissao_total only when consiste_botao_calcular
' returns True.
Partial Public Class frmFinanceiroSeguroFatura
    Inherits DevExpress.XtraEditors.XtraForm

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' The Or keeps every style the base class already set and only adds this bit.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmFinanceiroSeguroFatura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.mascara_cpf_cnpj(txtCPF1)
        Rotinas.mascara_cpf_cnpj(txtCNPJ1)
        Rotinas.texto_frameCPF(fraCPF1)
        Rotinas.texto_frameCNPJ(fraCNPJ1)
        ' This label is set once here, and carrega_lancamento_novo relabels only when the region
        ' code is not 2, so region 2 keeps it.
        If stRegiao.codigo = 2 Then cmdCPFCliente1.Text = "NIF do Cliente"
        ' Each column is both hidden and barred from the column chooser, so the user cannot show
        ' it again.
        GridView5.Columns("vlprevisto").Visible = stUsuario.vercomissao
        GridView5.Columns("rateio").Visible = stUsuario.vercomissao
        GridView5.Columns("vlprevisto").OptionsColumn.AllowShowHide = stUsuario.vercomissao
        GridView5.Columns("rateio").OptionsColumn.AllowShowHide = stUsuario.vercomissao

        If stUsuario.verrateio Then
            XtraTabControl1.TabPages(0).PageVisible = True
        Else
            XtraTabControl1.TabPages(0).PageVisible = False
        End If
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        wl_primeira = True
        SegformapagBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag")
        AbancoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco")
        ApessoaBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_pessoa")
        AbandeiracartaoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao")

        ProdutoresBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores")
        wl_primeira = False
        If stFinanceiro.codigocabec = 0 Then
            Call carrega_lancamento_novo()
        Else
            Call carrega_lancamento_salvo()
            ' A failed check leaves the form loaded but skips the commission total.
            If consiste_botao_calcular() = False Then Exit Sub
            calcula_comissao_total()
        End If

    End Sub
    Function carrega_lancamento_novo() As Boolean
        spinReplicar.Value = 1
        fraReplicar.Visible = True
        fraPrimeira.Visible = True
        fraContaPrimeira.Visible = False
        fraCartaoPrimeira.Visible = False
        fraBuscaPrimeira.Visible = False
        dtVence1.DateTime = Today
        calValor1.Value = 0
        ' Defaults come from the first row of each lookup table, so an empty table raises an error
        ' here.
        cmbForma1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(0)("codigo")
        cmbBanco1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0)("codigo")
        txtAgencia1.Text = ""
        txtConta1.Text = ""
        cmbPessoa1.EditValue = 1
        txtCPF1.Text = ""
        txtCNPJ1.Text = ""
        cmbBandeira1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0)("codigo")
        txtNCartao1.Text = ""
        txtValidade1.Text = ""
        txtObs1.Text = ""
        cmdBuscar1.Text = "Buscar Conta"
        If stRegiao.codigo <> 2 Then
            If stVisible.codpessoa = 1 Then
                cmdCPFCliente1.Text = "CPF do Cliente"
            Else
                cmdCPFCliente1.Text = "CNPJ do Cliente"
            End If
        End If
        Call posiciona_frame_pessoa1()
        ' The installment and apportionment tables are cleared so a new entry starts with no rows.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        DsFinanceiroSeguro.com_rateio.Rows.Clear()

        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("ramos").Rows(0)
            ' The tax default is the isspadrao value from the first row of ramos.
            calImposto.Value = .Item("isspadrao")
        End With

        txtObs.Text = ""
        dtPrevista.DateTime = Today
        dtProducao.DateTime = Today
        ' The option with codigo 1 picks which proposal date seeds production. For example, a
        ' value of 2 uses dtemissao. Any value outside 1 to 3 keeps today's date set just above.
        Select Case Rotinas.find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("parametros_opcoes"), "codigo", "valor", 1)
            Case 1 : dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0)("dtiniciovig")
            Case 2 : dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0)("dtemissao")
            Case 3 : dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0)("dtcadastro")
        End Select

        spinNparcela.Value = 1
        calIOF.Value = 0
        calParcelaCalculo.Value = 0
        calTrabalhada.Value = 0
        optAutomatica.EditValue = False
        Return True
    End Function
End Class
