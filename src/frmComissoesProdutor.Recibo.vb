' Builds and previews a commission payment receipt for the producer selected in cProdutor, using
' the rows currently shown in GridView1 over tbPropostas. navRecibo_LinkClicked first opens
' frmDataRecibo, which returns its choices through the shared stPegaData structure. It then fills
' the comissoesrecebidasgeral and recibocomissao tables of a new dsFinanceiroSeguro and composes
' the receipt sentence. Finally it shows one of two report layouts, or prints the grid itself with
' that sentence attached. The remaining handlers save or delete the grid layout, toggle row
' wrapping, open the producer bank data dialog, and fill the date range pairs of the filter
' frames.
Imports System.IO
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.Office.History
Imports DevExpress.XtraReports.UI

Partial Public Class frmComissoesProdutor
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navRecibo_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navRecibo.LinkClicked
        ' An empty grid has nothing to put on a receipt, so the handler returns before the options
        ' dialog is opened.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        ' The handler continues only if frmDataRecibo leaves confirma True. Clearing it first
        ' stops a confirmation left over from an earlier run from letting a cancelled dialog
        ' through.
        stPegaData.confirma = False
        frmDataRecibo.ShowDialog()
        If Not stPegaData.confirma Then
            Exit Sub
        End If

        Dim ecr As Integer
        Dim dsRecibo As New dsFinanceiroSeguro
        Dim rs_propostas As DataTable = tbPropostas
        Dim reg As DataRow
        Dim detalhe As String
        Dim cabecalho As String
        Dim vltot As String
        Dim wlinha As Integer
        ' Single accumulators. vltotrecebido sums vlprevisto and is used only by layout 0.
        ' vltotliquido becomes the receipt amount that is written out in words.
        Dim vltotrecebido As Single = 0
        Dim vltotliquido As Single = 0
        Dim rateio As Single = 0
        ' Loops over view rows, so filtering and sorting decide which rows are included and in
        ' what order. GetDataSourceRowIndex maps each view row back to its row in tbPropostas.
        For ecr = 0 To GridView1.RowCount - 1
            reg = rs_propostas.Rows(GridView1.GetDataSourceRowIndex(ecr))

            ' Only rows with cod_status 2 add detail lines or count toward any total. Every other
            ' row is skipped entirely.
            If reg.Item("cod_status") = 2 Then

                ' recibovalores selects the output. With 0 it fills the signature layout columns,
                ' with 1 the value breakdown columns vl1 to vl5, and with 2 it only adds to the
                ' liquid total.
                Select Case stPegaData.recibovalores
                    Case 0
                        dsRecibo.comissoesrecebidasgeral.Rows.Add()
                        wlinha = dsRecibo.comissoesrecebidasgeral.Rows.Count - 1

                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("dtrecebe") = Format(reg.Item("dtrecebe"), "d")
                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("dtmovimento") = Format(reg.Item("dtmovimento"), "d")
                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vlprevisto") = Format(reg.Item("vlprevisto"), "n2")
                        ' With tiporecebido "L", both the received column and the receipt total
                        ' use vlrecebeliquido; otherwise both use vlrecebe. The expected total
                        ' always sums vlprevisto.
                        If stPegaData.tiporecebido = "L" Then
                            vltotrecebido = vltotrecebido + reg.Item("vlprevisto")
                            vltotliquido = vltotliquido + reg.Item("vlrecebeliquido")
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vlrecebido") = Format(reg.Item("vlrecebeliquido"), "n2")
                        Else
                            vltotrecebido = vltotrecebido + reg.Item("vlprevisto")
                            vltotliquido = vltotliquido + reg.Item("vlrecebe")
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vlrecebido") = Format(reg.Item("vlrecebe"), "n2")
                        End If
                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("apolice") = reg.Item("napolice")
                        ' A row with cod_tipolanca 4 gets only its obs text as description.
                        ' Branch, insurer, installment and insured stay unset for it.
                        If reg.Item("cod_tipolanca") <> 4 Then
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("ramo") = Rotinas.find_dataset(dsTabelas.Tables("ramos"), "codigo", "descricao", reg.Item("cod_ramo"))
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("seguradora") = Rotinas.find_dataset(dsTabelas.Tables("seguradoras"), "codigo", "descricao", reg.Item("cod_seguradora"))
                            ' exibirparcela chooses the installment text: 1 gives the client
                            ' installment, 2 the commission installment, and 3 an empty value. Any
                            ' other value leaves the column unset.
                            Select Case stPegaData.exibirparcela
                                Case 1
                                    dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("parcela") = reg.Item("parcelamento_cliente")
                                Case 2
                                    dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("parcela") = reg.Item("parcelamento_comissao")
                                Case 3
                                    dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("parcela") = ""
                            End Select
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("segurado") = reg.Item("nome")
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("descricao") = reg.Item("descricaoseguro")
                        Else
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("descricao") = reg.Item("obs")
                        End If
                    Case 1
                        dsRecibo.comissoesrecebidasgeral.Rows.Add()
                        wlinha = dsRecibo.comissoesrecebidasgeral.Rows.Count - 1

                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("dtrecebe") = Format(reg.Item("dtrecebe"), "d")
                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("dtmovimento") = Format(reg.Item("dtmovimento"), "d")

                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("parcela") = reg.Item("parcelamento_comissao")

                        ' vl1 is 100 * vlrecebe / rateio; for example, vlrecebe 50 and rateio 25
                        ' give 200.00. A rateio of 0 skips the division and shows 0.
                        If reg.Item("rateio") = 0 Then
                            rateio = 0
                        Else
                            rateio = (100 * reg.Item("vlrecebe")) / reg.Item("rateio")
                        End If
                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vl1") = Format(rateio, "n2")

                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vl2") = Format(reg.Item("rateio"), "n2")

                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vl3") = Format(reg.Item("vlrecebe"), "n2")

                        ' rateio is reused here for the gap between gross and liquid. For example,
                        ' vlrecebe 200 and vlrecebeliquido 180 put 20.00 in vl4.
                        rateio = reg.Item("vlrecebe") - reg.Item("vlrecebeliquido")
                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vl4") = Format(rateio, "n2")

                        dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("vl5") = Format(reg.Item("vlrecebeliquido"), "n2")
                        vltotliquido = vltotliquido + reg.Item("vlrecebeliquido")

                        If reg.Item("cod_tipolanca") <> 4 Then
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("seguradora") = Rotinas.find_dataset(dsTabelas.Tables("seguradoras"), "codigo", "descricao", reg.Item("cod_seguradora"))
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("segurado") = reg.Item("nome")
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("descricao") = reg.Item("descricaoseguro")
                        Else
                            dsRecibo.comissoesrecebidasgeral.Rows(wlinha).Item("descricao") = reg.Item("obs")
                        End If
                    ' Layout 2 adds no detail rows; the grid itself is printed later, so only the
                    ' total is needed.
                    Case 2
                        vltotliquido = vltotliquido + reg.Item("vlrecebeliquido")
                End Select

            End If
            reg = Nothing
        Next
        ' Rows.Count works as a Boolean here, so any nonzero count adds the total line. Under
        ' layout 2 the table stays empty and no total line is added.
        If dsRecibo.comissoesrecebidasgeral.Rows.Count Then

            Select Case stPegaData.recibovalores
                Case 0
                    dsRecibo.comissoesrecebidasgeral.Rows.Add()
                    ' The total line is marked by the text TOTAL in the date column, with the
                    ' formatted accumulators in the value columns.
                    dsRecibo.comissoesrecebidasgeral.Rows(dsRecibo.comissoesrecebidasgeral.Rows.Count - 1).Item("dtrecebe") = "TOTAL"
                    dsRecibo.comissoesrecebidasgeral.Rows(dsRecibo.comissoesrecebidasgeral.Rows.Count - 1).Item("vlprevisto") = Format(vltotrecebido, "n2")
                    dsRecibo.comissoesrecebidasgeral.Rows(dsRecibo.comissoesrecebidasgeral.Rows.Count - 1).Item("vlrecebido") = Format(vltotliquido, "n2")
                Case 1
                    dsRecibo.comissoesrecebidasgeral.Rows.Add()
                    dsRecibo.comissoesrecebidasgeral.Rows(dsRecibo.comissoesrecebidasgeral.Rows.Count - 1).Item("dtrecebe") = "TOTAL"
                    dsRecibo.comissoesrecebidasgeral.Rows(dsRecibo.comissoesrecebidasgeral.Rows.Count - 1).Item("vl5") = Format(vltotliquido, "n2")
            End Select

        End If

        ' recibocomissao holds exactly this one row, and everything below refers to it as Rows(0).
        dsRecibo.recibocomissao.Rows.Add()

        ' Region code 2 puts the currency literal after the number; any other region puts "R$ "
        ' before it.
        If stRegiao.codigo = 2 Then
            vltot = Format(vltotliquido, "n2") & " " & stRegiao.literal_moeda
        Else
            vltot = "R$ " & Format(vltotliquido, "n2")
        End If

        Dim nomecorretora As String
        Dim cidadecorretora As String
        ' The placeholders CORRETORA and CIDADE remain when the parameter is null or blank after
        ' trimming. Row 0 of parametros_corretora must exist.
        nomecorretora = "CORRETORA"
        If Not IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) Then
            If Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) <> "" Then
                nomecorretora = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome"))
            End If
        End If
        cidadecorretora = "CIDADE"
        If Not IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade")) Then
            If Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade")) <> "" Then
                cidadecorretora = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade"))
            End If
        End If

        ' Builds the receipt sentence from the broker name, the formatted amount, the amount in
        ' words from Rotinas.Extenso, and the dialog title. The date range from the dialog is
        ' added only when usaperiodo is set.
        detalhe = "Recebi "
        detalhe = detalhe & "de " & nomecorretora & " o valor de " & vltot
        detalhe = detalhe & " (" & Rotinas.Extenso(vltotliquido) & ")"
        detalhe = detalhe & " referente a " & Trim(stPegaData.titulo)
        If stPegaData.usaperiodo Then
            detalhe = detalhe & " do período de " & Rotinas.format_data(stPegaData.inicio) & " a " & Rotinas.format_data(stPegaData.final) & " conforme relação acima descrita."
        Else
            detalhe = detalhe & " conforme relação acima descrita."
        End If

        dsRecibo.recibocomissao.Rows(0).Item("texto") = detalhe
        ' cabecalho collects the same texts, separated by line breaks. It is used only when layout
        ' 2 prints the grid.
        cabecalho = detalhe

        detalhe = Trim(cidadecorretora) & ","
        ' The first two characters of Rotinas.format_data(Today) serve as the day. The month name
        ' and year are then appended to form the place-and-date line.
        detalhe = detalhe & " " & Mid(Rotinas.format_data(Today), 1, 2) & " de " & Rotinas.mes_extenso(Today.Month) & " de " & Today.Year & "."
        dsRecibo.recibocomissao.Rows(0).Item("data") = detalhe
        cabecalho = cabecalho & vbCrLf & vbCrLf & vbCrLf & detalhe

        Dim producaopara As String = "PRODUTOR"
        ' The producer's full name is preferred; if the lookup returns blank, the short name is
        ' looked up instead.
        producaopara = Rotinas.find_dataset(dsTabelas.Tables("produtores"), "codprod", "nomecompleto", cProdutor.EditValue)
        If Trim(producaopara) = "" Then
            producaopara = Rotinas.find_dataset(dsTabelas.Tables("produtores"), "codprod", "nome", cProdutor.EditValue)
        End If
        dsRecibo.recibocomissao.Rows(0).Item("produtor") = producaopara

        cabecalho = cabecalho & vbCrLf & vbCrLf & vbCrLf & producaopara

        Dim producaodoc As String = "DOC"
        ' docrecibo from the producer row is stored in the cpf column and is also appended to
        ' cabecalho.
        producaodoc = Rotinas.find_dataset(dsTabelas.Tables("produtores"), "codprod", "docrecibo", cProdutor.EditValue)
        dsRecibo.recibocomissao.Rows(0).Item("cpf") = producaodoc
        cabecalho = cabecalho & vbCrLf & producaodoc

        Dim tBanco As String = ""
        Dim tAgencia As String = ""
        Dim tConta As String = ""
        Dim tFavorecido As String = ""
        Dim tCPF As String = ""
        Dim tTipoPix As String = ""
        Dim tChavePix As String = ""

        ' find_numerolinha returns the row index of the producer whose codprod matches the
        ' selected value. CInt fails if nothing is selected.
        wlinha = Rotinas.find_numerolinha(dsTabelas.Tables("produtores"), "codprod", CInt(cProdutor.EditValue))
        Dim rprod As DataRow = dsTabelas.Tables("produtores").Rows(wlinha)
        ' Only cod_banco is checked for null. agencia, conta, favorecido, cpfcnpj and chavepix are
        ' read as text, so a null value becomes an empty string.
        If Not IsDBNull(rprod.Item("cod_banco")) Then
            ' The bank is shown as its code followed by " - " and the description looked up in
            ' a_banco.
            tBanco = rprod.Item("cod_banco") & " - " & Rotinas.find_dataset(dsTabelas.Tables("a_banco"), "codigo", "descricao", rprod.Item("cod_banco"))
        End If
        tAgencia = rprod.Item("agencia").ToString()
        tConta = rprod.Item("conta").ToString()
        tFavorecido = rprod.Item("favorecido").ToString()
        tCPF = rprod.Item("cpfcnpj").ToString()
        ' The PIX type text comes from the produtores_tipopix lookup, not from the producer row
        ' itself.
        tTipoPix = Rotinas.find_dataset(dsTabelas.Tables("produtores_tipopix"), "codigo", "descricao", rprod.Item("cod_tipopix"))
        tChavePix = rprod.Item("chavepix").ToString()
        rprod = Nothing

        dsRecibo.recibocomissao.Rows(0).Item("tBanco") = tBanco
        dsRecibo.recibocomissao.Rows(0).Item("tAgencia") = tAgencia
        dsRecibo.recibocomissao.Rows(0).Item("tConta") = tConta
        dsRecibo.recibocomissao.Rows(0).Item("tFavorecido") = tFavorecido
        dsRecibo.recibocomissao.Rows(0).Item("tCPF") = tCPF
        dsRecibo.recibocomissao.Rows(0).Item("tTipoPix") = tTipoPix
        dsRecibo.recibocomissao.Rows(0).Item("tChavePix") = tChavePix

        Select Case stPegaData.recibovalores
            Case 0
                Dim rptComissoesRecebidas As New rptComissoesRecebidasAssinatura
                rptComissoesRecebidas.DataSource = dsRecibo
                rptComissoesRecebidas.lblTitulo.Text = "Recibo de Pagamento ao Produtor: " & producaopara
                rptComissoesRecebidas.lblDataHora.Text = Rotinas.format_data(Today) & " - Página:"
                rptComissoesRecebidas.lblCorretora.Text = nomecorretora
                rptComissoesRecebidas.fraContaCorrente.Visible = stPegaData.exibircontacorrente
                ' If the expected column is switched off, both XrTableCell14 and XrTableCell8 are
                ' removed from the report. If it is switched on, XrTableCell14 takes the caption
                ' typed in the dialog.
                If Not stPegaData.chkprevisto Then
                    rptComissoesRecebidas.XrTableCell14.Dispose()
                    rptComissoesRecebidas.XrTableCell8.Dispose()
                Else
                    rptComissoesRecebidas.XrTableCell14.Text = stPegaData.txtprevisto
                End If
                ' The received column follows the same rule, using XrTableCell2, XrTableCell16 and
                ' txtrecebido.
                If Not stPegaData.chkrecebido Then
                    rptComissoesRecebidas.XrTableCell2.Dispose()
                    rptComissoesRecebidas.XrTableCell16.Dispose()
                Else
                    rptComissoesRecebidas.XrTableCell2.Text = stPegaData.txtrecebido
                End If
                ' Blanking XrTableCell15 matches the empty installment values written for option
                ' 3.
                If stPegaData.exibirparcela = 3 Then
                    rptComissoesRecebidas.XrTableCell15.Text = ""
                End If

                ' Only the empty branch applies when the movement date is wanted. Otherwise both
                ' the header and detail controls for that column are removed.
                If stPegaData.exibirdatamovimento Then
                Else
                    rptComissoesRecebidas.xrCabecMovimento.Dispose()
                    rptComissoesRecebidas.xrDetalheMovimento.Dispose()
                End If
                ' The logo is decoded from the logo_imp bytes. If that fails, for example because
                ' the value is null or not an image, the exception is swallowed and the report
                ' opens without a logo.
                Try
                    Dim buffer As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim stream As MemoryStream = New MemoryStream(buffer)
                    Dim bitmap As Bitmap = New Bitmap(stream)
                    rptComissoesRecebidas.pctLogo.Image = bitmap
                Catch ex As Exception

                End Try
                rptComissoesRecebidas.ShowPreview()
            Case 1
                ' The value layout has no expected or received column toggles; only the account
                ' frame, movement date and logo apply.
                Dim rptComissoesRecebidas As New rptComissoesRecebidasValores
                rptComissoesRecebidas.DataSource = dsRecibo
                rptComissoesRecebidas.lblTitulo.Text = "Recibo de Pagamento ao Produtor: " & producaopara
                rptComissoesRecebidas.lblDataHora.Text = Rotinas.format_data(Today) & " - Página:"
                rptComissoesRecebidas.lblCorretora.Text = nomecorretora
                rptComissoesRecebidas.fraContaCorrente.Visible = stPegaData.exibircontacorrente
                If stPegaData.exibirdatamovimento Then
                Else
                    rptComissoesRecebidas.xrCabecMovimento.Dispose()
                    rptComissoesRecebidas.xrDetalheMovimento.Dispose()
                End If
                Try
                    Dim buffer As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim stream As MemoryStream = New MemoryStream(buffer)
                    Dim bitmap As Bitmap = New Bitmap(stream)
                    rptComissoesRecebidas.pctLogo.Image = bitmap
                Catch ex As Exception

                End Try
                rptComissoesRecebidas.ShowPreview()
            Case 2
                ' Prints the grid as it is shown, with the title and the accumulated cabecalho
                ' text. The text includes the receipt sentence, place and date, producer name and
                ' document.
                Call ImpressaoDev.botao_imprimir_rodape(GridControl1, GridView1, "Recibo de Pagamento ao Produtor: " & producaopara, cabecalho, True)
        End Select

        rs_propostas = Nothing

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it, and the same instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout key combines the form name with stUsoGeral.numero, so each value of numero
        ' keeps its own saved layout.
        Rotinas.salvar_layout_grid(GridView1, Me.Name & stUsoGeral.numero, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under the same key that cmdSalvarLayout uses.
        Rotinas.excluir_layout_grid(Me.Name & stUsoGeral.numero, True)
    End Sub

    Private Sub navQuebraLinha_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navQuebraLinha.LinkClicked
        Call quebrar_linhas()
    End Sub

    ''' <summary>
    ''' Applies the current wl_quebra value and then flips it, so each call switches modes. For
    ''' example, when wl_quebra is True, rows get auto height and height 25, and the next call turns
    ''' both off with height 20. The function always returns True.
    ''' </summary>
    Function quebrar_linhas() As Boolean
        GridView1.OptionsView.RowAutoHeight = wl_quebra
        GridView1.RowHeight = IIf(wl_quebra, 25, 20)
        Me.GridView1.RefreshData()
        wl_quebra = Not wl_quebra
        Return True
    End Function

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        ' stVar.codigo passes the selected producer code to frmComissoesProdutorDadosBancarios
        ' before it opens modally.
        stVar.codigo = cProdutor.EditValue
        frmComissoesProdutorDadosBancarios.ShowDialog()
    End Sub

    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        ' Rotinas.aciona_data_completa fills a start and end editor pair. The emission, validity
        ' and movement frames below reuse it with their own pairs.
        Rotinas.aciona_data_completa(dtInicioData, dtFinalData)
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        Rotinas.aciona_data_completa(dtVigencia1, dtVigencia2)
    End Sub

    Private Sub GroupControl6_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl6.CustomButtonClick
        Rotinas.aciona_data_completa(dtEmissao1, dtEmissao2)
    End Sub

    Private Sub GroupControl12_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl12.CustomButtonClick
        Rotinas.aciona_data_completa(dtMovimento1, dtMovimento2)
    End Sub


End Class
