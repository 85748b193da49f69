' Drives a commission-settlement screen. On load it fills three lookup tables from either the
' local service object or a SOAP client, depending on wc_tipoacesso, and then sets the default
' filters. The filter button queries commissions into tbComissoes, which the grid shows through
' BaixacomissaoBindingSource. Each ribbon action reads the focused row through Rotinas.wn_linhadev
' and hands data to a modal form through shared st* structures. Each flag a dialog may set is
' reset to False before the dialog is shown, so a value left over from an earlier call cannot
' confirm the action.
Imports DevExpress.Skins
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils
Imports System.Windows.Forms
Imports DevExpress.Core.Native
Imports DevExpress.Utils.Menu

Partial Public Class frmBaixaComisao
    Inherits DevExpress.XtraEditors.XtraForm

#Region "HEADER"

    ''' <summary>
    ''' Sets the defaults only when the lookup tables loaded: the date and insurer filters are on
    ''' and the client filter is off. The first insurer row is always present here because
    ''' carrega_dataset returns True only after its tb_Vazia checks pass.
    ''' </summary>
    Private Sub frmBaixaComisao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        If carrega_dataset() = False Then
            ' A failed lookup load disposes the form instead of leaving it open with empty
            ' lookups.
            Me.Dispose()
        Else
            radioData.EditValue = 1
            dtVence1.Enabled = True
            dtVence2.Enabled = True
            ' The initial range comes from Rotinas.primeiro_dia and Rotinas.ultimo_dia applied to
            ' Today.
            dtVence1.DateTime = Rotinas.primeiro_dia(Today)
            dtVence2.DateTime = Rotinas.ultimo_dia(Today)

            radioSeguradora.EditValue = 1
            lookSeguradora.Enabled = True
            lookSeguradora.EditValue = tbSeguradora.Rows(0)("codigo")

            radioCliente.EditValue = 2
            txtCliente.Text = ""

            Rotinas.liberar_bloquear_botoes_ribbon(RibbonControl1)
        End If

        tbComissoes.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Returns True only when all three lookup tables come back non-empty according to
    ''' Rotinas.tb_Vazia. The binding sources are rebound only in that case.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbSeguradora.Rows.Clear()
        tbProdutor.Rows.Clear()
        tbGrupoProposta.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' Access type "D" calls webservicelocal directly; any other value goes through the
            ' SOAP client built by Rotinas.criar_obj_web(0). Both branches make the same three
            ' calls.
            If wc_tipoacesso = "D" Then
                tbSeguradora = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
                tbProdutor = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbGrupoProposta = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)

                tbSeguradora = ws.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
                tbProdutor = ws.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbGrupoProposta = ws.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "descricao", "")

            End If
            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbSeguradora) Or Rotinas.tb_Vazia(tbProdutor) Or Rotinas.tb_Vazia(tbGrupoProposta) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            SeguradorasBindingSource.DataSource = tbSeguradora
            ProdutoresBindingSource.DataSource = tbProdutor
            SeggrupoBindingSource.DataSource = tbGrupoProposta
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, because an exception skips the close
            ' in the Try body.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "DATA"

    ''' <summary>
    ''' Value 1 turns on the period filter and any other value turns it off. The radioSeguradora and
    ''' radioCliente handlers below follow the same rule for their editors.
    ''' </summary>
    Private Sub radioData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioData.SelectedIndexChanged
        If radioData.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub

#End Region

#Region "SEGURADORA"

    Private Sub radioSeguradora_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioSeguradora.SelectedIndexChanged
        If radioSeguradora.EditValue = 1 Then
            lookSeguradora.Enabled = True
        Else
            lookSeguradora.Enabled = False
        End If
    End Sub

#End Region

#Region "CLIENTE"

    Private Sub radioCliente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCliente.SelectedIndexChanged
        If radioCliente.EditValue = 1 Then
            txtCliente.Enabled = True
        Else
            txtCliente.Enabled = False
        End If
    End Sub

#End Region

