' Loads a set of lookup tables from a server when the form opens, binds each one to a filter
' combo, and fetches a list of rows into tbMala for the grid when the filter link is clicked. The
' server is reached through the local webservicelocal object when wc_tipoacesso is "D", and
' through a SOAP client otherwise. Each filter pairs a check box with an editor. The editor is
' enabled only while its check is on, and its value is sent only then. carrega_dataset must
' succeed before inicializa_combos runs, because the combos are preset from the first row of the
' loaded tables.
Imports DevExpress.Utils

Partial Public Class frmMailParcela
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmMailParcela_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the tables cannot be loaded, the form disposes itself and returns, so the grid layout
        ' and the combo defaults are never applied.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)
        ' Marks every loaded row as unchanged, so the lookup tables begin with no pending edits.
        dsTabelas.AcceptChanges()
        inicializa_combos()
    End Sub

    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        Rotinas.aciona_data_completa(dtInicioVenc, dtFinalVenc)
    End Sub

    Function carrega_dataset() As Boolean

        ' Builds one request row per table. The last argument names the column that
        ' inicializa_combos later reads from Rows(0): codigo for every table except produtores,
        ' which uses codprod.
        Dim wk_select As New dsApoio.TabelasSelectDataTable

        Rotinas.inserir_pedido_select(wk_select, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        Rotinas.inserir_pedido_select(wk_select, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "seg_formapag", "seg_formapag", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "a_banco", "a_banco", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(wk_select, "a_bandeiracartao", "a_bandeiracartao", "*", "", 0, "", 0, "codigo")


        ' Drops any earlier tables and mailing rows before the reload, so a failed load leaves
        ' them empty rather than stale.
        dsTabelas.Tables.Clear()
        tbMala.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, wk_select)
            Else
                Dim wk_CS As New webSyteLio.ServiceSoapClient
                wk_CS = Rotinas.criar_obj_web(0)
                dsTabelas = wk_CS.carrega_lista_tabelas(wc_wregcliente, wk_select)
            End If
            Rotinas.fechar_aguardando()
            ' Only a result with no tables at all counts as failure. A single missing table is not
            ' detected here, and its binding source simply receives Nothing.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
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
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        carrega_destinatarios()
    End Sub

    Function carrega_destinatarios() As Boolean
        ' Every filter starts at 0, and 0 is what the server receives for any filter whose check
        ' is off.
        Dim wn_tipo As Integer = 0
        Dim wn_ramo As Integer = 0
        Dim wn_seguradora As Integer = 0
        Dim wn_produtor As Integer = 0
        Dim wn_status As Integer = 0
        Dim wn_pessoa As Integer = 0
        Dim wn_forma As Integer = 0
        Dim wn_proposta As Integer = 0
        Dim wn_statuscliente As Integer = 0


        If rTipo.Checked = True Then
            wn_tipo = cTipo.EditValue
        End If
        If rStatusCliente.Checked = True Then
            wn_statuscliente = cStatusCliente.EditValue
        End If

        If rRamo.Checked = True Then
            wn_ramo = cRamo.EditValue
        End If
        If rSeguradora.Checked = True Then
            wn_seguradora = cSeguradora.EditValue
        End If
        If rProdutor.Checked = True Then
            wn_produtor = cProdutor.EditValue
        End If
        If rStatus.Checked = True Then
            wn_status = cStatus.EditValue
        End If
        If rPessoa.Checked = True Then
            wn_pessoa = cPessoa.EditValue
        End If
        If rNumero.Checked = True Then
            ' cNumero.Value is converted to Integer for the proposal number, unlike the other
            ' filters, which read EditValue from a lookup.
            wn_proposta = cNumero.Value
        End If
        If rForma.Checked = True Then
            wn_forma = cForma.EditValue
        End If

        ' The old rows are cleared first. If the fetch throws, the table that was bound before is
        ' left empty.
        tbMala.Rows.Clear()

        ' Both ends of the due-date range pass through Rotinas.data12 before they are sent.
        Dim wn_daq As Date = Rotinas.data12(dtInicioVenc.DateTime)
        Dim wn_aaq As Date = Rotinas.data12(dtFinalVenc.DateTime)


        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' rEmailCadastrado.Checked is passed straight through as a Boolean filter
                ' alongside the numeric ones.
                tbMala = webservicelocal.frmMailParcela_carregar(wc_wregcliente, wn_tipo, wn_daq, wn_aaq, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_proposta, wn_forma, rEmailCadastrado.Checked, wn_statuscliente)
            Else
                Dim wk_CS As New webSyteLio.ServiceSoapClient
                wk_CS = Rotinas.criar_obj_web(0)
                tbMala = wk_CS.frmMailParcela_carregar(wc_wregcliente, wn_tipo, wn_daq, wn_aaq, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_proposta, wn_forma, rEmailCadastrado.Checked, wn_statuscliente)
            End If
            Rotinas.fechar_aguardando()
            ' An empty result is reported with the same message as a load failure, and the binding
            ' source is not repointed to the new table.
            If Rotinas.tb_Vazia(tbMala) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MailparcelaBindingSource.DataSource = tbMala
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Precondition: each table read below must have at least one row, because Rows(0) is read
    ''' directly and the Load handler does not catch the error.
    ''' </summary>
    Function inicializa_combos() As Boolean
        rEmailCadastrado.Checked = True

        ' Setting Checked to False raises CheckedChanged only if the value changes. Setting
        ' Enabled explicitly keeps the combo disabled even when the check was already off.
        rTipo.Checked = False
        cTipo.Enabled = False

        cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0)("codigo")

        rStatusCliente.Checked = False
        cStatusCliente.Enabled = False

        cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0)("codigo")

        dtInicioVenc.DateTime = Today
        ' The default range runs fifteen days ahead. For example, a form opened on the 10th
        ' filters due dates from the 10th to the 25th.
        dtFinalVenc.DateTime = Today.AddDays(15)


        rRamo.Checked = False
        cRamo.Enabled = False

        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False

        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False

        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")

        ' The status filter is the only one switched on by default, so a first filter click sends
        ' a status code from the first a_statusproposta row.
        rStatus.Checked = True
        cStatus.Enabled = True

        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0)("codigo")

        rPessoa.Checked = False
        cPessoa.Enabled = False

        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0)("codigo")

        rNumero.Checked = False
        cNumero.Enabled = False
        ' Preset to 1, so turning on the number filter without editing it sends proposal 1.
        cNumero.Value = 1

        rForma.Checked = False
        cForma.Enabled = False

        cForma.EditValue = dsTabelas.Tables("seg_formapag").Rows(0)("codigo")

        Return True
    End Function

    ''' <summary>
    ''' Mirrors the check state onto the lookup's Enabled property and always returns True. Its
    ''' return value is ignored by every caller.
    ''' </summary>
    Function habilita_desabilita_check(wl_val As Boolean, cCombo As DevExpress.XtraEditors.LookUpEdit) As Boolean
        If wl_val = True Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False
        End If
        Return True
    End Function

    Private Sub rTipo_CheckedChanged(sender As Object, e As EventArgs) Handles rTipo.CheckedChanged
        habilita_desabilita_check(rTipo.Checked, cTipo)
    End Sub

    Private Sub rStatusCliente_CheckedChanged(sender As Object, e As EventArgs) Handles rStatusCliente.CheckedChanged
        habilita_desabilita_check(rStatusCliente.Checked, cStatusCliente)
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
        ' cNumero is not a LookUpEdit, so it is enabled directly instead of through
        ' habilita_desabilita_check.
        cNumero.Enabled = rNumero.Checked

    End Sub

    Private Sub rForma_CheckedChanged(sender As Object, e As EventArgs) Handles rForma.CheckedChanged
        habilita_desabilita_check(rForma.Checked, cForma)

    End Sub
End Class
