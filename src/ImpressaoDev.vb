' Builds and previews printed versions of a DevExpress grid. botao_imprimir and
' botao_imprimir_rodape put the title, and for the footer variant the footer text, into
' module-level variables. They then attach Link_CreateMarginalHeaderArea and
' Link_CreateReportFooterArea, which read those variables while CreateDocument runs. exportar_grid
' previews the bare grid with the same margins and appearance but no header or footer.
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports System.Drawing

Module ImpressaoDev
    Public Function botao_imprimir(ByVal objGridDev As DevExpress.XtraGrid.GridControl, ByVal objGridView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_titulogridp As String, ByVal wl_orientacao As Boolean)

        ' A new PrintingSystem and link on each call means the handlers attached below belong only
        ' to this document and don't pile up across repeated prints.
        Dim Link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        Link.Component = objGridDev

        ' Fallback header name. Row 0 of parametros_corretora must exist or Rows(0) throws. A
        ' DBNull or blank nome keeps this default.
        Dim wc_corretora_aux As String = "CORRETORA DE SEGUROS"

        If Not IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) Then
            If Not Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) = "" Then
                wc_corretora_aux = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome"))
            End If
        End If

        ' The header handler only gets CreateAreaEventArgs, so the title travels through this
        ' module variable. CR+LF puts the name on the first line and the caller's title on the
        ' second, inside the 40-unit-high box drawn in the header.
        wc_auxtitulogrid = wc_corretora_aux & Chr(13) & Chr(10) & wc_titulogridp

        ' The handler fires during CreateDocument, so wc_auxtitulogrid and wl_landscape must be
        ' set before that call.
        AddHandler Link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        ' Clears the print background fills of header panel, group rows and footers, so these
        ' bands print without colored shading.
        objGridView.AppearancePrint.FooterPanel.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupFooter.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupRow.BackColor = Color.Transparent
        objGridView.AppearancePrint.HeaderPanel.BackColor = Color.Transparent

        ' Margins are in hundredths of an inch, so 40 gives 0.4 inch on each side.
        Link.Margins.Left = 40
        Link.Margins.Right = 40

        Link.Landscape = wl_orientacao
        ' Shared flag read by the header handler to choose where the logo goes.
        wl_landscape = wl_orientacao

        Link.CreateDocument()

        Link.ShowPreview()

        Return True

    End Function

    Public Function botao_imprimir_rodape(ByVal objGridDev As DevExpress.XtraGrid.GridControl, ByVal objGridView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_titulogridp As String, ByVal wc_rodapedp As String, ByVal wl_orientacao As Boolean)

        Dim Link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        Link.Component = objGridDev

        Dim wc_corretora_aux As String = "CORRETORA DE SEGUROS"

        If Not IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) Then
            If Not Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) = "" Then
                wc_corretora_aux = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome"))
            End If
        End If

        wc_auxtitulogrid = wc_corretora_aux & Chr(13) & Chr(10) & wc_titulogridp

        ' Module variable read by Link_CreateReportFooterArea, because that handler has no other
        ' access to the caller's text.
        wc_auxrodapegrid = wc_rodapedp

        AddHandler Link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        ' The report footer area is produced once, after the last grid row, not on every page.
        AddHandler Link.CreateReportFooterArea, AddressOf Link_CreateReportFooterArea

        objGridView.AppearancePrint.FooterPanel.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupFooter.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupRow.BackColor = Color.Transparent
        objGridView.AppearancePrint.HeaderPanel.BackColor = Color.Transparent

        Link.Margins.Left = 40
        Link.Margins.Right = 40

        Link.Landscape = wl_orientacao
        wl_landscape = wl_orientacao

        Link.CreateDocument()

        Link.ShowPreview()

        Return True

    End Function

    ''' <summary>
    ''' Draws the page header on each page: the two-line title, a page counter, the date and, when
    ''' available, the logo.
    ''' </summary>
    Public Sub Link_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)

        Dim wc_textotit1 As TextBrick = e.Graph.DrawString(wc_auxtitulogrid, Color.Black, New System.Drawing.RectangleF(0, 20, 630, 40), DevExpress.XtraPrinting.BorderSide.None)
        wc_textotit1.Font = New DevExpress.Drawing.DXFont("Tahoma", 9)
        wc_textotit1.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)

        Dim wc_texto1 = "Página {0} de {1}"

        ' NumberOfTotal fills {0} with the current page and {1} with the page count, for example
        ' "Página 2 de 5". The 100-wide box ends at x 100, where the date box starts.
        Dim wc_Pagina As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.NumberOfTotal, wc_texto1, Color.Black, New System.Drawing.RectangleF(0, 57, 100, 15), DevExpress.XtraPrinting.BorderSide.None)
        wc_Pagina.Alignment = BrickAlignment.Near
        wc_Pagina.AutoWidth = True
        wc_Pagina.Font = New DevExpress.Drawing.DXFont("Tahoma", 8)

        Dim wc_datat1 As TextBrick = e.Graph.DrawString(Trim(data_completa()), Color.Black, New RectangleF(100, 57, 110, 15), DevExpress.XtraPrinting.BorderSide.None)
        wc_datat1.Font = New DevExpress.Drawing.DXFont("Tahoma", 8)
        wc_datat1.StringFormat = New BrickStringFormat(StringAlignment.Near)

        Try
            Dim wc_img_cab As ImageBrick
            ' If logo_imp is DBNull or not a readable image, the cast or FromStream throws. The
            ' empty Catch then leaves the header without a logo instead of stopping the print.
            Dim bytes() As Byte = CType(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp"), Byte())
            Dim stream As New MemoryStream(bytes)
            Dim imagem As Image = Image.FromStream(stream)

            ' Moves the 110-wide logo right on the wider landscape page: x 867 versus 627 in
            ' portrait.
            If wl_landscape = True Then
                wc_img_cab = e.Graph.DrawImage(imagem, New RectangleF(867, 20, 110, 55))
            Else
                wc_img_cab = e.Graph.DrawImage(imagem, New RectangleF(627, 20, 110, 55))
            End If

            wc_img_cab.BorderColor = Color.White

        Catch ex As Exception

        End Try

    End Sub

    Public Sub Link_CreateReportFooterArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)

        ' The 950×150 box lets multi-line footer text wrap across nearly the full landscape width.
        Dim wc_rodapet1 As TextBrick = e.Graph.DrawString(wc_auxrodapegrid, Color.Black, New System.Drawing.RectangleF(0, 20, 950, 150), DevExpress.XtraPrinting.BorderSide.None)
        wc_rodapet1.Font = New DevExpress.Drawing.DXFont("Tahoma", 9)
        wc_rodapet1.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)

    End Sub

    ''' <summary>
    ''' Unlike the other two, this sets no title or footer and leaves wl_landscape unchanged, since
    ''' no header handler reads it here.
    ''' </summary>
    Public Function exportar_grid(ByVal objGridDev As DevExpress.XtraGrid.GridControl, ByVal objGridView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wl_orientacao As Boolean)

        Dim Link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        Link.Component = objGridDev

        objGridView.AppearancePrint.FooterPanel.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupFooter.BackColor = Color.Transparent
        objGridView.AppearancePrint.GroupRow.BackColor = Color.Transparent
        objGridView.AppearancePrint.HeaderPanel.BackColor = Color.Transparent

        Link.Margins.Left = 40
        Link.Margins.Right = 40

        Link.Landscape = wl_orientacao

        Link.CreateDocument()

        Link.ShowPreview()

        Return True

    End Function

End Module
