' Loads the group and cost-centre lookup tables when the form opens, then fetches a summary table
' for the chosen date range, group, type and cost-centre range and binds it to the grid. Every
' server call goes through webservicelocal when wc_tipoacesso is "D", and through a SOAP client
' from criar_obj_web(0) otherwise, with the same arguments on both paths. The radioTipo value, 1
' or 2, picks the value column caption and the wording of both print titles. Load depends on
' carrega_dataset succeeding, because the defaults it sets read row 0 of the lookup tables.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports System.Windows.Forms
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks

Public Class frmCP_GraficoSubgrupo

    Dim tbTitulo As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbCentroCusto As New DataTable

    ''' <summary>
    ''' If the lookups cannot be loaded, the form disposes itself and exits before the defaults
    ''' below index row 0 of tbGrupo and tbCentroCusto.
    ''' </summary>
    Private Sub frmCP_GraficoSubgrupo_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        Me.radioTipo.EditValue = 1

        Me.dtInicio.DateTime = primeiro_dia(Today)
        Me.dtFinal.DateTime = ultimo_dia(Today)

        Me.LookUpEdit1.EditValue = tbGrupo.Rows(0).Item("codigo")

        ' Centre option 2 means every cost centre, so the lookup starts disabled and only
        ' radioCentro_SelectedIndexChanged enables it again, for value 1.
        Me.radioCentro.EditValue = 2
        Me.lookCentroCusto.Enabled = False
        Me.lookCentroCusto.EditValue = tbCentroCusto.Rows(0).Item("codigo")
    End Sub

    Private Sub fraMesAnoPeriodo_CustomButtonClick(sender As Object, e As Docking2010.BaseButtonEventArgs) Handles fraMesAnoPeriodo.CustomButtonClick
        aciona_data_completa(dtInicio, dtFinal)
    End Sub
    ''' <summary>
    ''' Returns True only when both tables came back and passed tb_Vazia, and only then binds them
    ''' to the lookups. Any exception is shown to the user and turned into False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbTitulo.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbGrupo = ws.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
                tbCentroCusto = ws.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            End If

            ' The waiting indicator is closed on both the success path and in the Catch, so an
            ' error cannot leave it open.
            fechar_aguardando()
            If tb_Vazia(tbGrupo) Or tb_Vazia(tbCentroCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Me.CpgrupoBindingSource.DataSource = tbGrupo
                Me.CpccustoBindingSource.DataSource = tbCentroCusto
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim vl_datai As Date = data12(Me.dtInicio.DateTime)
        Dim vl_dataf As Date = data12(Me.dtFinal.DateTime)
        ' By default the range is 0 to 9999, covering all centres. With radioCentro at 1, both
        ' bounds become the selected code, so code 15 gives the range 15 to 15 and filters to that
        ' one centre.
        Dim vl_centroinicio As Integer = 0
        Dim vl_centrofim As Integer = 9999
        If Me.radioCentro.EditValue = 1 Then
            vl_centroinicio = Me.lookCentroCusto.EditValue
            vl_centrofim = Me.lookCentroCusto.EditValue
        End If

        tbTitulo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTitulo = webservicelocal.dsPagar_grafico_subgrupo(wc_wregcliente, vl_datai, vl_dataf, Me.LookUpEdit1.EditValue, Me.radioTipo.EditValue, vl_centroinicio, vl_centrofim)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbTitulo = ws.dsPagar_grafico_subgrupo(wc_wregcliente, vl_datai, vl_dataf, Me.LookUpEdit1.EditValue, Me.radioTipo.EditValue, vl_centroinicio, vl_centrofim)
            End If
            fechar_aguardando()
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            Else
                ' The caption is changed after binding so that the "valor" column exists in
                ' GridView1. A radioTipo value other than 1 or 2 leaves the caption as it was.
                Me.GraficogrupoBindingSource.DataSource = tbTitulo
                Select Case Me.radioTipo.EditValue
                    Case 1
                        GridView1.Columns("valor").Caption = "Valor à Pagar"
                    Case 2
                        GridView1.Columns("valor").Caption = "Valor Pago"
                End Select
                GridView1.Focus()
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Select Case Me.radioTipo.EditValue
            Case 1
                ' The title combines the type wording, the displayed group text and both formatted
                ' dates. A radioTipo value outside 1 and 2 prints nothing.
                ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Contas à Pagar - Grupo: " & Me.LookUpEdit1.Text & " - Período de " & format_data(Me.dtInicio.DateTime) & " até " & format_data(Me.dtFinal.DateTime), False)
            Case 2
                ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Contas Pagas - Grupo: " & Me.LookUpEdit1.Text & " - Período de " & format_data(Me.dtInicio.DateTime) & " até " & format_data(Me.dtFinal.DateTime), False)
        End Select
    End Sub
    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim vl_titulo_mp As String = ""
        ' Prints the chart rather than the grid, through a link built on a new PrintingSystem.
        Dim link = New PrintableComponentLink(New PrintingSystem())

        ' Stretch scales the chart to the printable area, which is landscape with 40-unit side
        ' margins.
        Me.ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = Me.ChartControl1
        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        Select Case Me.radioTipo.EditValue
            Case 1
                ' The title goes into the shared wc_auxtitulogrid rather than to the link. It has
                ' to be set before CreateDocument, which is when the link raises
                ' CreateMarginalHeaderArea.
                wc_auxtitulogrid = "Contas à Pagar - Grupo: " & Me.LookUpEdit1.Text & " - Período de " & format_data(Me.dtInicio.DateTime) & " até " & format_data(Me.dtFinal.DateTime)
            Case 2
                wc_auxtitulogrid = "Contas Pagas - Grupo: " & Me.LookUpEdit1.Text & " - Período de " & format_data(Me.dtInicio.DateTime) & " até " & format_data(Me.dtFinal.DateTime)
        End Select
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged
        ' Only value 1, a single cost centre, lets the user choose a centre. The search reads the
        ' lookup only in that case.
        If Me.radioCentro.EditValue = 1 Then
            Me.lookCentroCusto.Enabled = True
        Else
            Me.lookCentroCusto.Enabled = False
        End If

    End Sub
End Class
