Partial Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.fraPremioTotal = New DevExpress.XtraEditors.PanelControl()
        Me.lblPremioTotal = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.fraParcelasTotal = New DevExpress.XtraEditors.PanelControl()
        Me.lblParcelasTotal = New DevExpress.XtraEditors.LabelControl()
        Me.fraSegunda = New DevExpress.XtraEditors.GroupControl()
        Me.fraBuscaSegunda = New DevExpress.XtraEditors.PanelControl()
        Me.cmdBuscar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCartaoSegunda = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.txtValidade2 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNCartao2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBandeira2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.AbandeiracartaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsApoio = New SyteLio.dsApoio()
        Me.fraContaSegunda = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCPF2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF2 = New DevExpress.XtraEditors.TextEdit()
        Me.fraCNPJ2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ2 = New DevExpress.XtraEditors.TextEdit()
        Me.cmdCPFCliente2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbPessoa2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.txtConta2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAgencia2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBanco2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.AbancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbForma2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.SegformapagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.calValor2 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.dtVence2 = New DevExpress.XtraEditors.DateEdit()
        Me.fraPrimeira = New DevExpress.XtraEditors.GroupControl()
        Me.fraBuscaPrimeira = New DevExpress.XtraEditors.PanelControl()
        Me.cmdBuscar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCartaoPrimeira = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.txtValidade1 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNCartao1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBandeira1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.fraContaPrimeira = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCNPJ1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ1 = New DevExpress.XtraEditors.TextEdit()
        Me.fraCPF1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbPessoa1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.cmdCPFCliente1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtConta1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAgencia1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBanco1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbForma1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.calValor1 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.dtVence1 = New DevExpress.XtraEditors.DateEdit()
        Me.fraNaoAlterarParcelas = New DevExpress.XtraEditors.PanelControl()
        Me.chkNaoAlterarParcelas = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraPadraoSegunda = New DevExpress.XtraEditors.GroupControl()
        Me.optSegunda = New DevExpress.XtraEditors.RadioGroup()
        Me.fraVencimento = New DevExpress.XtraEditors.GroupControl()
        Me.optVencimento = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.spinQtdParcelas = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ComparcelasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtprevista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colvlprevisto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.coldtrecebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlrecebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ComstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ComrateioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.colpor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colval = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCalcular = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl40 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.lblConfiguracao = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.dtProducao = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.spinQtdParcelasComissao = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.dtPrevista = New DevExpress.XtraEditors.DateEdit()
        Me.fraFGA = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.calFGA = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.fraIOF = New DevExpress.XtraEditors.GroupControl()
        Me.calIOF = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl()
        Me.calAdicional = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl()
        Me.CalCustoApolice = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl36 = New DevExpress.XtraEditors.GroupControl()
        Me.calPremioLiquido = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.calImposto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.calTrabalhada = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.calDesconto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.calComissao = New DevExpress.XtraEditors.CalcEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImportar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navFluxoLivre = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCalculoRestituicao = New DevExpress.XtraNavBar.NavBarItem()
        Me.navOrdem = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.fraPremioTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPremioTotal.SuspendLayout()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.fraParcelasTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraParcelasTotal.SuspendLayout()
        CType(Me.fraSegunda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSegunda.SuspendLayout()
        CType(Me.fraBuscaSegunda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBuscaSegunda.SuspendLayout()
        CType(Me.fraCartaoSegunda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCartaoSegunda.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.txtObs2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.txtValidade2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.txtNCartao2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.cmbBandeira2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraContaSegunda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraContaSegunda.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.fraCPF2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF2.SuspendLayout()
        CType(Me.txtCPF2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCNPJ2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ2.SuspendLayout()
        CType(Me.txtCNPJ2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.cmbPessoa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.txtConta2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.txtAgencia2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.cmbBanco2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.cmbForma2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegformapagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.calValor2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrimeira.SuspendLayout()
        CType(Me.fraBuscaPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBuscaPrimeira.SuspendLayout()
        CType(Me.fraCartaoPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCartaoPrimeira.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.txtObs1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.txtValidade1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtNCartao1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.cmbBandeira1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraContaPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraContaPrimeira.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ1.SuspendLayout()
        CType(Me.txtCNPJ1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF1.SuspendLayout()
        CType(Me.txtCPF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.cmbPessoa1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtConta1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtAgencia1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.cmbBanco1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.cmbForma1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.calValor1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraNaoAlterarParcelas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNaoAlterarParcelas.SuspendLayout()
        CType(Me.chkNaoAlterarParcelas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraPadraoSegunda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPadraoSegunda.SuspendLayout()
        CType(Me.optSegunda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraVencimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVencimento.SuspendLayout()
        CType(Me.optVencimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.spinQtdParcelas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComparcelasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.dtProducao.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtProducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.spinQtdParcelasComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.dtPrevista.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFGA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFGA.SuspendLayout()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.calFGA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.fraIOF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraIOF.SuspendLayout()
        CType(Me.calIOF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.calAdicional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.CalCustoApolice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl36.SuspendLayout()
        CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.calTrabalhada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.calComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Location = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl1.Controls.Add(Me.PanelControl13)
        Me.GroupControl1.Controls.Add(Me.fraSegunda)
        Me.GroupControl1.Controls.Add(Me.fraPrimeira)
        Me.GroupControl1.Controls.Add(Me.fraNaoAlterarParcelas)
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(125, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(409, 661)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Parcelas do Cliente"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.GroupControl37)
        Me.PanelControl13.Controls.Add(Me.GroupControl22)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(2, 599)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(405, 60)
        Me.PanelControl13.TabIndex = 23
        '
        'GroupControl37
        '
        Me.GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl37.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl37.AppearanceCaption.Options.UseFont = True
        Me.GroupControl37.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl37.Controls.Add(Me.fraPremioTotal)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl37.Location = New System.Drawing.Point(196, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(207, 56)
        Me.GroupControl37.TabIndex = 21
        Me.GroupControl37.Text = "Prêmio Total"
        '
        'fraPremioTotal
        '
        Me.fraPremioTotal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fraPremioTotal.Appearance.Options.UseBackColor = True
        Me.fraPremioTotal.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraPremioTotal.Controls.Add(Me.lblPremioTotal)
        Me.fraPremioTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPremioTotal.Location = New System.Drawing.Point(2, 22)
        Me.fraPremioTotal.Name = "fraPremioTotal"
        Me.fraPremioTotal.Size = New System.Drawing.Size(203, 32)
        Me.fraPremioTotal.TabIndex = 26
        '
        'lblPremioTotal
        '
        Me.lblPremioTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPremioTotal.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPremioTotal.Appearance.Options.UseFont = True
        Me.lblPremioTotal.Appearance.Options.UseForeColor = True
        Me.lblPremioTotal.Appearance.Options.UseTextOptions = True
        Me.lblPremioTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPremioTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPremioTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPremioTotal.Location = New System.Drawing.Point(0, 0)
        Me.lblPremioTotal.Name = "lblPremioTotal"
        Me.lblPremioTotal.Size = New System.Drawing.Size(203, 32)
        Me.lblPremioTotal.TabIndex = 1
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl22.Controls.Add(Me.fraParcelasTotal)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(194, 56)
        Me.GroupControl22.TabIndex = 22
        Me.GroupControl22.Text = "Valor Total das Parcelas"
        '
        'fraParcelasTotal
        '
        Me.fraParcelasTotal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fraParcelasTotal.Appearance.Options.UseBackColor = True
        Me.fraParcelasTotal.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraParcelasTotal.Controls.Add(Me.lblParcelasTotal)
        Me.fraParcelasTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraParcelasTotal.Location = New System.Drawing.Point(2, 22)
        Me.fraParcelasTotal.Name = "fraParcelasTotal"
        Me.fraParcelasTotal.Size = New System.Drawing.Size(190, 32)
        Me.fraParcelasTotal.TabIndex = 26
        '
        'lblParcelasTotal
        '
        Me.lblParcelasTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParcelasTotal.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblParcelasTotal.Appearance.Options.UseFont = True
        Me.lblParcelasTotal.Appearance.Options.UseForeColor = True
        Me.lblParcelasTotal.Appearance.Options.UseTextOptions = True
        Me.lblParcelasTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblParcelasTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblParcelasTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParcelasTotal.Location = New System.Drawing.Point(0, 0)
        Me.lblParcelasTotal.Name = "lblParcelasTotal"
        Me.lblParcelasTotal.Size = New System.Drawing.Size(190, 32)
        Me.lblParcelasTotal.TabIndex = 1
        '
        'fraSegunda
        '
        Me.fraSegunda.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSegunda.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraSegunda.AppearanceCaption.Options.UseFont = True
        Me.fraSegunda.AppearanceCaption.Options.UseForeColor = True
        Me.fraSegunda.Controls.Add(Me.fraBuscaSegunda)
        Me.fraSegunda.Controls.Add(Me.fraCartaoSegunda)
        Me.fraSegunda.Controls.Add(Me.fraContaSegunda)
        Me.fraSegunda.Controls.Add(Me.PanelControl12)
        Me.fraSegunda.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraSegunda.Location = New System.Drawing.Point(2, 216)
        Me.fraSegunda.Name = "fraSegunda"
        Me.fraSegunda.Size = New System.Drawing.Size(405, 74)
        Me.fraSegunda.TabIndex = 13
        Me.fraSegunda.Text = "Segunda Parcela"
        '
        'fraBuscaSegunda
        '
        Me.fraBuscaSegunda.Controls.Add(Me.cmdBuscar2)
        Me.fraBuscaSegunda.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraBuscaSegunda.Location = New System.Drawing.Point(2, 322)
        Me.fraBuscaSegunda.Name = "fraBuscaSegunda"
        Me.fraBuscaSegunda.Size = New System.Drawing.Size(401, 44)
        Me.fraBuscaSegunda.TabIndex = 8
        '
        'cmdBuscar2
        '
        Me.cmdBuscar2.Appearance.Options.UseTextOptions = True
        Me.cmdBuscar2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdBuscar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdBuscar2.ImageOptions.Image = Global.SyteLio.My.Resources.Resources.lupa24
        Me.cmdBuscar2.Location = New System.Drawing.Point(2, 2)
        Me.cmdBuscar2.Name = "cmdBuscar2"
        Me.cmdBuscar2.Size = New System.Drawing.Size(96, 40)
        Me.cmdBuscar2.TabIndex = 1
        Me.cmdBuscar2.Text = "Buscar Conta"
        '
        'fraCartaoSegunda
        '
        Me.fraCartaoSegunda.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCartaoSegunda.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCartaoSegunda.AppearanceCaption.Options.UseFont = True
        Me.fraCartaoSegunda.AppearanceCaption.Options.UseForeColor = True
        Me.fraCartaoSegunda.Controls.Add(Me.PanelControl8)
        Me.fraCartaoSegunda.Controls.Add(Me.PanelControl9)
        Me.fraCartaoSegunda.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCartaoSegunda.Location = New System.Drawing.Point(2, 197)
        Me.fraCartaoSegunda.Name = "fraCartaoSegunda"
        Me.fraCartaoSegunda.Size = New System.Drawing.Size(401, 125)
        Me.fraCartaoSegunda.TabIndex = 7
        Me.fraCartaoSegunda.Text = "Dados do Cartão"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl12)
        Me.PanelControl8.Controls.Add(Me.GroupControl13)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(397, 50)
        Me.PanelControl8.TabIndex = 7
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.txtObs2)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(96, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(299, 46)
        Me.GroupControl12.TabIndex = 4
        Me.GroupControl12.Text = "Observações"
        '
        'txtObs2
        '
        Me.txtObs2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs2.EnterMoveNextControl = True
        Me.txtObs2.Location = New System.Drawing.Point(2, 22)
        Me.txtObs2.Name = "txtObs2"
        Me.txtObs2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs2.Properties.Appearance.Options.UseFont = True
        Me.txtObs2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs2.Properties.MaxLength = 25
        Me.txtObs2.Size = New System.Drawing.Size(295, 24)
        Me.txtObs2.TabIndex = 9
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.txtValidade2)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(94, 46)
        Me.GroupControl13.TabIndex = 2
        Me.GroupControl13.Text = "Validade"
        '
        'txtValidade2
        '
        Me.txtValidade2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValidade2.EditValue = ""
        Me.txtValidade2.EnterMoveNextControl = True
        Me.txtValidade2.Location = New System.Drawing.Point(2, 22)
        Me.txtValidade2.Name = "txtValidade2"
        Me.txtValidade2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValidade2.Properties.Appearance.Options.UseFont = True
        Me.txtValidade2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtValidade2.Properties.MaxLength = 10
        Me.txtValidade2.Size = New System.Drawing.Size(90, 24)
        Me.txtValidade2.TabIndex = 7
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl19)
        Me.PanelControl9.Controls.Add(Me.GroupControl20)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(397, 50)
        Me.PanelControl9.TabIndex = 6
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl19.Controls.Add(Me.txtNCartao2)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl19.Location = New System.Drawing.Point(192, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(203, 46)
        Me.GroupControl19.TabIndex = 4
        Me.GroupControl19.Text = "Nº do Cartão"
        '
        'txtNCartao2
        '
        Me.txtNCartao2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNCartao2.EditValue = ""
        Me.txtNCartao2.EnterMoveNextControl = True
        Me.txtNCartao2.Location = New System.Drawing.Point(2, 22)
        Me.txtNCartao2.Name = "txtNCartao2"
        Me.txtNCartao2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNCartao2.Properties.Appearance.Options.UseFont = True
        Me.txtNCartao2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNCartao2.Properties.MaxLength = 20
        Me.txtNCartao2.Size = New System.Drawing.Size(199, 24)
        Me.txtNCartao2.TabIndex = 5
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl20.Controls.Add(Me.cmbBandeira2)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl20.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(190, 46)
        Me.GroupControl20.TabIndex = 2
        Me.GroupControl20.Text = "Bandeira"
        '
        'cmbBandeira2
        '
        Me.cmbBandeira2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbBandeira2.EnterMoveNextControl = True
        Me.cmbBandeira2.Location = New System.Drawing.Point(2, 22)
        Me.cmbBandeira2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBandeira2.Name = "cmbBandeira2"
        Me.cmbBandeira2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBandeira2.Properties.Appearance.Options.UseFont = True
        Me.cmbBandeira2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Bandeira", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbBandeira2.Properties.DataSource = Me.AbandeiracartaoBindingSource
        Me.cmbBandeira2.Properties.DisplayMember = "descricao"
        Me.cmbBandeira2.Properties.ValueMember = "codigo"
        Me.cmbBandeira2.Size = New System.Drawing.Size(186, 24)
        Me.cmbBandeira2.TabIndex = 3
        '
        'AbandeiracartaoBindingSource
        '
        Me.AbandeiracartaoBindingSource.DataMember = "a_bandeiracartao"
        Me.AbandeiracartaoBindingSource.DataSource = Me.DsApoio
        '
        'DsApoio
        '
        Me.DsApoio.DataSetName = "dsApoio"
        Me.DsApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraContaSegunda
        '
        Me.fraContaSegunda.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraContaSegunda.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraContaSegunda.AppearanceCaption.Options.UseFont = True
        Me.fraContaSegunda.AppearanceCaption.Options.UseForeColor = True
        Me.fraContaSegunda.Controls.Add(Me.PanelControl10)
        Me.fraContaSegunda.Controls.Add(Me.PanelControl11)
        Me.fraContaSegunda.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraContaSegunda.Location = New System.Drawing.Point(2, 72)
        Me.fraContaSegunda.Name = "fraContaSegunda"
        Me.fraContaSegunda.Size = New System.Drawing.Size(401, 125)
        Me.fraContaSegunda.TabIndex = 6
        Me.fraContaSegunda.Text = "Dados da Conta"
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.fraCPF2)
        Me.PanelControl10.Controls.Add(Me.fraCNPJ2)
        Me.PanelControl10.Controls.Add(Me.cmdCPFCliente2)
        Me.PanelControl10.Controls.Add(Me.GroupControl24)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(397, 50)
        Me.PanelControl10.TabIndex = 6
        '
        'fraCPF2
        '
        Me.fraCPF2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF2.AppearanceCaption.Options.UseFont = True
        Me.fraCPF2.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF2.Controls.Add(Me.txtCPF2)
        Me.fraCPF2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCPF2.Location = New System.Drawing.Point(96, 2)
        Me.fraCPF2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF2.Name = "fraCPF2"
        Me.fraCPF2.Size = New System.Drawing.Size(194, 46)
        Me.fraCPF2.TabIndex = 12
        Me.fraCPF2.Text = "CPF"
        '
        'txtCPF2
        '
        Me.txtCPF2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCPF2.EnterMoveNextControl = True
        Me.txtCPF2.Location = New System.Drawing.Point(2, 22)
        Me.txtCPF2.Name = "txtCPF2"
        Me.txtCPF2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF2.Properties.Appearance.Options.UseFont = True
        Me.txtCPF2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF2.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF2.Properties.MaxLength = 14
        Me.txtCPF2.Size = New System.Drawing.Size(190, 24)
        Me.txtCPF2.TabIndex = 12
        '
        'fraCNPJ2
        '
        Me.fraCNPJ2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ2.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ2.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ2.Controls.Add(Me.txtCNPJ2)
        Me.fraCNPJ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCNPJ2.Location = New System.Drawing.Point(96, 2)
        Me.fraCNPJ2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ2.Name = "fraCNPJ2"
        Me.fraCNPJ2.Size = New System.Drawing.Size(194, 46)
        Me.fraCNPJ2.TabIndex = 14
        Me.fraCNPJ2.Text = "CNPJ"
        '
        'txtCNPJ2
        '
        Me.txtCNPJ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ2.EnterMoveNextControl = True
        Me.txtCNPJ2.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ2.Name = "txtCNPJ2"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
