' Loads lookup tables into a DataSet, uses them to fill filter lookups, and then fetches a list of
' parcel recipients that match the chosen filters and due-date range. On load, when the region
' code is 2, the state and postal-code grid captions are renamed. Next, carrega_dataset sends one
' batched select request, the saved grid layout is restored, and inicializa_combos sets the
' defaults. Each filter pairs a check control with a lookup; checking it enables the lookup, and
' carrega_destinatarios sends its value only while it is checked. Both loads reach the server
' through either the local service object or a SOAP client, chosen by wc_tipoacesso.
Partial Public Class frmImpParcela
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmImpParcela_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If VariaveisPublicas.stRegiao.codigo = 2 Then

            gridView1.Columns.Item("estado").Caption = "Província"
            gridView1.Columns.Item("cep").Caption = "Cod.Postal"
        End If

        ' A failed load disposes the form and stops here. Without this, inicializa_combos would
        ' read Rows(0) of tables that were never loaded.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub
        carregar_layout_grid(gridView1, Me.Name)
        ' Marks the freshly loaded rows as unchanged, so later edit tracking starts from this
        ' state.
        dsTabelas.AcceptChanges()

        Call inicializa_combos()

    End Sub
    Private Sub fraPeriodo_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        Call aciona_data_completa(dtInicioVenc, dtFinalVenc)
    End Sub

    ''' <summary>
    ''' Queues one select request per lookup table in tb1, each with a column list ('*' for all
    ''' columns) and a final column name, so that a single server call returns every table. It
    ''' returns True only when the tables arrive and are bound.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim tb1 As New dsApoio.TabelasSelectDataTable

        Rotinas.inserir_pedido_select(tb1, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento," &
                                      "bairro,cidade,estado,cep,fones,email,website,logo_imp", "", 0, "", 0, "chave")

        Rotinas.inserir_pedido_select(tb1, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "produtores", "produtores", "codprod,nome,email,corretora,fones,email,nomeemail", "", 0, "", 0, "codprod")

        Rotinas.inserir_pedido_select(tb1, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "seg_formapag", "seg_formapag", "*", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "a_banco", "a_banco", "*", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(tb1, "a_bandeiracartao", "a_bandeiracartao", "*", "", 0, "", 0, "codigo")

        ' The previous tables and recipient rows are cleared before the request, so they remain
        ' empty if the request fails.
        dsTabelas.Tables.Clear()
        tbMala.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' "D" routes the batch to the in-process webservicelocal. Any other value builds a
            ' SOAP client through criar_obj_web(0). Both take the same arguments and return a
            ' DataSet.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tb1)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ' The instance created by New is replaced by the one returned from criar_obj_web.
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wc_wregcliente, tb1)
            End If
            fechar_aguardando()


            ' A DataSet with no tables is treated as a failure. The user sees a message and the
            ' caller disposes the form.
            If (dsTabelas.Tables.Count = 0) Then Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            ' Each binding source is bound by table name. DataSet.Tables(name) yields Nothing for
            ' a name the server did not return.
            AtipoclienteBindingSource.DataSource = dsTabelas.Tables("a_tipocliente")
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
            ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
            SegformapagBindingSource.DataSource = dsTabelas.Tables("seg_formapag")
            AstatusclienteBindingSource.DataSource = dsTabelas.Tables("a_statuscliente")
            AbancoBindingSource.DataSource = dsTabelas.Tables("a_banco")
            AbandeiracartaoBindingSource.DataSource = dsTabelas.Tables("a_bandeiracartao")

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, because an exception can occur before the
            ' fechar_aguardando call in the Try block runs.
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False

        End Try


    End Function

    Private Sub navFiltrar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked

        carrega_destinatarios()
    End Sub

    ''' <summary>
    ''' Reads each filter value only when its check is on; otherwise the value stays 0. The service
    ''' therefore always receives every parameter, with 0 for each unused filter.
    ''' </summary>
    Public Function carrega_destinatarios() As Boolean


        Dim l_codcliente As Integer = 0
        Dim l_codproduto As Integer = 0
        Dim l_codseguradora As Integer = 0
        Dim l_codprod As Integer = 0
        Dim l_status As Integer = 0
        Dim l_codigo As Integer = 0
        Dim l_numero As Integer = 0
        Dim l_codforma As Integer = 0
        Dim l_codstatuscliente As Integer = 0

        If rTipo.Checked = True Then l_codcliente = cTipo.EditValue
        If rStatusCliente.Checked = True Then l_codstatuscliente = cStatusCliente.EditValue
        If rRamo.Checked = True Then l_codproduto = cRamo.EditValue
        If rSeguradora.Checked = True Then l_codseguradora = cSeguradora.EditValue
        If rProdutor.Checked = True Then l_codprod = cProdutor.EditValue
        If rStatus.Checked = True Then l_status = cStatus.EditValue
        If rPessoa.Checked = True Then l_codigo = cPessoa.EditValue
        If rNumero.Checked = True Then l_numero = cNumero.Value
        If rForma.Checked = True Then l_codforma = cForma.EditValue


        ' The grid's table is emptied before the call. If the request fails, no rows from the
        ' previous filter remain visible.
        tbMala.Rows.Clear()
        Dim l_dataini As Date = data12(dtInicioVenc.DateTime)
        Dim l_datafin As Date = data12(dtFinalVenc.DateTime)

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Besides the filters and the date range, two check states go through as plain
                ' booleans: the registered-address check and the only-without-email check.
                tbMala = webservicelocal.frmImpParcela_carregar(wc_wregcliente, l_codcliente, l_dataini, l_datafin, l_codproduto, l_codseguradora, l_codprod,
                                                              l_status, l_codigo, l_numero, l_codforma, rEnderecoCadastrado.Checked, l_codstatuscliente, rApenasSemEmail.Checked)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)

                tbMala = ws.frmImpParcela_carregar(wc_wregcliente, l_codcliente, l_dataini, l_datafin, l_codproduto, l_codseguradora, l_codprod,
                                                              l_status, l_codigo, l_numero, l_codforma, rEnderecoCadastrado.Checked, l_codstatuscliente, rApenasSemEmail.Checked)
            End If
            fechar_aguardando()

            ' An empty result returns False with the same message used for a table-load failure,
            ' so "no matching recipients" looks like a load error to the user.
            If Rotinas.tb_Vazia(tbMala) Then Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            ' Rebinding to the new table replaces the grid contents in a single step.
            MailparcelaBindingSource.DataSource = tbMala

            Return True

        Catch ex As Exception
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False

        End Try


    End Function
    ''' <summary>
    ''' Must run after carrega_dataset succeeds. Each lookup preselects row 0 of its table, so an
    ''' empty lookup table makes Rows(0) throw, and this call sits outside any Try. Only the status
    ''' filter starts out checked and enabled.
    ''' </summary>
    Public Function inicializa_combos() As Boolean

        rEnderecoCadastrado.Checked = True

        rTipo.Checked = False
        cTipo.Enabled = False
        ' The Enabled lines in this method are set directly because CheckedChanged fires only when
        ' Checked actually changes value.
        cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0).Item("codigo")

        rStatusCliente.Checked = False
        cStatusCliente.Enabled = False
        cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0).Item("codigo")

        dtInicioVenc.DateTime = Date.Today
        ' The default due-date window runs from today to 15 days ahead; for example, a form opened
        ' on day 10 covers days 10 to 25.
        dtFinalVenc.DateTime = Date.Today.AddDays(15)

        rRamo.Checked = False
        cRamo.Enabled = False
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0).Item("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")

        rStatus.Checked = True
        cStatus.Enabled = True
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0).Item("codigo")

        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0).Item("codigo")

        rNumero.Checked = False
        cNumero.Enabled = False
        ' cNumero holds a numeric value rather than a lookup, so its default is the literal 1.
        cNumero.Value = 1

        rForma.Checked = False
        cForma.Enabled = False
        cForma.EditValue = dsTabelas.Tables("seg_formapag").Rows(0).Item("codigo")

        rApenasSemEmail.Checked = False

        Return True
    End Function
    ''' <summary>
    ''' Sets the lookup's Enabled to match the flag and always returns True. The callers ignore the
    ''' result.
    ''' </summary>
    Public Function habilita_desabilita_check(wl_val As Boolean, cCombo As DevExpress.XtraEditors.LookUpEdit) As Boolean
        If wl_val = True Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The CheckedChanged handlers in this file pair each check with its lookup, so a lookup can be
    ''' edited only while its filter is checked.
    ''' </summary>
    Private Sub rTipo_CheckedChanged(sender As Object, e As EventArgs) Handles rTipo.CheckedChanged
        Call habilita_desabilita_check(rTipo.Checked, cTipo)
    End Sub
    Private Sub rStatusCliente_CheckedChanged(sender As Object, e As EventArgs) Handles rStatusCliente.CheckedChanged
        Call habilita_desabilita_check(rStatusCliente.Checked, cStatusCliente)
    End Sub


    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        Call habilita_desabilita_check(rRamo.Checked, cRamo)
    End Sub
    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        Call habilita_desabilita_check(rSeguradora.Checked, cSeguradora)
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        Call habilita_desabilita_check(rProdutor.Checked, cProdutor)
    End Sub

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        Call habilita_desabilita_check(rStatus.Checked, cStatus)
    End Sub

End Class
