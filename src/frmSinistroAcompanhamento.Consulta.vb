' Runs a claim follow-up query screen. On load it fetches the status, group and person tables,
' binds them to lookups and sets the filters to defaults. A button click turns the radio and
' editor state into status, date and third-party bounds and passes them to filtra_sinistro, which
' replaces the grid's table. Ribbon items take the selected grid row, copy its keys into the
' shared stSinistro or stProposta structures, and open the claim process or proposal form modally.
' The last status searched is kept in stSinistro.ultimostatusconsulta so the next load can
' preselect it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class frmSinistroAcompanhamento
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmSinistroAcompanhamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set to True before quebrar_linhas runs at the end of Load, so the first call switches
        ' auto row height on with a 28-pixel height and then flips the flag for the next toggle.
        wl_quebra = True

        ' If any reference table fails to load, the form is disposed before any control setup, so
        ' it is never shown with empty lookups.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        carregar_layout_grid(GridView1, Me.Name)

        tbSinistros.Rows.Clear()

        ' The grid starts bound to an empty table until the first search replaces it.
        SinistrosBindingSource.DataSource = tbSinistros

        ' Value 2 means "all dates", so each date pair and its header button stay disabled until
        ' the user picks a range (value 1).
        radioPeriodo.EditValue = 2
        dtInicio.Enabled = False
        dtFinal.Enabled = False
        fraPeriodo.CustomHeaderButtons.Item(0).Properties.Enabled = False

        radioAviso.EditValue = 2
        dtInicioAviso.Enabled = False
        dtFinalAviso.Enabled = False
        fraAviso.CustomHeaderButtons.Item(0).Properties.Enabled = False

        txtTerceiro.Text = ""
        optTerceiro.EditValue = 2
        txtTerceiro.Enabled = False

        RadioGroup1.EditValue = 1

        ' Preselects the last status searched, but only if it is set, positive and still present
        ' in tbStatus. Otherwise it falls back to the first status row, which assumes tbStatus is
        ' not empty, as carrega_dataset has checked.
        If IsDBNull(stSinistro.ultimostatusconsulta) Then
            LookUpEdit1.EditValue = tbStatus.Rows.Item(0)("codigo")
        Else
            If stSinistro.ultimostatusconsulta < 1 Then
                LookUpEdit1.EditValue = tbStatus.Rows.Item(0)("codigo")
            Else

                If verifica_status_existe(stSinistro.ultimostatusconsulta) = False Then
                    LookUpEdit1.EditValue = tbStatus.Rows.Item(0)("codigo")
                Else
                    LookUpEdit1.EditValue = stSinistro.ultimostatusconsulta
                End If

            End If
        End If

        LookUpEdit1.Enabled = True

        dtInicio.DateTime = Today.AddMonths(-1)
        dtFinal.DateTime = Today

        dtInicioAviso.DateTime = Today.AddMonths(-1)
        dtFinalAviso.DateTime = Today

        liberar_bloquear_botoes_ribbon(RibbonControl1)
        quebrar_linhas()

    End Sub

    ''' <summary>
    ''' Linear scan of tbStatus that stops at the first row whose codigo equals wn_status. An empty
    ''' table or no match returns False.
    ''' </summary>
    Function verifica_status_existe(ByVal wn_status As Integer) As Boolean

        Dim row As DataRow
        Dim i As Integer

        verifica_status_existe = False

        For i = 0 To tbStatus.Rows.Count - 1
            row = tbStatus.Rows.Item(i)

            If row("codigo") = wn_status Then
                verifica_status_existe = True
                Exit For
            End If

            row = Nothing
        Next

    End Function

    ''' <summary>
    ''' The header button is enabled only while the matching radio selects a date range.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicio, dtFinal)
    End Sub

    Private Sub fraAviso_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraAviso.CustomButtonClick
        aciona_data_completa(dtInicioAviso, dtFinalAviso)
    End Sub

    ''' <summary>
    ''' Builds the search bounds from the filter controls and runs the query. When the status filter
    ''' is off, the range 0 to 10000 is passed so every status is included. When it is on, both ends
    ''' equal the chosen code, for example 3 to 3, and that code is remembered for the next load.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim wn_inicio_tipo As Integer = 0
        Dim wn_final_tipo As Integer = 10000

        If RadioGroup1.EditValue = 1 Then  'se quer filtrar pelo tipo
            wn_inicio_tipo = LookUpEdit1.EditValue
            wn_final_tipo = LookUpEdit1.EditValue
            stSinistro.ultimostatusconsulta = wn_inicio_tipo
        End If

        Dim wd_inicio As Date = dtInicio.DateTime
        Dim wd_final As Date = dtFinal.DateTime

        ' "All dates" is sent as a fixed 1950–2060 window rather than a separate flag, so the
        ' service always receives a closed date range.
        If radioPeriodo.EditValue = 2 Then  'se quer todas datas
            wd_inicio = CDate("01/01/1950")
            wd_final = CDate("31/12/2060")
        End If

        Dim wd_inicioaviso As Date = dtInicioAviso.DateTime
        Dim wd_finalaviso As Date = dtFinalAviso.DateTime


        If radioAviso.EditValue = 2 Then  'se quer todas datas
            wd_inicioaviso = CDate("01/01/1950")
            wd_finalaviso = CDate("31/12/2060")
        End If

        Dim wc_terceiro As String = ""

        ' The trimmed text is written back to the box, so a name made only of spaces counts as
        ' empty and is rejected below.
        txtTerceiro.Text = Trim(txtTerceiro.Text)

        ' A third-party search with no text is refused before any query runs. When the third-party
        ' option is off, an empty string is passed instead.
        If optTerceiro.EditValue = 1 Then
            If txtTerceiro.Text = "" Then
                mensagem("Atenção!", "Informe parte do nome do terceiro.")
                txtTerceiro.Focus()
                Exit Sub
            End If
            wc_terceiro = txtTerceiro.Text
        End If

        filtra_sinistro(wd_inicio, wd_final, wn_inicio_tipo, wn_final_tipo, wd_inicioaviso, wd_finalaviso, wc_terceiro)

    End Sub

    Private Sub radioPeriodo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioPeriodo.SelectedIndexChanged

        If radioPeriodo.EditValue = 1 Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
            fraPeriodo.CustomHeaderButtons.Item(0).Properties.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False
            fraPeriodo.CustomHeaderButtons.Item(0).Properties.Enabled = False
        End If

    End Sub

    Private Sub radioAviso_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioAviso.SelectedIndexChanged

        If radioAviso.EditValue = 1 Then
            dtInicioAviso.Enabled = True
            dtFinalAviso.Enabled = True
            fraAviso.CustomHeaderButtons.Item(0).Properties.Enabled = True
        Else
            dtInicioAviso.Enabled = False
            dtFinalAviso.Enabled = False
            fraAviso.CustomHeaderButtons.Item(0).Properties.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The status lookup is usable only while the status filter option (value 1) is selected.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged

        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If

    End Sub

    Private Sub optTerceiro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTerceiro.SelectedIndexChanged

        If optTerceiro.EditValue = 1 Then
            txtTerceiro.Enabled = True
        Else
            txtTerceiro.Enabled = False
        End If

    End Sub

    'Rotinas
    Function carrega_dataset() As Boolean

        ' The old tables are cleared before being replaced by the tables the service returns. The
        ' binding sources are pointed at the new tables only after all three have loaded without
        ' being empty.
        tbStatus.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbPessoa.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls the local service object. Any other value builds a SOAP client
            ' through criar_obj_web(0) and makes the same three calls.
            If wc_tipoacesso = "D" Then 'local
                tbStatus = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "sinistro_status", "descricao", "")
                tbGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "descricao", "")
                tbPessoa = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "codigo", "")
            Else
                Dim wProxy As New webSyteLio.ServiceSoapClient
                wProxy = criar_obj_web(0) 'padrao internet

                tbStatus = wProxy.carrega_cadastro_padrao(wc_wregcliente, "sinistro_status", "descricao", "")
                tbGrupo = wProxy.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "descricao", "")
                tbPessoa = wProxy.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "codigo", "")

            End If

            fechar_aguardando()


            ' The screen needs all three tables, so any one empty is reported as a load failure
            ' and returns False.
            If tb_Vazia(tbStatus) Or _
                tb_Vazia(tbGrupo) Or _
                tb_Vazia(tbPessoa) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            SinistrostatusBindingSource.DataSource = tbStatus
            SeggrupoBindingSource.DataSource = tbGrupo
            ApessoaBindingSource.DataSource = tbPessoa

            carrega_dataset = True

        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Fetches the claims matching the given bounds for the current user's producer code and
    ''' rebinds the grid. The user's producer code is sent with the filters on both service paths.
    ''' </summary>
    Function filtra_sinistro(ByVal wd_incio As Date, _
                             ByVal wd_final As Date, _
                             ByVal wn_status1 As Integer, _
                             ByVal wn_status2 As Integer, _
                             ByVal wd_incioaviso As Date, _
                             ByVal wd_finalaviso As Date, _
                             ByVal wc_terceiro As String) As Boolean

        ' Clears the table the grid is currently bound to. If the query then fails or returns
        ' nothing, the binding still points at this cleared table, so the grid shows no rows.
        tbSinistros.Rows.Clear()

        wd_incio = data12(wd_incio)
        wd_final = data12(wd_final)
        wd_incioaviso = data12(wd_incioaviso)
        wd_finalaviso = data12(wd_finalaviso)

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then 'local

                tbSinistros = webservicelocal.dsSinistro_Acompanhamento(wc_wregcliente, _
                                                        wd_incio, _
                                                         wd_final, _
                                                         wn_status1, _
                                                         wn_status2, _
                                                         stUsuario.cod_produtor, _
                                                         wd_incioaviso, _
                                                         wd_finalaviso, _
                                                         wc_terceiro)
            Else
                Dim wProxy As New webSyteLio.ServiceSoapClient
                wProxy = criar_obj_web(0) 'padrao internet

                tbSinistros = wProxy.dsSinistro_Acompanhamento(wc_wregcliente, _
                                                             wd_incio, _
                                                         wd_final, _
                                                         wn_status1, _
                                                         wn_status2, _
                                                         stUsuario.cod_produtor, _
                                                         wd_incioaviso, _
                                                         wd_finalaviso, _
                                                         wc_terceiro)


            End If

            fechar_aguardando()

            ' An empty result is treated like a server failure. The message is shown, False is
            ' returned, and the binding is left unchanged.
            If tb_Vazia(tbSinistros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                filtra_sinistro = False
                Exit Function
            End If

            ' The grid is rebound only when rows came back, so later row lookups index into this
            ' new table.
            SinistrosBindingSource.DataSource = tbSinistros
            filtra_sinistro = True

        Catch ex As Exception
            erro_comum(ex.Message)
            filtra_sinistro = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Toggles row wrapping with each call. With the flag True, rows auto-size with a height of 28.
    ''' With it False, auto height is off and the height is 20. The flag is inverted afterwards, so
    ''' the next call does the opposite.
    ''' </summary>
    Function quebrar_linhas() As Boolean

        GridView1.OptionsView.RowAutoHeight = wl_quebra
        GridView1.RowHeight = IIf(wl_quebra = True, 28, 20)

        GridView1.RefreshData()

        wl_quebra = Not wl_quebra
        quebrar_linhas = True
    End Function

    ''' <summary>
    ''' Opens the selected claim's process form. It stops silently if linha_valida rejects the
    ''' current grid row.
    ''' </summary>
    Private Sub cmdAlterar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterar.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim rw As DataRow
        ' wn_linhadev gives the index of the selected row in tbSinistros. The codigo, chaveitem,
        ' chaveproposta and cliente_nome values are copied into stSinistro, which the modal form
        ' reads after it opens.
        rw = tbSinistros.Rows(wn_linhadev(GridView1))

        stSinistro.codigo = rw("codigo")
        stSinistro.codigoitem = rw("chaveitem")
        stSinistro.chaveproposta = rw("chaveproposta")

        stSinistro.nomeform = Me.Name
        stSinistro.nomecliente = rw("cliente_nome")

        frmSinistroProcesso.ShowDialog()

        rw = Nothing

    End Sub

    ''' <summary>
    ''' Opens the proposal linked to the selected claim in alteration mode ("A"). The form is not
    ''' opened if the row is invalid or the user's producer may not access the proposal's producer.
    ''' </summary>
    Private Sub cmdProposta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdProposta.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim rw As DataRow
        rw = tbSinistros.Rows(wn_linhadev(GridView1))

        stProposta.chave = rw("chaveproposta")
        stProposta.cod_ramo = rw("cod_ramo")
        stProposta.bloqueio = rw("bloqueio")

        ' The check runs after chave, cod_ramo and bloqueio are already copied into stProposta, so
        ' those fields hold this row's values even when access is refused.
        If acesso_produtor_proposta(stUsuario.cod_produtor, rw("cod_produtor")) = False Then
            Exit Sub
        End If

        stProposta.chavepasta = 0 'a que pasta ela vai
        stProposta.confirma = False
        ' The remaining stProposta fields are reset on every open so that values left by an
        ' earlier use of the structure do not carry over into this one.
        stProposta.operacao = "A"

        stProposta.codcli = rw("cliente_codcli")
        stProposta.excluiraosair = False
        stProposta.ativarchave = 0

        stProposta.nomecliente = rw("cliente_nome")
        stProposta.nomeform = Me.Name

        frmCapaProposta.ShowDialog()

        rw = Nothing

    End Sub

End Class
