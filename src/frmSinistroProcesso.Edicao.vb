' Loads the single row of the sinistro_processo table in dsTabelasSinistro into the form's
' editors, and writes the edits back to that same row. The driver and workshop buttons, and the
' coverage and third-party buttons, work by setting fields on shared structures (stSinistro,
' stCliente, stClienteSeleciona, stRelacionamentoEscolher) before opening a dialog, then reading
' the results back after it closes. Loss lines and third parties live in the sinistro_prejuizo and
' sinistro_terceiro tables. On save, the row is refreshed from the controls and its value columns
' are totalled from sinistro_prejuizo. Copies of the three tables then go to frmSinistro_Salvar,
' either through a local object or through a SOAP client. A successful reply updates the parent
' dataset and disposes the form.
Imports System.Drawing.Design
Imports System.Drawing.Text
Imports System.Net.Mail
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports MimeTypes
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

Partial Public Class frmSinistroProcesso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the editors from the process row and always returns True. The table must already hold
    ''' at least one row, because Rows(0) is read without a check.
    ''' </summary>
    Public Function inicializa_processo_existente() As Boolean

        Dim dr As DataRow = dsTabelasSinistro.Tables("sinistro_processo").Rows(0)

        dtAviso.DateTime = dr.Item("dtaviso")
        dtSinistro.DateTime = dr.Item("dtsinistro")
        ' The hour column is parsed from its string form, and the editor keeps only the time part.
        ' On save the editor's Text is written back, so the value round-trips as text.
        tieHoraSinistro.Time = CDate(dr.Item("hrsinistro").ToString())
        cmbGuincho.EditValue = dr.Item("cod_guincho")
        cmbResponsavel.EditValue = dr.Item("cod_culpa")
        cmbStatus.EditValue = dr.Item("cod_status")
        cmbNatureza.EditValue = dr.Item("cod_natureza")
        ' Text columns are assigned directly here. Only motivorecusa goes through ToString, which
        ' turns a DBNull into an empty string, so the other columns are expected to hold values.
        txtnaviso.Text = dr.Item("naviso")
        txtnvistoria.Text = dr.Item("nvistoria")
        txtnbo.Text = dr.Item("nbo")
        txtlocalbo.Text = dr.Item("localbo")
        txtLocal.Text = dr.Item("localsinistro")
        txtDescricao.Text = dr.Item("descricao")
        txtDanos.Text = dr.Item("danos")
        txtMotivoRecusa.Text = dr.Item("motivorecusa").ToString()
        txtObs.Text = dr.Item("obs")
        ' The flag decides whether the stored condutor codes are resolved into names. When it is
        ' False, the codes are ignored and the labels show the fixed text.
        If dr.Item("informacondutor") Then
            retorna_label_condutor(dr.Item("cod_clicondutor"), dr.Item("cod_relcondutor"))
        Else
            lblCondutor.Text = "NÃO INFORMADO"
            lblCondutor2.Text = ""
        End If
        If dr.Item("informaoficina") Then
            retorna_label_oficina(dr.Item("cod_clioficina"), dr.Item("cod_tipooficina"))
        Else
            lblOficina.Text = "NÃO INFORMADO"
            lblOficina2.Text = ""
        End If
        ' Both bonus combos get the same stored index. On save, only one of them is written back,
        ' chosen by ramos_tipo.
        cmbBonus.SelectedIndex = dr.Item("impactobonus")
        cmbBonusRE.SelectedIndex = dr.Item("impactobonus")
        txtAdvogado.Text = dr.Item("advogado")
        txtReclamante.Text = dr.Item("reclamante")
        calValorAcao.Value = dr.Item("valoracao")

        dr = Nothing

        Return True

    End Function


    ''' <summary>
    ''' Opens the coverage dialog with code 0, whereas the edit button passes the selected loss
    ''' line's cod_cobertura. If the coverage table has no rows, the dialog is never opened.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        If dsTabelasSinistro.Tables("coberturas").Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem coberturas cadastradas para este item.")
            Exit Sub
        End If

        stSinistro.codigocobertura = 0

        frmSinistroCoberturas.ShowDialog()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The index returned by wn_linhadev for the grid is used directly as a row index into
        ' sinistro_prejuizo.
        Dim dr As DataRow = dsTabelasSinistro.Tables("sinistro_prejuizo").Rows(wn_linhadev(GridView1))

        stSinistro.codigocobertura = dr.Item("cod_cobertura")

        dr = Nothing

        frmSinistroCoberturas.ShowDialog()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim dr As DataRow = dsTabelasSinistro.Tables("sinistro_prejuizo").Rows(wn_linhadev(GridView1))
        ' AcceptChanges right after Delete removes the row from the table outright rather than
        ' leaving it in the Deleted state. The copy sent on save therefore contains only the
        ' remaining lines, and the totals in calcula_total no longer count it.
        dr.Delete()
        dsTabelasSinistro.Tables("sinistro_prejuizo").AcceptChanges()

        dr = Nothing

    End Sub

    ''' <summary>
    ''' Two dialogs run in order: first the relationship type is picked, and only if it is confirmed
    ''' does the cadastro search open. Both results are written into the process row only when the
    ''' search is also confirmed.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        stRelacionamentoEscolher.confirma = False
        stRelacionamentoEscolher.operacao = "I"
        stRelacionamentoEscolher.codigo = 0

        frmRelacionamentosEscolher.ShowDialog()

        If stRelacionamentoEscolher.confirma Then

            Dim wn_codaux As Integer = wn_codigoaux

            stClienteSeleciona.confirma = False
            stClienteSeleciona.codtipo = 4
            stClienteSeleciona.buscatodos = True
            stClienteSeleciona.novocadastro = True
            stClienteSeleciona.codclirelaciona = 0

            frmBuscarCadastro.ShowDialog()

            ' If the search left a valid selected row in frmInicial's clientes grid, its code,
            ' name and type are copied into the shared stCliente.
            If frmInicial.dsInicial.Tables("clientes").Rows.Count <> 0 Then

                If linha_valida(frmInicial.GridView1) Then
                    stCliente.codcli = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codcli")
                    stCliente.nome = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("nome")
                    stCliente.codtipo = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codtipo")
                End If

            End If

            If stClienteSeleciona.confirma Then
                ' When codpessoa is 2, the user must confirm. Declining exits before any label or
                ' row field changes, so the previous condutor stays as it was.
                If stClienteSeleciona.codpessoa = 2 Then
                    If Not confirma("Pessoa Jurídica", "Quer mesmo incluir uma PESSOA JURÍDICA como condutor ?", True) Then
                        Exit Sub
                    End If
                End If
                lblCondutor.Text = stClienteSeleciona.nome
                lblCondutor2.Text = stRelacionamentoEscolher.descricao
                ' These fields are only set on the in-memory row. They reach the server when
                ' navSalvar copies the table.
                dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informacondutor") = True
                dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_relcondutor") = stRelacionamentoEscolher.codigo
                dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clicondutor") = stClienteSeleciona.codcli

            End If

        End If

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        ' Only the flag is cleared; cod_clicondutor and cod_relcondutor keep their old values.
        ' Loading and the edit button both check the flag first, so the stale codes are not used.
        lblCondutor.Text = "NÃO INFORMADO"
        lblCondutor2.Text = ""
        dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informacondutor") = False

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        If Not dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informacondutor") Then
            Exit Sub
        End If

        ' stCliente is shared state, so the current code, name and type are kept here and put
        ' back after the dialog closes.
        Dim wn_codigo As Integer = stCliente.codcli
        Dim c_nome_ref = stCliente.nome
        Dim n_codtipo_ref = stCliente.codtipo
        stCliente.codcli = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clicondutor")
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = True
        stCliente.sairdireto = True
        ' Disposing the default form instance first means the next access builds a new
        ' frmClientes, which opens with the stCliente values set just above.
        frmClientes.Dispose()
        frmClientes.ShowDialog()

        ' The code is restored straight after the dialog, but the name is kept until the label has
        ' read it from stCliente. Only then are the name and type restored as well.
        stCliente.codcli = wn_codigo

        If stCliente.confirma Then
            lblCondutor.Text = stCliente.nome
        End If
        stCliente.nome = c_nome_ref
        stCliente.codtipo = n_codtipo_ref

    End Sub

    ''' <summary>
    ''' Follows the same flow as the condutor button, but uses the workshop-type dialog and search
    ''' type 7. The codigo and descricao are still returned through stRelacionamentoEscolher and
    ''' stored as cod_tipooficina.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        stRelacionamentoEscolher.confirma = False
        stRelacionamentoEscolher.operacao = "I"
        stRelacionamentoEscolher.codigo = 0

        frmTipoOficinaEscolher.ShowDialog()

        If stRelacionamentoEscolher.confirma Then

            Dim wn_codaux As Integer = wn_codigoaux

            stClienteSeleciona.confirma = False
            stClienteSeleciona.codtipo = 7
            stClienteSeleciona.buscatodos = True
            stClienteSeleciona.novocadastro = True
            stClienteSeleciona.codclirelaciona = 0

            frmBuscarCadastro.ShowDialog()

            ' Unlike the condutor flow, there is no check on the clientes row count here before
            ' the grid row is tested.
            If linha_valida(frmInicial.GridView1) Then
                stCliente.codcli = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codcli")
                stCliente.nome = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("nome")
                stCliente.codtipo = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codtipo")
            End If

            If stClienteSeleciona.confirma Then
                lblOficina.text = stClienteSeleciona.nome
                lblOficina2.text = stRelacionamentoEscolher.descricao
                dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informaoficina") = True
                dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_tipooficina") = stRelacionamentoEscolher.codigo
                dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clioficina") = stClienteSeleciona.codcli
            End If

        End If

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        lblOficina.Text = "NÃO INFORMADO"
        lblOficina2.Text = ""
        ' As with the condutor, cod_clioficina and cod_tipooficina are left in place. The cleared
        ' flag is what hides them.
        dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informaoficina") = False

    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click

        ' Follows the same save-and-restore pattern on stCliente as the condutor edit button,
        ' using the workshop's client code.
        If Not dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informaoficina") Then
            Exit Sub
        End If

        Dim wn_codigo As Integer = stCliente.codcli
        Dim c_nome_ref = stCliente.nome
        Dim n_codtipo_ref = stCliente.codtipo
        stCliente.codcli = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clioficina")
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = True
        stCliente.sairdireto = True
        frmClientes.Dispose()
        frmClientes.ShowDialog()
        stCliente.codcli = wn_codigo

        If stCliente.confirma Then
            lblOficina.Text = stCliente.nome
        End If
        stCliente.nome = c_nome_ref
        stCliente.codtipo = n_codtipo_ref

    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click

        ' frmSinistroTerceiros reads operacaoterceiro: "I" here for a new third party, and "A" in
        ' the edit button, which first requires a valid row in GridView2.
        stSinistro.operacaoterceiro = "I"
        frmSinistroTerceiros.ShowDialog()

    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click

        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        stSinistro.operacaoterceiro = "A"
        frmSinistroTerceiros.ShowDialog()

    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs)

        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        ' The prompt shows the name from the row the grid points to. The same wn_linhadev index is
        ' then used for the delete, and AcceptChanges drops the row from the table immediately.
        If Not confirma("Excluir", "Deseja excluir o terceiro: " & dsTabelasSinistro.Tables("sinistro_terceiro").Rows(wn_linhadev(GridView2)).Item("nome") & " ?", True) Then
            Exit Sub
        End If

        dsTabelasSinistro.Tables("sinistro_terceiro").Rows(wn_linhadev(GridView2)).Delete()
        dsTabelasSinistro.Tables("sinistro_terceiro").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Resolves the client name from nomes_condutor_oficinas and the relationship description from
    ''' a_tiporelacao, both matched on their codigo column, and puts them on the condutor labels. It
    ''' always returns True.
    ''' </summary>
    Public Function retorna_label_condutor(wn_codcli As Integer, wn_codtipo As Integer) As Boolean
        Dim wk_nomecondutor As String = ""
        Dim wk_nometiporelacao As String = ""

        wk_nomecondutor = find_dataset(dsTabelasSinistro.Tables("nomes_condutor_oficinas"), "codigo", "nome", wn_codcli)
        wk_nometiporelacao = find_dataset(dsTabelasSinistro.Tables("a_tiporelacao"), "codigo", "descricao", wn_codtipo)
        lblCondutor.Text = wk_nomecondutor
        lblCondutor2.Text = wk_nometiporelacao
        Return True

    End Function
    ''' <summary>
    ''' Works the same way as retorna_label_condutor, except that the type description comes from
    ''' sinistro_oficinatipo and the results go to the workshop labels.
    ''' </summary>
    Public Function retorna_label_oficina(wn_codcli As Integer, wn_codtipo As Integer) As Boolean
        Dim wk_nomecondutor As String = ""
        Dim wk_nometiporelacao As String = ""

        wk_nomecondutor = find_dataset(dsTabelasSinistro.Tables("nomes_condutor_oficinas"), "codigo", "nome", wn_codcli)
        wk_nometiporelacao = find_dataset(dsTabelasSinistro.Tables("sinistro_oficinatipo"), "codigo", "descricao", wn_codtipo)
        lblOficina.Text = wk_nomecondutor
        lblOficina2.Text = wk_nometiporelacao
        Return True

    End Function
    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' If consiste_campos rejects the input, nothing is written to the row or sent.
        If Not consiste_campos() Then
            Exit Sub
        End If

        ' atualiza processo
        Dim dr As DataRow = dsTabelasSinistro.Tables("sinistro_processo").Rows(0)

        dr.Item("cod_status") = cmbStatus.EditValue
        dr.Item("cod_natureza") = cmbNatureza.EditValue
        dr.Item("cod_guincho") = cmbGuincho.EditValue
        dr.Item("cod_culpa") = cmbResponsavel.EditValue
        ' dtcadastro is set only when stSinistro.codigo is 0, which the code later treats as an
        ' insert. An existing process keeps its stored value.
        If stSinistro.codigo = 0 Then
            dr.Item("dtcadastro") = data12(Today)
        End If
        dr.Item("dtaviso") = data12(dtAviso.DateTime)
        dr.Item("dtsinistro") = data12(dtSinistro.DateTime)
        dr.Item("hrsinistro") = tieHoraSinistro.Text
        dr.Item("nbo") = Trim(txtnbo.Text)
        dr.Item("localbo") = Trim(txtlocalbo.Text)
        dr.Item("naviso") = Trim(txtnaviso.Text)
        dr.Item("nvistoria") = Trim(txtnvistoria.Text)
        dr.Item("localsinistro") = Trim(txtLocal.Text)
        dr.Item("descricao") = Trim(txtDescricao.Text)
        dr.Item("danos") = Trim(txtDanos.Text)
        dr.Item("motivorecusa") = Trim(txtMotivoRecusa.Text)
        dr.Item("obs") = Trim(txtObs.Text)
        ' Each total is the rounded sum of that column over the current sinistro_prejuizo rows.
        ' These are recomputed on every save, not kept in sync while editing.
        dr.Item("vltotal") = calcula_total("vltotal")
        dr.Item("vlcoberto") = calcula_total("vlcoberto")
        dr.Item("vlfranquia") = calcula_total("vlfranquia")
        dr.Item("vlindenizado") = calcula_total("vlindenizado")
        dr.Item("vlparticular") = calcula_total("vlparticular")
        dr.Item("vlterceiros") = calcula_total("vlterceiros")
        ' With codigo_tipo 1, the auto combo cmbBonus supplies impactobonus; any other value uses
        ' cmbBonusRE. ramos_tipo must hold at least one row.
        If dsTabelasSinistro.Tables("ramos_tipo").Rows(0)("codigo_tipo") = 1 Then
            'auto
            dr.Item("impactobonus") = cmbBonus.SelectedIndex
        Else
            'residencial
            dr.Item("impactobonus") = cmbBonusRE.SelectedIndex
        End If
        dr.Item("advogado") = txtAdvogado.Text
        dr.Item("reclamante") = txtReclamante.Text
        dr.Item("valoracao") = calValorAcao.Value
        ' The row's changes are accepted before the tables are copied, so the copy sent to the
        ' service carries them as current values.
        dr.AcceptChanges()
        dr = Nothing

        Dim tb_sinistro_processo As New DataTable("sinistro_processo")
        Dim tb_sinistro_prejuizo As New DataTable("sinistro_prejuizo")
        Dim tb_sinistro_terceiro As New DataTable("sinistro_terceiro")

        tb_sinistro_processo = dsTabelasSinistro.Tables("sinistro_processo").Copy()
        tb_sinistro_prejuizo = dsTabelasSinistro.Tables("sinistro_prejuizo").Copy()
        tb_sinistro_terceiro = dsTabelasSinistro.Tables("sinistro_terceiro").Copy()

        Dim tfimExecucao As Boolean = True
        Dim dr_saida As New DataTable

        ' Access type "D" calls frmSinistro_Salvar on webservicelocal. Any other type builds a
        ' SOAP client through criar_obj_web(0). Both calls take the same arguments and return a
        ' DataTable.
        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()
                dr_saida = webservicelocal.frmSinistro_Salvar(wc_wregcliente, stSinistro.codigo, stSinistro.chaveproposta, stSinistro.codigoitem, tb_sinistro_processo, tb_sinistro_prejuizo, tb_sinistro_terceiro, wn_qtdterceiros)

            Catch ex As Exception
                ' Any exception from the call is treated as a connection failure. The Finally
                ' block closes the waiting indicator on both success and failure.
                tfimExecucao = False
            Finally
                fechar_aguardando()

            End Try

        Else
            ' acesso via WebService
            Try

                exibir_aguardando()
                Dim objWebService As New webSyteLio.ServiceSoapClient
                objWebService = criar_obj_web(0)

                dr_saida = objWebService.frmSinistro_Salvar(wc_wregcliente, stSinistro.codigo, stSinistro.chaveproposta, stSinistro.codigoitem, tb_sinistro_processo, tb_sinistro_prejuizo, tb_sinistro_terceiro, wn_qtdterceiros)

            Catch ex As Exception
                tfimExecucao = False
            Finally
                fechar_aguardando()

            End Try

        End If

        If Not tfimExecucao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries the vf flag and a message. When vf is False, the message
        ' is shown and the form stays open with its edits intact.
        If dr_saida.Rows(0).Item("vf") = False Then
            erro_comum(dr_saida.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim wk_operacao As String = ""
        ' The operation must be decided before the next line overwrites stSinistro.codigo. For
        ' example, a new process with code 0 that the server returns as code 57 is still reported
        ' to acerta_dataset_pai as "I".
        If stSinistro.codigo = 0 Then
            wk_operacao = "I"
        Else
            wk_operacao = "A"
        End If

        stSinistro.codigo = dr_saida.Rows(0).Item("codigo")
        acerta_dataset_pai(stSinistro.codigo, stSinistro.chaveproposta, stSinistro.codigoitem, wk_operacao)
        ' Disposing the form closes it once the parent dataset has been updated.
        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' Adds up the named column over all sinistro_prejuizo rows and returns 0 when there are none.
    ''' Math.Round with two decimals rounds midpoints to even: rows of 100.10 and 50.255 sum to
    ''' 150.355, which becomes 150.36, while 150.345 would become 150.34.
    ''' </summary>
    Public Function calcula_total(wc_campo As String) As Decimal
        Dim wn_total As Decimal = 0
        Dim j As Integer

        For j = 0 To dsTabelasSinistro.Tables("sinistro_prejuizo").Rows.Count - 1
            Dim dr As DataRow = dsTabelasSinistro.Tables("sinistro_prejuizo").Rows(j)
            wn_total = wn_total + dr(wc_campo)
            dr = Nothing
        Next

        wn_total = Math.Round(wn_total, 2)

        Return wn_total

    End Function

End Class
