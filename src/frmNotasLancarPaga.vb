' Records a payable note with one installment for the supplier held in stFornecedor, and sends it
' to the server. Load calls carrega_dataset to fetch five lookup tables, binds them to the lookup
' editors and fills in defaults. cmdConfirma_Click checks the selections, builds a header table
' and an installment table, and sends them to frmNotasLancar_Salvar. If the save succeeds, it
' appends the note to frmNotas.tbCPNota and sets stPagarNota.confirma. When wc_tipoacesso is "D"
' the calls go to webservicelocal; otherwise they go to the SOAP client returned by
' criar_obj_web(0).
Imports DevExpress.XtraEditors
Public Class frmNotasLancarPaga

    ''' <summary>
    ''' These tables are replaced as whole objects by carrega_dataset. They back the binding
    ''' sources, and cmdConfirma_Click reads tbSelecionaGrupo again to find group codes and
    ''' descriptions.
    ''' </summary>
    Private tbLocalTitulo As New DataTable
    Private tbSelecionaGrupo As New DataTable
    Private tbCentroCusto As New DataTable
    Private tbContaCorrente As New DataTable
    Private tbFormaPagto As New DataTable

    Private Sub frmNotasLancarPaga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the lookup tables cannot be loaded, the form disposes itself before any control is
        ' set.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        LabelControl3.Text = stFornecedor.fantasia
        DateEdit1.DateTime = Today
        dtVencimento.DateTime = Today
        ' A value of 0 means nothing is selected, and cmdConfirma_Click rejects it. Local and cost
        ' center start at the default code for their tables, while group, account and payment form
        ' must be chosen by the user.
        SearchLookUpEdit1.EditValue = 0
        LookUpEdit1.EditValue = retorna_codigo_padrao_pagar(tbLocalTitulo)
        CalcEdit3.Value = 0
        LookUpEdit2.EditValue = retorna_codigo_padrao_pagar(tbCentroCusto)
        LookUpEdit3.EditValue = 0
        LookUpEdit4.EditValue = 0
        TextEdit1.Text = ""
        MemoEdit1.Text = ""
        DateEdit2.DateTime = Today
        TextEdit2.Text = ""
        txtTitulo.Text = ""

    End Sub

    ''' <summary>
    ''' Returns False and shows erro_comum when the server call throws or any table comes back
    ''' empty. Returns True only after all five binding sources are set.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' These clears only affect the old table objects, because the assignments below replace
        ' each field with the table the server returns.
        tbLocalTitulo.Rows.Clear()
        tbSelecionaGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        tbContaCorrente.Rows.Clear()
        tbFormaPagto.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLocalTitulo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
                tbSelecionaGrupo = webservicelocal.dsPagar_selecionagrupo(wc_wregcliente)
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
                tbContaCorrente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            Else
                Dim webc As New webSyteLio.ServiceSoapClient
                webc = criar_obj_web(0)
                tbLocalTitulo = webc.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
                tbSelecionaGrupo = webc.dsPagar_selecionagrupo(wc_wregcliente)
                tbCentroCusto = webc.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
                tbContaCorrente = webc.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = webc.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            End If
            ' The wait indicator is closed before the emptiness check, and also in Catch, so it is
            ' closed on every path out of the Try.
            fechar_aguardando()
            ' A single empty table fails the whole load, so the form never opens with a partly
            ' filled set of lookups.
            If tb_Vazia(tbLocalTitulo) Or tb_Vazia(tbSelecionaGrupo) Or tb_Vazia(tbCentroCusto) Or
               tb_Vazia(tbContaCorrente) Or tb_Vazia(tbFormaPagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CplocaltituloBindingSource.DataSource = tbLocalTitulo
            SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo
            CpccustoBindingSource.DataSource = tbCentroCusto
            CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            CpformapagtoBindingSource.DataSource = tbFormaPagto

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The checks run in a fixed order and the first one that fails shows its message and
        ' aborts. A value of exactly zero is refused, while a negative value is accepted only if
        ' the user confirms.
        If LookUpEdit2.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o CENTRO DE CUSTO.")
            Exit Sub
        End If

        If SearchLookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta.")
            Exit Sub
        End If

        If CalcEdit3.Value = 0 Then
            mensagem("Atenção!", "Informe o valor para o parcelamento.")
            Exit Sub
        End If
        If LookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o LOCAL para o título.")
            Exit Sub
        End If
        If LookUpEdit3.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a CONTA CORRENTE para o título.")
            Exit Sub
        End If
        If LookUpEdit4.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a FORMA DE PAGAMENTO para o título.")
            Exit Sub
        End If

        If CalcEdit3.Value < 0 Then
            If Not confirma("Valore Negativo", "Valor Negativo informado. Deseja salvar mesmo assim ?", True) Then
                Exit Sub
            End If
        End If

        ' The trimmed text is written back to the control, so the header obs and the tbCPNota obs
        ' both get the same trimmed text.
        MemoEdit1.Text = Trim(MemoEdit1.Text)
        Dim tbNota As New DataTable("cabecalho")
        With tbNota
            .Columns.Add("nota", GetType(String))
            .Columns.Add("cod_ccusto", GetType(Integer))
            .Columns.Add("cod_fornecedor", GetType(Integer))
            .Columns.Add("cod_grupo", GetType(Integer))
            .Columns.Add("cod_subgrupo", GetType(Integer))
            .Columns.Add("dtemissao", GetType(DateTime))
            .Columns.Add("vlbruto", GetType(Decimal))
            .Columns.Add("vldesconto", GetType(Decimal))
            .Columns.Add("vlliquido", GetType(Decimal))
            .Columns.Add("cod_usuario", GetType(Integer))
            .Columns.Add("automatico", GetType(String))
            .Columns.Add("obs", GetType(String))
        End With

        Dim tbIncluirTitulo As New DataTable("tituloincluir")
        With tbIncluirTitulo
            .Columns.Add("nparcela", GetType(Integer))
            .Columns.Add("titulo", GetType(String))
            .Columns.Add("cod_local", GetType(Integer))
            .Columns.Add("dtvencimento", GetType(DateTime))
            .Columns.Add("vloriginal", GetType(Decimal))
            .Columns.Add("vldesconto", GetType(Decimal))
            .Columns.Add("documento", GetType(String))
            .Columns.Add("cod_cc", GetType(Integer))
            .Columns.Add("cod_formapagto", GetType(Integer))
            .Columns.Add("dtpagamento", GetType(DateTime))
        End With

        ' The alter and exclude tables are sent with their columns defined but with no rows.
        Dim tbAlterarTitulo As New DataTable("tituloalterar")
        With tbAlterarTitulo
            .Columns.Add("codigo", GetType(Integer))
            .Columns.Add("nparcela", GetType(Integer))
            .Columns.Add("titulo", GetType(String))
            .Columns.Add("cod_local", GetType(Integer))
            .Columns.Add("dtvencimento", GetType(DateTime))
            .Columns.Add("vloriginal", GetType(Decimal))
            .Columns.Add("vldesconto", GetType(Decimal))
            .Columns.Add("documento", GetType(String))
        End With

        Dim tbExcluirTitulo As New DataTable("tituloexcluir")
        With tbExcluirTitulo
            .Columns.Add("codigo", GetType(Integer))
        End With

        tbNota.Rows.Add()
        With tbNota.Rows(0)
            .Item("nota") = Trim(TextEdit2.Text)
            .Item("cod_ccusto") = LookUpEdit2.EditValue
            .Item("cod_fornecedor") = stFornecedor.codigo
            ' The selected SearchLookUpEdit1 value goes to cod_subgrupo. cod_grupo is read from
            ' the 'cod_grupo' column of tbSelecionaGrupo, using the same value as the key on
            ' 'codigo'.
            .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue)
            .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
            .Item("dtemissao") = DateEdit2.DateTime
            ' The discount is fixed at 0, so gross and net are both the entered value. For
            ' example, 150.00 gives vlbruto 150.00, vldesconto 0 and vlliquido 150.00.
            .Item("vlbruto") = CalcEdit3.EditValue
            .Item("vldesconto") = 0
            .Item("vlliquido") = CalcEdit3.EditValue
            .Item("cod_usuario") = stUsuario.codigo
            .Item("automatico") = "N"
            .Item("obs") = MemoEdit1.Text
        End With

        ' The installment is always number 1 and carries the full value. It takes its due date
        ' from dtVencimento and its payment date from DateEdit1.
        tbIncluirTitulo.Rows.Add()
        With tbIncluirTitulo.Rows(tbIncluirTitulo.Rows.Count - 1)
            .Item("titulo") = Trim(txtTitulo.Text)
            .Item("nparcela") = 1
            .Item("cod_local") = LookUpEdit1.EditValue
            .Item("dtvencimento") = dtVencimento.DateTime
            .Item("vloriginal") = CalcEdit3.EditValue
            .Item("vldesconto") = 0
            .Item("documento") = Trim(TextEdit1.Text)
            .Item("cod_cc") = LookUpEdit3.EditValue
            .Item("cod_formapagto") = LookUpEdit4.EditValue
            .Item("dtpagamento") = DateEdit1.DateTime
        End With

        ' Any exception from either server branch sets this flag to False, and Finally closes the
        ' wait indicator in both branches.
        Dim vConfirmaDados As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = webservicelocal.frmNotasLancar_Salvar(wc_wregcliente, 0, True, True, tbNota, tbIncluirTitulo, tbAlterarTitulo, tbExcluirTitulo, True)
            Catch ex As Exception
                vConfirmaDados = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webc As New webSyteLio.ServiceSoapClient
                webc = criar_obj_web(0)
                tbRetorno = webc.frmNotasLancar_Salvar(wc_wregcliente, 0, True, True, tbNota, tbIncluirTitulo, tbAlterarTitulo, tbExcluirTitulo, True)
            Catch ex As Exception
                vConfirmaDados = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' This message is shown for any exception thrown by the save call, not just for network
        ' errors.
        If Not vConfirmaDados Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports success in the "vf" column of the first row. When it is False, the
        ' form stays open with its inputs intact so the user can correct them and confirm again.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(CStr(tbRetorno.Rows(0)("mensagem")))
            Exit Sub
        End If

        '' Inserindo Nota com Baixa feita
        frmNotas.tbCPNota.Rows.Add()
        ' The new row repeats the header values and adds the codigo returned by the server. It
        ' also fills the description columns from control texts and tbSelecionaGrupo, so the list
        ' can show the note without reloading.
        Dim ln As Integer = (frmNotas.tbCPNota.Rows.Count - 1)
        With frmNotas.tbCPNota.Rows(ln)
            .Item("codigo") = tbRetorno.Rows(0)("codigo")
            .Item("nota") = Trim(TextEdit2.Text)
            .Item("cod_ccusto") = LookUpEdit2.EditValue
            .Item("cod_fornecedor") = stFornecedor.codigo
            .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", SearchLookUpEdit1.EditValue)
            .Item("cod_subgrupo") = SearchLookUpEdit1.EditValue
            .Item("dtemissao") = DateEdit2.DateTime
            .Item("vlbruto") = CalcEdit3.EditValue
            .Item("vldesconto") = 0
            .Item("vlliquido") = CalcEdit3.EditValue
            .Item("cod_usuario") = stUsuario.codigo
            .Item("obs") = MemoEdit1.Text
            .Item("ccusto_descricao") = LookUpEdit2.Text
            .Item("fornecedor_descricao") = LabelControl3.Text
            .Item("grupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_grupo", SearchLookUpEdit1.EditValue)
            .Item("subgrupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_subgrupo", SearchLookUpEdit1.EditValue)
            .Item("usuario_descricao") = stUsuario.descricao
            ' AcceptChanges marks the row Unchanged, so frmNotas does not treat it as a pending
            ' insertion.
            .AcceptChanges()
        End With

        ' The flag is set only on this successful path, which lets the caller tell a save apart
        ' from a cancel.
        stPagarNota.confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Cancelling disposes the form without touching stPagarNota.confirma or frmNotas.tbCPNota.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
