' Filters and lists a client's installments. Each check box turns one filter control on or off.
' carrega_destinatarios turns the checked filters into numbers for the parcel query and binds the
' returned table, tbMala, to the grid, while inicializa_combos sets the default filter state from
' the lookup tables in dsTabelas. tbMala is the state that the whole form shares: the mark and
' unmark buttons edit its "ok" column, and the row actions read the focused row through
' wn_linhadev, copy its fields into shared structures such as stProposta, stCliente and stChamado,
' and then open a modal form. All these actions work on whatever carrega_destinatarios last loaded
' into tbMala.
Partial Public Class frmParcelasCliente
    Inherits DevExpress.XtraEditors.XtraForm

    '----------------------------------------------------------------------------------------------
    '--- carrega grid com destinatários -------------------------------------------------------------
    '----------------------------------------------------------------------------------------------
    Public Function carrega_destinatarios() As Boolean

        ' Each filter value starts at 0 and is replaced only when its check box is checked, so the
        ' query receives 0 for every unused filter.
        Dim wl_data_emissao As Integer = 0
        Dim wl_data_digitacao As Integer = 0
        Dim wi_ramo As Integer = 0
        Dim wi_seguradora As Integer = 0
        Dim wi_produtor As Integer = 0
        Dim wi_status As Integer = 0
        Dim wi_pessoa As Integer = 0
        Dim wi_numero As Integer = 0
        Dim wi_forma As Integer = 0

        Dim dInicio As DateTime
        Dim dFinal As DateTime

        'Verifica se intervalo datas está presente
        If rData1.Checked = True Then wl_data_emissao = 1
        If rData2.Checked = True Then wl_data_digitacao = 1

        ' Lookup filters are read from EditValue, but the number filter is read from
        ' cNumero.Value. With rRamo checked and cRamo showing code 5, for example, wi_ramo becomes
        ' 5.
        If rRamo.Checked = True Then wi_ramo = cRamo.EditValue
        If rSeguradora.Checked = True Then wi_seguradora = cSeguradora.EditValue
        If rProdutor.Checked = True Then wi_produtor = cProdutor.EditValue
        If rStatus.Checked = True Then wi_status = cStatus.EditValue
        If rPessoa.Checked = True Then wi_pessoa = cPessoa.EditValue
        If rNumero.Checked = True Then wi_numero = cNumero.Value
        If rForma.Checked = True Then wi_forma = cForma.EditValue

        ' The old table still bound to the grid is cleared before the query, so the grid is left
        ' empty if the fetch fails or returns nothing.
        tbMala.Rows.Clear()

        dInicio = data12(dtInicioVenc.DateTime)
        dFinal = data12(dtFinalVenc.DateTime)

        Try

            exibir_aguardando()

            ' An access type of "D" sends the query to webservicelocal, and any other value sends
            ' it to the SOAP client from criar_obj_web(0). Both calls take the same twelve
            ' arguments in the same order.
            If wc_tipoacesso = "D" Then

                tbMala = webservicelocal.dsParcelas_cliente(wc_wregcliente, wl_data_emissao, wl_data_digitacao, dInicio, dFinal, wi_ramo, wi_seguradora, wi_produtor, wi_status, wi_pessoa, wi_numero, wi_forma)

            Else

                Dim WebService As New SyteLio.webSyteLio.ServiceSoapClient  'Cria a intância do WebService
                WebService = criar_obj_web(0)
                tbMala = WebService.dsParcelas_cliente(wc_wregcliente, wl_data_emissao, wl_data_digitacao, dInicio, dFinal, wi_ramo, wi_seguradora, wi_produtor, wi_status, wi_pessoa, wi_numero, wi_forma)

            End If

            ' The waiting indicator is closed on the success path here and again in the Catch
            ' block, so it never stays open after an exception.
            fechar_aguardando()

            ' When tb_Vazia reports the result, the method shows an error and returns False
            ' without rebinding, so MailparcelaBindingSource stays on the table that was cleared
            ' above.
            If tb_Vazia(tbMala) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MailparcelaBindingSource.DataSource = tbMala
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    '----------------------------------------------------------------------------------------------
    '--- Inicializa os combos deixando o primeiro selecionado ---------------------------------------
    '----------------------------------------------------------------------------------------------
    Public Function inicializa_combos() As Boolean

        ' Setting Checked raises the CheckedChanged handlers only when the value actually changes,
        ' so Enabled is also set explicitly to keep each control in step with its check box.
        rData1.Checked = True
        rData2.Checked = True
        ' The default due-date window runs from today to 15 days later.
        dtInicioVenc.DateTime = Today
        dtFinalVenc.DateTime = Today.AddDays(15)
        dtInicioVenc.Enabled = True
        dtFinalVenc.Enabled = True

        rRamo.Checked = False
        cRamo.Enabled = False
        ' Each lookup defaults to the first row of its table in dsTabelas, so each of these tables
        ' needs at least one row or Rows(0) throws.
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0).Item("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")

        ' Status is the only non-date filter left active by default.
        rStatus.Checked = True
        cStatus.Enabled = True
        cStatus.EditValue = dsTabelas.Tables("com_status").Rows(0).Item("codigo")

        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0).Item("codigo")

        rNumero.Checked = False
        cNumero.Enabled = False
        cNumero.Value = 1

        rForma.Checked = False
        cForma.Enabled = False
        cForma.EditValue = dsTabelas.Tables("seg_formapag").Rows(0).Item("codigo")

        Return True

    End Function
    '----------------------------------------------------------------------------------------------
    '--- Habilita/Desabilita checkedit --------------------------------------------------------------
    '----------------------------------------------------------------------------------------------
    Public Function habilita_desabilita_check(ByVal wl_val As Boolean, ByVal cCombo As DevExpress.XtraEditors.LookUpEdit) As Boolean

        If wl_val = True Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False
        End If

        Return True

    End Function
    ''' <summary>
    ''' The date and number controls are not LookUpEdits, so their Enabled state is set directly
    ''' instead of through habilita_desabilita_check.
    ''' </summary>
    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        dtInicioVenc.Enabled = rData1.Checked
    End Sub
    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalVenc.Enabled = rData2.Checked
    End Sub

    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        habilita_desabilita_check(rRamo.Checked, cRamo)
    End Sub
    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        habilita_desabilita_check(rSeguradora.Checked, cSeguradora)
    End Sub
    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        habilita_desabilita_check(rProdutor.Checked, cProdutor)
    End Sub
    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        habilita_desabilita_check(rStatus.Checked, cStatus)
    End Sub
    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub
    Private Sub rNumero_CheckedChanged(sender As Object, e As EventArgs) Handles rNumero.CheckedChanged
        cNumero.Enabled = rNumero.Checked
    End Sub
    Private Sub rForma_CheckedChanged(sender As Object, e As EventArgs) Handles rForma.CheckedChanged
        habilita_desabilita_check(rForma.Checked, cForma)
    End Sub
    '--------------------------------------------------------------------------
    '--- Altera status das parcelas marcadas ----------------------------------
    '--------------------------------------------------------------------------
    Private Sub cmdEnviar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviar.ItemClick

        ' PostEditor commits a check box still being edited in the grid to tbMala, so
        ' verifica_marcados sees the user's last click.
        Me.GridView1.PostEditor()
        If Not verifica_marcados() Then
            mensagem("Atenção!", "Você deve marcar as parcelas para alteração de status.")
            Exit Sub
        Else
            ' The grid is not reloaded after the status dialog closes.
            frmParcelasClienteStatus.ShowDialog()
        End If

    End Sub
    ''----------------------------------------------------------------------------------------------
    ''--- Verifica se existe parcela marcada ---------------------------------------------------------
    ''----------------------------------------------------------------------------------------------
    Public Function verifica_marcados() As Boolean

        ' Returns True at the first row whose "ok" is True and stops scanning. An empty tbMala
        ' returns False.
        verifica_marcados = False
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                If .Item("ok") = True Then
                    verifica_marcados = True
                    Exit For
                End If
            End With
        Next

    End Function
    '--- Marca selecionados -------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------
    Private Sub cmdMarcar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcar.ItemClick

        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                .Item("ok") = True
            End With
        Next

        ' AcceptChanges leaves the rows Unchanged, so bulk marking does not show up as pending row
        ' edits in tbMala.
        tbMala.AcceptChanges()

    End Sub
    '----------------------------------------------------------------------------------------------
    '--- Desmarca selecionados ----------------------------------------------------------------
    '----------------------------------------------------------------------------------------------
    Private Sub cmdDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDesmarcar.ItemClick

        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                .Item("ok") = False
            End With
        Next

        tbMala.AcceptChanges()

    End Sub
    '--------------------------------------------------------------------------
    '--- Imprimir botão -------------------------------------------------------
    '--------------------------------------------------------------------------
    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirRel.ItemClick

        botao_imprimir(GridControl1, GridView1, "Parcelas do Cliente", True)

    End Sub
    Private Sub cmdDigital_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigital.ItemClick

        ' Every row action below first checks linha_valida and then reads the tbMala row at the
        ' index given by wn_linhadev for GridView1.
        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        'pasta digital
        With tbMala.Rows(wn_linhadev(GridView1))
            stProposta.chave = .Item("proposta_chave")
            ' The proposal key is copied from the row, and its folder key is reset to 0 before the
            ' folders are configured.
            stProposta.chavepasta = 0
            stDigital.label1 = .Item("nome")
            stDigital.label2 = .Item("descricaoseguro")
        End With

        'carrega a estrutura 
        stDigital.origem = 31
        ' The folder screen opens only if configure_pastas_digitais succeeds, and it opens in
        ' view-only mode.
        stDigital.codorigem = stProposta.chave

        'se configurou corretamente abre a tela
        If Not configura_pastas_digitais() Then
            Exit Sub
        End If

        'abre a tela
        stDigital.somentevisualizar = True
        frmDigital.ShowDialog()

    End Sub
    '--------------------------------------------------------------------------
    '--- financeiro da proposta -----------------------------------------------------
    '--------------------------------------------------------------------------
    Private Sub cmdFinanceiroProposta_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFinanceiroProposta.ItemClick

        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        'carrega ramo e outras variáveis
        With tbMala.Rows(wn_linhadev(GridView1))
            stProposta.chave = .Item("proposta_chave")
            stProposta.cod_ramo = .Item("cod_ramo")
            stProposta.descricao = .Item("descricaoseguro")
            ' The product code is always 0 here, and the rest of the proposal context comes from
            ' the focused row.
            stProposta.cod_produto = 0
            stProposta.cod_seguradora = .Item("cod_seguradora")
            stCliente.codcli = .Item("clientes_codcli")
            stProposta.cod_produtor = .Item("cod_produtor")
        End With

        ' The financial form is allowed to include, change and delete entries, while the
        ' no-movement and receipt options are turned off.
        stVisible.Incluir_FinanceiroSeguro = True
        stVisible.Alterar_FinanceiroSeguro = True
        stVisible.Excluir_FinanceiroSeguro = True
        stVisible.SemMovimento_FinanceiroSeguro = False
        stVisible.Recibo_FinanceiroSeguro = False

        'carrega  tópico da proposta
        With tbMala.Rows(wn_linhadev(GridView1))
            stVisible.codpessoa = .Item("codpessoa")
            stVisible.cpf = .Item("cpf")
            stVisible.cnpj = .Item("cnpj")
        End With

        'carrega a tela de financeiro
        stFinanceiro.confirmaoutras = False
        frmFinanceiroSeguro.ShowDialog()

        'se alterou financeiro recarrega o grid
        If stFinanceiro.confirmaoutras = True Then
            carrega_destinatarios()
        End If

    End Sub
    '--------------------------------------------------------------------------
    '--- Altera vencimento ----------------------------------------------------
    '--------------------------------------------------------------------------
    Private Sub cmdAlteraVencimento_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlteraVencimento.ItemClick

        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        frmParcelasClienteDataNumero.ShowDialog()

    End Sub
    Private Sub cmdClientes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdClientes.ItemClick


        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The client form is opened in mode "A" for the client on the focused row and closes
        ' straight after saving.
        stCliente.codcli = tbMala.Rows(wn_linhadev(GridView1)).Item("clientes_codcli")
        stCliente.nome = tbMala.Rows(wn_linhadev(GridView1)).Item("nome")

        stCliente.codtipo = 1
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = True
        stCliente.sairdireto = True

        ' Disposing the default instance first makes ShowDialog open a fresh frmClientes that
        ' reads the new stCliente values rather than reusing old form state.
        frmClientes.Dispose()
        frmClientes.ShowDialog()

        ' On confirmation, only the name is copied back into the grid row, and AcceptChanges stops
        ' that copy from counting as a pending edit.
        If stCliente.confirma = True Then
            tbMala.Rows(wn_linhadev(GridView1)).Item("nome") = stCliente.nome
            tbMala.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If

    End Sub
    Private Sub cmdChamadosCliente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdChamadosCliente.ItemClick

        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Opens the ticket list filtered to this client in view-only mode, with no supplier.
        stChamado.cod_cliente = tbMala.Rows(wn_linhadev(GridView1)).Item("clientes_codcli")
        stChamado.cod_fornecedor = 0
        stChamado.sovisualizar = True

        frmChamados.ShowDialog()

    End Sub
    Private Sub cmdIncluirChamado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIncluirChamado.ItemClick

        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        'inicializa chamado
        stChamado.confirma = False
        stChamado.nomeform = Me.Name
        stChamado.descricao = "CLIENTE: " & Trim(tbMala.Rows(wn_linhadev(GridView1)).Item("nome"))
        stChamado.cod_tipo = 4
        stChamado.cod_cliente = tbMala.Rows(wn_linhadev(GridView1)).Item("clientes_codcli")
        stChamado.descricao_tipo = "CLIENTE"

        frmChamadosIncluir.ShowDialog()

    End Sub
    '----------------------------------------------------------------------------------------------
    '--- Salva layout do grid -----------------------------------------------------------------
    '----------------------------------------------------------------------------------------------
    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick

        ' The layout is saved under the form's Name, which is the same key excluir_layout_grid
        ' uses to delete it.
        salvar_layout_grid(Me.GridView1, Me.Name, True)

    End Sub
    '----------------------------------------------------------------------------------------------
    '--- Exclui layout do grid ----------------------------------------------------------------
    '----------------------------------------------------------------------------------------------
    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick

        excluir_layout_grid(Me.Name, True)

    End Sub
    '---------------------------------------------------------------
    Private Sub cmdSair3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair3.ItemClick
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

End Class
