Partial Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInicial))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GroupBoxButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GroupBoxButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        cmdAgendaSemana.Appearance.Options.UseFont = True
        cmdAgendaSemana.Dock = System.Windows.Forms.DockStyle.Right
        cmdAgendaSemana.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        cmdAgendaSemana.ImageOptions.SvgImage = CType(resources.GetObject("cmdAgendaSemana.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdAgendaSemana.Location = New System.Drawing.Point(362, 2)
        cmdAgendaSemana.Name = "cmdAgendaSemana"
        cmdAgendaSemana.Size = New System.Drawing.Size(61, 52)
        cmdAgendaSemana.TabIndex = 2
        cmdAgendaMes.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdAgendaMes.Appearance.Options.UseFont = True
        cmdAgendaMes.Dock = System.Windows.Forms.DockStyle.Right
        cmdAgendaMes.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        cmdAgendaMes.ImageOptions.SvgImage = CType(resources.GetObject("cmdAgendaMes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdAgendaMes.Location = New System.Drawing.Point(423, 2)
        cmdAgendaMes.Name = "cmdAgendaMes"
        cmdAgendaMes.Size = New System.Drawing.Size(62, 52)
        cmdAgendaMes.TabIndex = 3
        panelClientes.Controls.Add(GridControl1)
        panelClientes.Controls.Add(fraBuscaCliente)
        panelClientes.Controls.Add(fraTipoCliente)
        panelClientes.Controls.Add(PanelControl6)
        panelClientes.Controls.Add(frameBackup)
        panelClientes.Controls.Add(frameChamados)
        panelClientes.Dock = System.Windows.Forms.DockStyle.Fill
        panelClientes.Location = New System.Drawing.Point(0, 0)
        panelClientes.Name = "panelClientes"
        panelClientes.Size = New System.Drawing.Size(471, 415)
        panelClientes.TabIndex = 2
        panelClientes.Visible = False
        '
        'GridControl1
        '
        GridControl1.DataSource = ClientesBindingSource
        GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridControl1.Location = New System.Drawing.Point(2, 157)
        GridControl1.MainView = GridView1
        GridControl1.Name = "GridControl1"
        GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemLookUpEdit1, RepositoryItemMemoEdit1, RepositoryItemLookUpEdit2})
        GridControl1.Size = New System.Drawing.Size(467, 215)
        GridControl1.TabIndex = 1
        GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView1})
        '
        'ClientesBindingSource
        '
        ClientesBindingSource.DataMember = "clientes"
        ClientesBindingSource.DataSource = DsCliente
        '
        'GridView1
        '
        GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        GridView1.Appearance.GroupRow.Options.UseBackColor = True
        GridView1.Appearance.GroupRow.Options.UseFont = True
        GridView1.Appearance.GroupRow.Options.UseForeColor = True
        GridView1.ColumnPanelRowHeight = 35
        GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colnome, GridColumn1, GridColumn2, GridColumn3})
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Gray
        FormatConditionRuleExpression1.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[codtipo] <> 1 And [codstatus] = 2"
        GridFormatRule1.Column = GridColumn1
        GridFormatRule1.ColumnApplyTo = colnome
        GridFormatRule1.Name = "Format2"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 2
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = GridColumn2
        GridFormatRule2.ColumnApplyTo = colnome
        GridFormatRule2.Name = "Format1"
        GridFormatRule2.Rule = FormatConditionRuleValue1
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.NotEqual
        FormatConditionRuleValue2.Value1 = 1
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = GridColumn1
        GridFormatRule3.ColumnApplyTo = colnome
        GridFormatRule3.Name = "Format0"
        GridFormatRule3.Rule = FormatConditionRuleValue2
        GridView1.FormatRules.Add(GridFormatRule1)
        GridView1.FormatRules.Add(GridFormatRule2)
        GridView1.FormatRules.Add(GridFormatRule3)
        GridView1.GridControl = GridControl1
        GridView1.GroupRowHeight = 25
        GridView1.Name = "GridView1"
        GridView1.OptionsCustomization.AllowRowSizing = True
        GridView1.OptionsDetail.EnableMasterViewMode = False
        GridView1.OptionsView.RowAutoHeight = True
        GridView1.OptionsView.ShowDetailButtons = False
        GridView1.OptionsView.ShowFooter = True
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.RowHeight = 28
        GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colnome, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn3
        '
        GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridColumn3.AppearanceCell.Options.UseFont = True
        GridColumn3.AppearanceCell.Options.UseTextOptions = True
        GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridColumn3.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        GridColumn3.AppearanceHeader.Options.UseFont = True
        GridColumn3.AppearanceHeader.Options.UseForeColor = True
        GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GridColumn3.Caption = "Código"
        GridColumn3.FieldName = "codigocliente"
        GridColumn3.Name = "GridColumn3"
        GridColumn3.OptionsColumn.AllowEdit = False
        GridColumn3.OptionsColumn.AllowFocus = False
        '
        'fraBuscaCliente
        '
        fraBuscaCliente.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraBuscaCliente.AppearanceCaption.Options.UseFont = True
        fraBuscaCliente.Controls.Add(ButtonEdit1)
        fraBuscaCliente.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Todos", True, GroupBoxButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        fraBuscaCliente.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        fraBuscaCliente.Dock = System.Windows.Forms.DockStyle.Top
        fraBuscaCliente.Location = New System.Drawing.Point(2, 102)
        fraBuscaCliente.Name = "fraBuscaCliente"
        fraBuscaCliente.Size = New System.Drawing.Size(467, 55)
        fraBuscaCliente.TabIndex = 7
        fraBuscaCliente.Text = "Buscar Cliente"
        '
        'ButtonEdit1
        '
        ButtonEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ButtonEdit1.EditValue = ""
        ButtonEdit1.Location = New System.Drawing.Point(5, 23)
        ButtonEdit1.Name = "ButtonEdit1"
        ButtonEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonEdit1.Properties.Appearance.Options.UseFont = True
        ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "Busca Parte do Nome", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        ButtonEdit1.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        ButtonEdit1.Properties.CharacterCasing = CharacterCasing.Upper
        ButtonEdit1.Properties.MaxLength = 60
        ButtonEdit1.Size = New System.Drawing.Size(457, 28)
        ButtonEdit1.TabIndex = 0
        '
        'fraTipoCliente
        '
        fraTipoCliente.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraTipoCliente.AppearanceCaption.Options.UseFont = True
        fraTipoCliente.Controls.Add(CheckedComboBoxEdit1)
        fraTipoCliente.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Salvar", True, GroupBoxButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        fraTipoCliente.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        fraTipoCliente.Dock = System.Windows.Forms.DockStyle.Top
        fraTipoCliente.Location = New System.Drawing.Point(2, 52)
        fraTipoCliente.Name = "fraTipoCliente"
        fraTipoCliente.Size = New System.Drawing.Size(467, 50)
        fraTipoCliente.TabIndex = 11
        fraTipoCliente.Text = "Tipo de Cliente"
        '
        'CheckedComboBoxEdit1
        '
        CheckedComboBoxEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckedComboBoxEdit1.EditValue = ""
        CheckedComboBoxEdit1.Location = New System.Drawing.Point(5, 24)
        CheckedComboBoxEdit1.Name = "CheckedComboBoxEdit1"
        CheckedComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckedComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        CheckedComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CheckedComboBoxEdit1.Properties.DropDownRows = 10
        CheckedComboBoxEdit1.Size = New System.Drawing.Size(457, 22)
        CheckedComboBoxEdit1.TabIndex = 10
        '
        'PanelControl6
        '
        PanelControl6.Controls.Add(SimpleButton4)
        PanelControl6.Controls.Add(SimpleButton35)
        PanelControl6.Controls.Add(cmdSalvarLayout)
        PanelControl6.Controls.Add(cmdExcluirLayout)
        PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        PanelControl6.Location = New System.Drawing.Point(2, 372)
        PanelControl6.Name = "PanelControl6"
        PanelControl6.Size = New System.Drawing.Size(467, 41)
        PanelControl6.TabIndex = 2
        '
        'SimpleButton4
        '
        SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        SimpleButton4.ImageOptions.Image = My.Resources.Resources.zap
        SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        SimpleButton4.Location = New System.Drawing.Point(39, 2)
        SimpleButton4.Name = "SimpleButton4"
        SimpleButton4.Size = New System.Drawing.Size(37, 37)
        SimpleButton4.TabIndex = 3
        '
        'SimpleButton35
        '
        SimpleButton35.Dock = System.Windows.Forms.DockStyle.Left
        SimpleButton35.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        SimpleButton35.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton35.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton35.Location = New System.Drawing.Point(2, 2)
        SimpleButton35.Name = "SimpleButton35"
        SimpleButton35.Size = New System.Drawing.Size(37, 37)
        SimpleButton35.TabIndex = 2
        '
        'cmdSalvarLayout
        '
        cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Right
        cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdSalvarLayout.Location = New System.Drawing.Point(391, 2)
        cmdSalvarLayout.Name = "cmdSalvarLayout"
        cmdSalvarLayout.Size = New System.Drawing.Size(37, 37)
        cmdSalvarLayout.TabIndex = 0
        '
        'cmdExcluirLayout
        '
        cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdExcluirLayout.Location = New System.Drawing.Point(428, 2)
        cmdExcluirLayout.Name = "cmdExcluirLayout"
        cmdExcluirLayout.Size = New System.Drawing.Size(37, 37)
        cmdExcluirLayout.TabIndex = 1
        '
        'PanelControl10
        '
        PanelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        PanelControl10.Appearance.Options.UseBackColor = True
        PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl10.Controls.Add(PanelControl11)
        PanelControl10.Controls.Add(panelLogo)
        PanelControl10.Dock = System.Windows.Forms.DockStyle.Bottom
        PanelControl10.Location = New System.Drawing.Point(0, 621)
        PanelControl10.Name = "PanelControl10"
        PanelControl10.Size = New System.Drawing.Size(998, 49)
        PanelControl10.TabIndex = 3
        '
        'PanelControl11
        '
        PanelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        PanelControl11.Appearance.Options.UseBackColor = True
        PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl11.Controls.Add(lblConexao)
        PanelControl11.Controls.Add(lblUsuario)
        PanelControl11.Dock = System.Windows.Forms.DockStyle.Right
        PanelControl11.Location = New System.Drawing.Point(509, 0)
        PanelControl11.Name = "PanelControl11"
        PanelControl11.Size = New System.Drawing.Size(489, 49)
        PanelControl11.TabIndex = 13
        '
        'lblConexao
        '
        lblConexao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblConexao.Appearance.ForeColor = System.Drawing.Color.Black
        lblConexao.Appearance.Options.UseFont = True
        lblConexao.Appearance.Options.UseForeColor = True
        lblConexao.Appearance.Options.UseTextOptions = True
        lblConexao.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lblConexao.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        lblConexao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblConexao.Dock = System.Windows.Forms.DockStyle.Top
        lblConexao.Location = New System.Drawing.Point(0, 25)
        lblConexao.Name = "lblConexao"
        lblConexao.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        lblConexao.Size = New System.Drawing.Size(489, 22)
        lblConexao.TabIndex = 9
        '
        'lblUsuario
        '
        lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUsuario.Appearance.ForeColor = System.Drawing.Color.Black
        lblUsuario.Appearance.Options.UseFont = True
        lblUsuario.Appearance.Options.UseForeColor = True
        lblUsuario.Appearance.Options.UseTextOptions = True
        lblUsuario.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lblUsuario.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        lblUsuario.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblUsuario.Dock = System.Windows.Forms.DockStyle.Top
        lblUsuario.Location = New System.Drawing.Point(0, 0)
        lblUsuario.Name = "lblUsuario"
        lblUsuario.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        lblUsuario.Size = New System.Drawing.Size(489, 25)
        lblUsuario.TabIndex = 8
        '
        'panelLogo
        '
        panelLogo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        panelLogo.Appearance.BackColor = System.Drawing.Color.Transparent
        panelLogo.Appearance.Options.UseBackColor = True
        panelLogo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        panelLogo.Controls.Add(PictureEdit2)
        panelLogo.Controls.Add(lblVersao)
        panelLogo.Location = New System.Drawing.Point(6, 7)
        panelLogo.Name = "panelLogo"
        panelLogo.Size = New System.Drawing.Size(385, 36)
        panelLogo.TabIndex = 12
        '
        'PictureEdit2
        '
        PictureEdit2.Cursor = System.Windows.Forms.Cursors.Default
        PictureEdit2.EditValue = My.Resources.Resources.LogoSyteLio
        PictureEdit2.Location = New System.Drawing.Point(0, 0)
        PictureEdit2.Name = "PictureEdit2"
        PictureEdit2.Properties.AllowFocused = False
        PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PictureEdit2.Properties.ShowMenu = False
        PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        PictureEdit2.Size = New System.Drawing.Size(161, 36)
        PictureEdit2.TabIndex = 12
        '
        'lblVersao
        '
        lblVersao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblVersao.Appearance.ForeColor = System.Drawing.Color.Black
        lblVersao.Appearance.Options.UseFont = True
        lblVersao.Appearance.Options.UseForeColor = True
        lblVersao.Appearance.Options.UseTextOptions = True
        lblVersao.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        lblVersao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblVersao.Location = New System.Drawing.Point(161, 7)
        lblVersao.Name = "lblVersao"
        lblVersao.Size = New System.Drawing.Size(221, 26)
        lblVersao.TabIndex = 11
        '
        'parametrosBindingSource
        '
        parametrosBindingSource.DataMember = "parametros"
        parametrosBindingSource.DataSource = DsLocal
        '
        'DsLocal
        '
        DsLocal.DataSetName = "dsLocal"
        DsLocal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimerChamados
        '
        TimerChamados.Enabled = True
        TimerChamados.Interval = 300000
        '
        'ribGeral
        '
        ribGeral.AutoSaveLayoutToXmlPath = ""
        ribGeral.ExpandCollapseItem.Id = 0
        ribGeral.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ribGeral.Items.AddRange(New DevExpress.XtraBars.BarItem() {ribGeral.ExpandCollapseItem, cmdLogout, BarButtonItem2, BarButtonItem1, BarButtonItem3, BarButtonItem4, BarButtonItem5, BarButtonItem6, BarSubItem1, BarButtonItem7, BarButtonItem8, BarButtonItem9, BarSubItem2, BarButtonItem10, BarButtonItem11, BarButtonItem12, BarButtonItem13, BarButtonItem14, BarSubItem3, BarButtonItem15, BarButtonItem16, BarSubItem4, BarButtonItem17, BarButtonItem18, BarSubItem5, BarButtonItem19, BarButtonItem20, BarButtonItem21, BarButtonItem22, BarButtonItem23, BarButtonItem24, BarButtonItem25, BarButtonItem26, BarButtonItem27, BarButtonItem28, BarButtonItem29, BarSubItem6, BarButtonItem30, BarButtonItem31, BarButtonItem32, cmdAgenda, BarButtonItem33, BarButtonItem34, BarSubItem7, BarButtonItem35, BarButtonItem36, BarButtonItem37, BarButtonItem38, BarButtonItem39, BarButtonItem40, BarButtonItem41, BarButtonItem42, BarButtonItem43, BarButtonItem44, BarSubItem8, BarButtonItem45, BarButtonItem46, BarButtonItem47, BarButtonItem48, BarButtonItem49, BarSubItem9, BarButtonItem50, BarButtonItem51, BarButtonItem52, BarButtonItem53, BarButtonItem54, BarButtonItem55, BarButtonItem56, BarButtonItem57, BarSubItem10, BarButtonItem58, BarButtonItem59, BarButtonItem60, BarButtonItem61, BarButtonItem62, BarButtonItem63, BarButtonItem64, BarSubItem11, BarSubItem12, BarButtonItem65, BarButtonItem66, BarButtonItem67, BarButtonItem68, BarButtonItem69, BarButtonItem70, BarButtonItem71, BarSubItem13, BarButtonItem72, BarButtonItem73, BarButtonItem74, BarButtonItem75, BarButtonItem76, BarSubItem14, BarButtonItem77, BarButtonItem78, BarButtonItem79, BarButtonItem80, BarButtonItem81, BarButtonItem82, BarButtonItem83, BarSubItem15, BarButtonItem84, BarButtonItem85, BarButtonItem86, BarButtonItem87, BarButtonItem88, BarSubItem16, BarButtonItem89, BarButtonItem90, BarButtonItem91, BarSubItem17, BarButtonItem92, BarButtonItem93, BarButtonItem94, BarButtonItem95, BarButtonItem96, BarButtonItem97, BarButtonItem98, BarButtonItem99, BarButtonItem100, BarButtonItem101, BarButtonItem102, BarButtonItem103, BarButtonItem104, BarButtonItem105, BarButtonItem106, BarButtonItem107, BarSubItem18, BarStaticItem1, BarSubItem19, BarSubItem20, BarSubItem21, BarSubItem22, BarButtonItem108, BarButtonItem109, BarButtonItem110, BarButtonItem111, BarButtonItem112, BarButtonItem113, BarButtonItem114, BarButtonItem115, BarButtonItem116, BarButtonItem117, BarButtonItem118, BarButtonItem119, BarButtonItem120, BarButtonItem121, BarButtonItem122, BarButtonItem123, BarButtonItem124, BarButtonItem125, BarButtonItem126, BarButtonItem127, BarButtonItem128, BarButtonItem129, BarButtonItem130, BarButtonItem131, BarButtonItem132, BarButtonItem133, BarButtonItem134, BarButtonItem135, BarButtonItem136, BarButtonItem137, BarButtonItem138, BarButtonItem139, BarButtonItem140, BarButtonItem141, BarButtonItem142, BarButtonItem143, BarButtonItem144, BarButtonItem145, BarButtonItem146, BarSubItem24, BarButtonItem147, BarButtonItem148, BarButtonItem149, BarButtonItem150, BarButtonItem151, BarButtonItem152, BarButtonItem153, BarButtonItem154, BarButtonItem155, BarButtonItem156, BarSubItem25, BarButtonItem157, BarButtonItem158, BarSubItem26, BarButtonItem159, BarButtonItem160, BarSubItem27, BarButtonItem161, BarButtonItem162, BarButtonItem163, BarButtonItem164, BarButtonItem165, BarButtonItem166, BarButtonItem167, BarButtonItem168, BarButtonItem169, BarButtonItem170, BarButtonItem171, BarSubItem28, BarButtonItem172, BarButtonItem173, ribP01, ribP02, ribP03, ribP04, ribP05, ribP06, ribP07, ribP08, ribP09, ribP10, ribP11, ribP12, ribP13, ribP14, ribP15, ribImagemPadrao, cmdSalvarLayoutBarra, BarSubItem29, cmdSalvarLayoutRibbon, cmdExcluirLayoutRibbon})
        ribGeral.Location = New System.Drawing.Point(0, 0)
        ribGeral.MaxItemId = 224
        ribGeral.Name = "ribGeral"
        ribGeral.PageHeaderItemLinks.Add(BarButtonItem1)
        ribGeral.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {ribPersonalizado, ribPrincipal, RibbonPage1, RibbonPage2, RibbonPage3, RibbonPage4, RibbonPage5})
        ribGeral.QuickToolbarItemLinks.Add(cmdLogout)
        ribGeral.QuickToolbarItemLinks.Add(cmdAgenda)
        ribGeral.QuickToolbarItemLinks.Add(BarButtonItem2)
        ribGeral.SearchItemPosition = DevExpress.XtraBars.Ribbon.SearchItemPosition.BottomRightPanel
        ribGeral.Size = New System.Drawing.Size(998, 174)
        '
        'cmdLogout
        '
        cmdLogout.Caption = "Logout"
        cmdLogout.Id = 1
        cmdLogout.ImageOptions.SvgImage = CType(resources.GetObject("cmdLogout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdLogout.Name = "cmdLogout"
        cmdLogout.Tag = "EXIBIR"
        '
        'BarButtonItem2
        '
        BarButtonItem2.Caption = "Fechar/Sair"
        BarButtonItem2.Id = 2
        BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem2.Name = "BarButtonItem2"
        BarButtonItem2.Tag = "EXIBIR"
        '
        'BarButtonItem1
        '
        BarButtonItem1.Caption = "Fechar/Sair"
        BarButtonItem1.Id = 3
        BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem1.Name = "BarButtonItem1"
        BarButtonItem1.Tag = "EXIBIR"
        '
        'BarButtonItem3
        '
        BarButtonItem3.Caption = "Suporte"
        BarButtonItem3.Id = 4
        BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem3.Name = "BarButtonItem3"
        BarButtonItem3.Tag = "EXIBIR"
        '
        'BarButtonItem4
        '
        BarButtonItem4.Caption = "Cadastro do Cliente"
        BarButtonItem4.Id = 5
        BarButtonItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem4.Name = "BarButtonItem4"
        BarButtonItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem4.Tag = "100100"
        '
        'BarButtonItem5
        '
        BarButtonItem5.Caption = "Seguros do Cliente"
        BarButtonItem5.Id = 6
        BarButtonItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem5.Name = "BarButtonItem5"
        BarButtonItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem5.Tag = "100110"
        '
        'BarButtonItem6
        '
        BarButtonItem6.Caption = "Arquivo Digital"
        BarButtonItem6.Id = 7
        BarButtonItem6.Name = "BarButtonItem6"
        BarButtonItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem1
        '
        BarSubItem1.Caption = "Arquivo Digital"
        BarSubItem1.Id = 8
        BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem8)})
        BarSubItem1.Name = "BarSubItem1"
        BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarSubItem1.Tag = "EXIBIR"
        '
        'BarButtonItem7
        '
        BarButtonItem7.Caption = "Pessoal"
        BarButtonItem7.Id = 9
        BarButtonItem7.Name = "BarButtonItem7"
        BarButtonItem7.Tag = "100120"
        '
        'BarButtonItem8
        '
        BarButtonItem8.Caption = "Geral"
        BarButtonItem8.Id = 10
        BarButtonItem8.Name = "BarButtonItem8"
        BarButtonItem8.Tag = "100220"
        '
        'BarButtonItem9
        '
        BarButtonItem9.Caption = "BarButtonItem9"
        BarButtonItem9.Id = 11
        BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarSubItem2
        '
        BarSubItem2.Caption = "Opções Cadastro"
        BarSubItem2.Id = 12
        BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem11), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem12), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem13), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem14)})
        BarSubItem2.Name = "BarSubItem2"
        BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarSubItem2.Tag = "EXIBIR"
        '
        'BarButtonItem10
        '
        BarButtonItem10.Caption = "Ver Cadastro"
        BarButtonItem10.Id = 13
        BarButtonItem10.Name = "BarButtonItem10"
        BarButtonItem10.Tag = "100130"
        '
        'BarButtonItem11
        '
        BarButtonItem11.Caption = "Campos Extras"
        BarButtonItem11.Id = 14
        BarButtonItem11.Name = "BarButtonItem11"
        BarButtonItem11.Tag = "100200"
        '
        'BarButtonItem12
        '
        BarButtonItem12.Caption = "Excluir Cliente"
        BarButtonItem12.Id = 15
        BarButtonItem12.Name = "BarButtonItem12"
        BarButtonItem12.Tag = "100230"
        '
        'BarButtonItem13
        '
        BarButtonItem13.Caption = "Data do Cadastro"
        BarButtonItem13.Id = 16
        BarButtonItem13.Name = "BarButtonItem13"
        BarButtonItem13.Tag = "100238"
        '
        'BarButtonItem14
        '
        BarButtonItem14.Caption = "Duplicar Cliente"
        BarButtonItem14.Id = 17
        BarButtonItem14.Name = "BarButtonItem14"
        BarButtonItem14.Tag = "100239"
        '
        'BarSubItem3
        '
        BarSubItem3.Caption = "Chamados Cliente"
        BarSubItem3.Id = 18
        BarSubItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem15), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem16)})
        BarSubItem3.Name = "BarSubItem3"
        BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarSubItem3.Tag = "EXIBIR"
        '
        'BarButtonItem15
        '
        BarButtonItem15.Caption = "Chamados do Cliente"
        BarButtonItem15.Id = 19
        BarButtonItem15.Name = "BarButtonItem15"
        BarButtonItem15.Tag = "100150"
        '
        'BarButtonItem16
        '
        BarButtonItem16.Caption = "Incluir Chamado"
        BarButtonItem16.Id = 20
        BarButtonItem16.Name = "BarButtonItem16"
        BarButtonItem16.Tag = "100160"
        '
        'BarSubItem4
        '
        BarSubItem4.Caption = "Impressão"
        BarSubItem4.Id = 21
        BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem17), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem18)})
        BarSubItem4.Name = "BarSubItem4"
        BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarSubItem4.Tag = "EXIBIR"
        '
        'BarButtonItem17
        '
        BarButtonItem17.Caption = "Envelope"
        BarButtonItem17.Id = 22
        BarButtonItem17.Name = "BarButtonItem17"
        BarButtonItem17.Tag = "100180"
        '
        'BarButtonItem18
        '
        BarButtonItem18.Caption = "Ficha Cadastral"
        BarButtonItem18.Id = 23
        BarButtonItem18.Name = "BarButtonItem18"
        BarButtonItem18.Tag = "100235"
        '
        'BarSubItem5
        '
        BarSubItem5.Caption = "Outras Opções"
        BarSubItem5.Id = 24
        BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem19), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem20), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem21), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem22)})
        BarSubItem5.Name = "BarSubItem5"
        BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarSubItem5.Tag = "EXIBIR"
        '
        'BarButtonItem19
        '
        BarButtonItem19.Caption = "Score do Cliente"
        BarButtonItem19.Id = 25
        BarButtonItem19.Name = "BarButtonItem19"
        BarButtonItem19.Tag = "100140"
        '
        'BarButtonItem20
        '
        BarButtonItem20.Caption = "Relações do Cliente"
        BarButtonItem20.Id = 26
        BarButtonItem20.Name = "BarButtonItem20"
        BarButtonItem20.Tag = "100170"
        '
        'BarButtonItem21
        '
        BarButtonItem21.Caption = "Verificar Vínculos"
        BarButtonItem21.Id = 27
        BarButtonItem21.Name = "BarButtonItem21"
        BarButtonItem21.Tag = "100237"
        '
        'BarButtonItem22
        '
        BarButtonItem22.Caption = "E-mails do Cliente"
        BarButtonItem22.Id = 28
        BarButtonItem22.Name = "BarButtonItem22"
        BarButtonItem22.Tag = "100190"
        '
        'BarButtonItem23
        '
        BarButtonItem23.Caption = "Sinistros Cliente"
        BarButtonItem23.Id = 29
        BarButtonItem23.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem23.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem23.Name = "BarButtonItem23"
        BarButtonItem23.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem23.Tag = "100210"
        '
        'BarButtonItem24
        '
        BarButtonItem24.Caption = "Novo  Cliente"
        BarButtonItem24.Id = 30
        BarButtonItem24.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem24.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem24.Name = "BarButtonItem24"
        BarButtonItem24.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem24.Tag = "100240"
        '
        'BarButtonItem25
        '
        BarButtonItem25.Caption = "Seguros a Vencer"
        BarButtonItem25.Id = 31
        BarButtonItem25.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem25.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem25.Name = "BarButtonItem25"
        BarButtonItem25.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem25.Tag = "100250"
        '
        'BarButtonItem26
        '
        BarButtonItem26.Caption = "Acompanhar Sinistro"
        BarButtonItem26.Id = 32
        BarButtonItem26.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem26.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem26.Name = "BarButtonItem26"
        BarButtonItem26.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem26.Tag = "100280"
        '
        'BarButtonItem27
        '
        BarButtonItem27.Caption = "Chamados"
        BarButtonItem27.Id = 33
        BarButtonItem27.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem27.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem27.Name = "BarButtonItem27"
        BarButtonItem27.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem27.Tag = "100270"
        '
        'BarButtonItem28
        '
        BarButtonItem28.Caption = "Prospecção"
        BarButtonItem28.Id = 34
        BarButtonItem28.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem28.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem28.Name = "BarButtonItem28"
        BarButtonItem28.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem28.Tag = "100260"
        '
        'BarButtonItem29
        '
        BarButtonItem29.Caption = "Digital Corretora"
        BarButtonItem29.Id = 35
        BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarSubItem6
        '
        BarSubItem6.Caption = "Outras Opções"
        BarSubItem6.Id = 36
        BarSubItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem30), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem31), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem32)})
        BarSubItem6.Name = "BarSubItem6"
        BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarSubItem6.Tag = "EXIBIR"
        '
        'BarButtonItem30
        '
        BarButtonItem30.Caption = "Digital Corretora"
        BarButtonItem30.Id = 37
        BarButtonItem30.Name = "BarButtonItem30"
        BarButtonItem30.Tag = "100290"
        '
        'BarButtonItem31
        '
        BarButtonItem31.Caption = "Agenda Telefônica"
        BarButtonItem31.Id = 38
        BarButtonItem31.Name = "BarButtonItem31"
        BarButtonItem31.Tag = "100300"
        '
        'BarButtonItem32
        '
        BarButtonItem32.Caption = "Cadastro de Funcionários"
        BarButtonItem32.Id = 39
        BarButtonItem32.Name = "BarButtonItem32"
        BarButtonItem32.Tag = "100310"
        '
        'cmdAgenda
        '
        cmdAgenda.Caption = "Agenda"
        cmdAgenda.Id = 40
        cmdAgenda.ImageOptions.SvgImage = CType(resources.GetObject("cmdAgenda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdAgenda.Name = "cmdAgenda"
        cmdAgenda.Tag = "EXIBIR"
        '
        'BarButtonItem33
        '
        BarButtonItem33.Caption = "Baixa Comissão"
        BarButtonItem33.Id = 41
        BarButtonItem33.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem33.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem33.Name = "BarButtonItem33"
        BarButtonItem33.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem33.Tag = "200100"
        '
        'BarButtonItem34
        '
        BarButtonItem34.Caption = "Comissão Extra"
        BarButtonItem34.Id = 42
        BarButtonItem34.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem34.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarButtonItem34.Name = "BarButtonItem34"
        BarButtonItem34.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        BarButtonItem34.Tag = "200110"
        '
        'BarSubItem7
        '
        BarSubItem7.Caption = "Produtores"
        BarSubItem7.Id = 43
        BarSubItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem36), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem37), New DevExpress.XtraBars.LinkPersistInfo(BarButtonItem38)})
        BarSubItem7.Name = "BarSubItem7"
    End Sub


End Class
