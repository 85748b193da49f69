Partial Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim FormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue7 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        '
        'GridView2
        '
        FormatRule1.Column = colcod_status
        FormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.DarkGreen
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "3"
        FormatRule1.Rule = FormatConditionRuleValue1
        FormatRule2.Column = colcod_status
        FormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "2"
        FormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = colcod_status
        GridFormatRule2.Name = "Format2"
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Options.HighPriority = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = 2
        GridFormatRule2.Rule = FormatConditionRuleValue3
        FormatRule4.ApplyToRow = True
        FormatRule4.Column = colcod_status
        FormatRule4.Name = "Format3"
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        FormatConditionRuleValue4.Appearance.Options.HighPriority = True
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = 3
        FormatRule4.Rule = FormatConditionRuleValue4
        FormatRule3.Column = GridColumn52
        FormatRule3.ColumnApplyTo = GridColumn52
        FormatRule3.Name = "Format4"
        FormatConditionRuleValue5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue5.Appearance.Options.HighPriority = True
        FormatConditionRuleValue5.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.NotEqual
        FormatConditionRuleValue5.Value1 = 0
        FormatRule3.Rule = FormatConditionRuleValue5
        FormatRule5.Column = colrenovar
        FormatRule5.ColumnApplyTo = coldtfinalvig
        FormatRule5.Name = "Format5"
        FormatConditionRuleValue6.Appearance.BackColor = System.Drawing.Color.White
        FormatConditionRuleValue6.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue6.Appearance.Options.HighPriority = True
        FormatConditionRuleValue6.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue6.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue6.Value1 = False
        FormatRule5.Rule = FormatConditionRuleValue6
        FormatRule6.Column = GridColumn58
        FormatRule6.ColumnApplyTo = coldtfinalvig
        FormatRule6.Name = "Format6"
        FormatConditionRuleValue7.Appearance.BackColor = System.Drawing.Color.Gold
        FormatConditionRuleValue7.Appearance.Options.HighPriority = True
        FormatConditionRuleValue7.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue7.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue7.Value1 = "S"
        FormatRule6.Rule = FormatConditionRuleValue7
        Me.GridView2.FormatRules.Add(FormatRule1)
        Me.GridView2.FormatRules.Add(FormatRule2)
        Me.GridView2.FormatRules.Add(GridFormatRule2)
        Me.GridView2.FormatRules.Add(FormatRule4)
        Me.GridView2.FormatRules.Add(FormatRule3)
        Me.GridView2.FormatRules.Add(FormatRule5)
        Me.GridView2.FormatRules.Add(FormatRule6)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 1
        Me.GridView2.GroupFormat = "{1}"
        Me.GridView2.GroupRowHeight = 35
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowRowSizing = True
        Me.GridView2.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.RowHeight = 28
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coldescricao, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Ramo"
        Me.coldescricao.FieldName = "descricao_ramo"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        '
        'coldescricaoseguro
        '
        Me.coldescricaoseguro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricaoseguro.AppearanceCell.Options.UseFont = True
        Me.coldescricaoseguro.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricaoseguro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricaoseguro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoseguro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricaoseguro.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricaoseguro.AppearanceHeader.Options.UseFont = True
        Me.coldescricaoseguro.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricaoseguro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricaoseguro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoseguro.Caption = "Descrição do Seguro"
        Me.coldescricaoseguro.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricaoseguro.FieldName = "descricaoseguro"
        Me.coldescricaoseguro.Name = "coldescricaoseguro"
        Me.coldescricaoseguro.OptionsColumn.AllowEdit = False
        Me.coldescricaoseguro.OptionsColumn.AllowFocus = False
        Me.coldescricaoseguro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricaoseguro.Visible = True
        Me.coldescricaoseguro.VisibleIndex = 0
        Me.coldescricaoseguro.Width = 236
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colcod_seguradora
        '
        Me.colcod_seguradora.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_seguradora.AppearanceCell.Options.UseFont = True
        Me.colcod_seguradora.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_seguradora.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_seguradora.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_seguradora.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_seguradora.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_seguradora.AppearanceHeader.Options.UseFont = True
        Me.colcod_seguradora.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_seguradora.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_seguradora.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_seguradora.Caption = "Seguradora"
        Me.colcod_seguradora.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcod_seguradora.FieldName = "descricao_seguradora"
        Me.colcod_seguradora.Name = "colcod_seguradora"
        Me.colcod_seguradora.OptionsColumn.AllowEdit = False
        Me.colcod_seguradora.OptionsColumn.AllowFocus = False
        Me.colcod_seguradora.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_seguradora.Visible = True
        Me.colcod_seguradora.VisibleIndex = 1
        Me.colcod_seguradora.Width = 103
        '
        'colcod_produtor
        '
        Me.colcod_produtor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceCell.Options.UseFont = True
        Me.colcod_produtor.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_produtor.AppearanceHeader.Options.UseFont = True
        Me.colcod_produtor.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_produtor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.Caption = "Produtor"
        Me.colcod_produtor.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcod_produtor.FieldName = "nome_produtor"
        Me.colcod_produtor.Name = "colcod_produtor"
        Me.colcod_produtor.OptionsColumn.AllowEdit = False
        Me.colcod_produtor.OptionsColumn.AllowFocus = False
        Me.colcod_produtor.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_produtor.Visible = True
        Me.colcod_produtor.VisibleIndex = 2
        Me.colcod_produtor.Width = 81
        '
        'colcod_produto
        '
        Me.colcod_produto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produto.AppearanceCell.Options.UseFont = True
        Me.colcod_produto.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_produto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produto.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_produto.AppearanceHeader.Options.UseFont = True
        Me.colcod_produto.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_produto.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_produto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produto.Caption = "Produto"
        Me.colcod_produto.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcod_produto.FieldName = "descricao_produto"
        Me.colcod_produto.Name = "colcod_produto"
        Me.colcod_produto.OptionsColumn.AllowEdit = False
        Me.colcod_produto.OptionsColumn.AllowFocus = False
        Me.colcod_produto.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colcod_tipoproposta
        '
        Me.colcod_tipoproposta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipoproposta.AppearanceCell.Options.UseFont = True
        Me.colcod_tipoproposta.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_tipoproposta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipoproposta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tipoproposta.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipoproposta.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_tipoproposta.AppearanceHeader.Options.UseFont = True
        Me.colcod_tipoproposta.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_tipoproposta.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_tipoproposta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tipoproposta.Caption = "Tipo de Proposta"
        Me.colcod_tipoproposta.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_tipoproposta.FieldName = "cod_tipoproposta"
        Me.colcod_tipoproposta.Name = "colcod_tipoproposta"
        Me.colcod_tipoproposta.OptionsColumn.AllowEdit = False
        Me.colcod_tipoproposta.OptionsColumn.AllowFocus = False
        Me.colcod_tipoproposta.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_tipoproposta.Visible = True
        Me.colcod_tipoproposta.VisibleIndex = 5
        Me.colcod_tipoproposta.Width = 56
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemLookUpEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Proposta", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.AtipopropostaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'AtipopropostaBindingSource
        '
        Me.AtipopropostaBindingSource.DataMember = "a_tipoproposta"
        Me.AtipopropostaBindingSource.DataSource = Me.DsSeguros
        '
        'colcod_tipoendosso
        '
        Me.colcod_tipoendosso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipoendosso.AppearanceCell.Options.UseFont = True
        Me.colcod_tipoendosso.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_tipoendosso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipoendosso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tipoendosso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipoendosso.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_tipoendosso.AppearanceHeader.Options.UseFont = True
        Me.colcod_tipoendosso.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_tipoendosso.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_tipoendosso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tipoendosso.Caption = "Tipo de Endosso"
        Me.colcod_tipoendosso.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_tipoendosso.FieldName = "cod_tipoendosso"
        Me.colcod_tipoendosso.Name = "colcod_tipoendosso"
        Me.colcod_tipoendosso.OptionsColumn.AllowEdit = False
        Me.colcod_tipoendosso.OptionsColumn.AllowFocus = False
        Me.colcod_tipoendosso.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_tipoendosso.Visible = True
        Me.colcod_tipoendosso.VisibleIndex = 6
        Me.colcod_tipoendosso.Width = 56
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemLookUpEdit3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Endosso", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.AtipoendossoBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = ""
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'AtipoendossoBindingSource
        '
        Me.AtipoendossoBindingSource.DataMember = "a_tipoendosso"
        Me.AtipoendossoBindingSource.DataSource = Me.DsSeguros
        '
        'colcmp_endosso
        '
        Me.colcmp_endosso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcmp_endosso.AppearanceCell.Options.UseFont = True
        Me.colcmp_endosso.AppearanceCell.Options.UseTextOptions = True
        Me.colcmp_endosso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcmp_endosso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcmp_endosso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcmp_endosso.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcmp_endosso.AppearanceHeader.Options.UseFont = True
        Me.colcmp_endosso.AppearanceHeader.Options.UseForeColor = True
        Me.colcmp_endosso.AppearanceHeader.Options.UseTextOptions = True
        Me.colcmp_endosso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcmp_endosso.Caption = "Complemento Endosso"
        Me.colcmp_endosso.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcmp_endosso.FieldName = "cmp_endosso"
        Me.colcmp_endosso.Name = "colcmp_endosso"
        Me.colcmp_endosso.OptionsColumn.AllowEdit = False
        Me.colcmp_endosso.OptionsColumn.AllowFocus = False
        Me.colcmp_endosso.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coldtcadastro
        '
        Me.coldtcadastro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtcadastro.AppearanceCell.Options.UseFont = True
        Me.coldtcadastro.AppearanceCell.Options.UseTextOptions = True
        Me.coldtcadastro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcadastro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcadastro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtcadastro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtcadastro.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtcadastro.AppearanceHeader.Options.UseFont = True
        Me.coldtcadastro.AppearanceHeader.Options.UseForeColor = True
        Me.coldtcadastro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtcadastro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcadastro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtcadastro.Caption = "Data do Cadastro"
        Me.coldtcadastro.FieldName = "dtcadastro"
        Me.coldtcadastro.Name = "coldtcadastro"
        Me.coldtcadastro.OptionsColumn.AllowEdit = False
        Me.coldtcadastro.OptionsColumn.AllowFocus = False
        Me.coldtcadastro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'coldtemissao
        '
        Me.coldtemissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtemissao.AppearanceCell.Options.UseFont = True
        Me.coldtemissao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtemissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtemissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtemissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtemissao.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtemissao.AppearanceHeader.Options.UseFont = True
        Me.coldtemissao.AppearanceHeader.Options.UseForeColor = True
        Me.coldtemissao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtemissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtemissao.Caption = "Data de Emissão"
        Me.coldtemissao.FieldName = "dtemissao"
        Me.coldtemissao.Name = "coldtemissao"
        Me.coldtemissao.OptionsColumn.AllowEdit = False
        Me.coldtemissao.OptionsColumn.AllowFocus = False
        Me.coldtemissao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'coldtiniciovig
        '
        Me.coldtiniciovig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtiniciovig.AppearanceCell.Options.UseFont = True
        Me.coldtiniciovig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtiniciovig.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtiniciovig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtiniciovig.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtiniciovig.AppearanceHeader.Options.UseFont = True
        Me.coldtiniciovig.AppearanceHeader.Options.UseForeColor = True
        Me.coldtiniciovig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtiniciovig.Caption = "Início de Vigência"
        Me.coldtiniciovig.FieldName = "dtiniciovig"
        Me.coldtiniciovig.Name = "coldtiniciovig"
        Me.coldtiniciovig.OptionsColumn.AllowEdit = False
        Me.coldtiniciovig.OptionsColumn.AllowFocus = False
        Me.coldtiniciovig.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.coldtiniciovig.Visible = True
        Me.coldtiniciovig.VisibleIndex = 3
        Me.coldtiniciovig.Width = 56
        '
        'colnproposta
        '
        Me.colnproposta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnproposta.AppearanceCell.Options.UseFont = True
        Me.colnproposta.AppearanceCell.Options.UseTextOptions = True
        Me.colnproposta.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnproposta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnproposta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnproposta.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnproposta.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnproposta.AppearanceHeader.Options.UseFont = True
        Me.colnproposta.AppearanceHeader.Options.UseForeColor = True
        Me.colnproposta.AppearanceHeader.Options.UseTextOptions = True
        Me.colnproposta.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnproposta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnproposta.Caption = "Nº da Proposta"
        Me.colnproposta.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colnproposta.FieldName = "nproposta"
        Me.colnproposta.Name = "colnproposta"
        Me.colnproposta.OptionsColumn.AllowEdit = False
        Me.colnproposta.OptionsColumn.AllowFocus = False
        Me.colnproposta.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colnapolice
        '
        Me.colnapolice.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnapolice.AppearanceCell.Options.UseFont = True
        Me.colnapolice.AppearanceCell.Options.UseTextOptions = True
        Me.colnapolice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnapolice.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnapolice.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnapolice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnapolice.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnapolice.AppearanceHeader.Options.UseFont = True
        Me.colnapolice.AppearanceHeader.Options.UseForeColor = True
        Me.colnapolice.AppearanceHeader.Options.UseTextOptions = True
        Me.colnapolice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnapolice.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnapolice.Caption = "Nº da Apólice"
        Me.colnapolice.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colnapolice.FieldName = "napolice"
        Me.colnapolice.Name = "colnapolice"
        Me.colnapolice.OptionsColumn.AllowEdit = False
        Me.colnapolice.OptionsColumn.AllowFocus = False
        Me.colnapolice.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colnendosso
        '
        Me.colnendosso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnendosso.AppearanceCell.Options.UseFont = True
        Me.colnendosso.AppearanceCell.Options.UseTextOptions = True
        Me.colnendosso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnendosso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnendosso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnendosso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnendosso.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnendosso.AppearanceHeader.Options.UseFont = True
        Me.colnendosso.AppearanceHeader.Options.UseForeColor = True
        Me.colnendosso.AppearanceHeader.Options.UseTextOptions = True
        Me.colnendosso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnendosso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnendosso.Caption = "Nº do Endosso"
        Me.colnendosso.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colnendosso.FieldName = "nendosso"
        Me.colnendosso.Name = "colnendosso"
        Me.colnendosso.OptionsColumn.AllowEdit = False
        Me.colnendosso.OptionsColumn.AllowFocus = False
        Me.colnendosso.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colemitido
        '
        Me.colemitido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colemitido.AppearanceCell.Options.UseFont = True
        Me.colemitido.AppearanceCell.Options.UseTextOptions = True
        Me.colemitido.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colemitido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemitido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemitido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colemitido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colemitido.AppearanceHeader.Options.UseFont = True
        Me.colemitido.AppearanceHeader.Options.UseForeColor = True
        Me.colemitido.AppearanceHeader.Options.UseTextOptions = True
        Me.colemitido.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colemitido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemitido.Caption = "Emitido"
        Me.colemitido.FieldName = "emitido"
        Me.colemitido.Name = "colemitido"
        Me.colemitido.OptionsColumn.AllowEdit = False
        Me.colemitido.OptionsColumn.AllowFocus = False
        Me.colemitido.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colemitido.Visible = True
        Me.colemitido.VisibleIndex = 7
        Me.colemitido.Width = 56
        '
        'colbloqueio
        '
        Me.colbloqueio.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbloqueio.AppearanceCell.Options.UseFont = True
        Me.colbloqueio.AppearanceCell.Options.UseTextOptions = True
        Me.colbloqueio.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colbloqueio.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbloqueio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbloqueio.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbloqueio.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colbloqueio.AppearanceHeader.Options.UseFont = True
        Me.colbloqueio.AppearanceHeader.Options.UseForeColor = True
        Me.colbloqueio.AppearanceHeader.Options.UseTextOptions = True
        Me.colbloqueio.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colbloqueio.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbloqueio.Caption = "Bloqueado"
        Me.colbloqueio.FieldName = "bloqueio"
        Me.colbloqueio.Name = "colbloqueio"
        Me.colbloqueio.OptionsColumn.AllowEdit = False
        Me.colbloqueio.OptionsColumn.AllowFocus = False
        Me.colbloqueio.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colbloqueio.Visible = True
        Me.colbloqueio.VisibleIndex = 8
        Me.colbloqueio.Width = 65
        '
        'colobs
        '
        Me.colobs.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs.AppearanceCell.Options.UseFont = True
        Me.colobs.AppearanceCell.Options.UseTextOptions = True
        Me.colobs.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colobs.AppearanceHeader.Options.UseFont = True
        Me.colobs.AppearanceHeader.Options.UseForeColor = True
        Me.colobs.AppearanceHeader.Options.UseTextOptions = True
        Me.colobs.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.Caption = "Observações"
        Me.colobs.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.OptionsColumn.AllowEdit = False
        Me.colobs.OptionsColumn.AllowFocus = False
        Me.colobs.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Nº da Pasta"
        Me.GridColumn1.FieldName = "numeropasta"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn55
        '
        Me.GridColumn55.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn55.AppearanceCell.Options.UseFont = True
        Me.GridColumn55.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn55.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn55.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn55.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn55.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn55.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn55.AppearanceHeader.Options.UseFont = True
        Me.GridColumn55.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn55.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn55.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn55.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn55.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn55.Caption = "Controle"
        Me.GridColumn55.FieldName = "chave"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.OptionsColumn.AllowFocus = False
        Me.GridColumn55.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn55.OptionsFilter.AllowFilter = False
        '
        'GridColumn56
        '
        Me.GridColumn56.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn56.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn56.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn56.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn56.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn56.AppearanceHeader.Options.UseFont = True
        Me.GridColumn56.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn56.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn56.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn56.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn56.Caption = "Motivo Inativar"
        Me.GridColumn56.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn56.FieldName = "motivoinativo"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        Me.GridColumn56.OptionsColumn.AllowFocus = False
        Me.GridColumn56.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn60
        '
        Me.GridColumn60.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn60.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn60.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn60.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn60.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn60.AppearanceHeader.Options.UseFont = True
        Me.GridColumn60.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn60.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn60.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn60.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn60.Caption = "Status Prospecção"
        Me.GridColumn60.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.GridColumn60.FieldName = "cod_statusprospect"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        Me.GridColumn60.OptionsColumn.AllowFocus = False
        Me.GridColumn60.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Prospecção", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.ProspectstatusBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codigo"
        '
        'ProspectstatusBindingSource
        '
        Me.ProspectstatusBindingSource.DataMember = "prospect_status"
        Me.ProspectstatusBindingSource.DataSource = Me.DsProspect
        '
        'DsProspect
        '
        Me.DsProspect.DataSetName = "dsProspect"
        Me.DsProspect.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(994, 58)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Cliente"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(990, 34)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'BindingSourceRamos
        '
        Me.BindingSourceRamos.DataMember = "ramos"
        Me.BindingSourceRamos.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
    End Sub

End Class
