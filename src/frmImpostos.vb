' Lists tax records fetched from a web service, filtered by a date range and optionally by one
' insurer, and runs add, edit, delete, digital-document and print actions on the grid's selected
' row. On load the insurer list is fetched first; it must come back non-empty because the defaults
' read its first row, and only then is the filter run. If either step fails, the form disposes
' itself. tbSeguradora supplies insurer names and codes, while tbImpostos backs the grid whose row
' index the action handlers resolve.
Imports DevExpress.XtraEditors.Controls

Public Class frmImpostos
    Public tbSeguradora As New DataTable
    Public tbImpostos As New DataTable

    Private Sub frmImpostos_Load(sender As Object, e As EventArgs) Handles Me.Load

        '------------CARREGA TODAS TABELAS-------------
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        radioData.EditValue = 1
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        ' Reading Rows(0) is only reached after carrega_dataset has rejected an empty table;
        ' option 2 starts with all insurers and the combo disabled.
        cmbSeguradora.EditValue = tbSeguradora.Rows(0).Item("codigo")
        radioSeguradora.EditValue = 2
        cmbSeguradora.Enabled = False
        '---------------------------------------------
        If Not filtrar_impostos() Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(dtInicio, dtFinal)

    End Sub
    Public Function carrega_dataset() As Boolean
        ' Both tables are replaced by the service results below, so these Clear calls only empty
        ' the previous instances.
        tbSeguradora.Rows.Clear()
        tbImpostos.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls webservicelocal directly; any other value builds a SOAP client
            ' through criar_obj_web(0), and both paths make the same call with the same arguments.
            If wc_tipoacesso = "D" Then
                tbSeguradora = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            Else
                Dim wbL As New webSyteLio.ServiceSoapClient
                wbL = criar_obj_web(0)
                tbSeguradora = wbL.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            End If
            fechar_aguardando()

            '**valida dataset com erro
            If tb_Vazia(tbSeguradora) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            SeguradorasBindingSource.DataSource = tbSeguradora

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub radioData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioData.SelectedIndexChanged
        ' Option 1 means a chosen period and option 2 means all dates, so the date editors are
        ' enabled only for option 1.
        dtInicio.Enabled = IIf(radioData.EditValue = 1, True, False)
        dtFinal.Enabled = IIf(radioData.EditValue = 1, True, False)
    End Sub

    Private Sub radioSeguradora_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioSeguradora.SelectedIndexChanged
        cmbSeguradora.Enabled = IIf(radioSeguradora.EditValue = 1, True, False)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The result is ignored here; on failure the grid keeps its previous binding.
        filtrar_impostos()

    End Sub
    Public Function filtrar_impostos() As Boolean
        Dim dataInicial As Date
        Dim datafinal As Date
        dataInicial = dtInicio.DateTime
        datafinal = dtFinal.DateTime
        If radioData.EditValue = 2 Then
            ' For option 2 the range is widened to these fixed dates, parsed from strings under
            ' the current culture, which must read them day-first.
            dataInicial = "01/01/1950"
            datafinal = "31/12/2060"
        End If

        ' cod_seguradora stays 0 unless option 1 is selected, in which case the combo's code is
        ' sent.
        Dim cod_seguradora As Integer = 0
        If radioSeguradora.EditValue = 1 Then
            cod_seguradora = cmbSeguradora.EditValue
        End If
        '-----------------CARREGA IMPOSTOS ENTRE DATAS--------------------------
        tbImpostos.Rows.Clear()

        dataInicial = data12(dataInicial)
        datafinal = data12(datafinal)

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbImpostos = webservicelocal.frmImpostos_filtrar(wc_wregcliente, dataInicial, datafinal, cod_seguradora)
            Else
                Dim wcL As New webSyteLio.ServiceSoapClient
                wcL = criar_obj_web(0)
                tbImpostos = wcL.frmImpostos_filtrar(wc_wregcliente, dataInicial, datafinal, cod_seguradora)
            End If
            fechar_aguardando()

            '**valida dataset com erro
            If tb_Vazia(tbImpostos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ImpostosBindingSource.DataSource = tbImpostos
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The operation flag is set before the dialog opens, so the maintenance form is shown in
        ' insert mode here and in edit mode below.
        wc_operacao = "I"
        frmImpostosManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        wc_operacao = "A"
        frmImpostosManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        excluir_registro(tbImpostos, wn_linhadev(GridView1), "impostos", "codigo", "data", GridView1, True)
    End Sub

    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If Not configura_pastas_digitais() Then
            Exit Sub
        End If
        ' wn_linhadev turns the focused grid row into a tbImpostos row index; the insurer's
        ' description, looked up by cod_seguradora, and the short-format date become the digital
        ' form's labels.
        With tbImpostos.Rows(wn_linhadev(GridView1))
            stDigital.label1 = find_dataset(tbSeguradora, "codigo", "descricao", CInt(.Item("cod_seguradora")))
            stDigital.label2 = Format(.Item("data"), "d")
        End With
        stDigital.origem = 11
        ' Origin 11 together with the record's codigo ties the digital documents to this tax
        ' record, and editing is allowed.
        stDigital.codorigem = CInt(tbImpostos.Rows(wn_linhadev(GridView1)).Item("codigo"))
        stDigital.somentevisualizar = False
        frmDigital.ShowDialog()

    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Relação de Impostos", False)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
