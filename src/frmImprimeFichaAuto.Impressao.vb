' Builds and outputs the printed proposal sheet for the current insurance record by picking a
' DevExpress report class from the proposal type and filling it in before output. Every branch
' follows the same steps: load the broker logo, relabel cells for the region, set the title,
' broker name and folder number, and remove footer or commission cells the user switched off. Each
' branch then sets the date, the insurance description and the item count, binds dsRel, and either
' previews or prints. The method relies on shared form state set elsewhere: stProposta, stRegiao,
' stFichaSeguro, the wc_ fields, dsRel, dsInicialFicha and frmInicial.dsInicial.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Partial Public Class frmImprimeFichaAuto
    Inherits XtraForm

    ''' <summary>
    ''' Returns True on every path that finishes, including a proposal type that matches no Case,
    ''' where nothing is printed. An exception outside the logo Try blocks is not caught here and
    ''' goes to the caller.
    ''' </summary>
    Function imprimir_ficha() As Boolean

        ' Each Case creates its own report type, and the tipoproposta value alone decides it: 1 is
        ' Auto, 2 and 3 share the Residencial report, and 4 to 8 each have their own report. Any
        ' other value skips the Select entirely.
        Select Case stProposta.tipoproposta
            Case 1 ' Auto
                ' A new report instance is made on each call, so removing controls below never
                ' affects later prints.
                Dim rFicha As New rptPropostaAuto
                'Logo
                Try
                    ' The logo comes from the first row of parametros_corretora. A missing row, a
                    ' DBNull value or bytes that are not a valid image all throw, and the empty
                    ' Catch swallows the error, so the report keeps whatever picture its designer
                    ' set.
                    Dim logo As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    ' The stream is not closed here because an image made with Image.FromStream
                    ' needs its stream to stay open for as long as the image is used.
                    Dim ms As New MemoryStream(logo)
                    rFicha.pctLogo.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                ' Region code 2 renames the identity and tax cells to other local terms, such as
                ' NIF instead of CPF, and takes the tax caption from stRegiao.literal_iof. Every
                ' other region keeps the designer captions and loses the two FGA cells.
                If stRegiao.codigo = 2 Then
                    rFicha.cellCNH.Text = "NÚMERO C.C."
                    rFicha.cellValidadeCNH.Text = "VALIDADE"
                    rFicha.cellCPF.Text = "NIF"
                    rFicha.cellCPFCondutor.Text = "NIF"
                    rFicha.cellIOF.Text = stRegiao.literal_iof
                    ' Only the Auto report has the vehicle-registration and driver-CPF cells, so
                    ' only this branch renames them.
                    rFicha.cellRenavam.Text = "Livrete"
                    rFicha.cellCI.Text = "Bonus/Agravamentos"
                Else
                    ' Disposing the FGA cells removes them from the report layout before the
                    ' document is generated, so they never appear outside region 2.
                    rFicha.cellFGA1.Dispose()
                    rFicha.cellFGA2.Dispose()
                End If
                rFicha.lblTitulo.Text = Trim(txtTitulo.Text)
                ' This read sits outside any Try, so an empty parametros_corretora table throws
                ' here even though the logo failure above was ignored.
                rFicha.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
                ' The label is cleared when there is no folder number, so the text from the
                ' designer is never printed in its place.
                If wc_numeropasta <> "" Then
                    rFicha.XrLabel1.Text = "Número da Pasta: " & wc_numeropasta
                Else
                    rFicha.XrLabel1.Text = ""
                End If

                ' An "N" in the footer option removes the whole report footer band, and "N" in the
                ' commission option removes the commission columns.
                If optRodape.EditValue = "N" Then
                    rFicha.ReportFooter.Dispose()
                End If

                ' The five header cells and the five detail cells are removed together so that
                ' header and data columns stay aligned. Removing only one set would shift the
                ' columns out of step.
                If optComissao.EditValue = "N" Then
                    rFicha.celCab1.Dispose()
                    rFicha.celCab2.Dispose()
                    rFicha.celCab3.Dispose()
                    rFicha.celCab4.Dispose()
                    rFicha.celCab5.Dispose()


                    rFicha.celDet1.Dispose()
                    rFicha.celDet2.Dispose()
                    rFicha.celDet3.Dispose()
                    rFicha.celDet4.Dispose()
                    rFicha.celDet5.Dispose()

                End If

                ' Only the Auto branch toggles Detail1 from optDetalhes. The other report types
                ' always show their detail band as designed.
                If optDetalhes.EditValue = "N" Then
                    rFicha.Detail1.Visible = False
                Else
                    rFicha.Detail1.Visible = True
                End If

                ' The text ends with the page caption, after the date from format_data and the
                ' time from hora_atual.
                rFicha.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"

                rFicha.lblSeguro.Text = wc_descricaoseguro
                ' Joins the row count of seg_itens to wc_qtdsinistros as text, not as a sum. For
                ' example, 3 rows and a wc_qtdsinistros value of "/1" give "3/1".
                rFicha.lblItens.Text = dsInicialFicha.Tables("seg_itens").Rows.Count & wc_qtdsinistros
                ' The data source is set after all layout changes and just before output, when the
                ' document is generated.
                rFicha.DataSource = dsRel

                ' A stFichaSeguro.tipo of 1 opens an on-screen preview. Any other value sends the
                ' report straight to the printer named in wc_impressoralote, with no dialog.
                If stFichaSeguro.tipo = 1 Then
                    rFicha.ShowPreview()
                Else
                    rFicha.Print(wc_impressoralote)
                End If
            ' Types 2 and 3 share this branch and differ in nothing here.
            Case 2, 3 ' Residencial
                Dim rFicha As New rptPropostaRE
                'Logo
                Try
                    Dim logo As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim ms As New MemoryStream(logo)
                    rFicha.pctLogo.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                ' The Residencial report has no second CPF cell and no registration cell, so
                ' region 2 renames fewer captions than in Auto.
                If stRegiao.codigo = 2 Then
                    rFicha.cellCNH.Text = "NÚMERO C.C."
                    rFicha.cellValidadeCNH.Text = "VALIDADE"
                    rFicha.cellCPF.Text = "NIF"
                    rFicha.cellIOF.Text = stRegiao.literal_iof
                    rFicha.cellCI.Text = "Bonus/Agravamentos"
                Else
                    ' The FGA cells are removed for every region other than 2, as in the other
                    ' branches.
                    rFicha.cellFGA1.Dispose()
                    rFicha.cellFGA2.Dispose()
                End If
                rFicha.lblTitulo.Text = Trim(txtTitulo.Text)
                rFicha.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
                If wc_numeropasta <> "" Then
                    rFicha.XrLabel1.Text = "Número da Pasta: " & wc_numeropasta
                Else
                    rFicha.XrLabel1.Text = ""
                End If

                ' The footer and commission removal follow the same rules as in Auto. This branch
                ' has no optDetalhes check.
                If optRodape.EditValue = "N" Then
                    rFicha.ReportFooter.Dispose()
                End If
                If optComissao.EditValue = "N" Then
                    rFicha.celCab1.Dispose()
                    rFicha.celCab2.Dispose()
                    rFicha.celCab3.Dispose()
                    rFicha.celCab4.Dispose()
                    rFicha.celCab5.Dispose()


                    rFicha.celDet1.Dispose()
                    rFicha.celDet2.Dispose()
                    rFicha.celDet3.Dispose()
                    rFicha.celDet4.Dispose()
                    rFicha.celDet5.Dispose()

                End If
                rFicha.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"
                rFicha.lblSeguro.Text = wc_descricaoseguro
                rFicha.lblItens.Text = dsInicialFicha.Tables("seg_itens").Rows.Count & wc_qtdsinistros

                ' The bound data source is the same form-level dsRel as in every other branch, so
                ' each report type reads the same dataset.
                rFicha.DataSource = dsRel

                If stFichaSeguro.tipo = 1 Then
                    rFicha.ShowPreview()
                Else
                    rFicha.Print(wc_impressoralote)
                End If

            ' The Pessoas report takes the same steps, with no CI and no registration caption in
            ' the region 2 block.
            Case 4 ' Pessoas
                Dim rFicha As New rptPropostaPessoas
                'Logo
                Try
                    Dim logo As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim ms As New MemoryStream(logo)
                    rFicha.pctLogo.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                ' Region 2 here renames only the ID, validity, CPF and tax cells.
                If stRegiao.codigo = 2 Then
                    rFicha.cellCNH.Text = "NÚMERO C.C."
                    rFicha.cellValidadeCNH.Text = "VALIDADE"
                    rFicha.cellCPF.Text = "NIF"
                    rFicha.cellIOF.Text = stRegiao.literal_iof
                Else
                    rFicha.cellFGA1.Dispose()
                    rFicha.cellFGA2.Dispose()
                End If
                ' The title is trimmed from txtTitulo, so any spaces typed around it do not shift
                ' the label text.
                rFicha.lblTitulo.Text = Trim(txtTitulo.Text)
                rFicha.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
                If wc_numeropasta <> "" Then
                    rFicha.XrLabel1.Text = "Número da Pasta: " & wc_numeropasta
                Else
                    rFicha.XrLabel1.Text = ""
                End If

                If optRodape.EditValue = "N" Then
                    rFicha.ReportFooter.Dispose()
                End If

                If optComissao.EditValue = "N" Then
                    rFicha.celCab1.Dispose()
                    rFicha.celCab2.Dispose()
                    rFicha.celCab3.Dispose()
                    rFicha.celCab4.Dispose()
                    rFicha.celCab5.Dispose()


                    rFicha.celDet1.Dispose()
                    rFicha.celDet2.Dispose()
                    rFicha.celDet3.Dispose()
                    rFicha.celDet4.Dispose()
                    rFicha.celDet5.Dispose()

                End If
                rFicha.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"
                rFicha.lblSeguro.Text = wc_descricaoseguro
                ' The item count is built the same way as in Auto, from seg_itens and
                ' wc_qtdsinistros.
                rFicha.lblItens.Text = dsInicialFicha.Tables("seg_itens").Rows.Count & wc_qtdsinistros

                rFicha.DataSource = dsRel

                If stFichaSeguro.tipo = 1 Then
                    rFicha.ShowPreview()
                Else
                    rFicha.Print(wc_impressoralote)
                End If

            ' The Fiança report has three extra CPF cells, and all of them are renamed for region
            ' 2.
            Case 5 ' Fiança
                Dim rFicha As New rptPropostaFianca
                'Logo
                Try
                    Dim logo As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim ms As New MemoryStream(logo)
                    rFicha.pctLogo.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                If stRegiao.codigo = 2 Then
                    rFicha.cellCNH.Text = "NÚMERO C.C."
                    rFicha.cellValidadeCNH.Text = "VALIDADE"
                    rFicha.cellCPF.Text = "NIF"
                    ' The CPF1 to CPF3 cells exist only on the Fiança layout and are all set to
                    ' "NIF" together with the main CPF cell.
                    rFicha.cellCPF1.Text = "NIF"
                    rFicha.cellCPF2.Text = "NIF"
                    rFicha.cellCPF3.Text = "NIF"
                    rFicha.cellIOF.Text = stRegiao.literal_iof
                Else
                    rFicha.cellFGA1.Dispose()
                    rFicha.cellFGA2.Dispose()
                End If
                rFicha.lblTitulo.Text = Trim(txtTitulo.Text)
                rFicha.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
                If wc_numeropasta <> "" Then
                    rFicha.XrLabel1.Text = "Número da Pasta: " & wc_numeropasta
                Else
                    rFicha.XrLabel1.Text = ""
                End If

                If optRodape.EditValue = "N" Then
                    rFicha.ReportFooter.Dispose()
                End If

                If optComissao.EditValue = "N" Then
                    rFicha.celCab1.Dispose()
                    rFicha.celCab2.Dispose()
                    rFicha.celCab3.Dispose()
                    rFicha.celCab4.Dispose()
                    rFicha.celCab5.Dispose()


                    rFicha.celDet1.Dispose()
                    rFicha.celDet2.Dispose()
                    rFicha.celDet3.Dispose()
                    rFicha.celDet4.Dispose()
                    rFicha.celDet5.Dispose()

                End If
                rFicha.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"
                rFicha.lblSeguro.Text = wc_descricaoseguro
                rFicha.lblItens.Text = dsInicialFicha.Tables("seg_itens").Rows.Count & wc_qtdsinistros


                rFicha.DataSource = dsRel

                ' The choice between preview and direct print uses the same stFichaSeguro.tipo
                ' test as in every branch.
                If stFichaSeguro.tipo = 1 Then
                    rFicha.ShowPreview()
                Else
                    rFicha.Print(wc_impressoralote)
                End If

            ' The Viagem report has two extra CPF cells to rename in region 2.
            Case 6 ' Viagem
                Dim rFicha As New rptPropostaViagem
                'Logo
                Try
                    Dim logo As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim ms As New MemoryStream(logo)
                    rFicha.pctLogo.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                If stRegiao.codigo = 2 Then
                    rFicha.cellCNH.Text = "NÚMERO C.C."
                    rFicha.cellValidadeCNH.Text = "VALIDADE"
                    rFicha.cellCPF.Text = "NIF"
                    ' Only CPF1 and CPF2 exist on this layout, one fewer than in Fiança.
                    rFicha.cellCPF1.Text = "NIF"
                    rFicha.cellCPF2.Text = "NIF"
                    rFicha.cellIOF.Text = stRegiao.literal_iof
                Else
                    rFicha.cellFGA1.Dispose()
                    rFicha.cellFGA2.Dispose()
                End If
                rFicha.lblTitulo.Text = Trim(txtTitulo.Text)
                rFicha.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
                If wc_numeropasta <> "" Then
                    rFicha.XrLabel1.Text = "Número da Pasta: " & wc_numeropasta
                Else
                    rFicha.XrLabel1.Text = ""
                End If

                If optRodape.EditValue = "N" Then
                    rFicha.ReportFooter.Dispose()
                End If

                ' The commission cells are removed in matched header and detail pairs, the same as
                ' in the other branches.
                If optComissao.EditValue = "N" Then
                    rFicha.celCab1.Dispose()
                    rFicha.celCab2.Dispose()
                    rFicha.celCab3.Dispose()
                    rFicha.celCab4.Dispose()
                    rFicha.celCab5.Dispose()


                    rFicha.celDet1.Dispose()
                    rFicha.celDet2.Dispose()
                    rFicha.celDet3.Dispose()
                    rFicha.celDet4.Dispose()
                    rFicha.celDet5.Dispose()

                End If
                rFicha.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"
                rFicha.lblSeguro.Text = wc_descricaoseguro
                rFicha.lblItens.Text = dsInicialFicha.Tables("seg_itens").Rows.Count & wc_qtdsinistros


                rFicha.DataSource = dsRel

                If stFichaSeguro.tipo = 1 Then
                    rFicha.ShowPreview()
                Else
                    rFicha.Print(wc_impressoralote)
                End If

            ' The Consórcio report has no extra CPF cells, so region 2 renames only the four
            ' common cells.
            Case 7 ' Consórcio
                Dim rFicha As New rptPropostaConsorcio
                'Logo
                Try
                    Dim logo As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim ms As New MemoryStream(logo)
                    rFicha.pctLogo.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                ' The set of renamed cells here matches the Pessoas branch.
                If stRegiao.codigo = 2 Then
                    rFicha.cellCNH.Text = "NÚMERO C.C."
                    rFicha.cellValidadeCNH.Text = "VALIDADE"
                    rFicha.cellCPF.Text = "NIF"
                    rFicha.cellIOF.Text = stRegiao.literal_iof
                Else
                    rFicha.cellFGA1.Dispose()
                    rFicha.cellFGA2.Dispose()
                End If
                rFicha.lblTitulo.Text = Trim(txtTitulo.Text)
                rFicha.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
                If wc_numeropasta <> "" Then
                    rFicha.XrLabel1.Text = "Número da Pasta: " & wc_numeropasta
                Else
                    rFicha.XrLabel1.Text = ""
                End If

                If optRodape.EditValue = "N" Then
                    rFicha.ReportFooter.Dispose()
                End If

                If optComissao.EditValue = "N" Then
                    rFicha.celCab1.Dispose()
                    rFicha.celCab2.Dispose()
                    rFicha.celCab3.Dispose()
                    rFicha.celCab4.Dispose()
                    rFicha.celCab5.Dispose()


                    rFicha.celDet1.Dispose()
                    rFicha.celDet2.Dispose()
                    rFicha.celDet3.Dispose()
                    rFicha.celDet4.Dispose()
                    rFicha.celDet5.Dispose()

                End If
                rFicha.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"
                rFicha.lblSeguro.Text = wc_descricaoseguro
                rFicha.lblItens.Text = dsInicialFicha.Tables("seg_itens").Rows.Count & wc_qtdsinistros

                ' The data source is set after the layout edits so that the removed cells are
                ' already gone when the document is built.
                rFicha.DataSource = dsRel

                If stFichaSeguro.tipo = 1 Then
                    rFicha.ShowPreview()
                Else
                    rFicha.Print(wc_impressoralote)
                End If
            ' The Previdência report has one extra CPF cell.
            Case 8 ' Previdência
                Dim rFicha As New rptPropostaPrevidencia
                'Logo
                Try
                    Dim logo As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
                    Dim ms As New MemoryStream(logo)
                    rFicha.pctLogo.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                If stRegiao.codigo = 2 Then
                    rFicha.cellCNH.Text = "NÚMERO C.C."
                    rFicha.cellValidadeCNH.Text = "VALIDADE"
                    rFicha.cellCPF.Text = "NIF"
                    ' CPF1 is renamed in addition to the main CPF cell, as this layout has one
                    ' extra CPF cell.
                    rFicha.cellCPF1.Text = "NIF"
                    rFicha.cellIOF.Text = stRegiao.literal_iof
                Else
                    rFicha.cellFGA1.Dispose()
                    rFicha.cellFGA2.Dispose()
                End If
                rFicha.lblTitulo.Text = Trim(txtTitulo.Text)
                rFicha.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
                If wc_numeropasta <> "" Then
                    rFicha.XrLabel1.Text = "Número da Pasta: " & wc_numeropasta
                Else
                    rFicha.XrLabel1.Text = ""
                End If

                If optRodape.EditValue = "N" Then
                    rFicha.ReportFooter.Dispose()
                End If

                If optComissao.EditValue = "N" Then
                    rFicha.celCab1.Dispose()
                    rFicha.celCab2.Dispose()
                    rFicha.celCab3.Dispose()
                    rFicha.celCab4.Dispose()
                    rFicha.celCab5.Dispose()


                    rFicha.celDet1.Dispose()
                    rFicha.celDet2.Dispose()
                    rFicha.celDet3.Dispose()
                    rFicha.celDet4.Dispose()
                    rFicha.celDet5.Dispose()

                End If
                rFicha.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"
                rFicha.lblSeguro.Text = wc_descricaoseguro
                rFicha.lblItens.Text = dsInicialFicha.Tables("seg_itens").Rows.Count & wc_qtdsinistros

                rFicha.DataSource = dsRel

                ' A tipo of 1 previews the report. Any other value prints directly to
                ' wc_impressoralote.
                If stFichaSeguro.tipo = 1 Then
                    rFicha.ShowPreview()
                Else
                    rFicha.Print(wc_impressoralote)
                End If


        End Select


        ' The return value is always True, so callers cannot tell from it whether a report was
        ' produced for the proposal type.
        Return True

    End Function

End Class
