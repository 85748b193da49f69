' Loading code for the insurance finance form. On Load it fixes the window size and splitter,
' applies per-user column and ribbon rules, creates the dataset tables and then calls
' prepara_grids_dataset_inicio, which runs in order carrega_dataset (fetch from the web service,
' relate tables, bind), popular_forma_pagamento, preencher_campo_parcelamento and the row
' expansion. dsFinanceiroWeb is the state every method shares: each reload replaces it and rebinds
' the grids. alterar_lancamento opens an edit form by launch type and, when
' VariaveisPublicas.stFinanceiro.confirma comes back True, reloads everything through the same
' preparation path.
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils.Json
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports SyteLio.webSyteLio

Partial Public Class frmFinanceiroSeguro
    Inherits DevExpress.XtraEditors.XtraForm

    ' https://stackoverflow.com/questions/23552987/how-to-remove-the-close-button-x-from-a-form-with-autosize-and-customsize

    Protected Overrides ReadOnly Property CreateParams As System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' CreateParams is read when the window handle is created, so the extra class style
            ' applies from the first moment the window exists and removes the close box; the form
            ' is then closed only through its own commands.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmFinanceiroSeguro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only region code 2 renames the IOF column caption; other regions keep the designer
        ' caption.
        If VariaveisPublicas.stRegiao.codigo = 2 Then GridView1.Columns("iof").Caption = VariaveisPublicas.stRegiao.literal_iof
        ' Each grid's layout is keyed by the form Name plus a digit, so the four grids keep
        ' separate layouts.
        Rotinas.carregar_layout_grid(GridView1, Name & "1")
        Rotinas.carregar_layout_grid(GridView2, Name & "2")
        Rotinas.carregar_layout_grid(GridView3, Name & "3")
        Rotinas.carregar_layout_grid(GridView4, Name & "4")

        Rotinas.liberar_bloquear_botoes_ribbon(RibbonControl1)

        LabelControl1.Text = VariaveisPublicas.stProposta.descricao

        ' Commission columns follow the user's vercomissao flag both here and in AllowShowHide
        ' below, so a user without the flag cannot bring them back from the column chooser or a
        ' loaded layout.
        GridView1.Columns("valorcomissao").Visible = VariaveisPublicas.stUsuario.vercomissao
        GridView1.Columns("comissaotrab").Visible = VariaveisPublicas.stUsuario.vercomissao
        GridView2.Columns("vlprevisto").Visible = VariaveisPublicas.stUsuario.vercomissao
        GridView2.Columns("vlrecebe").Visible = VariaveisPublicas.stUsuario.vercomissao

        GridView4.Columns("vlprevisto").Visible = VariaveisPublicas.stUsuario.vercomissao
        GridView4.Columns("vlrecebido").Visible = VariaveisPublicas.stUsuario.vercomissao
        GridView4.Columns("rateio").Visible = VariaveisPublicas.stUsuario.vercomissao

        GridView1.Columns("valorcomissao").OptionsColumn.AllowShowHide = VariaveisPublicas.stUsuario.vercomissao
        GridView1.Columns("comissaotrab").OptionsColumn.AllowShowHide = VariaveisPublicas.stUsuario.vercomissao
        GridView2.Columns("vlprevisto").OptionsColumn.AllowShowHide = VariaveisPublicas.stUsuario.vercomissao
        GridView2.Columns("vlrecebe").OptionsColumn.AllowShowHide = VariaveisPublicas.stUsuario.vercomissao

        GridView4.Columns("vlprevisto").OptionsColumn.AllowShowHide = VariaveisPublicas.stUsuario.vercomissao
        GridView4.Columns("vlrecebido").OptionsColumn.AllowShowHide = VariaveisPublicas.stUsuario.vercomissao
        GridView4.Columns("rateio").OptionsColumn.AllowShowHide = VariaveisPublicas.stUsuario.vercomissao

        Dim wn_largura As Integer = 0

        ' Example: with a 1300-pixel width the form is maximised and 1300 drives the splitter;
        ' with 1600 wide and 850 high it becomes 1450 x 800, and with 1600 x 1000 it becomes 1450
        ' x 900.
        If VariaveisPublicas.wn_widthform <= 1450 Then
            Me.WindowState = FormWindowState.Maximized
            wn_largura = VariaveisPublicas.wn_widthform
        Else
            If VariaveisPublicas.wn_heightform <= 900 Then
                Me.Size = New Point(1450, VariaveisPublicas.wn_heightform - 50)
            Else
                Me.Size = New Point(1450, 900)
            End If
            wn_largura = 1450
        End If

        Me.Refresh()
        Me.CenterToParent()
        ' The splitter leaves 665 pixels on the far side: width 1450 gives position 785, width
        ' 1200 gives 535; at 1160 or less the designer position stays.
        If wn_largura > 1160 Then splitFinanceiro.SplitterPosition = wn_largura - 665

        ' Tables are created before the data is loaded, so bindings that name these tables have
        ' something to attach to.
        Rotinas.criar_tabela("com_status", dsFinanceiroWeb)
        Rotinas.criar_tabela("ramos", dsFinanceiroWeb)
        Rotinas.criar_tabela("clientes_contas", dsFinanceiroWeb)
        Rotinas.criar_tabela("clientes_cartoes", dsFinanceiroWeb)
        Rotinas.criar_tabela("a_pessoa", dsFinanceiroWeb)
        Rotinas.criar_tabela("seg_formapag", dsFinanceiroWeb)
        Rotinas.criar_tabela("a_banco", dsFinanceiroWeb)
        Rotinas.criar_tabela("a_bandeiracartao", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_status", dsFinanceiroWeb)
        Rotinas.criar_tabela("produtores", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_tipolanca", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_dc", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_rateio", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_parcelas", dsFinanceiroWeb)
        Rotinas.criar_tabela("seg_parcelas", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_cabec", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_calculocabec", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_calculoitem", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_calculoitemdif", dsFinanceiroWeb)
        Rotinas.criar_tabela("com_tipoextra", dsFinanceiroWeb)
        Rotinas.criar_tabela("grade", dsFinanceiroWeb)
        Rotinas.criar_tabela("grade_comissao", dsFinanceiroWeb)
        Rotinas.criar_tabela("grade_comissao", dsFinanceiroWeb)
        Rotinas.criar_tabela("seg_proposta", dsFinanceiroWeb)
        Rotinas.criar_tabela("parametros_fichaseguro", dsFinanceiroWeb)
        Rotinas.criar_tabela("parametros_opcoes", dsFinanceiroWeb)

        Dim wl_semmovimento As Boolean

        ' If loading fails the form is disposed; otherwise the first row of seg_proposta must
        ' exist, because its sem_movimento value is read by index 0.
        If Not prepara_grids_dataset_inicio() Then
            Me.Dispose()
        Else
            wl_semmovimento = dsFinanceiroWeb.Tables("seg_proposta").Rows(0)("sem_movimento")
            visualizacao_sem_movimento(wl_semmovimento)
        End If

        ' Without verrateio the master rows of GridView2 lose their expand buttons, so the rateio
        ' detail cannot be opened.
        If VariaveisPublicas.stUsuario.verrateio Then
            GridView2.OptionsView.ShowDetailButtons = True
        Else
            GridView2.OptionsView.ShowDetailButtons = False
            GridView2.OptionsView.ShowIndicator = False
        End If

    End Sub

    Function visualizacao_sem_movimento(ByVal wl_semmovimento As Boolean) As Boolean

        ' A proposal marked without movement shows the notice frame, disables the whole split area
        ' and hides the insert, change and delete buttons whatever the user's permissions.
        If wl_semmovimento Then
            fraSemMovimento.Visible = True
            splitFinanceiro.Enabled = False
            Me.ribIncluir.Visible = False
            Me.ribAlterar.Visible = False
            Me.ribExcluir.Visible = False
            navLayout.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            fraSemMovimento.Visible = False
            splitFinanceiro.Enabled = True
            ' Otherwise each ribbon button follows its own permission flag in stVisible.
            Me.ribIncluir.Visible = VariaveisPublicas.stVisible.Incluir_FinanceiroSeguro
            Me.ribAlterar.Visible = VariaveisPublicas.stVisible.Alterar_FinanceiroSeguro
            Me.ribExcluir.Visible = VariaveisPublicas.stVisible.Excluir_FinanceiroSeguro

            If VariaveisPublicas.stVisible.SemMovimento_FinanceiroSeguro Then
                cmdStatusMovimento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                cmdStatusMovimento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            If VariaveisPublicas.stVisible.Recibo_FinanceiroSeguro Then
                cmdReciboParcela.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                cmdReciboParcela.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            navLayout.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        ' Always returns True; callers may ignore the result.
        Return True
    End Function

    Function prepara_grids_dataset_inicio() As Boolean

        ' Everything after this depends on the freshly loaded dsFinanceiroWeb, so a failed load
        ' stops the chain and returns False.
        If Not carrega_dataset() Then Return False

        popular_forma_pagamento()

        ' True with 0 fills the parcelamento text for every launch; the row argument is ignored in
        ' that mode.
        preencher_campo_parcelamento(True, 0)

        Dim wn_indice As Integer

        GridView1.BeginUpdate()
        ' With a single launch its detail is opened at once; with several, every master row is
        ' collapsed so the list starts compact.
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            GridView1.SetMasterRowExpanded(0, True)
        Else
            For wn_indice = 0 To dsFinanceiroWeb.Tables("com_cabec").Rows.Count - 1
                GridView1.SetMasterRowExpanded(wn_indice, False)
            Next
        End If

        ' EndEdit commits any pending edit in the two binding sources before the grid update batch
        ' is closed.
        ComcabecBindingSource.EndEdit()
        SegparcelasBindingSource.EndEdit()

        GridView1.EndUpdate()

        Return True

    End Function

    Function carrega_dataset() As Boolean

        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls the local service object directly; any other value builds a
            ' SOAP client through criar_obj_web(0). Both calls take the same client, proposal and
            ' product keys.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsFinanceiroWeb = webservicelocal.dsFinanceiroSeguro_comissao(VariaveisPublicas.wc_wregcliente, VariaveisPublicas.stProposta.chave, VariaveisPublicas.stCliente.codcli, VariaveisPublicas.stProposta.cod_seguradora, VariaveisPublicas.stProposta.cod_ramo, VariaveisPublicas.stProposta.cod_produto)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                dsFinanceiroWeb = ws.dsFinanceiroSeguro_comissao(VariaveisPublicas.wc_wregcliente, VariaveisPublicas.stProposta.chave, VariaveisPublicas.stCliente.codcli, VariaveisPublicas.stProposta.cod_seguradora, VariaveisPublicas.stProposta.cod_ramo, VariaveisPublicas.stProposta.cod_produto)
            End If
            Rotinas.fechar_aguardando()

            ' An empty dataset means the server sent nothing usable; the user is told and False is
            ' returned.
            If dsFinanceiroWeb.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor...")
                Return False
            End If

            ' The relation names matter: GridView1 shows its details through them, and
            ' "ParcelasCliente" is the DataMember used below. The parent and child columns must
            ' exist in the returned tables, or Add throws and the Catch reports it.
            dsFinanceiroWeb.Relations.Add("Parcelas", dsFinanceiroWeb.Tables("com_cabec").Columns("codigo"), dsFinanceiroWeb.Tables("com_parcelas").Columns("cod_cabec"))
            dsFinanceiroWeb.Relations.Add("Rateio", dsFinanceiroWeb.Tables("com_parcelas").Columns("codigo"), dsFinanceiroWeb.Tables("com_rateio").Columns("cod_parcela"))
            dsFinanceiroWeb.Relations.Add("ParcelasCliente", dsFinanceiroWeb.Tables("com_cabec").Columns("codigo"), dsFinanceiroWeb.Tables("seg_parcelas").Columns("cod_cabec"))

            ' Under Mono a source chained to ComcabecBindingSource reads its current row while it is given a
            ' new list, before it has one ("list position"): the chained sources are rebound first, and the
            ' client instalments' source is chained again once the launches are in.
            SegparcelasBindingSource.DataSource = Nothing
            ComstatusBindingSource.DataSource = dsFinanceiroWeb.Tables("com_status")
            ProdutoresBindingSource.DataSource = dsFinanceiroWeb.Tables("produtores")
            ComtipolancaBindingSource.DataSource = dsFinanceiroWeb.Tables("com_tipolanca")
            ComdcBindingSource.DataSource = dsFinanceiroWeb.Tables("com_dc")
            PARCELASRATEIOBindingSource.DataSource = dsFinanceiroWeb.Tables("com_rateio")
            CABECPARCELASBindingSource.DataSource = dsFinanceiroWeb.Tables("com_parcelas")
            ComcabecBindingSource.DataSource = dsFinanceiroWeb.Tables("com_cabec")

            ' DataMember is set before DataSource, so when the chain is made it already lists only
            ' the client instalments of ComcabecBindingSource's current launch.
            SegparcelasBindingSource.DataMember = "ParcelasCliente"
            SegparcelasBindingSource.DataSource = ComcabecBindingSource

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, so an error never leaves it on screen; the
            ' function then ends without Return and yields False, the Boolean default.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

    End Function

    Function popular_forma_pagamento() As Boolean

        Dim wn_indice As Integer

        ' Each client instalment gets a text description built from the payment form, bank and
        ' card brand tables, looked up by the row index.
        For wn_indice = 0 To dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            With dsFinanceiroWeb
                .Tables("seg_parcelas").Rows(wn_indice)("descricao") = RotinasDados.descricao_forma_pagto(.Tables("seg_parcelas"), .Tables("seg_formapag"), .Tables("a_banco"), .Tables("a_bandeiracartao"), wn_indice)
            End With
        Next

        ' AcceptChanges marks these computed descriptions as unchanged, so they do not show up as
        ' pending edits.
        dsFinanceiroWeb.Tables("seg_parcelas").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Writes into each launch's parcelamento column the range of instalment numbers found in
    ''' com_parcelas. wn_linha is a row index in the com_cabec DataTable, not a grid row handle.
    ''' </summary>
    Function preencher_campo_parcelamento(ByVal wl_todaslinhas As Boolean, ByVal wn_linha As Integer) As Boolean

        Dim rwCabec As DataRow
        Dim wn_indice As Integer
        Dim wn_cod_cabec As Integer
        Dim wn_parc_inicial As Integer
        Dim wn_parc_final As Integer

        ' With no launches there is nothing to fill and False is returned.
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Return False

        Dim w_nlinha_inicial As Integer = 0
        Dim w_nlinha_final As Integer = dsFinanceiroWeb.Tables("com_cabec").Rows.Count - 1

        If wl_todaslinhas = False Then
            w_nlinha_inicial = wn_linha
            w_nlinha_final = wn_linha
        End If

        Dim wn_indice1 As Integer

        For wn_indice1 = w_nlinha_inicial To w_nlinha_final
            rwCabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_indice1)

            wn_cod_cabec = rwCabec("codigo")
            ' 999999 and 0 are sentinels for "no instalment seen yet" in the minimum and maximum
            ' search.
            wn_parc_inicial = 999999
            wn_parc_final = 0

            For wn_indice = 0 To dsFinanceiroWeb.Tables("com_parcelas").Rows.Count - 1
                ' All of com_parcelas is scanned for every launch, matching cod_cabec to the
                ' launch codigo.
                If rwCabec("codigo") = dsFinanceiroWeb.Tables("com_parcelas").Rows(wn_indice)("cod_cabec") Then
                    If dsFinanceiroWeb.Tables("com_parcelas").Rows(wn_indice)("nparcela") < wn_parc_inicial Then
                        wn_parc_inicial = dsFinanceiroWeb.Tables("com_parcelas").Rows(wn_indice)("nparcela")
                    End If

                    If dsFinanceiroWeb.Tables("com_parcelas").Rows(wn_indice)("nparcela") > wn_parc_final Then
                        wn_parc_final = dsFinanceiroWeb.Tables("com_parcelas").Rows(wn_indice)("nparcela")
                    End If
                End If
            Next

            ' "-" stays when no instalment matched, or when the largest number found is 0.
            rwCabec("parcelamento") = "-"

            ' Example: instalments 1, 2 and 3 give "1..3"; a single instalment 4 gives "4"; none
            ' gives "-".
            If wn_parc_inicial <> 999999 And wn_parc_final <> 0 Then
                If wn_parc_inicial = wn_parc_final Then
                    rwCabec("parcelamento") = wn_parc_inicial.ToString
                Else
                    rwCabec("parcelamento") = wn_parc_inicial.ToString & ".." & wn_parc_final.ToString
                End If
            End If
        Next

        ' AcceptChanges keeps the derived column from marking com_cabec rows as modified.
        dsFinanceiroWeb.Tables("com_cabec").AcceptChanges()

        Return True
    End Function

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' Double-click edits only when the change command is enabled and the user may change
        ' launches.
        If Not cmdAlteraLancamento.Enabled Then Return
        If VariaveisPublicas.stVisible.Alterar_FinanceiroSeguro Then
            alterar_lancamento()
        End If
    End Sub

    Function alterar_lancamento() As Boolean
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Return False
        If Not Rotinas.linha_valida(GridView1) Then Return False

        ' With one launch row 0 is used directly; otherwise wn_linhadev maps the focused grid row
        ' to its DataTable row.
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            VariaveisPublicas.stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0)("codigo")
        Else
            VariaveisPublicas.stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(Rotinas.wn_linhadev(GridView1))("codigo")
        End If

        ' Type 5 holds only client instalments and is refused before any other check.
        If dsFinanceiroWeb.Tables("com_cabec").Rows(Rotinas.wn_linhadev(GridView1))("cod_tipolanca") = 5 Then
            Rotinas.mensagem("Atenção!", "Este lançamento é apenas de Parcelas do Cliente. Não pode ser alterado.")
            Return False
        End If

        ' A code of 0 means no launch was resolved, so nothing is opened.
        If VariaveisPublicas.stFinanceiro.codigocabec = 0 Then Return False

        ' Launches with settled commissions or instalments are refused.
        If lancamento_baixado(VariaveisPublicas.stFinanceiro.codigocabec) Then
            Rotinas.mensagem("Atenção!", "Este lançamento possui comissões e/ou parcelas baixadas. Não pode ser alterado.")
            Return False
        End If

        ' confirma is cleared first, so only the edit form opened below can set it back to True.
        VariaveisPublicas.stFinanceiro.confirma = False

        Select Case dsFinanceiroWeb.Tables("com_cabec").Rows(Rotinas.wn_linhadev(GridView1))("cod_tipolanca")
            Case 1 'premio liquido
                ' A negative prêmio líquido is treated as a refund; the flag is read by
                ' frmFinanceiroSeguroPL. Example: -120.00 sets restituicao True, 0 or 350.00 sets
                ' it False.
                If dsFinanceiroWeb.Tables("com_cabec").Rows(Rotinas.wn_linhadev(GridView1))("premioliquido") < 0 Then
                    VariaveisPublicas.stFinanceiro.restituicao = True
                Else
                    VariaveisPublicas.stFinanceiro.restituicao = False
                End If
                Rotinas.abrir_form(My.Forms.frmFinanceiroSeguroPL, True)
            Case 2 'extra
                Rotinas.abrir_form(My.Forms.frmFinanceiroSeguroExtra, True)
            Case 3 'Fatura/parcela
                Rotinas.abrir_form(My.Forms.frmFinanceiroSeguroFatura, True)
        End Select

        ' After a confirmed edit the whole dataset is fetched again and the grids rebuilt, and
        ' confirmaoutras is raised for other screens that read it.
        If VariaveisPublicas.stFinanceiro.confirma Then
            VariaveisPublicas.stFinanceiro.confirmaoutras = True

            prepara_grids_dataset_inicio()
        End If

        ' True is returned whether or not the edit was confirmed, and also for launch types that
        ' open no form.
        Return True
    End Function

End Class
