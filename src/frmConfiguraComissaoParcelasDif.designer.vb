<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfiguraComissaoParcelasDif
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguraComissaoParcelasDif))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navConfirma = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancela = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ParcelasdifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfiguraComissao = New SyteLio.dsConfiguraComissao()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpercentual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParcelasdifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfiguraComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navCancela, Me.navConfirma, Me.navExcluir})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 513)
        Me.NavBarControl1.TabIndex = 29
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navConfirma), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancela), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navConfirma
        '
        Me.navConfirma.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navConfirma.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navConfirma.Appearance.Options.UseFont = True
        Me.navConfirma.Appearance.Options.UseForeColor = True
        Me.navConfirma.Appearance.Options.UseTextOptions = True
        Me.navConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navConfirma.Caption = "Confirma"
        Me.navConfirma.ImageOptions.SvgImage = CType(resources.GetObject("navConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navConfirma.Name = "navConfirma"
        '
        'navCancela
        '
        Me.navCancela.Appearance.Options.UseTextOptions = True
        Me.navCancela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancela.Caption = "Cancela"
        Me.navCancela.ImageOptions.SvgImage = CType(resources.GetObject("navCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancela.Name = "navCancela"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir Linha"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ParcelasdifBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(352, 513)
        Me.GridControl1.TabIndex = 30
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ParcelasdifBindingSource
        '
        Me.ParcelasdifBindingSource.DataMember = "parcelasdif"
        Me.ParcelasdifBindingSource.DataSource = Me.DsConfiguraComissao
        '
        'DsConfiguraComissao
        '
        Me.DsConfiguraComissao.DataSetName = "dsConfiguraComissao"
        Me.DsConfiguraComissao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colparcela, Me.colpercentual})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'colparcela
        '
        Me.colparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparcela.AppearanceCell.Options.UseFont = True
        Me.colparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparcela.AppearanceHeader.Options.UseFont = True
        Me.colparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colparcela.Caption = "Parcela"
        Me.colparcela.FieldName = "parcela"
        Me.colparcela.Name = "colparcela"
        Me.colparcela.OptionsColumn.AllowEdit = False
        Me.colparcela.OptionsColumn.AllowFocus = False
        Me.colparcela.OptionsColumn.AllowSize = False
        Me.colparcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcela.OptionsFilter.AllowAutoFilter = False
        Me.colparcela.OptionsFilter.AllowFilter = False
        Me.colparcela.Visible = True
        Me.colparcela.VisibleIndex = 0
        Me.colparcela.Width = 100
        '
        'colpercentual
        '
        Me.colpercentual.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpercentual.AppearanceCell.Options.UseFont = True
        Me.colpercentual.AppearanceCell.Options.UseTextOptions = True
        Me.colpercentual.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpercentual.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpercentual.AppearanceHeader.Options.UseFont = True
        Me.colpercentual.AppearanceHeader.Options.UseTextOptions = True
        Me.colpercentual.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpercentual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpercentual.Caption = "% da Comissão"
        Me.colpercentual.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colpercentual.FieldName = "percentual"
        Me.colpercentual.Name = "colpercentual"
        Me.colpercentual.OptionsColumn.AllowSize = False
        Me.colpercentual.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpercentual.OptionsFilter.AllowAutoFilter = False
        Me.colpercentual.OptionsFilter.AllowFilter = False
        Me.colpercentual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "percentual", "{0:n2}")})
        Me.colpercentual.Visible = True
        Me.colpercentual.VisibleIndex = 1
        Me.colpercentual.Width = 134
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'frmConfiguraComissaoParcelasDif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 513)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfiguraComissaoParcelasDif"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Divisão das Parcelas de Comissão"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParcelasdifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfiguraComissao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navConfirma As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCancela As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ParcelasdifBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfiguraComissao As SyteLio.dsConfiguraComissao
    Friend WithEvents colparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpercentual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
End Class
