' Builds a client mailing list: on load it fetches lookup tables from a service, fills the filter
' combos with defaults, and on request sends the chosen filters to a second service call whose
' result table feeds the grid. carrega_dataset must succeed before inicializa_combos runs, because
' the combos take row 0 of each loaded table as their default. Each filter is a check box paired
' with an editor; the CheckedChanged handlers only enable or disable that editor. When the filter
' link is clicked, carrega_destinatarios reads the checked boxes into numeric codes and loads
' tbMala, and coluna_aniversario then adds derived columns to each row. Both loads pick a local
' service object or a SOAP client from wc_tipoacesso.
Partial Public Class frmImpCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Grid captions and the period frame title are relabelled only when stRegiao.codigo is 2; the
    ''' CPF and CNPJ captions come from stRegiao rather than fixed text.
    ''' </summary>
    Private Sub frmImpCliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If stRegiao.codigo = 2 Then
            fraPeriodo.Text = "Período de Vencimento C.C."
            GridView1.Columns("cnh_validade").Caption = "Validade C.C."
            GridView1.Columns("cpf").Caption = stRegiao.literal_cpf
            GridView1.Columns("cnpj").Caption = stRegiao.literal_cnpj
            GridView1.Columns("estado").Caption = "Província"
            GridView1.Columns("cep").Caption = "Cod.Postal"
        End If

        ' On a failed load the form is disposed and the method exits at once. Without this exit,
        ' inicializa_combos would read Rows(0) of tables that were never loaded.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Call carregar_layout_grid(GridView1, Me.Name)

        ' Marks every loaded row as unchanged, so the data starts with no pending edits.
        dsTabelas.AcceptChanges()

        Call inicializa_combos()
    End Sub

    Private Sub fraCadastro_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCadastro.CustomButtonClick
        Call aciona_data_completa(dtInicioCadastro, dtFinalCadastro)
    End Sub
    Private Sub fraPeriodo_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        Call aciona_data_completa(dtInicioCNH, dtFinalCNH)
    End Sub

    ''' <summary>
    ''' Queues one request per lookup table in tbSelect and sends them all in a single service call.
    ''' On success it binds each table to its BindingSource and builds the local 1–31 day table. It
    ''' returns False, after showing the error, when the call fails or returns no tables.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tbSelect As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbSelect, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep,fones,email,website,logo_imp", "", 0, "", 0, "chave")
        inserir_pedido_select(tbSelect, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "produtores", "produtores", "codprod,nome,email,corretora,fones,email,nomeemail", "", 0, "", 0, "codprod")
        inserir_pedido_select(tbSelect, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "a_meses", "a_meses", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "a_camposcliente", "a_camposcliente", "*", "", 0, "", 0, "ordem")
        inserir_pedido_select(tbSelect, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "a_profissao", "a_profissao", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "a_atividade", "a_atividade", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbSelect, "clientes_intermedio", "clientes_intermedio", "*", "", 0, "", 0, "descricao")

        ' Clears the previous tables and results so a reload does not mix old and new rows.
        dsTabelas.Tables.Clear()
        tbMala.Clear()

        tbDias.Rows.Clear()

        Try

            exibir_aguardando()

            ' Both branches call the same method with the same arguments; wc_tipoacesso only
            ' decides which object makes the call.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tbSelect)
            Else
                Dim wcDados As New webSyteLio.ServiceSoapClient
                wcDados = criar_obj_web(0)
                dsTabelas = wcDados.carrega_lista_tabelas(wc_wregcliente, tbSelect)
            End If

            ' The wait indicator is closed here on success and again in the Catch block, so it
            ' never stays open after an exception.
            fechar_aguardando()

            ' A result with no tables is treated as a failure, and the caller then disposes the
            ' form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AtipoclienteBindingSource.DataSource = dsTabelas.Tables("a_tipocliente")
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            AmesesBindingSource.DataSource = dsTabelas.Tables("a_meses")
            ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
            AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
            AcamposclienteBindingSource.DataSource = dsTabelas.Tables("a_camposcliente")
            AecivilBindingSource.DataSource = dsTabelas.Tables("a_ecivil")
            AprofissaoBindingSource.DataSource = dsTabelas.Tables("a_profissao")
            AatividadeBindingSource.DataSource = dsTabelas.Tables("a_atividade")
            AstatusclienteBindingSource.DataSource = dsTabelas.Tables("a_statuscliente")
            ClientesintermedioBindingSource.DataSource = dsTabelas.Tables("clientes_intermedio")

            ' Builds the day list locally rather than requesting it from the server; row i-1 holds
            ' day i, so row 0 is day 1, the default for cDia.
            For i = 1 To 31
                tbDias.Rows.Add()
                tbDias.Rows(i - 1).Item("codigo") = i
            Next
            tbDias.AcceptChanges()

            AdiasBindingSource.DataSource = tbDias

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Text mode of the extra field must have non-blank content before a query is allowed. Date
    ''' mode and the other filters are not checked here.
    ''' </summary>
    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked

        If rExtra.Enabled = True Then
            If rExtra.Checked Then
                If fraCampoTexto.Visible Then
                    ' The trimmed text is written back to the box, so carrega_destinatarios sends
                    ' it without surrounding spaces.
                    tCampos.Text = Trim(tCampos.Text)
                    If tCampos.Text = "" Then
                        mensagem("Atenção!", "Informe o conteúdo para o Campo Extra.")
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' The derived columns are only filled after a load that returned rows.
        If carrega_destinatarios() Then
            coluna_aniversario()
        End If
    End Sub
    ''' <summary>
    ''' Fills the derived mesano and idade columns of tbMala from nascimento. It always returns
    ''' True.
    ''' </summary>
    Function coluna_aniversario() As Boolean
        Dim i As Integer
        Dim wdia, wmes, wano As Integer
        Dim wniver, wdata As Date

        Dim wchave As String = ""

        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                ' idade is reset to 0 first, so rows with a null or non-date birth value end with
                ' 0 and mesano left unset.
                .Item("idade") = 0
                If Not IsDBNull(.Item("nascimento")) Then
                    If IsDate(.Item("nascimento")) Then
                        wdata = .Item("nascimento")
                        ' The key puts month before day and leaves out the year, so clients born
                        ' on the same day and month in different years get the same mesano value.
                        wchave = strzeron(wdata.Month, 2) & "/" & strzeron(wdata.Day, 2)
                        .Item("mesano") = wchave
                        .Item("idade") = calcula_idade(.Item("nascimento"))
                    End If
                End If
            End With
        Next

        Return True
    End Function
    ''' <summary>
    ''' Turns each checked filter into a value for the service: the editor's code for lookups, 1 for
    ''' the CNH and registration ranges, and 0 when the filter is unused. tbMala is then replaced by
    ''' the server result, and the method returns True only when that table has rows.
    ''' </summary>
    Function carrega_destinatarios() As Boolean

        Dim wtipo As Integer = 0
        Dim wcnh As Integer = 0
        Dim wcadastro As Integer = 0
        Dim wramo As Integer = 0
        Dim wseguradora As Integer = 0
        Dim wprodutor As Integer = 0
        Dim wsexo As Integer = 0
        Dim wmes As Integer = 0
        Dim wdia As Integer = 0
        Dim wnaoramo As Integer = 0
        Dim wpessoa As Integer = 0
        Dim wprofissao As Integer = 0
        Dim wintermedio As Integer = 0
        Dim wextra As Integer = 0

        Dim wextracampo As String = ""
        Dim wextradatainicio As Date = DateAndTime.Today
        Dim wextradatafinal As Date = DateAndTime.Today
        Dim wstatuscliente As Integer = 0

        ' Stays False only when no filter box is checked. rEnderecoCadastrado and rApenasSemEmail
        ' are sent separately and do not count as filters.
        Dim wlTudo As Boolean = False

        If rTipo.Checked Then
            wtipo = cTipo.EditValue
            wlTudo = True
        End If
        If rCNH.Checked Then wcnh = 1 : wlTudo = True
        If rCadastro.Checked Then wcadastro = 1 : wlTudo = True
        If rRamo.Checked Then wramo = cRamo.EditValue : wlTudo = True
        If rSeguradora.Checked Then wseguradora = cSeguradora.EditValue : wlTudo = True
        If rProdutor.Checked Then wprodutor = cProdutor.EditValue : wlTudo = True
        If rSexo.Checked Then wsexo = cSexo.EditValue : wlTudo = True
        If rMes.Checked Then wmes = cMes.EditValue : wlTudo = True
        If rDia.Checked Then wdia = cDia.EditValue : wlTudo = True
        If rNaoRamo.Checked Then wnaoramo = cNaoRamo.EditValue : wlTudo = True
        If rPessoa.Checked Then wpessoa = cPessoa.EditValue : wlTudo = True
        If rProfissao.Checked Then wprofissao = cProfissao.EditValue : wlTudo = True
        If rIntermedio.Checked Then wintermedio = cIntermedio.EditValue : wlTudo = True
        If rStatusCliente.Checked Then wstatuscliente = cStatusCliente.EditValue : wlTudo = True

        ' wextra encodes the extra field's mode from the frame that is showing: 1 sends the text,
        ' 2 sends the start and end dates.
        If rExtra.Checked Then
            If fraCampoTexto.Visible Then
                wextra = 1
                wextracampo = tCampos.Text
            Else
                wextra = 2
                wextradatainicio = data12(dtInicioCampo.DateTime)
                wextradatafinal = data12(dtFinalCampo.DateTime)
            End If
            wlTudo = True
        End If

        ' With no filter the user must confirm before the unfiltered query runs; declining returns
        ' False, so no derived columns are computed.
        If wlTudo = False Then
            If Not confirma("Filtro", "Nenhum filtro foi adicionado. Deseja fazer a consulta ?", True) Then
                Return False
            End If
        End If

        tbMala.Rows.Clear()

        ' The CNH and registration date ranges are read and sent even when their boxes are
        ' unchecked; wcnh and wcadastro tell the service whether to use them.
        Dim wdiaCNHDe As Date = data12(dtInicioCNH.DateTime)
        Dim wdiaCNHAte As Date = data12(dtFinalCNH.DateTime)
        Dim wdiaCadastroDe As Date = data12(dtInicioCadastro.DateTime)
        Dim wdiaCadastroAte As Date = data12(dtFinalCadastro.DateTime)

        wextradatafinal = data12(wextradatafinal)
        wextradatafinal = data12(wextradatafinal)

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The service receives its arguments by position, so any new filter must be added
                ' in the same place in both calls.
                tbMala = webservicelocal.frmImpCliente_carregar(wc_wregcliente, wtipo, wcnh, wdiaCNHDe, wdiaCNHAte, wmes, wdia, wramo, wseguradora, wprodutor, wnaoramo, wpessoa, wsexo, wextra, wextracampo, wextradatainicio, wextradatafinal, rEnderecoCadastrado.Checked, wstatuscliente, wprofissao, wintermedio, wcadastro, wdiaCadastroDe, wdiaCadastroAte, rApenasSemEmail.Checked)
            Else
                Dim wcDados As New webSyteLio.ServiceSoapClient
                wcDados = criar_obj_web(0)
                tbMala = wcDados.frmImpCliente_carregar(wc_wregcliente, wtipo, wcnh, wdiaCNHDe, wdiaCNHAte, wmes, wdia, wramo, wseguradora, wprodutor, wnaoramo, wpessoa, wsexo, wextra, wextracampo, wextradatainicio, wextradatafinal, rEnderecoCadastrado.Checked, wstatuscliente, wprofissao, wintermedio, wcadastro, wdiaCadastroDe, wdiaCadastroAte, rApenasSemEmail.Checked)
            End If
            fechar_aguardando()

            ' An empty result shows the error and returns False, leaving MailclienteBindingSource
            ' on its previous source.
            If tb_Vazia(tbMala) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MailclienteBindingSource.DataSource = tbMala

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Puts every filter back to its default. Only the type filter and rEnderecoCadastrado start
    ''' checked, so the first query counts as filtered. The lookups default to row 0 of their table,
    ''' so each of those tables needs at least one row.
    ''' </summary>
    Function inicializa_combos() As Boolean
        rEnderecoCadastrado.Checked = True

        rTipo.Checked = True
        cTipo.Enabled = True
        cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0).Item("codigo")

        rStatusCliente.Checked = False
        cStatusCliente.Enabled = False
        cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0).Item("codigo")

        rCNH.Checked = False
        dtInicioCNH.DateTime = DateAndTime.Today
        ' Default CNH window runs from today to 15 days ahead.
        dtFinalCNH.DateTime = DateAndTime.Today.AddDays(15)
        dtInicioCNH.Enabled = False : dtFinalCNH.Enabled = False

        rCadastro.Checked = False
        ' Default registration range uses primeiro_dia and ultimo_dia applied to today.
        dtInicioCadastro.DateTime = primeiro_dia(Today)
        dtFinalCadastro.DateTime = ultimo_dia(Today)
        dtInicioCadastro.Enabled = False : dtFinalCadastro.Enabled = False

        rRamo.Checked = False
        cRamo.Enabled = False
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0).Item("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")

        rNaoRamo.Checked = False
        cNaoRamo.Enabled = False
        cNaoRamo.EditValue = dsTabelas.Tables("ramos").Rows(0).Item("codigo")

        rMes.Checked = False
        cMes.Enabled = False
        cMes.EditValue = dsTabelas.Tables("a_meses").Rows(0).Item("codigo")

        rDia.Checked = False
        cDia.Enabled = False
        ' tbDias row 0 holds day 1.
        cDia.EditValue = tbDias.Rows(0).Item("codigo")

        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0).Item("codigo")

        rSexo.Checked = False
        cSexo.Enabled = False
        cSexo.EditValue = dsTabelas.Tables("a_sexo").Rows(0).Item("codigo")

        rProfissao.Checked = False
        cProfissao.Enabled = False
        cProfissao.EditValue = dsTabelas.Tables("a_profissao").Rows(0).Item("codigo")

        rIntermedio.Checked = False
        cIntermedio.Enabled = False
        cIntermedio.EditValue = dsTabelas.Tables("clientes_intermedio").Rows(0).Item("codigo")

        rExtra.Checked = False
        cCampos.Enabled = False

        fraCampoTexto.Visible = False
        fraCampoData.Visible = False

        ' The extra-field filter is disabled when there are no extra fields, which also keeps
        ' rExtra_CheckedChanged from reading Rows(0) of an empty table.
        If dsTabelas.Tables("a_camposcliente").Rows.Count = 0 Then
            rExtra.Enabled = False
        Else
            rExtra.Enabled = True
        End If

        rApenasSemEmail.Checked = False

        Return True
    End Function

    ''' <summary>
    ''' Enables the combo exactly when the check box is checked; always returns True.
    ''' </summary>
    Function habilita_desabilita_check(wl_val As Boolean, cCombo As DevExpress.XtraEditors.LookUpEdit) As Boolean
        If wl_val Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False
        End If
        Return True
    End Function

    Private Sub rTipo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rTipo.CheckedChanged
        habilita_desabilita_check(rTipo.Checked, cTipo)
    End Sub
    Private Sub rStatusCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rStatusCliente.CheckedChanged
        habilita_desabilita_check(rStatusCliente.Checked, cStatusCliente)
    End Sub
    Private Sub rRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rRamo.CheckedChanged
        habilita_desabilita_check(rRamo.Checked, cRamo)
    End Sub
    Private Sub rSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rSeguradora.CheckedChanged
        habilita_desabilita_check(rSeguradora.Checked, cSeguradora)
    End Sub
    Private Sub rProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rProdutor.CheckedChanged
        habilita_desabilita_check(rProdutor.Checked, cProdutor)
    End Sub
    Private Sub rNaoRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rNaoRamo.CheckedChanged
        habilita_desabilita_check(rNaoRamo.Checked, cNaoRamo)
    End Sub
    Private Sub rMes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rMes.CheckedChanged
        habilita_desabilita_check(rMes.Checked, cMes)
    End Sub
    Private Sub rDia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rDia.CheckedChanged
        habilita_desabilita_check(rDia.Checked, cDia)
    End Sub
    Private Sub rPessoa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub
    Private Sub rSexo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rSexo.CheckedChanged
        habilita_desabilita_check(rSexo.Checked, cSexo)
    End Sub
    Private Sub rProfissao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rProfissao.CheckedChanged
        habilita_desabilita_check(rProfissao.Checked, cProfissao)
    End Sub
    Private Sub rIntermedioo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rIntermedio.CheckedChanged
        habilita_desabilita_check(rIntermedio.Checked, cIntermedio)
    End Sub
    ''' <summary>
    ''' Checking selects the first extra field and shows its frame. Unchecking sets -1, which makes
    ''' cCampos_EditValueChanged hide both frames.
    ''' </summary>
    Private Sub rExtra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rExtra.CheckedChanged
        habilita_desabilita_check(rExtra.Checked, cCampos)
        If rExtra.Checked Then
            cCampos.EditValue = dsTabelas.Tables("a_camposcliente").Rows(0).Item("codigo")
            mostrar_frames_campo_extra(0)
        Else
            cCampos.EditValue = -1
        End If
    End Sub

    Private Sub rCNH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rCNH.CheckedChanged
        If rCNH.Checked Then
            dtInicioCNH.Enabled = True : dtFinalCNH.Enabled = True
        Else
            dtInicioCNH.Enabled = False : dtFinalCNH.Enabled = False
        End If
    End Sub

    Private Sub rCadastro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rCadastro.CheckedChanged
        If rCadastro.Checked Then
            dtInicioCadastro.Enabled = True : dtFinalCadastro.Enabled = True
        Else
            dtInicioCadastro.Enabled = False : dtFinalCadastro.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Values of 0 or more show the frame for the field at the selected list position. A negative
    ''' value, which rExtra_CheckedChanged sets on uncheck, hides both the text and date frames.
    ''' </summary>
    Private Sub cCampos_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cCampos.EditValueChanged
        If cCampos.EditValue >= 0 Then
            mostrar_frames_campo_extra(cCampos.ItemIndex)
        Else
            fraCampoTexto.Visible = False
            fraCampoData.Visible = False
        End If
    End Sub
End Class
