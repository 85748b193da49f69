' Builds a filtered list of client mail recipients and fills it into the grid. On load,
' carrega_dataset requests a batch of lookup tables in one server call and binds them to the combo
' binding sources, along with a local 1–31 day table. inicializa_combos then sets the default
' filter state, and it reads the first row of each table, so it only runs after a successful load.
' Each check box enables its own editor. Filtrar passes the checked filters to
' frmMailCliente_carregar, binds the returned table and then fills the birthday and age columns.
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmMailCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When the region code is 2, the period frame and some grid captions are relabelled before any
    ''' data is loaded; the CPF and CNPJ captions come from the region's own literals.
    ''' </summary>
    Private Sub frmMailCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stRegiao.codigo = 2 Then
            fraPeriodo.Text = "Período de Vencimento C.C."
            GridView1.Columns("cnh_validade").Caption = "Validade C.C."
            GridView1.Columns("cpf").Caption = stRegiao.literal_cpf
            GridView1.Columns("cnpj").Caption = stRegiao.literal_cnpj
        End If
        ' If loading fails, the form is disposed and the load stops here, so the grid layout and
        ' combo defaults are never applied to missing tables.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        carregar_layout_grid(GridView1, Me.Name)
        ' Marks the freshly loaded tables as unchanged, so later edits on the combos are not
        ' treated as pending row changes.
        dsTabelas.AcceptChanges()
        ' This must follow a successful carrega_dataset, because each default is read from Rows(0)
        ' of its table; an empty lookup table would throw here.
        inicializa_combos()
    End Sub
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicioCNH, dtFinalCNH)
    End Sub
    Private Sub fraCadastro_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCadastro.CustomButtonClick
        aciona_data_completa(dtInicioCadastro, dtFinalCadastro)
    End Sub
    ''' <summary>
    ''' Queues one select request per lookup table in dsApoio, each giving the table, its columns
    ''' and its sort column, then fetches them all in a single call. It returns False on an empty
    ''' reply or on an exception, after showing the error.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim dsApoio As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(dsApoio, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        inserir_pedido_select(dsApoio, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "a_meses", "a_meses", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "a_camposcliente", "a_camposcliente", "*", "", 0, "", 0, "ordem")
        inserir_pedido_select(dsApoio, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "a_profissao", "a_profissao", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "a_atividade", "a_atividade", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dsApoio, "clientes_intermedio", "clientes_intermedio", "*", "", 0, "", 0, "descricao")
        ' Drops the tables, recipients and day rows of any earlier load, so a reload does not mix
        ' old and new rows.
        dsTabelas.Tables.Clear()
        tbMala.Clear()
        ' The loop below writes by index into Rows(i - 1), so the day table must start empty for
        ' index 0 to be the newly added row.
        tbDias.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls the local service object directly; any other value goes
            ' through the SOAP client returned by criar_obj_web(0). Both paths take the same
            ' arguments.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsApoio)
            Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                dsTabelas = wc.carrega_lista_tabelas(wc_wregcliente, dsApoio)
            End If
            fechar_aguardando()
            ' A reply with no tables counts as a failed load, and the form will be closed by the
            ' caller.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            ' Each binding source is matched by table name, so these names must equal the names
            ' queued in the select requests above.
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
            ' Builds the day-of-month choices: row index i - 1 holds day i, so index 0 is 1 and
            ' index 30 is 31.
            For i = 1 To 31
                tbDias.Rows.Add()
                tbDias.Rows(i - 1)("codigo") = i
            Next
            tbDias.AcceptChanges()
            AdiasBindingSource.DataSource = tbDias
            carrega_dataset = True
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function
    ''' <summary>
    ''' In text mode, the extra-field filter needs a non-blank value before the query runs; in date
    ''' mode the two date editors always hold a value, so no check is made.
    ''' </summary>
    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        If rExtra.Enabled = True Then
            If rExtra.Checked = True Then
                If fraCampoTexto.Visible = True Then
                    ' The trimmed text is written back into the box, so carrega_destinatarios
                    ' sends the trimmed value.
                    tCampos.Text = Trim(tCampos.Text)
                    If tCampos.Text = "" Then
                        mensagem("Atenção!", "Informe o conteúdo para o Campo Extra.")
                        Exit Sub
                    End If
                End If
            End If
        End If
        ' Birthday and age columns are filled only after the server returns a non-empty table.
        If carrega_destinatarios() = True Then
            coluna_aniversario()
        End If
    End Sub
    ''' <summary>
    ''' For each recipient, resets idade to 0 and, when nascimento holds a date, sets mesano to
    ''' "MM/DD" and idade from calcula_idade. For example, a birth date of 7 March gives "03/07".
    ''' With the month first, sorting the text puts birthdays in calendar order whatever the year.
    ''' Rows with a null or non-date birth date keep idade 0 and their mesano untouched. The
    ''' function always returns True.
    ''' </summary>
    Function coluna_aniversario() As Boolean
        Dim i As Integer
        Dim wd_nasc As Date, wc_mesano As String = ""
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                .Item("idade") = 0
                If IsDBNull(.Item("nascimento")) = False Then
                    If IsDate(.Item("nascimento")) = True Then
                        wd_nasc = .Item("nascimento")
                        wc_mesano = strzeron(wd_nasc.Month, 2) & "/" & strzeron(wd_nasc.Day, 2)
                        .Item("mesano") = wc_mesano
                        .Item("idade") = calcula_idade(.Item("nascimento"))
                    End If
                End If
            End With
        Next
        coluna_aniversario = True

    End Function
    ''' <summary>
    ''' Turns the form's filters into the server call's arguments. Each checked filter copies its
    ''' combo's code into its variable, and unchecked filters are sent as 0. The CNH and cadastro
    ''' filters send a flag of 1 together with their date ranges. The extra field sends 1 with its
    ''' text, or 2 with a date range. It returns False if the user declines an unfiltered query, if
    ''' the result is empty or if the call throws.
    ''' </summary>
    Function carrega_destinatarios() As Boolean
		Dim wn_tipos As Integer = 0, wn_cnh As Integer = 0, wn_ramos As Integer = 0
		Dim wn_cadastro As Integer = 0
		Dim wn_seguradora As Integer = 0, wn_produtor As Integer = 0, wn_nao_ramo As Integer = 0
		Dim wn_mes As Integer = 0, wn_dia As Integer = 0, wn_pessoa As Integer = 0, wn_sexo As Integer = 0
		Dim wn_extra As Integer = 0, wc_campoextra As String = ""
		Dim wn_profissao As Integer = 0
		Dim wn_intermedio As Integer = 0

        ' The extra-field dates start at Today, so the call always receives valid dates even when
        ' the extra filter is off.
        Dim wd_inicio_extra As Date = Today, wd_final_extra As Date = Today
        Dim wn_status As Integer = 0
        Dim wl_filtrar As Boolean = False
        If rTipo.Checked = True Then
            wn_tipos = cTipo.EditValue
            wl_filtrar = True
        End If
		If rStatusCliente.Checked = True Then
			wn_status = cStatusCliente.EditValue
			wl_filtrar = True
		End If

		If rCNH.Checked = True Then
            wn_cnh = 1
            wl_filtrar = True
        End If
		If rCadastro.Checked = True Then
			wn_cadastro = 1
			wl_filtrar = True
		End If

		If rRamo.Checked = True Then
            wn_ramos = cRamo.EditValue
            wl_filtrar = True
        End If
        If rSeguradora.Checked = True Then
            wn_seguradora = cSeguradora.EditValue
            wl_filtrar = True
        End If
        If rProdutor.Checked = True Then
            wn_produtor = cProdutor.EditValue
            wl_filtrar = True
        End If
        If rSexo.Checked = True Then
            wn_sexo = cSexo.EditValue
            wl_filtrar = True
        End If
        If rMes.Checked = True Then
            wn_mes = cMes.EditValue
            wl_filtrar = True
        End If
        If rDia.Checked = True Then
            wn_dia = cDia.EditValue
            wl_filtrar = True
        End If
        If rNaoRamo.Checked = True Then
            wn_nao_ramo = cNaoRamo.EditValue
            wl_filtrar = True
        End If
        If rPessoa.Checked = True Then
            wn_pessoa = cPessoa.EditValue
            wl_filtrar = True
        End If
		If rProfissao.Checked = True Then
			wn_profissao = cProfissao.EditValue
			wl_filtrar = True
		End If
		If rIntermedio.Checked = True Then
			wn_intermedio = cIntermedio.EditValue
			wl_filtrar = True
		End If

		' The visible frame decides the mode: the text frame gives mode 1 with tCampos.Text, and
		' otherwise mode 2 uses the extra-field date range.
		If rExtra.Checked = True Then
            If fraCampoTexto.Visible = True Then
                wn_extra = 1
                wc_campoextra = tCampos.Text
            Else
                wn_extra = 2
                wd_inicio_extra = dtInicioCampo.DateTime
                wd_final_extra = dtFinalCampo.DateTime
            End If
            wl_filtrar = True
        End If

        ' rEmailCadastrado does not count as a filter here; it is always sent as its own Boolean.
        If wl_filtrar = False Then
            If confirma("Filtro", "Nenhum filtro foi adicionado. Deseja fazer a consulta ?", True) = False Then
                carrega_destinatarios = False
                Exit Function
            End If
        End If

		' Clears the old recipients before the query, so a failed query leaves the grid empty
		' rather than stale.
		tbMala.Rows.Clear()
		' All date arguments go through data12 before being sent, including the CNH and cadastro
		' ranges when those filters are unchecked.
		Dim wd_inicio_cnh As Date = data12(dtInicioCNH.DateTime)
		Dim wd_final_cnh As Date = data12(dtFinalCNH.DateTime)
        Dim wd_inicio_cadastro As Date = data12(dtInicioCadastro.DateTime)
        Dim wd_final_cadastro As Date = data12(dtFinalCadastro.DateTime)

		wd_inicio_extra = data12(wd_inicio_extra)
		wd_final_extra = data12(wd_final_extra)

        Try
            exibir_aguardando()
            ' Both branches pass the same long argument list in the same order; a change to the
            ' server signature must be made in both.
            If wc_tipoacesso = "D" Then
                tbMala = webservicelocal.frmMailCliente_carregar(wc_wregcliente, wn_tipos, wn_cnh, wd_inicio_cnh, wd_final_cnh, wn_mes, wn_dia, wn_ramos, wn_seguradora, wn_produtor, wn_nao_ramo, wn_pessoa, wn_sexo, wn_extra, wc_campoextra, wd_inicio_extra, wd_final_extra, rEmailCadastrado.Checked, wn_status, wn_profissao, wn_intermedio,
										 wn_cadastro, wd_inicio_cadastro, wd_final_cadastro)
			Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
				tbMala = wc.frmMailCliente_carregar(wc_wregcliente, wn_tipos, wn_cnh, wd_inicio_cnh, wd_final_cnh, wn_mes, wn_dia, wn_ramos, wn_seguradora, wn_produtor, wn_nao_ramo, wn_pessoa, wn_sexo, wn_extra, wc_campoextra, wd_inicio_extra, wd_final_extra, rEmailCadastrado.Checked, wn_status, wn_profissao, wn_intermedio,
										 wn_cadastro, wd_inicio_cadastro, wd_final_cadastro)
			End If
            fechar_aguardando()
            ' An empty result is reported with the generic load error and returns False, so
            ' coluna_aniversario is skipped.
            If tb_Vazia(tbMala) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_destinatarios = False
                Exit Function
            End If
            MailclienteBindingSource.DataSource = tbMala
            carrega_destinatarios = True
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the close after
            ' the call.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_destinatarios = False
        End Try
    End Function
    ''' <summary>
    ''' Sets the default filter state: the tipo filter and the registered-email option are checked
    ''' and every other filter is off. Each combo is preset to the code in the first row of its
    ''' table. The CNH range runs from today to 15 days ahead, and the cadastro range uses
    ''' primeiro_dia and ultimo_dia of today.
    ''' </summary>
    Function inicializa_combos() As Boolean
        ' Setting Checked only raises CheckedChanged when the value changes, so each Enabled is
        ' also set explicitly to keep the editors in step with their check boxes.
        rEmailCadastrado.Checked = True
		rTipo.Checked = True
		cTipo.Enabled = True
		cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0).Item("codigo")

		rStatusCliente.Checked = False
		cStatusCliente.Enabled = False
		cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0).Item("codigo")

		rCNH.Checked = False
        dtInicioCNH.DateTime = Today
        dtFinalCNH.DateTime = Today.AddDays(15)
        dtInicioCNH.Enabled = False
        dtFinalCNH.Enabled = False

		rCadastro.Checked = False
		dtInicioCadastro.DateTime = primeiro_dia(Today)
		dtFinalCadastro.DateTime = ultimo_dia(Today)
		dtInicioCadastro.Enabled = False
		dtFinalCadastro.Enabled = False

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
        ' The extra-field option is disabled when there are no extra fields, which also keeps
        ' rExtra_CheckedChanged from reading Rows(0) of an empty table.
        If dsTabelas.Tables("a_camposcliente").Rows.Count = 0 Then
            rExtra.Enabled = False
        Else
            rExtra.Enabled = True
        End If
        inicializa_combos = True
    End Function
    ''' <summary>
    ''' Sets the combo's Enabled to wl_val and always returns True; each handler below pairs one
    ''' check box with its own combo.
    ''' </summary>
    Function habilita_desabilita_check(wl_val As Boolean, cCombo As DevExpress.XtraEditors.LookUpEdit) As Boolean
        If wl_val = True Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False

        End If
        habilita_desabilita_check = True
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
    Private Sub rNaoRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rNaoRamo.CheckedChanged
        habilita_desabilita_check(rNaoRamo.Checked, cNaoRamo)
    End Sub
    Private Sub rMes_CheckedChanged(sender As Object, e As EventArgs) Handles rMes.CheckedChanged
        habilita_desabilita_check(rMes.Checked, cMes)

    End Sub
    Private Sub rDia_CheckedChanged(sender As Object, e As EventArgs) Handles rDia.CheckedChanged
        habilita_desabilita_check(rDia.Checked, cDia)

    End Sub
    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)

    End Sub
    Private Sub rSexo_CheckedChanged(sender As Object, e As EventArgs) Handles rSexo.CheckedChanged
        habilita_desabilita_check(rSexo.Checked, cSexo)

    End Sub
    ''' <summary>
    ''' Checking the option selects the first extra field, and unchecking it sets -1, which makes
    ''' cCampos_EditValueChanged hide both frames.
    ''' </summary>
    Private Sub rExtra_CheckedChanged(sender As Object, e As EventArgs) Handles rExtra.CheckedChanged
        habilita_desabilita_check(rExtra.Checked, cCampos)
        If rExtra.Checked = True Then
            cCampos.EditValue = dsTabelas.Tables("a_camposcliente").Rows(0).Item("codigo")
            ' Setting EditValue to the same code raises no change event, so the frames for row 0
            ' are shown explicitly as well.
            mostrar_frames_campo_extra(0)
        Else
            cCampos.EditValue = -1
        End If
    End Sub
    ''' <summary>
    ''' The CNH and cadastro filters use date pairs rather than a lookup combo, so they toggle both
    ''' editors directly.
    ''' </summary>
    Private Sub rCNH_CheckedChanged(sender As Object, e As EventArgs) Handles rCNH.CheckedChanged
        If rCNH.Checked = True Then
            dtInicioCNH.Enabled = True
            dtFinalCNH.Enabled = True
        Else
            dtInicioCNH.Enabled = False
            dtFinalCNH.Enabled = False
        End If
    End Sub
	Private Sub rCadastro_CheckedChanged(sender As Object, e As EventArgs) Handles rCadastro.CheckedChanged
		If rCadastro.Checked = True Then
			dtInicioCadastro.Enabled = True
			dtFinalCadastro.Enabled = True
		Else
			dtInicioCadastro.Enabled = False
			dtFinalCadastro.Enabled = False
		End If
	End Sub
	Private Sub rProfissao_CheckedChanged(sender As Object, e As EventArgs) Handles rProfissao.CheckedChanged
		habilita_desabilita_check(rProfissao.Checked, cProfissao)
	End Sub

	Private Sub rIntermedioo_CheckedChanged(sender As Object, e As EventArgs) Handles rIntermedio.CheckedChanged
		habilita_desabilita_check(rIntermedio.Checked, cIntermedio)
	End Sub
	''' <summary>
	''' A negative value means no field is selected. Otherwise ItemIndex is used as the row position
	''' in a_camposcliente, so the lookup list must show rows in the table's order.
	''' </summary>
	Private Sub cCampos_EditValueChanged(sender As Object, e As EventArgs) Handles cCampos.EditValueChanged
        If cCampos.EditValue >= 0 Then
            mostrar_frames_campo_extra(cCampos.ItemIndex)
        Else
            fraCampoTexto.Visible = False
            fraCampoData.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' codtipo 1 shows the text frame with an empty box, and any other code shows the date frame
    ''' preset to primeiro_dia and ultimo_dia of today. Switching fields therefore always resets the
    ''' value entered for the previous field.
    ''' </summary>
    Function mostrar_frames_campo_extra(wn_indice As Integer) As Boolean
        If dsTabelas.Tables("a_camposcliente").Rows(wn_indice).Item("codtipo") = 1 Then
            fraCampoTexto.Visible = True
            fraCampoData.Visible = False
            tCampos.Text = ""
        Else
            fraCampoTexto.Visible = False
            fraCampoData.Visible = True
            dtInicioCampo.DateTime = primeiro_dia(Today)
            dtFinalCampo.DateTime = ultimo_dia(Today)
        End If
        mostrar_frames_campo_extra = True
    End Function
End Class
