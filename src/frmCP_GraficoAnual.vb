' Lets the user chart a year of payables month by month, either as amounts due or as amounts paid,
' optionally filtered by one group and one cost center. At load, the group and cost-center lookup
' tables are fetched; if that fails, the form disposes itself. The query button fills tbTitulo
' from the service, then carrega_grid_filtro copies it into DsPagar.grafico_grupo with labels and
' percentage shares. Each fetch goes through webservicelocal when wc_tipoacesso is "D", and
' otherwise through a SOAP client from criar_obj_web(0). The print button previews the chart with
' a title built from the current selections.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts.Printing
Public Class frmCP_GraficoAnual
    Dim tbGrupo As New DataTable
    Dim tbCentroCusto As New DataTable
    Dim tbTitulo As New DataTable

    Private Sub frmCP_GraficoAnual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The defaults below read Rows(0) of both lookup tables, so they are skipped when loading
        ' fails.
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub
        ' Value 2 on the filter radios means no filter, so each lookup gets its first row but
        ' stays disabled until its radio is set to 1.
        radioTipo.EditValue = 2
        radioGrupo.EditValue = 2
        LookGrupo.EditValue = tbGrupo.Rows(0).Item("codigo")
        LookGrupo.Enabled = False
        radioCentro.EditValue = 2
        lookCentroCusto.EditValue = tbCentroCusto.Rows(0).Item("codigo")
        lookCentroCusto.Enabled = False

        Dim wano As Integer = Year(Today)

        cmbAno.Properties.Items.Clear()
        ' The list holds sixteen years, from ten years before the current year to five after it,
        ' each padded to four digits.
        For i As Integer = wano - 10 To wano + 5
            cmbAno.Properties.Items.Add(strzeron(i, 4))
        Next

        cmbAno.Text = strzeron(Year(Today), 4)
    End Sub

    Public Function carrega_dataset() As Boolean
        tbGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            Else
                Dim ws As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbGrupo = ws.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
                tbCentroCusto = ws.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            End If
            fechar_aguardando()
            ' The load fails if either table is empty; Or evaluates both checks.
            If tb_Vazia(tbGrupo) Or tb_Vazia(tbCentroCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CpgrupoBindingSource.DataSource = tbGrupo
            CpccustoBindingSource.DataSource = tbCentroCusto
            Return True
        Catch ex As Exception
            ' The wait indicator is also closed on an exception so it does not stay open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim vano As Integer = CInt(cmbAno.Text)
        Dim cCentro As Integer = 0
        ' A filter code of 0 is sent to the service when the matching radio is not 1.
        If radioCentro.EditValue = 1 Then cCentro = lookCentroCusto.EditValue
        Dim cgrupo As Integer = 0
        If radioGrupo.EditValue = 1 Then cgrupo = LookGrupo.EditValue
        tbTitulo.Rows.Clear()
        ' Both tables are cleared before the fetch, so an empty or failed result leaves the chart
        ' empty.
        DsPagar.grafico_grupo.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTitulo = webservicelocal.dsPagar_grafico_anual(wc_wregcliente, radioTipo.EditValue, vano, cCentro,
                cgrupo)
            Else
                Dim ws As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbTitulo = ws.dsPagar_grafico_anual(wc_wregcliente, radioTipo.EditValue, vano, cCentro, cgrupo)
            End If
            fechar_aguardando()
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            carrega_grid_filtro()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes two passes: the first copies totalpago into valor and sums it, and the second builds
    ''' each label, which needs the finished total. Rows are addressed by index i, so grafico_grupo
    ''' must start empty, which the click handler ensures.
    ''' </summary>
    Function carrega_grid_filtro()
        Dim i As Integer
        Dim total As Single = 0
        For i = 0 To tbTitulo.Rows.Count - 1 Step 1
            With tbTitulo.Rows(i)
                DsPagar.grafico_grupo.Rows.Add()
                DsPagar.grafico_grupo.Rows(i).Item("valor") = .Item("totalpago")
                total = total + .Item("totalpago")
            End With
        Next

        For i = 0 To tbTitulo.Rows.Count - 1 Step 1
            With tbTitulo.Rows(i)
                ' Region code 2 puts stRegiao.literal_moeda after the amount; other regions prefix
                ' "R$ ". The share is valor*100/total, so 250 of 1000 gives 25, formatted as
                ' 25.00%. A zero total gives 0 instead of dividing.
                If stRegiao.codigo = 2 Then
                    DsPagar.grafico_grupo.Rows(i).Item("descricao") = mes_extenso(CInt(.Item("mes"))) + vbCrLf +
            Format(DsPagar.grafico_grupo.Rows(i).Item("valor"), "###,###,##0.00") + " " +
             stRegiao.literal_moeda + " | " +
            Format(If(total = 0, 0, (DsPagar.grafico_grupo.Rows(i).Item("valor") * 100) / total), "##0.00") + "%"
                Else
                DsPagar.grafico_grupo.Rows(i).Item("descricao") = mes_extenso(CInt(.Item("mes"))) + vbCrLf + "R$ " +
        Format(DsPagar.grafico_grupo.Rows(i).Item("valor"), "###,###,##0.00") + " | " +
         Format(If(total = 0, 0, (DsPagar.grafico_grupo.Rows(i).Item("valor") * 100) / total), "##0.00") + "%"
                End If
            End With
        Next

        Return True
    End Function

    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged
        ' The lookup is enabled only when its radio value is 1.
        lookCentroCusto.Enabled = IIf(radioCentro.EditValue = 1, True, False)
    End Sub
    Private Sub radioGrupo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioGrupo.SelectedIndexChanged
        LookGrupo.Enabled = IIf(radioGrupo.EditValue = 1, True, False)
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim link As New PrintableComponentLink(New PrintingSystem)
        ChartControl1.OptionsPrint.SizeMode = PrintSizeMode.Stretch
        link.Component = ChartControl1
        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea

        Dim cAux As String = ""
        ' A radioTipo value other than 1 or 2 leaves the title prefix empty.
        Select Case radioTipo.EditValue
            Case 1 : cAux = "Gráfico Anual (A Pagar)"
            Case 2 : cAux = "Gráfico Anual (Pago)"
        End Select

        If radioCentro.EditValue = 1 Then
            cAux = cAux + " - " + lookCentroCusto.Text
        End If
        If radioGrupo.EditValue = 1 Then
            cAux = cAux + " - " + LookGrupo.Text
        End If
        cAux = cAux + " - Ano: " + cmbAno.Text

        ' The title is stored in the shared wc_auxtitulogrid before the document is built.
        wc_auxtitulogrid = cAux
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True


        link.CreateDocument()
        link.ShowPreview()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
