Partial Class frmMailCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailCapaProposta))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colrenovar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfinalvig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.rEmailCadastrado = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.fraCampoData = New DevExpress.XtraEditors.PanelControl()
        Me.dtFinalCampo = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicioCampo = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCampoTexto = New DevExpress.XtraEditors.PanelControl()
        Me.tCampos = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cCampos = New DevExpress.XtraEditors.LookUpEdit()
        Me.AcamposcapaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsExtras = New SyteLio.dsExtras()
        Me.rExtra = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.rPessoa = New DevExpress.XtraEditors.CheckEdit()
        Me.cPessoa = New DevExpress.XtraEditors.LookUpEdit()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.rProdutor = New DevExpress.XtraEditors.CheckEdit()
        Me.cProdutor = New DevExpress.XtraEditors.LookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.rSeguradora = New DevExpress.XtraEditors.CheckEdit()
        Me.cSeguradora = New DevExpress.XtraEditors.LookUpEdit()
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.rRamo = New DevExpress.XtraEditors.CheckEdit()
        Me.cRamo = New DevExpress.XtraEditors.LookUpEdit()
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.optEmitido = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.rStatus = New DevExpress.XtraEditors.CheckEdit()
        Me.cStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.AstatuspropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSeguros = New SyteLio.dsSeguros()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.rEmissao = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalEmissao = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicioEmissao = New DevExpress.XtraEditors.DateEdit()
        Me.fraPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.rVigencia = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalVig = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicioVig = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.cStatusCliente = New DevExpress.XtraEditors.LookUpEdit()
        Me.AstatusclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rStatusCliente = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.rTipo = New DevExpress.XtraEditors.CheckEdit()
        Me.cTipo = New DevExpress.XtraEditors.LookUpEdit()
        Me.AtipoclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navFiltrar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEnviar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navMarcar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDesmarcar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCopiar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MailcapaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMail = New SyteLio.dsMail()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colemail_cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodpessoa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colcodtipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.coldescricaoseguro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_produtor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colcod_seguradora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colcod_ramo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AsexoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AtipopropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SeggrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.camposselecionadosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.rEmailCadastrado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.fraCampoData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampoData.SuspendLayout()
        CType(Me.dtFinalCampo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalCampo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCampo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCampo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCampoTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampoTexto.SuspendLayout()
        CType(Me.tCampos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cCampos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcamposcapaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsExtras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.rPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.rProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.rSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.rRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.optEmitido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.rStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AstatuspropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.rEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalEmissao.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioEmissao.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPeriodo.SuspendLayout()
        CType(Me.rVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalVig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalVig.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioVig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioVig.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.cStatusCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AstatusclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rStatusCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.rTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtipoclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailcapaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtipopropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeggrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.camposselecionadosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colrenovar
        '
        Me.colrenovar.AppearanceCell.Options.UseTextOptions = True
        Me.colrenovar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrenovar.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrenovar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrenovar.AppearanceHeader.Options.UseTextOptions = True
        Me.colrenovar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrenovar.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrenovar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrenovar.Caption = "Renova"
        Me.colrenovar.FieldName = "renovar"
        Me.colrenovar.Name = "colrenovar"
        Me.colrenovar.OptionsColumn.AllowEdit = False
        Me.colrenovar.OptionsColumn.AllowFocus = False
        '
        'coldtfinalvig
        '
        Me.coldtfinalvig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfinalvig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfinalvig.Caption = "Final de Vigência"
        Me.coldtfinalvig.DisplayFormat.FormatString = "d"
        Me.coldtfinalvig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtfinalvig.FieldName = "dtfinalvig"
        Me.coldtfinalvig.Name = "coldtfinalvig"
        Me.coldtfinalvig.OptionsColumn.AllowEdit = False
        Me.coldtfinalvig.OptionsColumn.AllowFocus = False
        Me.coldtfinalvig.Visible = True
        Me.coldtfinalvig.VisibleIndex = 4
        Me.coldtfinalvig.Width = 85
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.fraPeriodo)
        Me.PanelControl1.Controls.Add(Me.PanelControl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(312, 626)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.rEmailCadastrado)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 584)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(308, 40)
        Me.PanelControl3.TabIndex = 31
        '
        'rEmailCadastrado
        '
        Me.rEmailCadastrado.Location = New System.Drawing.Point(5, 8)
        Me.rEmailCadastrado.Name = "rEmailCadastrado"
        Me.rEmailCadastrado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rEmailCadastrado.Properties.Appearance.Options.UseFont = True
        Me.rEmailCadastrado.Properties.Caption = "Somente clientes com E-mail cadastrado"
        Me.rEmailCadastrado.Size = New System.Drawing.Size(239, 20)
        Me.rEmailCadastrado.TabIndex = 30
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.fraCampoData)
        Me.GroupControl5.Controls.Add(Me.fraCampoTexto)
        Me.GroupControl5.Controls.Add(Me.PanelControl2)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 495)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(308, 89)
        Me.GroupControl5.TabIndex = 30
        Me.GroupControl5.Text = "Campo Extra da Capa"
        '
        'fraCampoData
        '
        Me.fraCampoData.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraCampoData.Controls.Add(Me.dtFinalCampo)
        Me.fraCampoData.Controls.Add(Me.LabelControl6)
        Me.fraCampoData.Controls.Add(Me.dtInicioCampo)
        Me.fraCampoData.Controls.Add(Me.LabelControl5)
        Me.fraCampoData.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampoData.Location = New System.Drawing.Point(2, 86)
        Me.fraCampoData.Name = "fraCampoData"
        Me.fraCampoData.Size = New System.Drawing.Size(304, 32)
        Me.fraCampoData.TabIndex = 35
        '
        'dtFinalCampo
        '
        Me.dtFinalCampo.EditValue = Nothing
        Me.dtFinalCampo.Location = New System.Drawing.Point(197, 3)
        Me.dtFinalCampo.Name = "dtFinalCampo"
        Me.dtFinalCampo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalCampo.Properties.Appearance.Options.UseFont = True
        Me.dtFinalCampo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCampo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCampo.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinalCampo.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinalCampo.Size = New System.Drawing.Size(100, 24)
        Me.dtFinalCampo.TabIndex = 30
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(40, 7)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl6.Size = New System.Drawing.Size(21, 12)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "DE:"
        '
        'dtInicioCampo
        '
        Me.dtInicioCampo.EditValue = Nothing
        Me.dtInicioCampo.Location = New System.Drawing.Point(67, 3)
        Me.dtInicioCampo.Name = "dtInicioCampo"
        Me.dtInicioCampo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioCampo.Properties.Appearance.Options.UseFont = True
        Me.dtInicioCampo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCampo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCampo.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicioCampo.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicioCampo.Size = New System.Drawing.Size(100, 24)
        Me.dtInicioCampo.TabIndex = 29
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(169, 10)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl5.Size = New System.Drawing.Size(26, 12)
        Me.LabelControl5.TabIndex = 32
        Me.LabelControl5.Text = "ATÉ:"
        '
        'fraCampoTexto
        '
        Me.fraCampoTexto.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraCampoTexto.Controls.Add(Me.tCampos)
        Me.fraCampoTexto.Controls.Add(Me.LabelControl7)
        Me.fraCampoTexto.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampoTexto.Location = New System.Drawing.Point(2, 54)
        Me.fraCampoTexto.Name = "fraCampoTexto"
        Me.fraCampoTexto.Size = New System.Drawing.Size(304, 32)
        Me.fraCampoTexto.TabIndex = 36
        '
        'tCampos
        '
        Me.tCampos.Location = New System.Drawing.Point(67, 3)
        Me.tCampos.Name = "tCampos"
        Me.tCampos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tCampos.Properties.Appearance.Options.UseFont = True
        Me.tCampos.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tCampos.Properties.MaxLength = 30
        Me.tCampos.Size = New System.Drawing.Size(230, 24)
        Me.tCampos.TabIndex = 35
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(3, 6)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl7.Size = New System.Drawing.Size(58, 12)
        Me.LabelControl7.TabIndex = 34
        Me.LabelControl7.Text = "CONTEÚDO"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cCampos)
        Me.PanelControl2.Controls.Add(Me.rExtra)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(304, 32)
        Me.PanelControl2.TabIndex = 37
        '
        'cCampos
        '
        Me.cCampos.Location = New System.Drawing.Point(29, 4)
        Me.cCampos.Name = "cCampos"
        Me.cCampos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cCampos.Properties.Appearance.Options.UseFont = True
        Me.cCampos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cCampos.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Campo", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cCampos.Properties.DataSource = Me.AcamposcapaBindingSource
        Me.cCampos.Properties.DisplayMember = "descricao"
        Me.cCampos.Properties.NullText = ""
        Me.cCampos.Properties.ValueMember = "codigo"
        Me.cCampos.Size = New System.Drawing.Size(268, 24)
        Me.cCampos.TabIndex = 28
        '
        'AcamposcapaBindingSource
        '
        Me.AcamposcapaBindingSource.DataMember = "a_camposcapa"
        Me.AcamposcapaBindingSource.DataSource = Me.DsExtras
        '
        'DsExtras
        '
        Me.DsExtras.DataSetName = "dsExtras"
        Me.DsExtras.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rExtra
        '
        Me.rExtra.Location = New System.Drawing.Point(5, 7)
        Me.rExtra.Name = "rExtra"
        Me.rExtra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rExtra.Properties.Appearance.Options.UseFont = True
        Me.rExtra.Properties.Caption = ""
        Me.rExtra.Size = New System.Drawing.Size(18, 20)
        Me.rExtra.TabIndex = 34
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.rPessoa)
        Me.GroupControl6.Controls.Add(Me.cPessoa)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(2, 440)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(308, 55)
        Me.GroupControl6.TabIndex = 26
        Me.GroupControl6.Text = "Pessoa"
        '
        'rPessoa
        '
        Me.rPessoa.Location = New System.Drawing.Point(5, 27)
        Me.rPessoa.Name = "rPessoa"
        Me.rPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rPessoa.Properties.Appearance.Options.UseFont = True
        Me.rPessoa.Properties.Caption = ""
        Me.rPessoa.Size = New System.Drawing.Size(18, 20)
        Me.rPessoa.TabIndex = 29
        '
        'cPessoa
        '
        Me.cPessoa.Location = New System.Drawing.Point(26, 25)
        Me.cPessoa.Name = "cPessoa"
        Me.cPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPessoa.Properties.Appearance.Options.UseFont = True
        Me.cPessoa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cPessoa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Pessoa", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cPessoa.Properties.DataSource = Me.ApessoaBindingSource
        Me.cPessoa.Properties.DisplayMember = "descricao"
        Me.cPessoa.Properties.ValueMember = "codigo"
        Me.cPessoa.Size = New System.Drawing.Size(273, 24)
        Me.cPessoa.TabIndex = 28
        '
        'ApessoaBindingSource
        '
        Me.ApessoaBindingSource.DataMember = "a_pessoa"
        Me.ApessoaBindingSource.DataSource = Me.DsCliente
        '
        'DsCliente
        '
        Me.DsCliente.DataSetName = "dsCliente"
        Me.DsCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.rProdutor)
        Me.GroupControl4.Controls.Add(Me.cProdutor)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 385)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(308, 55)
        Me.GroupControl4.TabIndex = 19
        Me.GroupControl4.Text = "Produtor"
        '
        'rProdutor
        '
        Me.rProdutor.Location = New System.Drawing.Point(5, 27)
        Me.rProdutor.Name = "rProdutor"
        Me.rProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rProdutor.Properties.Appearance.Options.UseFont = True
        Me.rProdutor.Properties.Caption = ""
        Me.rProdutor.Size = New System.Drawing.Size(18, 20)
        Me.rProdutor.TabIndex = 22
        '
        'cProdutor
        '
        Me.cProdutor.Location = New System.Drawing.Point(26, 25)
        Me.cProdutor.Name = "cProdutor"
        Me.cProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cProdutor.Properties.Appearance.Options.UseFont = True
        Me.cProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cProdutor.Properties.DisplayMember = "nome"
        Me.cProdutor.Properties.ValueMember = "codprod"
        Me.cProdutor.Size = New System.Drawing.Size(273, 24)
        Me.cProdutor.TabIndex = 21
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
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.rSeguradora)
        Me.GroupControl1.Controls.Add(Me.cSeguradora)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 330)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(308, 55)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Seguradora"
        '
        'rSeguradora
        '
        Me.rSeguradora.Location = New System.Drawing.Point(5, 27)
        Me.rSeguradora.Name = "rSeguradora"
        Me.rSeguradora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rSeguradora.Properties.Appearance.Options.UseFont = True
        Me.rSeguradora.Properties.Caption = ""
        Me.rSeguradora.Size = New System.Drawing.Size(18, 20)
        Me.rSeguradora.TabIndex = 19
        '
        'cSeguradora
        '
        Me.cSeguradora.Location = New System.Drawing.Point(26, 25)
        Me.cSeguradora.Name = "cSeguradora"
        Me.cSeguradora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cSeguradora.Properties.Appearance.Options.UseFont = True
        Me.cSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cSeguradora.Properties.DisplayMember = "descricao"
        Me.cSeguradora.Properties.ValueMember = "codigo"
        Me.cSeguradora.Size = New System.Drawing.Size(273, 24)
        Me.cSeguradora.TabIndex = 18
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsCadastros
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.rRamo)
        Me.GroupControl3.Controls.Add(Me.cRamo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 275)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(308, 55)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "Ramo"
        '
        'rRamo
        '
        Me.rRamo.Location = New System.Drawing.Point(5, 27)
        Me.rRamo.Name = "rRamo"
        Me.rRamo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rRamo.Properties.Appearance.Options.UseFont = True
        Me.rRamo.Properties.Caption = ""
        Me.rRamo.Size = New System.Drawing.Size(18, 20)
        Me.rRamo.TabIndex = 16
        '
        'cRamo
        '
        Me.cRamo.Location = New System.Drawing.Point(26, 25)
        Me.cRamo.Name = "cRamo"
        Me.cRamo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cRamo.Properties.Appearance.Options.UseFont = True
        Me.cRamo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Ramo", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cRamo.Properties.DisplayMember = "descricao"
        Me.cRamo.Properties.ValueMember = "codigo"
        Me.cRamo.Size = New System.Drawing.Size(273, 24)
        Me.cRamo.TabIndex = 15
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsCadastros
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.optEmitido)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(2, 225)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(308, 50)
        Me.GroupControl9.TabIndex = 32
        Me.GroupControl9.Text = "Emissão"
        '
        'optEmitido
        '
        Me.optEmitido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optEmitido.Location = New System.Drawing.Point(2, 22)
        Me.optEmitido.Name = "optEmitido"
        Me.optEmitido.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Ambos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Emitido"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não Emitido")})
        Me.optEmitido.Size = New System.Drawing.Size(304, 26)
        Me.optEmitido.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.rStatus)
        Me.GroupControl7.Controls.Add(Me.cStatus)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(2, 170)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(308, 55)
        Me.GroupControl7.TabIndex = 23
        Me.GroupControl7.Text = "Status da Proposta"
        '
        'rStatus
        '
        Me.rStatus.Location = New System.Drawing.Point(5, 27)
        Me.rStatus.Name = "rStatus"
        Me.rStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rStatus.Properties.Appearance.Options.UseFont = True
        Me.rStatus.Properties.Caption = ""
        Me.rStatus.Size = New System.Drawing.Size(18, 20)
        Me.rStatus.TabIndex = 26
        '
        'cStatus
        '
        Me.cStatus.Location = New System.Drawing.Point(26, 25)
        Me.cStatus.Name = "cStatus"
        Me.cStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cStatus.Properties.Appearance.Options.UseFont = True
        Me.cStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Proposta", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cStatus.Properties.DataSource = Me.AstatuspropostaBindingSource
        Me.cStatus.Properties.DisplayMember = "descricao"
        Me.cStatus.Properties.ValueMember = "codigo"
        Me.cStatus.Size = New System.Drawing.Size(273, 24)
        Me.cStatus.TabIndex = 25
        '
        'AstatuspropostaBindingSource
        '
        Me.AstatuspropostaBindingSource.DataMember = "a_statusproposta"
        Me.AstatuspropostaBindingSource.DataSource = Me.DsSeguros
        '
        'DsSeguros
        '
        Me.DsSeguros.DataSetName = "dsSeguros"
        Me.DsSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.rEmissao)
        Me.GroupControl2.Controls.Add(Me.dtFinalEmissao)
        Me.GroupControl2.Controls.Add(Me.dtInicioEmissao)
        Me.GroupControl2.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl2.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 115)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(308, 55)
        Me.GroupControl2.TabIndex = 8
        Me.GroupControl2.Text = "Período de Emissão de Apólice"
        '
        'rEmissao
        '
        Me.rEmissao.Location = New System.Drawing.Point(5, 27)
        Me.rEmissao.Name = "rEmissao"
        Me.rEmissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rEmissao.Properties.Appearance.Options.UseFont = True
        Me.rEmissao.Properties.Caption = ""
        Me.rEmissao.Size = New System.Drawing.Size(18, 20)
        Me.rEmissao.TabIndex = 15
        '
        'dtFinalEmissao
        '
        Me.dtFinalEmissao.EditValue = Nothing
        Me.dtFinalEmissao.Location = New System.Drawing.Point(127, 25)
        Me.dtFinalEmissao.Name = "dtFinalEmissao"
        Me.dtFinalEmissao.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinalEmissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalEmissao.Properties.Appearance.Options.UseFont = True
        Me.dtFinalEmissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalEmissao.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalEmissao.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinalEmissao.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinalEmissao.Size = New System.Drawing.Size(95, 24)
        Me.dtFinalEmissao.TabIndex = 11
        '
        'dtInicioEmissao
        '
        Me.dtInicioEmissao.EditValue = Nothing
        Me.dtInicioEmissao.Location = New System.Drawing.Point(26, 25)
        Me.dtInicioEmissao.Name = "dtInicioEmissao"
        Me.dtInicioEmissao.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicioEmissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioEmissao.Properties.Appearance.Options.UseFont = True
        Me.dtInicioEmissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioEmissao.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioEmissao.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicioEmissao.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicioEmissao.Size = New System.Drawing.Size(95, 24)
        Me.dtInicioEmissao.TabIndex = 10
        '
        'fraPeriodo
        '
        Me.fraPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPeriodo.AppearanceCaption.Options.UseFont = True
        Me.fraPeriodo.AppearanceCaption.Options.UseForeColor = True
        Me.fraPeriodo.Controls.Add(Me.rVigencia)
        Me.fraPeriodo.Controls.Add(Me.dtFinalVig)
        Me.fraPeriodo.Controls.Add(Me.dtInicioVig)
        Me.fraPeriodo.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraPeriodo.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraPeriodo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPeriodo.Location = New System.Drawing.Point(2, 60)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(308, 55)
        Me.fraPeriodo.TabIndex = 4
        Me.fraPeriodo.Text = "Período de Final de Vigência"
        '
        'rVigencia
        '
        Me.rVigencia.Location = New System.Drawing.Point(5, 27)
        Me.rVigencia.Name = "rVigencia"
        Me.rVigencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rVigencia.Properties.Appearance.Options.UseFont = True
        Me.rVigencia.Properties.Caption = ""
        Me.rVigencia.Size = New System.Drawing.Size(18, 20)
        Me.rVigencia.TabIndex = 15
        '
        'dtFinalVig
        '
        Me.dtFinalVig.EditValue = Nothing
        Me.dtFinalVig.Location = New System.Drawing.Point(127, 25)
        Me.dtFinalVig.Name = "dtFinalVig"
        Me.dtFinalVig.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinalVig.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalVig.Properties.Appearance.Options.UseFont = True
        Me.dtFinalVig.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalVig.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalVig.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinalVig.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinalVig.Size = New System.Drawing.Size(95, 24)
        Me.dtFinalVig.TabIndex = 7
        '
        'dtInicioVig
        '
        Me.dtInicioVig.EditValue = Nothing
        Me.dtInicioVig.Location = New System.Drawing.Point(26, 25)
        Me.dtInicioVig.Name = "dtInicioVig"
        Me.dtInicioVig.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicioVig.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioVig.Properties.Appearance.Options.UseFont = True
        Me.dtInicioVig.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioVig.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioVig.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicioVig.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicioVig.Size = New System.Drawing.Size(95, 24)
        Me.dtInicioVig.TabIndex = 6
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl11)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(308, 58)
        Me.PanelControl5.TabIndex = 35
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.cStatusCliente)
        Me.GroupControl11.Controls.Add(Me.rStatusCliente)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Location = New System.Drawing.Point(162, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(144, 54)
        Me.GroupControl11.TabIndex = 35
        Me.GroupControl11.Text = "Status do Cliente"
        '
        'cStatusCliente
        '
        Me.cStatusCliente.Location = New System.Drawing.Point(26, 25)
        Me.cStatusCliente.Name = "cStatusCliente"
        Me.cStatusCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cStatusCliente.Properties.Appearance.Options.UseFont = True
        Me.cStatusCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cStatusCliente.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status do Cliente", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cStatusCliente.Properties.DataSource = Me.AstatusclienteBindingSource
        Me.cStatusCliente.Properties.DisplayMember = "descricao"
        Me.cStatusCliente.Properties.ValueMember = "codigo"
        Me.cStatusCliente.Size = New System.Drawing.Size(111, 24)
        Me.cStatusCliente.TabIndex = 9
        '
        'AstatusclienteBindingSource
        '
        Me.AstatusclienteBindingSource.DataMember = "a_statuscliente"
        Me.AstatusclienteBindingSource.DataSource = Me.DsCliente
        '
        'rStatusCliente
        '
        Me.rStatusCliente.Location = New System.Drawing.Point(5, 27)
        Me.rStatusCliente.Name = "rStatusCliente"
        Me.rStatusCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rStatusCliente.Properties.Appearance.Options.UseFont = True
        Me.rStatusCliente.Properties.Caption = ""
        Me.rStatusCliente.Size = New System.Drawing.Size(18, 20)
        Me.rStatusCliente.TabIndex = 10
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.rTipo)
        Me.GroupControl12.Controls.Add(Me.cTipo)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(160, 54)
        Me.GroupControl12.TabIndex = 1
        Me.GroupControl12.Text = "Tipo de Cliente"
        '
        'rTipo
        '
        Me.rTipo.Location = New System.Drawing.Point(5, 27)
        Me.rTipo.Name = "rTipo"
        Me.rTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rTipo.Properties.Appearance.Options.UseFont = True
        Me.rTipo.Properties.Caption = ""
        Me.rTipo.Size = New System.Drawing.Size(18, 20)
        Me.rTipo.TabIndex = 4
        '
        'cTipo
        '
        Me.cTipo.Location = New System.Drawing.Point(26, 25)
        Me.cTipo.Name = "cTipo"
        Me.cTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTipo.Properties.Appearance.Options.UseFont = True
        Me.cTipo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cTipo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Cliente", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cTipo.Properties.DataSource = Me.AtipoclienteBindingSource
        Me.cTipo.Properties.DisplayMember = "descricao"
        Me.cTipo.Properties.ValueMember = "codigo"
        Me.cTipo.Size = New System.Drawing.Size(129, 24)
        Me.cTipo.TabIndex = 3
        '
        'AtipoclienteBindingSource
        '
        Me.AtipoclienteBindingSource.DataMember = "a_tipocliente"
        Me.AtipoclienteBindingSource.DataSource = Me.DsCliente
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.NavBarControl1)
        Me.PanelControl4.Controls.Add(Me.fraLayout)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(125, 659)
        Me.PanelControl4.TabIndex = 31
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navMarcar, Me.navDesmarcar, Me.navEnviar, Me.navImprimir, Me.navCopiar, Me.navFiltrar})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 581)
        Me.NavBarControl1.TabIndex = 32
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navFiltrar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEnviar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navMarcar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDesmarcar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCopiar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navFiltrar
        '
        Me.navFiltrar.Caption = "Filtrar"
        Me.navFiltrar.ImageOptions.SvgImage = CType(resources.GetObject("navFiltrar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navFiltrar.Name = "navFiltrar"
        '
        'navEnviar
        '
        Me.navEnviar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navEnviar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navEnviar.Appearance.Options.UseFont = True
        Me.navEnviar.Appearance.Options.UseForeColor = True
        Me.navEnviar.Appearance.Options.UseTextOptions = True
        Me.navEnviar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEnviar.Caption = "Enviar para Central"
        Me.navEnviar.ImageOptions.SvgImage = CType(resources.GetObject("navEnviar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEnviar.Name = "navEnviar"
        '
        'navMarcar
        '
        Me.navMarcar.Appearance.Options.UseTextOptions = True
        Me.navMarcar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navMarcar.Caption = "Marcar Todos"
        Me.navMarcar.ImageOptions.SvgImage = CType(resources.GetObject("navMarcar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navMarcar.Name = "navMarcar"
        '
        'navDesmarcar
        '
        Me.navDesmarcar.Appearance.Options.UseTextOptions = True
        Me.navDesmarcar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDesmarcar.Caption = "Desmarcar Todos"
        Me.navDesmarcar.ImageOptions.SvgImage = CType(resources.GetObject("navDesmarcar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDesmarcar.Name = "navDesmarcar"
        '
        'navCopiar
        '
        Me.navCopiar.Appearance.Options.UseTextOptions = True
        Me.navCopiar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCopiar.Caption = "Copiar Lista"
        Me.navCopiar.ImageOptions.SvgImage = CType(resources.GetObject("navCopiar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCopiar.Name = "navCopiar"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'fraLayout
        '
        Me.fraLayout.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLayout.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLayout.AppearanceCaption.Options.UseFont = True
        Me.fraLayout.AppearanceCaption.Options.UseForeColor = True
        Me.fraLayout.Controls.Add(Me.cmdExcluirLayout)
        Me.fraLayout.Controls.Add(Me.cmdSalvarLayout)
        Me.fraLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraLayout.Location = New System.Drawing.Point(2, 583)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 33
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 35
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 34
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.MailcapaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(437, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemLookUpEdit7, Me.RepositoryItemLookUpEdit8, Me.RepositoryItemLookUpEdit9, Me.RepositoryItemLookUpEdit10, Me.RepositoryItemMemoEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(547, 659)
        Me.GridControl1.TabIndex = 30
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MailcapaBindingSource
        '
        Me.MailcapaBindingSource.DataMember = "mail_capa"
        Me.MailcapaBindingSource.DataSource = Me.DsMail
        '
        'DsMail
        '
        Me.DsMail.DataSetName = "dsMail"
        Me.DsMail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.EvenRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colok, Me.colnome, Me.colemail_cliente, Me.colcodpessoa, Me.colcodtipo, Me.coldescricaoseguro, Me.coldtiniciovig, Me.coldtfinalvig, Me.coldtemissao, Me.colcod_produtor, Me.colcod_seguradora, Me.colcod_ramo, Me.colcod_status, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.colrenovar, Me.GridColumn8})
        GridFormatRule1.Column = Me.colrenovar
        GridFormatRule1.ColumnApplyTo = Me.coldtfinalvig
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.White
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = False
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 25
        '
        'colok
        '
        Me.colok.AppearanceCell.Options.UseTextOptions = True
        Me.colok.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colok.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colok.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colok.AppearanceHeader.Options.UseTextOptions = True
        Me.colok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colok.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colok.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colok.Caption = "Marcar"
        Me.colok.FieldName = "ok"
        Me.colok.Name = "colok"
        Me.colok.Visible = True
        Me.colok.VisibleIndex = 0
        Me.colok.Width = 47
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Options.UseTextOptions = True
        Me.colnome.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.AppearanceHeader.Options.UseTextOptions = True
        Me.colnome.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.Caption = "Cliente"
        Me.colnome.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colnome.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nome", "{0:n0}")})
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 1
        Me.colnome.Width = 195
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colemail_cliente
        '
        Me.colemail_cliente.AppearanceCell.Options.UseTextOptions = True
        Me.colemail_cliente.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemail_cliente.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemail_cliente.AppearanceHeader.Options.UseTextOptions = True
        Me.colemail_cliente.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemail_cliente.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemail_cliente.Caption = "E-mail"
        Me.colemail_cliente.FieldName = "email_cliente"
        Me.colemail_cliente.Name = "colemail_cliente"
        Me.colemail_cliente.OptionsColumn.AllowEdit = False
        Me.colemail_cliente.OptionsColumn.AllowFocus = False
        Me.colemail_cliente.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colemail_cliente.Visible = True
        Me.colemail_cliente.VisibleIndex = 2
        Me.colemail_cliente.Width = 148
        '
        'colcodpessoa
        '
        Me.colcodpessoa.AppearanceCell.Options.UseTextOptions = True
        Me.colcodpessoa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodpessoa.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodpessoa.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodpessoa.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodpessoa.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodpessoa.Caption = "Pessoa"
        Me.colcodpessoa.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcodpessoa.FieldName = "codpessoa"
        Me.colcodpessoa.Name = "colcodpessoa"
        Me.colcodpessoa.OptionsColumn.AllowEdit = False
        Me.colcodpessoa.OptionsColumn.AllowFocus = False
        Me.colcodpessoa.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Pessoa", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ApessoaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'colcodtipo
        '
        Me.colcodtipo.AppearanceCell.Options.UseTextOptions = True
        Me.colcodtipo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodtipo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodtipo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodtipo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodtipo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodtipo.Caption = "Tipo de Cliente"
        Me.colcodtipo.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcodtipo.FieldName = "codtipo"
        Me.colcodtipo.Name = "colcodtipo"
        Me.colcodtipo.OptionsColumn.AllowEdit = False
        Me.colcodtipo.OptionsColumn.AllowFocus = False
        Me.colcodtipo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Cliente", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.AtipoclienteBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'coldescricaoseguro
        '
        Me.coldescricaoseguro.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricaoseguro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricaoseguro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoseguro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricaoseguro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricaoseguro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoseguro.Caption = "Seguro"
        Me.coldescricaoseguro.FieldName = "descricaoseguro"
        Me.coldescricaoseguro.Name = "coldescricaoseguro"
        Me.coldescricaoseguro.OptionsColumn.AllowEdit = False
        Me.coldescricaoseguro.OptionsColumn.AllowFocus = False
        Me.coldescricaoseguro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricaoseguro.Visible = True
        Me.coldescricaoseguro.VisibleIndex = 3
        Me.coldescricaoseguro.Width = 256
        '
        'coldtiniciovig
        '
        Me.coldtiniciovig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtiniciovig.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtiniciovig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtiniciovig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtiniciovig.Caption = "Início de Vigência"
        Me.coldtiniciovig.DisplayFormat.FormatString = "d"
        Me.coldtiniciovig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtiniciovig.FieldName = "dtiniciovig"
        Me.coldtiniciovig.Name = "coldtiniciovig"
        Me.coldtiniciovig.OptionsColumn.AllowEdit = False
        Me.coldtiniciovig.OptionsColumn.AllowFocus = False
        '
        'coldtemissao
        '
        Me.coldtemissao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtemissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtemissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtemissao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtemissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtemissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtemissao.Caption = "Data de Emissão"
        Me.coldtemissao.DisplayFormat.FormatString = "d"
        Me.coldtemissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtemissao.FieldName = "dtemissao"
        Me.coldtemissao.Name = "coldtemissao"
        Me.coldtemissao.OptionsColumn.AllowEdit = False
        Me.coldtemissao.OptionsColumn.AllowFocus = False
        '
        'colcod_produtor
        '
        Me.colcod_produtor.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.Caption = "Produtor"
        Me.colcod_produtor.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_produtor.FieldName = "cod_produtor"
        Me.colcod_produtor.Name = "colcod_produtor"
        Me.colcod_produtor.OptionsColumn.AllowEdit = False
        Me.colcod_produtor.OptionsColumn.AllowFocus = False
        Me.colcod_produtor.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codprod"
        '
        'colcod_seguradora
        '
        Me.colcod_seguradora.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_seguradora.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_seguradora.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_seguradora.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_seguradora.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_seguradora.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_seguradora.Caption = "Seguradora"
        Me.colcod_seguradora.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colcod_seguradora.FieldName = "cod_seguradora"
        Me.colcod_seguradora.Name = "colcod_seguradora"
        Me.colcod_seguradora.OptionsColumn.AllowEdit = False
        Me.colcod_seguradora.OptionsColumn.AllowFocus = False
        Me.colcod_seguradora.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_seguradora.Visible = True
        Me.colcod_seguradora.VisibleIndex = 5
        Me.colcod_seguradora.Width = 110
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.SeguradorasBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'colcod_ramo
        '
        Me.colcod_ramo.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_ramo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_ramo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_ramo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_ramo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_ramo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_ramo.Caption = "Ramo"
        Me.colcod_ramo.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.colcod_ramo.FieldName = "cod_ramo"
        Me.colcod_ramo.Name = "colcod_ramo"
        Me.colcod_ramo.OptionsColumn.AllowEdit = False
        Me.colcod_ramo.OptionsColumn.AllowFocus = False
        Me.colcod_ramo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Ramo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.RamosBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status Proposta"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Proposta", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.AstatuspropostaBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "E-mail Produtor"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.GridColumn1.FieldName = "cod_produtor"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "email"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codprod"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "N° da Apólice"
        Me.GridColumn2.FieldName = "napolice"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Telefone"
        Me.GridColumn3.FieldName = "fonesms"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Data Cadastro Cliente"
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "datacadastro"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Sexo do Cliente"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpEdit8
        Me.GridColumn5.FieldName = "codsexo"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit8
        '
        Me.RepositoryItemLookUpEdit8.AutoHeight = False
        Me.RepositoryItemLookUpEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit8.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Sexo do Cliente", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit8.DataSource = Me.AsexoBindingSource
        Me.RepositoryItemLookUpEdit8.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit8.Name = "RepositoryItemLookUpEdit8"
        Me.RepositoryItemLookUpEdit8.ValueMember = "codigo"
        '
        'AsexoBindingSource
        '
        Me.AsexoBindingSource.DataMember = "a_sexo"
        Me.AsexoBindingSource.DataSource = Me.DsCliente
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Tipo de Proposta"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemLookUpEdit9
        Me.GridColumn6.FieldName = "cod_tipoproposta"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit9
        '
        Me.RepositoryItemLookUpEdit9.AutoHeight = False
        Me.RepositoryItemLookUpEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit9.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Proposta", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit9.DataSource = Me.AtipopropostaBindingSource
        Me.RepositoryItemLookUpEdit9.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit9.Name = "RepositoryItemLookUpEdit9"
        Me.RepositoryItemLookUpEdit9.ValueMember = "codigo"
        '
        'AtipopropostaBindingSource
        '
        Me.AtipopropostaBindingSource.DataMember = "a_tipoproposta"
        Me.AtipopropostaBindingSource.DataSource = Me.DsSeguros
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.Caption = "Grupo da Proposta"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemLookUpEdit10
        Me.GridColumn7.FieldName = "cod_grupo"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit10
        '
        Me.RepositoryItemLookUpEdit10.AutoHeight = False
        Me.RepositoryItemLookUpEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit10.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo da Proposta", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit10.DataSource = Me.SeggrupoBindingSource
        Me.RepositoryItemLookUpEdit10.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit10.Name = "RepositoryItemLookUpEdit10"
        Me.RepositoryItemLookUpEdit10.ValueMember = "codigo"
        '
        'SeggrupoBindingSource
        '
        Me.SeggrupoBindingSource.DataMember = "seg_grupo"
        Me.SeggrupoBindingSource.DataSource = Me.DsSeguros
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(125, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 312
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(312, 659)
        Me.NavBarControl2.TabIndex = 32
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup2.Appearance.Options.UseFont = True
        Me.NavBarGroup2.Caption = "Filtros"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 583
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(312, 626)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'camposselecionadosBindingSource1
        '
        Me.camposselecionadosBindingSource1.DataMember = "campos_selecionados"
        Me.camposselecionadosBindingSource1.DataSource = Me.DsMail
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.Caption = "Outros E-mails"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn8.FieldName = "outros_emails"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'frmMailCapaProposta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 659)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMailCapaProposta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtros da Capa da Proposta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.rEmailCadastrado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.fraCampoData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampoData.ResumeLayout(False)
        Me.fraCampoData.PerformLayout()
        CType(Me.dtFinalCampo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalCampo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCampo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCampo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCampoTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampoTexto.ResumeLayout(False)
        Me.fraCampoTexto.PerformLayout()
        CType(Me.tCampos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.cCampos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcamposcapaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsExtras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.rPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.rProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.rSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.rRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.optEmitido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.rStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AstatuspropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.rEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalEmissao.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioEmissao.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPeriodo.ResumeLayout(False)
        CType(Me.rVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalVig.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalVig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioVig.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioVig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.cStatusCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AstatusclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rStatusCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.rTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtipoclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailcapaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtipopropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeggrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.camposselecionadosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
