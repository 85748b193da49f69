' Shows payables totals grouped by group for a date range, optionally limited to one cost center,
' in a grid and printable chart. On load the form fills the cost center lookup, and it closes
' itself if that fails. The query button then fetches the grouped rows. Each fetch goes straight
' to the database helper when wc_tipoacesso is "D", and otherwise through a web service client.
' The print actions rebuild their titles from radioTipo and the date range, so they reflect
' whatever the controls hold when clicked.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class frmCP_GraficoGrupo
    Dim tbTitulo As New System.Data.DataTable
    Dim tbCentroCusto As New System.Data.DataTable

    Private Sub frmCP_GraficoGrupo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            ' Closing the form here stops the defaults below from running against an empty cost
            ' center table.
            Me.Dispose()
        Else

            tbTitulo.Rows.Clear()

            ' Option 1 is payables still to pay and option 2 is paid ones, going by the captions
            ' set after the query.
            radioTipo.EditValue = 1

            dtInicio.DateTime = primeiro_dia(Today)
            dtFinal.DateTime = ultimo_dia(Today)

            ' Option 2 means all cost centers, so the lookup starts disabled.
            radioCentro.EditValue = 2
            lookCentroCusto.Enabled = False
            ' The first loaded cost center becomes the default, so the lookup already holds a code
            ' if the user switches to a single center.
            lookCentroCusto.EditValue = tbCentroCusto.Rows(0).Item("codigo")

        End If
    End Sub
    Private Sub fraMesAnoPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraMesAnoPeriodo.CustomButtonClick

        aciona_data_completa(dtInicio, dtFinal)

    End Sub
    ''' <summary>
    ''' Returns False on an exception or an empty result so that the Load handler can close the
    ''' form; the wait indicator is closed on both paths.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbTitulo.Rows.Clear()
        tbCentroCusto.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                'busca direto no banco dados
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            Else
                Dim netRensaRa As New webSyteLio.ServiceSoapClient
                ' The client built on the line above is replaced by the one criar_obj_web returns.
                netRensaRa = criar_obj_web(0)
                'carrega todas as tabelas para consulta , geral ou especifica    
                tbCentroCusto = netRensaRa.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")

            End If

            fechar_aguardando()

            If tb_Vazia(tbCentroCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CpccustoBindingSource.DataSource = tbCentroCusto

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim dataInicial, dataFinal As Date

        ' Both dates go through data12 before being sent to the query.
        dataInicial = data12(dtInicio.DateTime)
        dataFinal = data12(dtFinal.DateTime)

        Dim codigoini As Integer = 0
        Dim codigofim As Integer = 9999

        ' For a single cost center, the start and end codes are both the chosen code. For example,
        ' code 12 gives the range 12 to 12, while the default range is 0 to 9999.
        If radioCentro.EditValue = 1 Then
            codigoini = lookCentroCusto.EditValue
            codigofim = lookCentroCusto.EditValue
        End If

        tbTitulo.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                'busca direto no banco dados
                tbTitulo = webservicelocal.dsPagar_grafico_grupo(wc_wregcliente, dataInicial, dataFinal, radioTipo.EditValue, codigoini, codigofim)
            Else
                Dim netRensaRa As New webSyteLio.ServiceSoapClient
                netRensaRa = criar_obj_web(0)
                'carrega todas as tabelas para consulta , geral ou especifica    
                tbTitulo = netRensaRa.dsPagar_grafico_grupo(wc_wregcliente, dataInicial, dataFinal, radioTipo.EditValue, codigoini, codigofim)
            End If

            fechar_aguardando()

            ' An empty result leaves the previous grid binding in place and only shows the error.
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return
            End If

            GraficogrupoBindingSource.DataSource = tbTitulo

            ' The same "valor" column holds amounts to pay or amounts paid, so only its caption
            ' changes with the type.
            Select Case radioTipo.EditValue
                Case 1
                    GridView1.Columns("valor").Caption = "Valor à Pagar"
                Case 2
                    GridView1.Columns("valor").Caption = "Valor Pago"
            End Select

            GridView1.Focus()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return
        End Try
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        Select Case radioTipo.EditValue
            Case 1
                ' The title uses the current controls, which may differ from the ones used for the
                ' last query.
                botao_imprimir(Me.GridControl1, Me.GridView1, "Contas à Pagar por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)

            Case 2
                botao_imprimir(Me.GridControl1, Me.GridView1, "Contas Pagas por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
        End Select

    End Sub
    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked

        Dim filename As String = ""
        Dim link = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ' Stretch mode scales the chart to fill the landscape page set below.
        Me.ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = Me.ChartControl1
        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea

        Select Case radioTipo.EditValue
            Case 1
                ' The header handler attached above has no parameter for the title, so it is
                ' passed in wc_auxtitulogrid and must be set before CreateDocument builds the
                ' header.
                wc_auxtitulogrid = "Contas à Pagar por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)

            Case 2
                wc_auxtitulogrid = "Contas Pagas por Grupo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        End Select

        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged

        ' The lookup is editable only in single cost center mode, which is the only mode in which
        ' its value is read.
        If radioCentro.EditValue = 1 Then
            lookCentroCusto.Enabled = True
        Else
            lookCentroCusto.Enabled = False
        End If

    End Sub

End Class
