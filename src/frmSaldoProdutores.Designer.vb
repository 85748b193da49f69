<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSaldoProdutores
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaldoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optStatus = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.rProdutor = New DevExpress.XtraEditors.CheckEdit()
        Me.cProdutor = New DevExpress.XtraEditors.LookUpEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodprod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_pessoa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcpfcnpj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_banco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colagencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colconta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfavorecido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaldoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProdutoresBindingSource
        '
        '
        'SaldoBindingSource
        '
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(980, 60)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.optStatus)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(330, 60)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Status do Produtor"
        '
        'optStatus
        '
        Me.optStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optStatus.Name = "optStatus"
        Me.optStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus.Properties.Appearance.Options.UseFont = True
        Me.optStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Ativos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Inativos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Todos")})
        Me.optStatus.TabIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cProdutor)
        Me.GroupControl2.Controls.Add(Me.rProdutor)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(400, 60)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Produtor"
        '
        'rProdutor
        '
        Me.rProdutor.Dock = System.Windows.Forms.DockStyle.Left
        Me.rProdutor.Name = "rProdutor"
        Me.rProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rProdutor.Properties.Appearance.Options.UseFont = True
        Me.rProdutor.Properties.Caption = ""
        Me.rProdutor.Size = New System.Drawing.Size(24, 20)
        Me.rProdutor.TabIndex = 5
        '
        'cProdutor
        '
        Me.cProdutor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cProdutor.EnterMoveNextControl = True
        Me.cProdutor.Name = "cProdutor"
        Me.cProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cProdutor.Properties.Appearance.Options.UseFont = True
        Me.cProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Nome")})
        Me.cProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cProdutor.Properties.DisplayMember = "nome"
        Me.cProdutor.Properties.NullText = ""
        Me.cProdutor.Properties.ValueMember = "codprod"
        Me.cProdutor.TabIndex = 6
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdSair)
        Me.PanelControl1.Controls.Add(Me.cmdImprimir)
        Me.PanelControl1.Controls.Add(Me.cmdFiltrar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(980, 69)
        Me.PanelControl1.TabIndex = 7
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdFiltrar.ImageOptions.Image = My.Resources.Resources.confirma
        Me.cmdFiltrar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(65, 65)
        Me.cmdFiltrar.TabIndex = 8
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(65, 65)
        Me.cmdImprimir.TabIndex = 9
        Me.cmdImprimir.Text = "Imprimir"
        '
        'cmdSair
        '
        Me.cmdSair.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdSair.ImageOptions.Image = My.Resources.Resources.cancela
        Me.cmdSair.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(65, 65)
        Me.cmdSair.TabIndex = 10
        Me.cmdSair.Text = "Sair"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SaldoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 11
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodprod, Me.colnome, Me.coldescricao_pessoa, Me.colcpfcnpj, Me.coldescricao_banco, Me.colagencia, Me.colconta, Me.colfavorecido, Me.colsaldo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcodprod
        '
        Me.colcodprod.Caption = "Código"
        Me.colcodprod.FieldName = "codprod"
        Me.colcodprod.Name = "colcodprod"
        Me.colcodprod.Visible = True
        Me.colcodprod.VisibleIndex = 0
        Me.colcodprod.Width = 60
        '
        'colnome
        '
        Me.colnome.Caption = "Produtor"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 1
        Me.colnome.Width = 220
        '
        'coldescricao_pessoa
        '
        Me.coldescricao_pessoa.Caption = "Pessoa"
        Me.coldescricao_pessoa.FieldName = "descricao_pessoa"
        Me.coldescricao_pessoa.Name = "coldescricao_pessoa"
        Me.coldescricao_pessoa.Visible = True
        Me.coldescricao_pessoa.VisibleIndex = 2
        Me.coldescricao_pessoa.Width = 80
        '
        'colcpfcnpj
        '
        Me.colcpfcnpj.Caption = "CPF/CNPJ"
        Me.colcpfcnpj.FieldName = "cpfcnpj"
        Me.colcpfcnpj.Name = "colcpfcnpj"
        Me.colcpfcnpj.Visible = True
        Me.colcpfcnpj.VisibleIndex = 3
        Me.colcpfcnpj.Width = 120
        '
        'coldescricao_banco
        '
        Me.coldescricao_banco.Caption = "Banco"
        Me.coldescricao_banco.FieldName = "descricao_banco"
        Me.coldescricao_banco.Name = "coldescricao_banco"
        Me.coldescricao_banco.Visible = True
        Me.coldescricao_banco.VisibleIndex = 4
        Me.coldescricao_banco.Width = 150
        '
        'colagencia
        '
        Me.colagencia.Caption = "Agência"
        Me.colagencia.FieldName = "agencia"
        Me.colagencia.Name = "colagencia"
        Me.colagencia.Visible = True
        Me.colagencia.VisibleIndex = 5
        Me.colagencia.Width = 70
        '
        'colconta
        '
        Me.colconta.Caption = "Conta"
        Me.colconta.FieldName = "conta"
        Me.colconta.Name = "colconta"
        Me.colconta.Visible = True
        Me.colconta.VisibleIndex = 6
        Me.colconta.Width = 90
        '
        'colfavorecido
        '
        Me.colfavorecido.Caption = "Favorecido"
        Me.colfavorecido.FieldName = "favorecido"
        Me.colfavorecido.Name = "colfavorecido"
        Me.colfavorecido.Visible = True
        Me.colfavorecido.VisibleIndex = 7
        Me.colfavorecido.Width = 180
        '
        'colsaldo
        '
        Me.colsaldo.Caption = "Saldo"
        Me.colsaldo.FieldName = "saldo"
        Me.colsaldo.Name = "colsaldo"
        Me.colsaldo.Visible = True
        Me.colsaldo.VisibleIndex = 8
        Me.colsaldo.DisplayFormat.FormatString = "n2"
        Me.colsaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsaldo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo", "{0:n2}")})
        Me.colsaldo.Width = 100
        '
        'frmSaldoProdutores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmSaldoProdutores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saldo dos Produtores"
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaldoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaldoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optStatus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rProdutor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cProdutor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodprod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_pessoa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcpfcnpj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_banco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colagencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colconta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfavorecido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaldo As DevExpress.XtraGrid.Columns.GridColumn
End Class
