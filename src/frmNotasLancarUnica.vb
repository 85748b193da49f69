''' <summary>
''' Records a single-installment payable note for the supplier held in stFornecedor. On load,
''' carrega_dataset fetches five lookup tables, either through webservicelocal or through a SOAP
''' client from criar_obj_web depending on wc_tipoacesso, binds them to the form's binding sources
''' and fills default values; the form disposes itself if loading fails. On confirm, the handler
''' validates the inputs, builds a one-row header table and a one-row installment table, and sends
''' them to frmNotasLancar_Salvar along with empty change and delete tables. On success it appends a
''' matching row to frmNotas.tbCPNota and sets stPagarNota.confirma before closing.
''' </summary>
Public Class frmNotasLancarUnica

    Private Sub frmNotasLancarUnica_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' carrega_dataset returns False when an exception occurs or any table comes back empty, so
        ' the form is disposed before the Rows(0) reads further down can run against an empty
        ' table.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        Me.LabelControl3.Text = stFornecedor.fantasia

        ' The due date defaults to one month ahead, so a note entered on the 10th falls due on the
        ' 10th of the next month.
        Me.DateEdit1.DateTime = Today.AddMonths(1)

        ' Zero stands for no group selected, and cmdConfirma_Click refuses to save while it stays
        ' zero.
        Me.SearchLookUpEdit1.EditValue = 0

        Me.LookUpEdit2.EditValue = retorna_codigo_padrao_pagar(tbCentroCusto)

        Me.CalcEdit3.Value = 0
        Me.RadioGroup1.EditValue = "N"
        Me.LookUpEdit1.EditValue = retorna_codigo_padrao_pagar(tbLocalTitulo)

        Me.MemoEdit1.Text = ""

        Me.DateEdit2.DateTime = Today
        Me.TextEdit2.Text = ""
        Me.txtTitulo.Text = ""

        Me.optPredefinir.EditValue = "N"
        ' Row 0 exists here because carrega_dataset already rejected empty tables; the first
        ' account and payment form are only preselected.
        Me.lookConta.EditValue = tbContaCorrente.Rows(0)("codigo")
        Me.lookForma.EditValue = tbFormaPagto.Rows(0)("codigo")
        ' These lookups stay disabled while optPredefinir is "N", and in that state their values
        ' are not sent when saving.
        Me.lookConta.Enabled = False
        Me.lookForma.Enabled = False
    End Sub
    ''' <summary>
    ''' These fields are replaced by the tables the service returns, so the Rows.Clear calls below
    ''' only empty the previous instances.
    ''' </summary>
    Dim tbLocalTitulo As New DataTable
    Dim tbSelecionaGrupo As New DataTable
    Dim tbCentroCusto As New DataTable
    Dim tbContaCorrente As New DataTable
    Dim tbFormaPagto As New DataTable
    Public Function carrega_dataset() As Boolean
        tbLocalTitulo.Rows.Clear()
        tbSelecionaGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        tbContaCorrente.Rows.Clear()
        tbFormaPagto.Rows.Clear()
        Try
            exibir_aguardando()
            ' With "D" the shared webservicelocal object serves the five calls; otherwise a SOAP
            ' client serves them. Both branches make the same calls in the same order.
            If wc_tipoacesso = "D" Then
                tbLocalTitulo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
                tbSelecionaGrupo = webservicelocal.dsPagar_selecionagrupo(wc_wregcliente)
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
                tbContaCorrente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            Else
                ' The client created by New is immediately replaced by the one returned from
                ' criar_obj_web(0).
                Dim objwebserver As New webSyteLio.ServiceSoapClient
                objwebserver = criar_obj_web(0)
                tbLocalTitulo = objwebserver.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
                tbSelecionaGrupo = objwebserver.dsPagar_selecionagrupo(wc_wregcliente)
                tbCentroCusto = objwebserver.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
                tbContaCorrente = objwebserver.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = objwebserver.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            End If
            ' The waiting indicator is closed here on success and in the Catch block on failure,
            ' so neither path leaves it open.
            fechar_aguardando()
            ' VB Or does not short-circuit, so all five tables are checked before the single error
            ' message is shown.
            If tb_Vazia(tbLocalTitulo) Or
                    tb_Vazia(tbSelecionaGrupo) Or
                    tb_Vazia(tbCentroCusto) Or
                    tb_Vazia(tbContaCorrente) Or
                    tb_Vazia(tbFormaPagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after every table passed the emptiness check.
            Me.CplocaltituloBindingSource.DataSource = tbLocalTitulo
            Me.SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo
            Me.CpccustoBindingSource.DataSource = tbCentroCusto
            Me.CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            Me.CpformapagtoBindingSource.DataSource = tbFormaPagto
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Me.LookUpEdit2.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o CENTRO DE CUSTO.")
            Exit Sub
        End If

        If Me.SearchLookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta.")
            Exit Sub
        End If

        ' Zero is rejected outright, while a negative value only needs the confirmation below.
        If Me.CalcEdit3.Value = 0 Then
            mensagem("Atenção!", "Informe o valor para o parcelamento.")
            Exit Sub
        End If
        If Me.LookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o LOCAL para o título.")
            Exit Sub
        End If

        If Me.CalcEdit3.Value < 0 Then
            If confirma("Valore Negativo", "Valor Negativo informado. Deseja salvar mesmo assim ?", True) = False Then
                Exit Sub
            End If
        End If

        ' The trimmed text is written back so the saved obs and the row later added to tbCPNota
        ' carry the same value.
        Me.MemoEdit1.Text = Trim(Me.MemoEdit1.Text)
        ' CABEÇALHO
        Dim tbCabeca As New DataTable("cabecalho")
        tbCabeca.Columns.Add("nota", GetType(String))
        tbCabeca.Columns.Add("cod_ccusto", GetType(Integer))
        tbCabeca.Columns.Add("cod_fornecedor", GetType(Integer))
        tbCabeca.Columns.Add("cod_grupo", GetType(Integer))
        tbCabeca.Columns.Add("cod_subgrupo", GetType(Integer))
        tbCabeca.Columns.Add("dtemissao", GetType(Date))
        tbCabeca.Columns.Add("vlbruto", GetType(Decimal))
        tbCabeca.Columns.Add("vldesconto", GetType(Decimal))
        tbCabeca.Columns.Add("vlliquido", GetType(Decimal))
        tbCabeca.Columns.Add("cod_usuario", GetType(Integer))
        tbCabeca.Columns.Add("automatico", GetType(String))
        tbCabeca.Columns.Add("obs", GetType(String))

        ' PARCELAS PARA INCLUIR
        Dim tbTituloIncluir As New DataTable("tituloincluir")
        tbTituloIncluir.Columns.Add("nparcela", GetType(Integer))
        tbTituloIncluir.Columns.Add("titulo", GetType(String))
        tbTituloIncluir.Columns.Add("cod_local", GetType(Integer))
        tbTituloIncluir.Columns.Add("dtvencimento", GetType(Date))
        tbTituloIncluir.Columns.Add("vloriginal", GetType(Decimal))
        tbTituloIncluir.Columns.Add("vldesconto", GetType(Decimal))
        tbTituloIncluir.Columns.Add("documento", GetType(String))
        tbTituloIncluir.Columns.Add("cod_cc", GetType(Integer))
        tbTituloIncluir.Columns.Add("cod_formapagto", GetType(Integer))
        tbTituloIncluir.Columns.Add("dtpagamento", GetType(Date))

        ' PARCELAS PARA ALTERAR
        Dim tbTituloAlterar As New DataTable("tituloalterar")
        ' This table and tbTituloExcluir get columns but never rows here; the save call takes
        ' them, and this form only adds one new installment.
        tbTituloAlterar.Columns.Add("codigo", GetType(Integer))
        tbTituloAlterar.Columns.Add("nparcela", GetType(Integer))
        tbTituloAlterar.Columns.Add("titulo", GetType(String))
        tbTituloAlterar.Columns.Add("cod_local", GetType(Integer))
        tbTituloAlterar.Columns.Add("dtvencimento", GetType(Date))
        tbTituloAlterar.Columns.Add("vloriginal", GetType(Decimal))
        tbTituloAlterar.Columns.Add("vldesconto", GetType(Decimal))
        tbTituloAlterar.Columns.Add("documento", GetType(String))

        ' PARCELAS PARA excluir
        Dim tbTituloExcluir As New DataTable("tituloexcluir")
        tbTituloExcluir.Columns.Add("codigo", GetType(Integer))

        tbCabeca.Rows.Add()
        With tbCabeca.Rows(0)
            .Item("nota") = Trim(Me.TextEdit2.Text)
            .Item("cod_ccusto") = Me.LookUpEdit2.EditValue
            .Item("cod_fornecedor") = stFornecedor.codigo
            ' The search lookup holds a subgroup code, so the group code comes from the
            ' tbSelecionaGrupo row whose codigo matches that value.
            .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", Me.SearchLookUpEdit1.EditValue)
            .Item("cod_subgrupo") = Me.SearchLookUpEdit1.EditValue
            .Item("dtemissao") = Me.DateEdit2.DateTime
            .Item("vlbruto") = Me.CalcEdit3.EditValue
            ' The discount is fixed at zero, so vlliquido equals vlbruto; entering 150.00 stores
            ' 150.00 in both.
            .Item("vldesconto") = 0
            .Item("vlliquido") = Me.CalcEdit3.EditValue
            .Item("cod_usuario") = stUsuario.codigo
            .Item("automatico") = Me.RadioGroup1.EditValue
            .Item("obs") = Me.MemoEdit1.Text
        End With

        ' para o titulo
        tbTituloIncluir.Rows.Add()
        With tbTituloIncluir.Rows(tbTituloIncluir.Rows.Count - 1)
            .Item("titulo") = Trim(Me.txtTitulo.Text)
            ' The note always has exactly one installment, numbered 1, due on DateEdit1 and worth
            ' the full value.
            .Item("nparcela") = 1
            .Item("cod_local") = Me.LookUpEdit1.EditValue
            .Item("dtvencimento") = Me.DateEdit1.DateTime
            .Item("vloriginal") = Me.CalcEdit3.EditValue
            .Item("vldesconto") = 0
            .Item("documento") = ""
            ' With "N" the account and payment form go as DBNull even though the disabled lookups
            ' still hold the row-0 defaults.
            If Me.optPredefinir.EditValue = "N" Then
                .Item("cod_cc") = DBNull.Value
                .Item("cod_formapagto") = DBNull.Value
            Else
                .Item("cod_cc") = Me.lookConta.EditValue
                .Item("cod_formapagto") = Me.lookForma.EditValue
            End If
        End With
        ' Set to False if the save call throws on either access path; the flag is checked after
        ' the waiting indicator closes.
        Dim localcc_seleciona As Boolean = True
        Dim tbLogs As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The literal arguments 0, True, True and False are passed as they stand; the four
                ' tables carry the data.
                tbLogs = webservicelocal.frmNotasLancar_Salvar(wc_wregcliente, 0, True, True, tbCabeca, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, False)
            Catch ex As Exception
                localcc_seleciona = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objwebserver As New webSyteLio.ServiceSoapClient
                objwebserver = criar_obj_web(0)
                tbLogs = objwebserver.frmNotasLancar_Salvar(wc_wregcliente, 0, True, True, tbCabeca, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, False)
            Catch ex As Exception
                localcc_seleciona = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If localcc_seleciona = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the returned table reports success in vf, an error text in mensagem
        ' and, on success, the new note's codigo.
        If tbLogs.Rows(0)("vf") = False Then
            erro_comum(tbLogs.Rows(0)("mensagem"))
            Exit Sub
        End If
        'Adiciona Nota
        frmNotas.tbCPNota.Rows.Add()
        Dim PosicaoLinhaNota As Integer = frmNotas.tbCPNota.Rows.Count - 1
        With frmNotas.tbCPNota.Rows(PosicaoLinhaNota)
            .Item("codigo") = tbLogs.Rows(0)("codigo")
            .Item("nota") = Trim(Me.TextEdit2.Text)
            .Item("cod_ccusto") = Me.LookUpEdit2.EditValue
            .Item("cod_fornecedor") = stFornecedor.codigo
            .Item("cod_grupo") = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", Me.SearchLookUpEdit1.EditValue)
            .Item("cod_subgrupo") = Me.SearchLookUpEdit1.EditValue
            .Item("dtemissao") = Me.DateEdit2.DateTime
            .Item("vlbruto") = Me.CalcEdit3.EditValue
            .Item("vldesconto") = 0
            .Item("vlliquido") = Me.CalcEdit3.EditValue
            .Item("cod_usuario") = stUsuario.codigo
            .Item("obs") = Me.MemoEdit1.Text
            .Item("ccusto_descricao") = Me.LookUpEdit2.Text
            .Item("fornecedor_descricao") = Me.LabelControl3.Text
            .Item("grupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_grupo", Me.SearchLookUpEdit1.EditValue)
            .Item("subgrupo_descricao") = find_dataset(tbSelecionaGrupo, "codigo", "descricao_subgrupo", Me.SearchLookUpEdit1.EditValue)
            .Item("usuario_descricao") = stUsuario.descricao
            ' AcceptChanges marks the new row as Unchanged, so the table does not list it as a
            ' pending insert.
            .AcceptChanges()
        End With
        ' The caller can read confirma to learn that a note was saved; closing through cancel
        ' leaves it untouched.
        stPagarNota.confirma = True
        Me.Dispose()
    End Sub

    Private Sub optPredefinir_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPredefinir.SelectedIndexChanged
        ' Any value other than "N" enables both lookups, so their selections are sent with the
        ' installment.
        If Me.optPredefinir.EditValue = "N" Then
            Me.lookConta.Enabled = False
            Me.lookForma.Enabled = False
        Else
            Me.lookConta.Enabled = True
            Me.lookForma.Enabled = True
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' The form closes without saving or setting stPagarNota.confirma.
        Me.Dispose()
    End Sub
End Class
