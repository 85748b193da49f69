Partial Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinanceiroSeguroPL))
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.cmbForma1.Properties.DisplayMember = "descricao"
        Me.cmbForma1.Properties.DropDownRows = 10
        Me.cmbForma1.Properties.ValueMember = "codigo"
        Me.cmbForma1.Size = New System.Drawing.Size(201, 24)
        Me.cmbForma1.TabIndex = 4
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.calValor1)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(98, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(96, 46)
        Me.GroupControl6.TabIndex = 3
        Me.GroupControl6.Text = "Valor"
        '
        'calValor1
        '
        Me.calValor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calValor1.EnterMoveNextControl = True
        Me.calValor1.Location = New System.Drawing.Point(2, 22)
        Me.calValor1.Name = "calValor1"
        Me.calValor1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor1.Properties.Appearance.Options.UseFont = True
        Me.calValor1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor1.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor1.Properties.EditFormat.FormatString = "n2"
        Me.calValor1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor1.Properties.Mask.EditMask = "n2"
        Me.calValor1.Properties.MaxLength = 11
        Me.calValor1.Size = New System.Drawing.Size(92, 24)
        Me.calValor1.TabIndex = 46
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.dtVence1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(96, 46)
        Me.GroupControl5.TabIndex = 2
        Me.GroupControl5.Text = "Vencimento"
        '
        'dtVence1
        '
        Me.dtVence1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtVence1.EditValue = Nothing
        Me.dtVence1.EnterMoveNextControl = True
        Me.dtVence1.Location = New System.Drawing.Point(2, 22)
        Me.dtVence1.Name = "dtVence1"
        Me.dtVence1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVence1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence1.Properties.Appearance.Options.UseFont = True
        Me.dtVence1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtVence1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVence1.Size = New System.Drawing.Size(92, 24)
        Me.dtVence1.TabIndex = 41
        '
        'fraNaoAlterarParcelas
        '
        Me.fraNaoAlterarParcelas.Controls.Add(Me.chkNaoAlterarParcelas)
        Me.fraNaoAlterarParcelas.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNaoAlterarParcelas.Location = New System.Drawing.Point(2, 117)
        Me.fraNaoAlterarParcelas.Name = "fraNaoAlterarParcelas"
        Me.fraNaoAlterarParcelas.Size = New System.Drawing.Size(405, 25)
        Me.fraNaoAlterarParcelas.TabIndex = 24
        '
        'chkNaoAlterarParcelas
        '
        Me.chkNaoAlterarParcelas.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkNaoAlterarParcelas.Location = New System.Drawing.Point(2, 2)
        Me.chkNaoAlterarParcelas.Name = "chkNaoAlterarParcelas"
        Me.chkNaoAlterarParcelas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNaoAlterarParcelas.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.chkNaoAlterarParcelas.Properties.Appearance.Options.UseFont = True
        Me.chkNaoAlterarParcelas.Properties.Appearance.Options.UseForeColor = True
        Me.chkNaoAlterarParcelas.Properties.Caption = "Não Alterar Parcelas"
        Me.chkNaoAlterarParcelas.Size = New System.Drawing.Size(300, 21)
        Me.chkNaoAlterarParcelas.TabIndex = 77
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraPadraoSegunda)
        Me.PanelControl1.Controls.Add(Me.fraVencimento)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(405, 95)
        Me.PanelControl1.TabIndex = 3
        '
        'fraPadraoSegunda
        '
        Me.fraPadraoSegunda.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPadraoSegunda.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPadraoSegunda.AppearanceCaption.Options.UseFont = True
        Me.fraPadraoSegunda.AppearanceCaption.Options.UseForeColor = True
        Me.fraPadraoSegunda.Controls.Add(Me.optSegunda)
        Me.fraPadraoSegunda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPadraoSegunda.Location = New System.Drawing.Point(196, 2)
        Me.fraPadraoSegunda.Name = "fraPadraoSegunda"
        Me.fraPadraoSegunda.Size = New System.Drawing.Size(207, 91)
        Me.fraPadraoSegunda.TabIndex = 2
        Me.fraPadraoSegunda.Text = "Segunda Parcela"
        '
        'optSegunda
        '
        Me.optSegunda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optSegunda.Location = New System.Drawing.Point(2, 22)
        Me.optSegunda.Name = "optSegunda"
        Me.optSegunda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSegunda.Properties.Appearance.Options.UseFont = True
        Me.optSegunda.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Manter padrão da Primeira"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Dados diferentes")})
        Me.optSegunda.Size = New System.Drawing.Size(203, 67)
        Me.optSegunda.TabIndex = 1
        '
        'fraVencimento
        '
        Me.fraVencimento.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVencimento.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraVencimento.AppearanceCaption.Options.UseFont = True
        Me.fraVencimento.AppearanceCaption.Options.UseForeColor = True
        Me.fraVencimento.Controls.Add(Me.optVencimento)
        Me.fraVencimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVencimento.Location = New System.Drawing.Point(100, 2)
        Me.fraVencimento.Name = "fraVencimento"
        Me.fraVencimento.Size = New System.Drawing.Size(96, 91)
        Me.fraVencimento.TabIndex = 1
        Me.fraVencimento.Text = "Vencimento"
        '
        'optVencimento
        '
        Me.optVencimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optVencimento.Location = New System.Drawing.Point(2, 22)
        Me.optVencimento.Name = "optVencimento"
        Me.optVencimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVencimento.Properties.Appearance.Options.UseFont = True
        Me.optVencimento.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Mesmo Dia"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Somar 30")})
        Me.optVencimento.Size = New System.Drawing.Size(92, 67)
        Me.optVencimento.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.spinQtdParcelas)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(98, 91)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Qtd.Parcelas"
        '
        'spinQtdParcelas
        '
        Me.spinQtdParcelas.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinQtdParcelas.Location = New System.Drawing.Point(6, 37)
        Me.spinQtdParcelas.Name = "spinQtdParcelas"
        Me.spinQtdParcelas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinQtdParcelas.Properties.Appearance.Options.UseFont = True
        Me.spinQtdParcelas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinQtdParcelas.Properties.DisplayFormat.FormatString = "n0"
        Me.spinQtdParcelas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdParcelas.Properties.EditFormat.FormatString = "n0"
        Me.spinQtdParcelas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdParcelas.Properties.MaskSettings.Set("mask", "n0")
        Me.spinQtdParcelas.Properties.MaxLength = 2
        Me.spinQtdParcelas.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spinQtdParcelas.Size = New System.Drawing.Size(86, 38)
        Me.spinQtdParcelas.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Location = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.GroupControl4.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl4.Controls.Add(Me.PanelControl15)
        Me.GroupControl4.Controls.Add(Me.GroupControl40)
        Me.GroupControl4.Controls.Add(Me.PanelControl5)
        Me.GroupControl4.Controls.Add(Me.fraFGA)
        Me.GroupControl4.Controls.Add(Me.PanelControl16)
        Me.GroupControl4.Controls.Add(Me.PanelControl21)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(534, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(444, 661)
        Me.GroupControl4.TabIndex = 14
        Me.GroupControl4.Text = "Comissões"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 320)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(440, 339)
        Me.XtraTabControl1.TabIndex = 16
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(438, 299)
        Me.XtraTabPage1.Text = "Parcelas de Comissão"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ComparcelasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(438, 299)
        Me.GridControl1.TabIndex = 25
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ComparcelasBindingSource
        '
        Me.ComparcelasBindingSource.DataMember = "com_parcelas"
        Me.ComparcelasBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela, Me.coldtprevista, Me.colvlprevisto, Me.coldtrecebe, Me.colvlrecebe, Me.colcod_status})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colnparcela
        '
        Me.colnparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colnparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnparcela.AppearanceHeader.Options.UseFont = True
        Me.colnparcela.AppearanceHeader.Options.UseForeColor = True
        Me.colnparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colnparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnparcela.Caption = "N°"
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.OptionsColumn.AllowEdit = False
        Me.colnparcela.OptionsColumn.AllowFocus = False
        Me.colnparcela.OptionsFilter.AllowAutoFilter = False
        Me.colnparcela.OptionsFilter.AllowFilter = False
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 0
        Me.colnparcela.Width = 29
        '
        'coldtprevista
        '
        Me.coldtprevista.AppearanceCell.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtprevista.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtprevista.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtprevista.AppearanceHeader.Options.UseFont = True
        Me.coldtprevista.AppearanceHeader.Options.UseForeColor = True
        Me.coldtprevista.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtprevista.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtprevista.Caption = "Data Prevista"
        Me.coldtprevista.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldtprevista.DisplayFormat.FormatString = "d"
        Me.coldtprevista.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtprevista.FieldName = "dtprevista"
        Me.coldtprevista.Name = "coldtprevista"
        Me.coldtprevista.OptionsFilter.AllowAutoFilter = False
        Me.coldtprevista.OptionsFilter.AllowFilter = False
        Me.coldtprevista.Visible = True
        Me.coldtprevista.VisibleIndex = 1
        Me.coldtprevista.Width = 79
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, SerializableAppearanceObject4, SerializableAppearanceObject5, SerializableAppearanceObject6, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'colvlprevisto
        '
        Me.colvlprevisto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlprevisto.AppearanceHeader.Options.UseFont = True
        Me.colvlprevisto.AppearanceHeader.Options.UseForeColor = True
        Me.colvlprevisto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlprevisto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlprevisto.Caption = "Valor Previsto"
        Me.colvlprevisto.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvlprevisto.DisplayFormat.FormatString = "n2"
        Me.colvlprevisto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlprevisto.FieldName = "vlprevisto"
        Me.colvlprevisto.Name = "colvlprevisto"
        Me.colvlprevisto.OptionsColumn.AllowEdit = False
        Me.colvlprevisto.OptionsColumn.AllowFocus = False
        Me.colvlprevisto.OptionsFilter.AllowAutoFilter = False
        Me.colvlprevisto.OptionsFilter.AllowFilter = False
        Me.colvlprevisto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlprevisto", "{0:n2}")})
        Me.colvlprevisto.Visible = True
        Me.colvlprevisto.VisibleIndex = 2
        Me.colvlprevisto.Width = 79
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, SerializableAppearanceObject8, SerializableAppearanceObject9, SerializableAppearanceObject10, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n3"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'coldtrecebe
        '
        Me.coldtrecebe.AppearanceCell.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebe.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtrecebe.AppearanceHeader.Options.UseFont = True
        Me.coldtrecebe.AppearanceHeader.Options.UseForeColor = True
        Me.coldtrecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtrecebe.Caption = "Data Recebimento"
        Me.coldtrecebe.DisplayFormat.FormatString = "d"
        Me.coldtrecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtrecebe.FieldName = "dtrecebe"
        Me.coldtrecebe.Name = "coldtrecebe"
        Me.coldtrecebe.OptionsColumn.AllowEdit = False
        Me.coldtrecebe.OptionsColumn.AllowFocus = False
        Me.coldtrecebe.OptionsFilter.AllowAutoFilter = False
        Me.coldtrecebe.OptionsFilter.AllowFilter = False
        Me.coldtrecebe.Visible = True
        Me.coldtrecebe.VisibleIndex = 3
        Me.coldtrecebe.Width = 90
        '
        'colvlrecebe
        '
        Me.colvlrecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebe.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlrecebe.AppearanceHeader.Options.UseFont = True
        Me.colvlrecebe.AppearanceHeader.Options.UseForeColor = True
        Me.colvlrecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlrecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlrecebe.Caption = "Valor Recebido"
        Me.colvlrecebe.DisplayFormat.FormatString = "n2"
        Me.colvlrecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlrecebe.FieldName = "vlrecebe"
        Me.colvlrecebe.Name = "colvlrecebe"
        Me.colvlrecebe.OptionsColumn.AllowEdit = False
        Me.colvlrecebe.OptionsColumn.AllowFocus = False
        Me.colvlrecebe.OptionsFilter.AllowAutoFilter = False
        Me.colvlrecebe.OptionsFilter.AllowFilter = False
        Me.colvlrecebe.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlrecebe", "{0:n2}")})
        Me.colvlrecebe.Visible = True
        Me.colvlrecebe.VisibleIndex = 4
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.AllowAutoFilter = False
        Me.colcod_status.OptionsFilter.AllowFilter = False
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 5
        Me.colcod_status.Width = 64
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ComstatusBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'ComstatusBindingSource
        '
        Me.ComstatusBindingSource.DataMember = "com_status"
        Me.ComstatusBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl5)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl14)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(438, 299)
        Me.XtraTabPage2.Text = "Rateio Produtores"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.ComrateioBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemCalcEdit2})
        Me.GridControl5.Size = New System.Drawing.Size(438, 238)
        Me.GridControl5.TabIndex = 26
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'ComrateioBindingSource
        '
        Me.ComrateioBindingSource.DataMember = "com_rateio"
        Me.ComrateioBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'GridView5
        '
        Me.GridView5.ColumnPanelRowHeight = 40
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colpor, Me.colval})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsDetail.EnableMasterViewMode = False
        Me.GridView5.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView5.OptionsView.ShowDetailButtons = False
        Me.GridView5.OptionsView.ShowFooter = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Produtor"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn1.FieldName = "cod_produtor"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 205
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codprod"
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colpor
        '
        Me.colpor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colpor.AppearanceHeader.Options.UseFont = True
        Me.colpor.AppearanceHeader.Options.UseForeColor = True
        Me.colpor.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor.Caption = "%"
        Me.colpor.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor.DisplayFormat.FormatString = "n2"
        Me.colpor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpor.FieldName = "rateio"
        Me.colpor.Name = "colpor"
        Me.colpor.OptionsColumn.AllowMove = False
        Me.colpor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor.OptionsFilter.AllowAutoFilter = False
        Me.colpor.OptionsFilter.AllowFilter = False
        Me.colpor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "rateio", "{0:n2}")})
        Me.colpor.Visible = True
        Me.colpor.VisibleIndex = 1
        Me.colpor.Width = 107
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject11, SerializableAppearanceObject12, SerializableAppearanceObject13, SerializableAppearanceObject14, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.EditFormat.FormatString = "n3"
        Me.RepositoryItemCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'colval
        '
        Me.colval.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colval.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colval.AppearanceHeader.Options.UseFont = True
        Me.colval.AppearanceHeader.Options.UseForeColor = True
        Me.colval.AppearanceHeader.Options.UseTextOptions = True
        Me.colval.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colval.Caption = "Valor"
        Me.colval.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colval.DisplayFormat.FormatString = "n2"
        Me.colval.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colval.FieldName = "vlprevisto"
        Me.colval.Name = "colval"
        Me.colval.OptionsColumn.AllowMove = False
        Me.colval.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colval.OptionsFilter.AllowAutoFilter = False
        Me.colval.OptionsFilter.AllowFilter = False
        Me.colval.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlprevisto", "{0:n2}")})
        Me.colval.Visible = True
        Me.colval.VisibleIndex = 2
        Me.colval.Width = 104
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.SimpleButton3)
        Me.PanelControl14.Controls.Add(Me.SimpleButton2)
        Me.PanelControl14.Controls.Add(Me.SimpleButton1)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl14.Location = New System.Drawing.Point(0, 238)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(438, 61)
        Me.PanelControl14.TabIndex = 27
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(110, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(54, 57)
        Me.SimpleButton3.TabIndex = 77
        Me.SimpleButton3.Text = "Rateio"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(56, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(54, 57)
        Me.SimpleButton2.TabIndex = 76
        Me.SimpleButton2.Text = "Excluir"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(54, 57)
        Me.SimpleButton1.TabIndex = 75
        Me.SimpleButton1.Text = "Incluir"
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.cmdCalcular)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl15.Location = New System.Drawing.Point(2, 278)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(440, 42)
        Me.PanelControl15.TabIndex = 75
        '
        'cmdCalcular
        '
        Me.cmdCalcular.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.Appearance.Options.UseFont = True
        Me.cmdCalcular.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdCalcular.ImageOptions.SvgImage = CType(resources.GetObject("cmdCalcular.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCalcular.Location = New System.Drawing.Point(2, 2)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.Size = New System.Drawing.Size(109, 38)
        Me.cmdCalcular.TabIndex = 76
        Me.cmdCalcular.Text = "Calcular"
        '
        'GroupControl40
        '
        Me.GroupControl40.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl40.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl40.AppearanceCaption.Options.UseFont = True
        Me.GroupControl40.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl40.Controls.Add(Me.txtObs)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl40.Location = New System.Drawing.Point(2, 230)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(440, 48)
        Me.GroupControl40.TabIndex = 70
        Me.GroupControl40.Text = "Observações"
        '
        'txtObs
        '
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.EditValue = ""
        Me.txtObs.EnterMoveNextControl = True
        Me.txtObs.Location = New System.Drawing.Point(2, 22)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.Properties.MaxLength = 20
        Me.txtObs.Size = New System.Drawing.Size(436, 24)
        Me.txtObs.TabIndex = 6
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl21)
        Me.PanelControl5.Controls.Add(Me.GroupControl3)
        Me.PanelControl5.Controls.Add(Me.GroupControl39)
        Me.PanelControl5.Controls.Add(Me.GroupControl38)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 178)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(440, 52)
        Me.PanelControl5.TabIndex = 69
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl21.Controls.Add(Me.lblConfiguracao)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(329, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl21.TabIndex = 73
        Me.GroupControl21.Text = "Configuração"
        '
        'lblConfiguracao
        '
        Me.lblConfiguracao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfiguracao.Appearance.Options.UseFont = True
        Me.lblConfiguracao.Appearance.Options.UseTextOptions = True
        Me.lblConfiguracao.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblConfiguracao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblConfiguracao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblConfiguracao.Location = New System.Drawing.Point(2, 22)
        Me.lblConfiguracao.Name = "lblConfiguracao"
        Me.lblConfiguracao.Size = New System.Drawing.Size(105, 24)
        Me.lblConfiguracao.TabIndex = 0
        Me.lblConfiguracao.Text = "lblConfiguracao"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.dtProducao)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(220, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl3.TabIndex = 73
        Me.GroupControl3.Text = "Data Produção"
        '
        'dtProducao
        '
        Me.dtProducao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtProducao.EditValue = Nothing
        Me.dtProducao.EnterMoveNextControl = True
        Me.dtProducao.Location = New System.Drawing.Point(2, 22)
        Me.dtProducao.Name = "dtProducao"
        Me.dtProducao.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtProducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtProducao.Properties.Appearance.Options.UseFont = True
        Me.dtProducao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtProducao.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtProducao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtProducao.Size = New System.Drawing.Size(105, 24)
        Me.dtProducao.TabIndex = 74
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl39.Controls.Add(Me.spinQtdParcelasComissao)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(111, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl39.TabIndex = 71
        Me.GroupControl39.Text = "Qtd.Parcelas"
        '
        'spinQtdParcelasComissao
        '
        Me.spinQtdParcelasComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinQtdParcelasComissao.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinQtdParcelasComissao.EnterMoveNextControl = True
        Me.spinQtdParcelasComissao.Location = New System.Drawing.Point(2, 22)
        Me.spinQtdParcelasComissao.Name = "spinQtdParcelasComissao"
    End Sub
End Class
