Partial Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinanceiroSeguroPL))
        '
        'spinQtdParcelasComissao
        '
        Me.spinQtdParcelasComissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinQtdParcelasComissao.Properties.Appearance.Options.UseFont = True
        Me.spinQtdParcelasComissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinQtdParcelasComissao.Properties.DisplayFormat.FormatString = "n0"
        Me.spinQtdParcelasComissao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdParcelasComissao.Properties.EditFormat.FormatString = "n0"
        Me.spinQtdParcelasComissao.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinQtdParcelasComissao.Properties.Mask.EditMask = "n0"
        Me.spinQtdParcelasComissao.Properties.MaxLength = 2
        Me.spinQtdParcelasComissao.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spinQtdParcelasComissao.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinQtdParcelasComissao.Size = New System.Drawing.Size(105, 24)
        Me.spinQtdParcelasComissao.TabIndex = 72
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl38.Controls.Add(Me.dtPrevista)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl38.TabIndex = 69
        Me.GroupControl38.Text = "Data Prevista"
        '
        'dtPrevista
        '
        Me.dtPrevista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtPrevista.EditValue = Nothing
        Me.dtPrevista.EnterMoveNextControl = True
        Me.dtPrevista.Location = New System.Drawing.Point(2, 22)
        Me.dtPrevista.Name = "dtPrevista"
        Me.dtPrevista.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtPrevista.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPrevista.Properties.Appearance.Options.UseFont = True
        Me.dtPrevista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtPrevista.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtPrevista.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtPrevista.Size = New System.Drawing.Size(105, 24)
        Me.dtPrevista.TabIndex = 70
        '
        'fraFGA
        '
        Me.fraFGA.Controls.Add(Me.GroupControl33)
        Me.fraFGA.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFGA.Location = New System.Drawing.Point(2, 126)
        Me.fraFGA.Name = "fraFGA"
        Me.fraFGA.Size = New System.Drawing.Size(440, 52)
        Me.fraFGA.TabIndex = 68
        Me.fraFGA.Visible = False
        '
        'GroupControl33
        '
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl33.Controls.Add(Me.calFGA)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl33.TabIndex = 67
        Me.GroupControl33.Text = "FGA/Fundo"
        '
        'calFGA
        '
        Me.calFGA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calFGA.EnterMoveNextControl = True
        Me.calFGA.Location = New System.Drawing.Point(2, 22)
        Me.calFGA.Name = "calFGA"
        Me.calFGA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calFGA.Properties.Appearance.Options.UseFont = True
        Me.calFGA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calFGA.Properties.DisplayFormat.FormatString = "n2"
        Me.calFGA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calFGA.Properties.EditFormat.FormatString = "n2"
        Me.calFGA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calFGA.Properties.Mask.EditMask = "n2"
        Me.calFGA.Properties.MaxLength = 10
        Me.calFGA.Size = New System.Drawing.Size(105, 24)
        Me.calFGA.TabIndex = 67
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.fraIOF)
        Me.PanelControl16.Controls.Add(Me.GroupControl34)
        Me.PanelControl16.Controls.Add(Me.GroupControl35)
        Me.PanelControl16.Controls.Add(Me.GroupControl36)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(2, 74)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(440, 52)
        Me.PanelControl16.TabIndex = 59
        '
        'fraIOF
        '
        Me.fraIOF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraIOF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraIOF.AppearanceCaption.Options.UseFont = True
        Me.fraIOF.AppearanceCaption.Options.UseForeColor = True
        Me.fraIOF.Controls.Add(Me.calIOF)
        Me.fraIOF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraIOF.Location = New System.Drawing.Point(329, 2)
        Me.fraIOF.Name = "fraIOF"
        Me.fraIOF.Size = New System.Drawing.Size(109, 48)
        Me.fraIOF.TabIndex = 66
        Me.fraIOF.Text = "IOF"
        '
        'calIOF
        '
        Me.calIOF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calIOF.EnterMoveNextControl = True
        Me.calIOF.Location = New System.Drawing.Point(2, 22)
        Me.calIOF.Name = "calIOF"
        Me.calIOF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calIOF.Properties.Appearance.Options.UseFont = True
        Me.calIOF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calIOF.Properties.DisplayFormat.FormatString = "n2"
        Me.calIOF.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calIOF.Properties.EditFormat.FormatString = "n2"
        Me.calIOF.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calIOF.Properties.Mask.EditMask = "n2"
        Me.calIOF.Properties.MaxLength = 10
        Me.calIOF.Size = New System.Drawing.Size(105, 24)
        Me.calIOF.TabIndex = 67
        '
        'GroupControl34
        '
        Me.GroupControl34.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl34.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl34.AppearanceCaption.Options.UseFont = True
        Me.GroupControl34.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl34.Controls.Add(Me.calAdicional)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl34.Location = New System.Drawing.Point(220, 2)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl34.TabIndex = 64
        Me.GroupControl34.Text = "Adicional Frac."
        '
        'calAdicional
        '
        Me.calAdicional.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calAdicional.EnterMoveNextControl = True
        Me.calAdicional.Location = New System.Drawing.Point(2, 22)
        Me.calAdicional.Name = "calAdicional"
        Me.calAdicional.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calAdicional.Properties.Appearance.Options.UseFont = True
        Me.calAdicional.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calAdicional.Properties.DisplayFormat.FormatString = "n2"
        Me.calAdicional.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calAdicional.Properties.EditFormat.FormatString = "n2"
        Me.calAdicional.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calAdicional.Properties.Mask.EditMask = "n2"
        Me.calAdicional.Properties.MaxLength = 10
        Me.calAdicional.Size = New System.Drawing.Size(105, 24)
        Me.calAdicional.TabIndex = 65
        '
        'GroupControl35
        '
        Me.GroupControl35.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl35.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl35.AppearanceCaption.Options.UseFont = True
        Me.GroupControl35.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl35.Controls.Add(Me.CalCustoApolice)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl35.Location = New System.Drawing.Point(111, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl35.TabIndex = 62
        Me.GroupControl35.Text = "Custo Apólice"
        '
        'CalCustoApolice
        '
        Me.CalCustoApolice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalCustoApolice.EnterMoveNextControl = True
        Me.CalCustoApolice.Location = New System.Drawing.Point(2, 22)
        Me.CalCustoApolice.Name = "CalCustoApolice"
        Me.CalCustoApolice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalCustoApolice.Properties.Appearance.Options.UseFont = True
        Me.CalCustoApolice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalCustoApolice.Properties.DisplayFormat.FormatString = "n2"
        Me.CalCustoApolice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalCustoApolice.Properties.EditFormat.FormatString = "n2"
        Me.CalCustoApolice.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalCustoApolice.Properties.Mask.EditMask = "n2"
        Me.CalCustoApolice.Properties.MaxLength = 10
        Me.CalCustoApolice.Size = New System.Drawing.Size(105, 24)
        Me.CalCustoApolice.TabIndex = 63
        '
        'GroupControl36
        '
        Me.GroupControl36.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl36.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl36.AppearanceCaption.Options.UseFont = True
        Me.GroupControl36.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl36.Controls.Add(Me.calPremioLiquido)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl36.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl36.TabIndex = 60
        Me.GroupControl36.Text = "Prêmio Líquido"
        '
        'calPremioLiquido
        '
        Me.calPremioLiquido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calPremioLiquido.EnterMoveNextControl = True
        Me.calPremioLiquido.Location = New System.Drawing.Point(2, 22)
        Me.calPremioLiquido.Name = "calPremioLiquido"
        Me.calPremioLiquido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calPremioLiquido.Properties.Appearance.Options.UseFont = True
        Me.calPremioLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPremioLiquido.Properties.DisplayFormat.FormatString = "n2"
        Me.calPremioLiquido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calPremioLiquido.Properties.EditFormat.FormatString = "n2"
        Me.calPremioLiquido.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calPremioLiquido.Properties.Mask.EditMask = "n2"
        Me.calPremioLiquido.Properties.MaxLength = 11
        Me.calPremioLiquido.Size = New System.Drawing.Size(105, 24)
        Me.calPremioLiquido.TabIndex = 61
        '
        'PanelControl21
        '
        Me.PanelControl21.Controls.Add(Me.GroupControl8)
        Me.PanelControl21.Controls.Add(Me.GroupControl32)
        Me.PanelControl21.Controls.Add(Me.GroupControl31)
        Me.PanelControl21.Controls.Add(Me.GroupControl23)
        Me.PanelControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl21.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(440, 52)
        Me.PanelControl21.TabIndex = 50
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.calImposto)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(329, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl8.TabIndex = 57
        Me.GroupControl8.Text = "% Imposto"
        '
        'calImposto
        '
        Me.calImposto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calImposto.EnterMoveNextControl = True
        Me.calImposto.Location = New System.Drawing.Point(2, 22)
        Me.calImposto.Name = "calImposto"
        Me.calImposto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calImposto.Properties.Appearance.Options.UseFont = True
        Me.calImposto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calImposto.Properties.DisplayFormat.FormatString = "n2"
        Me.calImposto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calImposto.Properties.EditFormat.FormatString = "n2"
        Me.calImposto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calImposto.Properties.Mask.EditMask = "n2"
        Me.calImposto.Properties.MaxLength = 10
        Me.calImposto.Size = New System.Drawing.Size(105, 24)
        Me.calImposto.TabIndex = 58
        '
        'GroupControl32
        '
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.calTrabalhada)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(220, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl32.TabIndex = 55
        Me.GroupControl32.Text = "% Trabalhada"
        '
        'calTrabalhada
        '
        Me.calTrabalhada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calTrabalhada.EnterMoveNextControl = True
        Me.calTrabalhada.Location = New System.Drawing.Point(2, 22)
        Me.calTrabalhada.Name = "calTrabalhada"
        Me.calTrabalhada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calTrabalhada.Properties.Appearance.Options.UseFont = True
        Me.calTrabalhada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calTrabalhada.Properties.DisplayFormat.FormatString = "n2"
        Me.calTrabalhada.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTrabalhada.Properties.EditFormat.FormatString = "n2"
        Me.calTrabalhada.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTrabalhada.Properties.Mask.EditMask = "n2"
        Me.calTrabalhada.Properties.MaxLength = 10
        Me.calTrabalhada.Size = New System.Drawing.Size(105, 24)
        Me.calTrabalhada.TabIndex = 56
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.calDesconto)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(111, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl31.TabIndex = 53
        Me.GroupControl31.Text = "% Desconto"
        '
        'calDesconto
        '
        Me.calDesconto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calDesconto.EnterMoveNextControl = True
        Me.calDesconto.Location = New System.Drawing.Point(2, 22)
        Me.calDesconto.Name = "calDesconto"
        Me.calDesconto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calDesconto.Properties.Appearance.Options.UseFont = True
        Me.calDesconto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDesconto.Properties.DisplayFormat.FormatString = "n2"
        Me.calDesconto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDesconto.Properties.EditFormat.FormatString = "n2"
        Me.calDesconto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDesconto.Properties.Mask.EditMask = "n2"
        Me.calDesconto.Properties.MaxLength = 10
        Me.calDesconto.Size = New System.Drawing.Size(105, 24)
        Me.calDesconto.TabIndex = 54
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.Controls.Add(Me.calComissao)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl23.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(109, 48)
        Me.GroupControl23.TabIndex = 51
        Me.GroupControl23.Text = "% Comissão"
        '
        'calComissao
        '
        Me.calComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calComissao.EnterMoveNextControl = True
        Me.calComissao.Location = New System.Drawing.Point(2, 22)
        Me.calComissao.Name = "calComissao"
        Me.calComissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calComissao.Properties.Appearance.Options.UseFont = True
        Me.calComissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calComissao.Properties.DisplayFormat.FormatString = "n2"
        Me.calComissao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calComissao.Properties.EditFormat.FormatString = "n2"
        Me.calComissao.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calComissao.Properties.Mask.EditMask = "n2"
        Me.calComissao.Properties.MaxLength = 10
        Me.calComissao.Size = New System.Drawing.Size(105, 24)
        Me.calComissao.TabIndex = 52
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSalvar, Me.navImportar, Me.navFluxoLivre, Me.navCalculoRestituicao, Me.navOrdem})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 661)
        Me.NavBarControl1.TabIndex = 26
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImportar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navFluxoLivre), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCalculoRestituicao), New DevExpress.XtraNavBar.NavBarItemLink(Me.navOrdem), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSalvar.Appearance.Options.UseFont = True
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navImportar
        '
        Me.navImportar.Caption = "Importar"
        Me.navImportar.ImageOptions.SvgImage = CType(resources.GetObject("navImportar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImportar.Name = "navImportar"
        '
        'navFluxoLivre
        '
        Me.navFluxoLivre.Appearance.Options.UseTextOptions = True
        Me.navFluxoLivre.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navFluxoLivre.Caption = "Fluxo Livre"
        Me.navFluxoLivre.ImageOptions.SvgImage = CType(resources.GetObject("navFluxoLivre.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navFluxoLivre.Name = "navFluxoLivre"
        '
        'navCalculoRestituicao
        '
        Me.navCalculoRestituicao.Appearance.Options.UseTextOptions = True
        Me.navCalculoRestituicao.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navCalculoRestituicao.Caption = "Cálculo Restituição"
        Me.navCalculoRestituicao.ImageOptions.SvgImage = CType(resources.GetObject("navCalculoRestituicao.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCalculoRestituicao.Name = "navCalculoRestituicao"
        '
        'navOrdem
        '
        Me.navOrdem.Appearance.Options.UseTextOptions = True
        Me.navOrdem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navOrdem.Caption = "Ordem de Visualização"
        Me.navOrdem.ImageOptions.SvgImage = CType(resources.GetObject("navOrdem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navOrdem.Name = "navOrdem"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmFinanceiroSeguroPL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 661)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmFinanceiroSeguroPL"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lançamento Prêmio Líquido"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.fraPremioTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPremioTotal.ResumeLayout(False)
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.fraParcelasTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraParcelasTotal.ResumeLayout(False)
        CType(Me.fraSegunda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSegunda.ResumeLayout(False)
        CType(Me.fraBuscaSegunda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBuscaSegunda.ResumeLayout(False)
        CType(Me.fraCartaoSegunda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCartaoSegunda.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.txtObs2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.txtValidade2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.txtNCartao2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.cmbBandeira2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraContaSegunda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraContaSegunda.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.fraCPF2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF2.ResumeLayout(False)
        CType(Me.txtCPF2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCNPJ2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ2.ResumeLayout(False)
        CType(Me.txtCNPJ2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.cmbPessoa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.txtConta2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.txtAgencia2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.cmbBanco2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.cmbForma2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegformapagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.calValor2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrimeira.ResumeLayout(False)
        CType(Me.fraBuscaPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBuscaPrimeira.ResumeLayout(False)
        CType(Me.fraCartaoPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCartaoPrimeira.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.txtObs1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.txtValidade1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtNCartao1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.cmbBandeira1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraContaPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraContaPrimeira.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ1.ResumeLayout(False)
        CType(Me.txtCNPJ1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF1.ResumeLayout(False)
        CType(Me.txtCPF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.cmbPessoa1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtConta1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtAgencia1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.cmbBanco1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.cmbForma1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.calValor1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraNaoAlterarParcelas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNaoAlterarParcelas.ResumeLayout(False)
        CType(Me.chkNaoAlterarParcelas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraPadraoSegunda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPadraoSegunda.ResumeLayout(False)
        CType(Me.optSegunda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraVencimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVencimento.ResumeLayout(False)
        CType(Me.optVencimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.spinQtdParcelas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComparcelasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.dtProducao.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtProducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.spinQtdParcelasComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.dtPrevista.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFGA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFGA.ResumeLayout(False)
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.calFGA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.fraIOF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraIOF.ResumeLayout(False)
        CType(Me.calIOF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.calAdicional.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.CalCustoApolice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.calTrabalhada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.calComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
