<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptEnvelope
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pagTopo = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.tabEndereco = New DevExpress.XtraReports.UI.XRTable()
        Me.linNome = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celNome = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linEndereco = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celEndereco = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linBairro = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celBairro = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linCidade = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celCidade = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linCEP = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celCEP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.pctCarne = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.tabRodape = New DevExpress.XtraReports.UI.XRTable()
        Me.linRodape1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celRodape1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.linRodape2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.celRodape2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.pagRodape = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DsComunicacao1 = New SyteLio.dsComunicacao()
        CType(Me.tabEndereco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabRodape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pctLogo
        '
        Me.pctLogo.Dpi = 254.0!
        Me.pctLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.SizeF = New System.Drawing.SizeF(600.0!, 250.0!)
        Me.pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pagTopo
        '
        Me.pagTopo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo})
        Me.pagTopo.Dpi = 254.0!
        Me.pagTopo.HeightF = 260.0!
        Me.pagTopo.Name = "pagTopo"
        Me.pagTopo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.pagTopo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tabEndereco
        '
        Me.tabEndereco.Dpi = 254.0!
        Me.tabEndereco.LocationFloat = New DevExpress.Utils.PointFloat(700.0!, 300.0!)
        Me.tabEndereco.Name = "tabEndereco"
        Me.tabEndereco.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.linNome, Me.linEndereco, Me.linBairro, Me.linCidade, Me.linCEP})
        Me.tabEndereco.SizeF = New System.Drawing.SizeF(1000.0!, 300.0!)
        '
        'linNome
        '
        Me.linNome.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celNome})
        Me.linNome.Dpi = 254.0!
        Me.linNome.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.linNome.Name = "linNome"
        Me.linNome.StylePriority.UseFont = False
        Me.linNome.StylePriority.UseTextAlignment = False
        Me.linNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.linNome.Weight = 0.2R
        '
        'celNome
        '
        Me.celNome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.nome")})
        Me.celNome.Dpi = 254.0!
        Me.celNome.Multiline = True
        Me.celNome.Name = "celNome"
        Me.celNome.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celNome.StylePriority.UsePadding = False
        Me.celNome.Text = ""
        Me.celNome.Weight = 1.0R
        '
        'linEndereco
        '
        Me.linEndereco.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celEndereco})
        Me.linEndereco.Dpi = 254.0!
        Me.linEndereco.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.linEndereco.Name = "linEndereco"
        Me.linEndereco.StylePriority.UseFont = False
        Me.linEndereco.StylePriority.UseTextAlignment = False
        Me.linEndereco.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.linEndereco.Weight = 0.2R
        '
        'celEndereco
        '
        Me.celEndereco.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.endereco")})
        Me.celEndereco.Dpi = 254.0!
        Me.celEndereco.Multiline = True
        Me.celEndereco.Name = "celEndereco"
        Me.celEndereco.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celEndereco.StylePriority.UsePadding = False
        Me.celEndereco.Text = ""
        Me.celEndereco.Weight = 1.0R
        '
        'linBairro
        '
        Me.linBairro.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celBairro})
        Me.linBairro.Dpi = 254.0!
        Me.linBairro.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.linBairro.Name = "linBairro"
        Me.linBairro.StylePriority.UseFont = False
        Me.linBairro.StylePriority.UseTextAlignment = False
        Me.linBairro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.linBairro.Weight = 0.2R
        '
        'celBairro
        '
        Me.celBairro.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.bairro")})
        Me.celBairro.Dpi = 254.0!
        Me.celBairro.Multiline = True
        Me.celBairro.Name = "celBairro"
        Me.celBairro.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celBairro.StylePriority.UsePadding = False
        Me.celBairro.Text = ""
        Me.celBairro.Weight = 1.0R
        '
        'linCidade
        '
        Me.linCidade.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCidade})
        Me.linCidade.Dpi = 254.0!
        Me.linCidade.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.linCidade.Name = "linCidade"
        Me.linCidade.StylePriority.UseFont = False
        Me.linCidade.StylePriority.UseTextAlignment = False
        Me.linCidade.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.linCidade.Weight = 0.2R
        '
        'celCidade
        '
        Me.celCidade.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.cidade")})
        Me.celCidade.Dpi = 254.0!
        Me.celCidade.Multiline = True
        Me.celCidade.Name = "celCidade"
        Me.celCidade.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celCidade.StylePriority.UsePadding = False
        Me.celCidade.Text = ""
        Me.celCidade.Weight = 1.0R
        '
        'linCEP
        '
        Me.linCEP.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCEP})
        Me.linCEP.Dpi = 254.0!
        Me.linCEP.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.linCEP.Name = "linCEP"
        Me.linCEP.StylePriority.UseFont = False
        Me.linCEP.StylePriority.UseTextAlignment = False
        Me.linCEP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.linCEP.Weight = 0.2R
        '
        'celCEP
        '
        Me.celCEP.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.cep")})
        Me.celCEP.Dpi = 254.0!
        Me.celCEP.Multiline = True
        Me.celCEP.Name = "celCEP"
        Me.celCEP.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celCEP.StylePriority.UsePadding = False
        Me.celCEP.Text = ""
        Me.celCEP.Weight = 1.0R
        '
        'pctCarne
        '
        Me.pctCarne.Dpi = 254.0!
        Me.pctCarne.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 600.0!)
        Me.pctCarne.Name = "pctCarne"
        Me.pctCarne.SizeF = New System.Drawing.SizeF(300.0!, 200.0!)
        Me.pctCarne.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabEndereco, Me.pctCarne})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1000.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tabRodape
        '
        Me.tabRodape.Dpi = 254.0!
        Me.tabRodape.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tabRodape.Name = "tabRodape"
        Me.tabRodape.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.linRodape1, Me.linRodape2})
        Me.tabRodape.SizeF = New System.Drawing.SizeF(2000.0!, 100.0!)
        '
        'linRodape1
        '
        Me.linRodape1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celRodape1})
        Me.linRodape1.Dpi = 254.0!
        Me.linRodape1.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.linRodape1.Name = "linRodape1"
        Me.linRodape1.StylePriority.UseFont = False
        Me.linRodape1.StylePriority.UseTextAlignment = False
        Me.linRodape1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.linRodape1.Weight = 0.5R
        '
        'celRodape1
        '
        Me.celRodape1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.rodape1")})
        Me.celRodape1.Dpi = 254.0!
        Me.celRodape1.Multiline = True
        Me.celRodape1.Name = "celRodape1"
        Me.celRodape1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celRodape1.StylePriority.UsePadding = False
        Me.celRodape1.Text = ""
        Me.celRodape1.Weight = 1.0R
        '
        'linRodape2
        '
        Me.linRodape2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celRodape2})
        Me.linRodape2.Dpi = 254.0!
        Me.linRodape2.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.linRodape2.Name = "linRodape2"
        Me.linRodape2.StylePriority.UseFont = False
        Me.linRodape2.StylePriority.UseTextAlignment = False
        Me.linRodape2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.linRodape2.Weight = 0.5R
        '
        'celRodape2
        '
        Me.celRodape2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "impEnvelope.rodape2")})
        Me.celRodape2.Dpi = 254.0!
        Me.celRodape2.Multiline = True
        Me.celRodape2.Name = "celRodape2"
        Me.celRodape2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.celRodape2.StylePriority.UsePadding = False
        Me.celRodape2.Text = ""
        Me.celRodape2.Weight = 1.0R
        '
        'pagRodape
        '
        Me.pagRodape.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabRodape})
        Me.pagRodape.Dpi = 254.0!
        Me.pagRodape.HeightF = 110.0!
        Me.pagRodape.Name = "pagRodape"
        Me.pagRodape.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.pagRodape.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 50.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        Me.TopMarginBand1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMarginBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 50.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        Me.BottomMarginBand1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMarginBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DsComunicacao1
        '
        Me.DsComunicacao1.DataSetName = "dsComunicacao"
        Me.DsComunicacao1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptEnvelope
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.pagTopo, Me.Detail, Me.pagRodape, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "impEnvelope"
        Me.DataSource = Me.DsComunicacao1
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.Margins = New DevExpress.Drawing.DXMargins(50, 50, 50, 50)
        Me.PageHeight = 1100
        Me.PageWidth = 2200
        Me.Landscape = True
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 10.58333!
        Me.Version = "16.1"
        CType(Me.tabEndereco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabRodape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pagTopo As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents tabEndereco As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents linNome As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celNome As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linEndereco As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celEndereco As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linBairro As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celBairro As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linCidade As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCidade As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linCEP As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCEP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents pctCarne As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents tabRodape As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents linRodape1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celRodape1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linRodape2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celRodape2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents pagRodape As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DsComunicacao1 As SyteLio.dsComunicacao
End Class
