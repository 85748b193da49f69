' Prepares the insurance financial-entry form: it removes the window's close button, applies
' document masks and region-specific labels, and shows commission columns according to the current
' user. It then binds the lookup tables kept in frmFinanceiroSeguro.dsFinanceiroWeb and loads
' either a new entry or a saved one. A saved entry is checked by consiste_botao_calcular before
' acertar_rateio_alteracao spreads the instalment total over the rateio rows as percentages.
' Restitution entries are then limited to a single instalment with zeroed fees.
Imports System.Math
Imports MimeTypeMap
Imports DevExpress.XtraEditors

Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            ' The flag in CP_NOCLOSE_BUTTON is ORed into the inherited class style, so the base
            ' style bits are kept and only that bit is added.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Masks, grid columns and binding sources are set before any entry is loaded, so the loaded
    ''' rows find their lookup tables already bound.
    ''' </summary>
    Private Sub frmFinanceiroSeguroPL_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Rotinas.mascara_cpf_cnpj(txtCPF1)
        Rotinas.mascara_cpf_cnpj(txtCNPJ1)
        Rotinas.mascara_cpf_cnpj(txtCPF2)
        Rotinas.mascara_cpf_cnpj(txtCNPJ2)

        Rotinas.texto_frameCPF(fraCPF1)
        Rotinas.texto_frameCNPJ(fraCNPJ1)
        Rotinas.texto_frameCPF(fraCPF2)
        Rotinas.texto_frameCNPJ(fraCNPJ2)

        ' Region code 2 hides import, renames the IOF frame from stRegiao.literal_iof, shows the
        ' FGA frame and relabels both client-document buttons as NIF.
        If stRegiao.codigo = 2 Then
            navImportar.Visible = False
            fraIOF.Text = stRegiao.literal_iof
            fraFGA.Visible = True
            cmdCPFCliente1.Text = "NIF do Cliente"
            cmdCPFCliente2.Text = "NIF do Cliente"

        End If

        'comissao
        GridView1.Columns("vlprevisto").Visible = stUsuario.vercomissao
        GridView1.Columns("vlrecebe").Visible = stUsuario.vercomissao
        GridView5.Columns("vlprevisto").Visible = stUsuario.vercomissao
        GridView5.Columns("rateio").Visible = stUsuario.vercomissao

        GridView1.Columns("vlprevisto").OptionsColumn.AllowShowHide = stUsuario.vercomissao
        GridView1.Columns("vlrecebe").OptionsColumn.AllowShowHide = stUsuario.vercomissao
        GridView5.Columns("vlprevisto").OptionsColumn.AllowShowHide = stUsuario.vercomissao
        GridView5.Columns("rateio").OptionsColumn.AllowShowHide = stUsuario.vercomissao

        SimpleButton3.Visible = stUsuario.vercomissao

        ' vlprevisto stays read-only and unfocusable even for users who may see commission values.
        GridView1.Columns("vlprevisto").OptionsColumn.AllowEdit = False
        GridView1.Columns("vlprevisto").OptionsColumn.AllowFocus = False

        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        ' wl_primeira is True only while the six binding sources below are assigned, and
        ' wl_alteraiof stays False until the fee fields have been set further down.
        wl_primeira = True
        wl_alteraiof = False

        SegformapagBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag")
        AbancoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco")
        ApessoaBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_pessoa")
        AbandeiracartaoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao")
        ComstatusBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_status")
        ProdutoresBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores")
        wl_primeira = False

        ' A codigocabec of 0 loads a new entry; any other value loads the saved one.
        If stFinanceiro.codigocabec = 0 Then
            carrega_lancamento_novo()
            fraNaoAlterarParcelas.Visible = False
        Else
            carrega_lancamento_salvo()
            If consiste_botao_calcular() = False Then
                ' When the check fails the rest of Load is skipped, so the restitution limits,
                ' wl_alteraiof, tab visibility and tab order are left as the designer set them.
                Exit Sub
            End If
            acertar_rateio_alteracao()

            fraNaoAlterarParcelas.Visible = True
        End If

        ' A restitution caps the instalment spinner at 1 and zeroes and locks IOF, FGA, policy
        ' cost and additional values, including the default IOF wn_iofpadrao.
        If stFinanceiro.restituicao = True Then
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
            navFluxoLivre.Visible = False
            navCalculoRestituicao.Visible = True

        Else
            spinQtdParcelas.Properties.MaxLength = 2
            spinQtdParcelas.Properties.MaxValue = 99
            CalCustoApolice.Enabled = True
            calAdicional.Enabled = True
            calIOF.Enabled = True
            calFGA.Enabled = True

            spinQtdParcelasComissao.Enabled = True

            navFluxoLivre.Visible = True
            navCalculoRestituicao.Visible = False
        End If
        wl_alteraiof = True

        If stUsuario.verrateio Then
            XtraTabControl1.TabPages(1).PageVisible = True
        Else
            XtraTabControl1.TabPages(1).PageVisible = False
        End If

        ' Row 0 of parametros_fichaseguro must exist; when tab_pl is "R" the page at index 2 is
        ' moved to the front and selected.
        wc_tab_pl = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("parametros_fichaseguro").Rows(0)("tab_pl")
        If wc_tab_pl = "R" Then
            XtraTabControl1.TabPages.Move(2, XtraTabControl1.TabPages(0))
            XtraTabControl1.SelectedTabPage = XtraTabControl1.TabPages(0)
        End If
        wl_editoudataprevisa = False
        chkNaoAlterarParcelas.Checked = False

    End Sub

    ''' <summary>
    ''' Recomputes each rateio row's vlprevisto from its percentage of the instalment total; the
    ''' result is always True.
    ''' </summary>
    Function acertar_rateio_alteracao() As Boolean
        Dim i As Integer
        Dim rw As DataRow
        Dim wv_totalpremio As Decimal
        Dim stcom_rateio As DataRow


        wv_totalpremio = 0
        ' The total is the sum of vlprevisto over every row in com_parcelas, accumulated as
        ' Decimal. A DBNull value here throws.
        For i = 0 To DsFinanceiroSeguro.com_parcelas.Rows.Count - 1
            rw = DsFinanceiroSeguro.com_parcelas.Rows(i)
            wv_totalpremio += rw("vlprevisto")
        Next i

        For i = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
            stcom_rateio = DsFinanceiroSeguro.com_rateio.Rows(i)

            ' With a total of 1234.56 and a rateio of 33.33, 41147.8848 / 100 = 411.478848 rounds
            ' to 411.48, so the rounded shares can differ from the total by cents.
            stcom_rateio("vlprevisto") = Math.Round((wv_totalpremio * stcom_rateio("rateio")) / 100, 2)
        Next
        ' AcceptChanges marks the recomputed rows as unchanged, so they do not show as pending
        ' edits.
        DsFinanceiroSeguro.com_rateio.AcceptChanges()
        Return True


    End Function

End Class