#Region "FILTRAR"

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_comissoes_baixa()
    End Sub

    ''' <summary>
    ''' Builds the query from the three filters. A filter that is off keeps its default: the wide
    ''' date range, insurer code 0 or an empty client. All values are passed to dsBaixaComissao even
    ''' when a filter is not in use.
    ''' </summary>
    Public Function filtrar_comissoes_baixa() As Boolean
        Dim data1 As Date = "01/01/1980", data2 As Date = "31/12/2050"
        Dim codseg As Integer = 0
        Dim cliente As String = ""

        If radioData.EditValue = 1 Then
            data1 = dtVence1.DateTime
            data2 = dtVence2.DateTime
        End If

        If radioSeguradora.EditValue = 1 Then
            codseg = lookSeguradora.EditValue
        End If

        If radioCliente.EditValue = 1 Then
            cliente = Trim(txtCliente.Text)
        End If

        ' Empties the table that is currently bound, so the grid is blank while the query runs and
        ' stays blank if it fails.
        tbComissoes.Rows.Clear()

        ' Both dates go through Rotinas.data12 before they are sent, whether they came from the
        ' editors or from the defaults.
        data1 = Rotinas.data12(data1)
        data2 = Rotinas.data12(data2)

        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbComissoes = webservicelocal.dsBaixaComissao(wc_wregcliente, data1, data2, codseg, cliente)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)

                tbComissoes = ws.dsBaixaComissao(wc_wregcliente, data1, data2, codseg, cliente)
            End If
            Rotinas.fechar_aguardando()

            ' An empty result is reported as an error and the binding source is not pointed at the
            ' new table.
            If Rotinas.tb_Vazia(tbComissoes) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            BaixacomissaoBindingSource.DataSource = tbComissoes
            GridView1.Focus()
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "ENTER"

    Private Sub GridControl1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles GridControl1.KeyPress
        ' Enter is ignored unless Rotinas.linha_valida accepts the grid's current row.
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        ' Enter runs the same settle flow as the ribbon button, including the cod_tipolanca 3
        ' adjustment step.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            cmdBaixar_LinkClicked(cmdBaixar, Nothing)
        End If

    End Sub

#End Region

#Region "BOTOES"

    ''' <summary>
    ''' Entries with cod_tipolanca 3 open the invoice-adjustment dialog first when
    ''' stBaixaComissao.usarajuste is set, and reach the settlement form only if that dialog sets
    ''' confirma. Every other entry, or type 3 without usarajuste, opens frmBaixaComissaoBaixar
    ''' directly.
    ''' </summary>
    Private Sub cmdBaixar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBaixar.ItemClick
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        With tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))

            If .Item("cod_tipolanca") = 3 Then
                If stBaixaComissao.usarajuste Then
                    ' The adjustment dialog receives the entry's cod_cabec through the shared
                    ' structure.
                    stBaixaComissao.codigo_cabec = .Item("cod_cabec")
                    stBaixaComissao.confirma = False
                    frmBaixaComissaoAjusteFatura.ShowDialog()
                    If stBaixaComissao.confirma Then
                        frmBaixaComissaoBaixar.ShowDialog()
                    End If
                Else
                    frmBaixaComissaoBaixar.ShowDialog()
                End If
            Else
                frmBaixaComissaoBaixar.ShowDialog()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Asks for a reason first and stops unless frmMotivoCancelamento sets confirmacancelamento. It
    ''' then sends the row's codigo and the reason to the server.
    ''' </summary>
    Private Sub cmdCancelar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdCancelar.ItemClick
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        stBaixaComissao.confirmacancelamento = False
        frmMotivoCancelamento.ShowDialog()
        If Not stBaixaComissao.confirmacancelamento Then Exit Sub

        Dim codigo As Integer = tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))("codigo")
        Dim teste As Boolean = True
        Dim tb As New DataTable

        ' An exception during the call only clears teste, and the Finally closes the waiting
        ' indicator on both paths. Connection failures therefore show a generic message instead of
        ' the exception text.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tb = webservicelocal.frmBaixaComissaoCancelar(wc_wregcliente, codigo, stBaixaComissao.motivocancelamento)
            Catch ex As Exception
                teste = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                tb = ws.frmBaixaComissaoCancelar(wc_wregcliente, codigo, stBaixaComissao.motivocancelamento)
            Catch ex As Exception
                teste = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If teste = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with one row. When "vf" is False, its "mensagem" is shown and the
        ' grid row is kept.
        If tb.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The focused row is looked up again after the server call and deleted. AcceptChanges then
        ' removes it from the table instead of leaving it pending as deleted.
        tbComissoes.Rows(Rotinas.wn_linhadev(GridView1)).Delete()
        tbComissoes.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens the proposal's digital files in view-only mode. Entries with cod_tipolanca 4 are
    ''' rejected before any shared state is changed.
    ''' </summary>
    Private Sub cmdDigital_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdDigital.ItemClick
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        With tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))
            If .Item("cod_tipolanca") = 4 Then
                Rotinas.mensagem("Atenção!", "Lançamentos de comissão LIVRE não possuem arquivo digital.")
                Exit Sub
            End If

            ' The proposal key is used both as stProposta.chave and as stDigital.codorigem, and
            ' the folder is reset to 0.
            stProposta.chave = .Item("chave_proposta")
            stProposta.chavepasta = 0

            stDigital.label1 = .Item("nome")
            stDigital.label2 = .Item("descricaoseguro")
        End With

        stDigital.origem = 31
        stDigital.codorigem = stProposta.chave

        ' The dialog opens only when Rotinas.configura_pastas_digitais returns True.
        If Rotinas.configura_pastas_digitais() = False Then
            Exit Sub
        End If

        stDigital.somentevisualizar = True

        frmDigital.ShowDialog()
    End Sub

    ''' <summary>
    ''' The date picker opens with the row's current dtprevista. The change needs both the picker's
    ''' confirma and a Yes on the confirmation prompt before anything is sent.
    ''' </summary>
    Private Sub cmdAlterarData_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdAlterarData.ItemClick
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        stPegaData.inicio = tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))("dtprevista")
        stPegaData.confirma = False
        stPegaData.titulo = "Data Prevista"
        frmPegaDataUnica.ShowDialog()

        If Not stPegaData.confirma Then
            Exit Sub
        End If

        If Not Rotinas.confirma("Alterar", "Pode alterar a data prevista ?", True) Then
            Exit Sub
        End If

        Dim codigo As Integer = tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))("codigo")
        Dim teste As Boolean = True
        Dim tb As New DataTable

        ' Follows the same error handling as cancellation: an exception clears teste, and the
        ' indicator is closed in Finally.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tb = webservicelocal.frmBaixaComissaoAlteraDataPrevista(wc_wregcliente, codigo, stPegaData.inicio)
            Catch ex As Exception
                teste = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                tb = ws.frmBaixaComissaoAlteraDataPrevista(wc_wregcliente, codigo, stPegaData.inicio)
            Catch ex As Exception
                teste = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If teste = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The new date is written to the local row only after the server reports success.
        ' AcceptChanges keeps the row from appearing modified.
        tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))("dtprevista") = stPegaData.inicio
        tbComissoes.Rows(Rotinas.wn_linhadev(GridView1)).AcceptChanges()

    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdImprimir2.ItemClick
        ' Printing is skipped when the table holds no rows.
        If tbComissoes.Rows.Count = 0 Then Exit Sub
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relatório de Baixa de Comissões", True)
    End Sub

    ''' <summary>
    ''' Marks chkbaixa on every row the grid currently shows, mapping each row handle to its table
    ''' row with GetDataSourceRowIndex. Rows hidden by a grid filter stay unchanged. Grouping is
    ''' refused, and so is a radioData value of 2 (period filter off).
    ''' </summary>
    Private Sub cmdMarcaTodas_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdMarcaTodas.ItemClick
        If GridView1.RowCount = 0 Then Exit Sub

        If GridView1.GroupCount <> 0 Then
            Rotinas.mensagem("Atenção!", "Para marcar todos os lançamentos, não pode ser feito agrupamento de colunas.")
            Exit Sub
        End If
        If radioData.EditValue = 2 Then
            Rotinas.mensagem("Atenção!", "Para marcar todos os lançamentos, você deve habilitar o filtro de período.")
            Exit Sub
        End If

        Dim intx As Integer
        For intx = 0 To GridView1.RowCount - 1
            With tbComissoes.Rows(GridView1.GetDataSourceRowIndex(intx))
                .Item("chkbaixa") = True
            End With
        Next
        ' Commits the marks so the rows do not stay flagged as modified.
        tbComissoes.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Same loop as marking but sets chkbaixa to False. Here only grouping is refused, with no
    ''' period-filter requirement.
    ''' </summary>
    Private Sub cmdDesmarcaTodos_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdDesmarcaTodos.ItemClick
        If GridView1.RowCount = 0 Then Exit Sub

        If GridView1.GroupCount <> 0 Then
            Rotinas.mensagem("Atenção!", "Para desmarcar todos os lançamentos, não pode ser feito agrupamento de colunas.")
            Exit Sub
        End If

        Dim intx As Integer
        For intx = 0 To GridView1.RowCount - 1
            With tbComissoes.Rows(GridView1.GetDataSourceRowIndex(intx))
                .Item("chkbaixa") = False
            End With
        Next
        tbComissoes.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens the proposal's financial screen with include, alter and delete allowed and the
    ''' no-movement and receipt options hidden. Entries with cod_tipolanca 4 are rejected.
    ''' </summary>
    Private Sub cmdFinanceiroProposta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdFinanceiroProposta.ItemClick
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        With tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))
            If .Item("cod_tipolanca") = 4 Then
                Rotinas.mensagem("Atenção!", "Lançamentos de comissão LIVRE não possuem detalhamento.")
                Exit Sub
            End If

            stProposta.chave = .Item("chave_proposta")
            stProposta.cod_ramo = .Item("cod_ramo")
            stProposta.descricao = .Item("descricaoseguro")
            stProposta.cod_produto = .Item("cod_produto")
            stProposta.cod_seguradora = .Item("cod_seguradora")
            stProposta.cod_produtor = .Item("cod_produtor")

            stCliente.codcli = .Item("codcli")
        End With

        stVisible.Incluir_FinanceiroSeguro = True
        stVisible.Alterar_FinanceiroSeguro = True
        stVisible.Excluir_FinanceiroSeguro = True
        stVisible.SemMovimento_FinanceiroSeguro = False
        stVisible.Recibo_FinanceiroSeguro = False

        ' Person data comes from the same focused row read above: codpessoa, cpf and cnpj.
        With tbComissoes.Rows(Rotinas.wn_linhadev(GridView1))
            stVisible.codpessoa = .Item("codpessoa")
            stVisible.cpf = .Item("cpf")
            stVisible.cnpj = .Item("cnpj")
        End With

        stFinanceiro.confirmaoutras = False
        frmFinanceiroSeguro.ShowDialog()
        ' When that screen sets confirmaoutras, the query runs again with the filters currently on
        ' screen, so the grid reflects its changes.
        If stFinanceiro.confirmaoutras Then
            filtrar_comissoes_baixa()
        End If
    End Sub

#End Region

End Class
