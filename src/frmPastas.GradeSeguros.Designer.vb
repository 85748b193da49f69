Partial Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AstatuspropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSeguros = New SyteLio.dsSeguros()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrenovar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfinalvig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colchave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colchavepasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_seguradora1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_produto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_produtor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_tipoproposta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_tipoendosso1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_status1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricaoseguro1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcmp_endosso1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrenovar1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtcadastro1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtemissao1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtiniciovig1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfinalvig1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnproposta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnapolice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnendosso1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemitido1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbloqueio1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_ramo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome_cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_ramo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colimagem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_seguradora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_produto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome_produtor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgerarnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ArquivodesegurosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricaoseguro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colcod_seguradora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_produtor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_produto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_tipoproposta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AtipopropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcod_tipoendosso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AtipoendossoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcmp_endosso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtcadastro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnproposta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnapolice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnendosso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemitido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbloqueio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProspectstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProspect = New SyteLio.dsProspect()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BindingSourceRamos = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.BindingSourcePastas = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSourceAnteriores = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSeguros1 = New SyteLio.dsSeguros()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.BindingSourceHistorico = New System.Windows.Forms.BindingSource(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdNovoSeguro2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRenovarSeguro2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTEF = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVendaSemPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdHistorico = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSalvarCopia = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFinanceiro2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTroco = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdCopiaPedidoLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProcedimento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAvisosLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdImprimirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirPedidoFotos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirListagem = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProdutosEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAlterarLocal = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarContaPrevista = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCanelar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSomatoria = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTodosItens = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdVerCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdMotivo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarValor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdConferidoRetaguarda = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNovo5 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPedidoCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVerPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFornecedor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNCM = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdZerarDiferenca = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOutroAno = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdClonar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarSeguro2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExtraItem = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdArquivoDigital2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAlteraLancamento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraParcelaCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraDataProducao = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraParcelaComissao = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraParcelaMultipla = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDuplicarLancamento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdConfirmarLancamento = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDuplicarItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdPropostaAntiga2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdBloquearProposta2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPadraoCobertura = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarSeguro2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirProposta2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarStatus2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTransferirCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTransferirRamo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSalvarCopia2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEndossarSeguro2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdImprimirFicha = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdResumoItens = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimir2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRecibos = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem12 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdChamado2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdChamadosCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSelecionarTipoProposta = New DevExpress.XtraBars.BarButtonItem()
        Me.ribImg1 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribImg2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSelecionar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribHisotrico = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribSinistro = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribCapa = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribOutros = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AstatuspropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArquivodesegurosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtipopropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtipoendossoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProspectstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProspect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.BindingSourceRamos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePastas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAnteriores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSeguros1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceHistorico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status da Proposta"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 9
        Me.colcod_status.Width = 60
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemLookUpEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Proposta", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.AstatuspropostaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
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
        'GridColumn52
        '
        Me.GridColumn52.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn52.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn52.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn52.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn52.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn52.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn52.AppearanceHeader.Options.UseFont = True
        Me.GridColumn52.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn52.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn52.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn52.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn52.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn52.Caption = "Sinistros Reduz Bônus"
        Me.GridColumn52.DisplayFormat.FormatString = "n0"
        Me.GridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn52.FieldName = "qtdsinistrosefeito"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.AllowEdit = False
        Me.GridColumn52.OptionsColumn.AllowFocus = False
        '
        'colrenovar
        '
        Me.colrenovar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrenovar.AppearanceCell.Options.UseFont = True
        Me.colrenovar.AppearanceCell.Options.UseTextOptions = True
        Me.colrenovar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrenovar.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrenovar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrenovar.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrenovar.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colrenovar.AppearanceHeader.Options.UseFont = True
        Me.colrenovar.AppearanceHeader.Options.UseForeColor = True
        Me.colrenovar.AppearanceHeader.Options.UseTextOptions = True
        Me.colrenovar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrenovar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrenovar.Caption = "Renovar"
        Me.colrenovar.FieldName = "renovar"
        Me.colrenovar.Name = "colrenovar"
        Me.colrenovar.OptionsColumn.AllowEdit = False
        Me.colrenovar.OptionsColumn.AllowFocus = False
        Me.colrenovar.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coldtfinalvig
        '
        Me.coldtfinalvig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtfinalvig.AppearanceCell.Options.UseFont = True
        Me.coldtfinalvig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfinalvig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtfinalvig.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtfinalvig.AppearanceHeader.Options.UseFont = True
        Me.coldtfinalvig.AppearanceHeader.Options.UseForeColor = True
        Me.coldtfinalvig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfinalvig.Caption = "Final de Vigência"
        Me.coldtfinalvig.FieldName = "dtfinalvig"
        Me.coldtfinalvig.Name = "coldtfinalvig"
        Me.coldtfinalvig.OptionsColumn.AllowEdit = False
        Me.coldtfinalvig.OptionsColumn.AllowFocus = False
        Me.coldtfinalvig.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.coldtfinalvig.Visible = True
        Me.coldtfinalvig.VisibleIndex = 4
        Me.coldtfinalvig.Width = 62
        '
        'GridColumn58
        '
        Me.GridColumn58.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn58.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn58.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn58.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn58.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn58.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn58.AppearanceHeader.Options.UseFont = True
        Me.GridColumn58.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn58.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn58.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn58.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn58.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn58.Caption = "Seguro Vencido"
        Me.GridColumn58.FieldName = "vencido"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.AllowEdit = False
        Me.GridColumn58.OptionsColumn.AllowFocus = False
        Me.GridColumn58.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Status da Proposta"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.GridColumn6.FieldName = "cod_status"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 91
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Proposta", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.AstatuspropostaBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.NullText = ""
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn11.AppearanceCell.Options.UseFont = True
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn11.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn11.AppearanceHeader.Options.UseFont = True
        Me.GridColumn11.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn11.Caption = "Renovar"
        Me.GridColumn11.FieldName = "renovar"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Final de Vigência"
        Me.GridColumn5.FieldName = "dtfinalvig"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 83
        '
        'GridColumn51
        '
        Me.GridColumn51.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn51.AppearanceCell.Options.UseFont = True
        Me.GridColumn51.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn51.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn51.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn51.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn51.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn51.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn51.AppearanceHeader.Options.UseFont = True
        Me.GridColumn51.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn51.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn51.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn51.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn51.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn51.Caption = "Total de Sinistros"
        Me.GridColumn51.DisplayFormat.FormatString = "n0"
        Me.GridColumn51.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn51.FieldName = "qtdsinistros"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        Me.GridColumn51.OptionsColumn.AllowFocus = False
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colchave, Me.colchavepasta, Me.colcod_seguradora1, Me.colcod_produto1, Me.colcod_produtor1, Me.colcod_tipoproposta1, Me.colcod_tipoendosso1, Me.colcod_status1, Me.coldescricaoseguro1, Me.colcmp_endosso1, Me.colrenovar1, Me.coldtcadastro1, Me.coldtemissao1, Me.coldtiniciovig1, Me.coldtfinalvig1, Me.colnproposta1, Me.colnapolice1, Me.colnendosso1, Me.colemitido1, Me.colbloqueio1, Me.colatual, Me.colobs1, Me.colcod_ramo, Me.colnome_cliente, Me.coldescricao_ramo, Me.colimagem, Me.coldescricao_seguradora, Me.coldescricao_produto, Me.colnome_produtor, Me.colgerarnome})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        '
        'colchave
        '
        Me.colchave.FieldName = "chave"
        Me.colchave.Name = "colchave"
        Me.colchave.OptionsColumn.ReadOnly = True
        Me.colchave.Visible = True
        Me.colchave.VisibleIndex = 0
        '
        'colchavepasta
        '
        Me.colchavepasta.FieldName = "chavepasta"
        Me.colchavepasta.Name = "colchavepasta"
        Me.colchavepasta.Visible = True
        Me.colchavepasta.VisibleIndex = 1
        '
        'colcod_seguradora1
        '
        Me.colcod_seguradora1.FieldName = "cod_seguradora"
        Me.colcod_seguradora1.Name = "colcod_seguradora1"
        Me.colcod_seguradora1.Visible = True
        Me.colcod_seguradora1.VisibleIndex = 2
        '
        'colcod_produto1
        '
        Me.colcod_produto1.FieldName = "cod_produto"
        Me.colcod_produto1.Name = "colcod_produto1"
        Me.colcod_produto1.Visible = True
        Me.colcod_produto1.VisibleIndex = 3
        '
        'colcod_produtor1
        '
        Me.colcod_produtor1.FieldName = "cod_produtor"
        Me.colcod_produtor1.Name = "colcod_produtor1"
        Me.colcod_produtor1.Visible = True
        Me.colcod_produtor1.VisibleIndex = 4
        '
        'colcod_tipoproposta1
        '
        Me.colcod_tipoproposta1.FieldName = "cod_tipoproposta"
        Me.colcod_tipoproposta1.Name = "colcod_tipoproposta1"
        Me.colcod_tipoproposta1.Visible = True
        Me.colcod_tipoproposta1.VisibleIndex = 5
        '
        'colcod_tipoendosso1
        '
        Me.colcod_tipoendosso1.FieldName = "cod_tipoendosso"
        Me.colcod_tipoendosso1.Name = "colcod_tipoendosso1"
        Me.colcod_tipoendosso1.Visible = True
        Me.colcod_tipoendosso1.VisibleIndex = 6
        '
        'colcod_status1
        '
        Me.colcod_status1.FieldName = "cod_status"
        Me.colcod_status1.Name = "colcod_status1"
        Me.colcod_status1.Visible = True
        Me.colcod_status1.VisibleIndex = 7
        '
        'coldescricaoseguro1
        '
        Me.coldescricaoseguro1.FieldName = "descricaoseguro"
        Me.coldescricaoseguro1.Name = "coldescricaoseguro1"
        Me.coldescricaoseguro1.Visible = True
        Me.coldescricaoseguro1.VisibleIndex = 8
        '
        'colcmp_endosso1
        '
        Me.colcmp_endosso1.FieldName = "cmp_endosso"
        Me.colcmp_endosso1.Name = "colcmp_endosso1"
        Me.colcmp_endosso1.Visible = True
        Me.colcmp_endosso1.VisibleIndex = 9
        '
        'colrenovar1
        '
        Me.colrenovar1.FieldName = "renovar"
        Me.colrenovar1.Name = "colrenovar1"
        Me.colrenovar1.Visible = True
        Me.colrenovar1.VisibleIndex = 10
        '
        'coldtcadastro1
        '
        Me.coldtcadastro1.FieldName = "dtcadastro"
        Me.coldtcadastro1.Name = "coldtcadastro1"
        Me.coldtcadastro1.Visible = True
        Me.coldtcadastro1.VisibleIndex = 11
        '
        'coldtemissao1
        '
        Me.coldtemissao1.FieldName = "dtemissao"
        Me.coldtemissao1.Name = "coldtemissao1"
        Me.coldtemissao1.Visible = True
        Me.coldtemissao1.VisibleIndex = 12
        '
        'coldtiniciovig1
        '
        Me.coldtiniciovig1.FieldName = "dtiniciovig"
        Me.coldtiniciovig1.Name = "coldtiniciovig1"
        Me.coldtiniciovig1.Visible = True
        Me.coldtiniciovig1.VisibleIndex = 13
        '
        'coldtfinalvig1
        '
        Me.coldtfinalvig1.FieldName = "dtfinalvig"
        Me.coldtfinalvig1.Name = "coldtfinalvig1"
        Me.coldtfinalvig1.Visible = True
        Me.coldtfinalvig1.VisibleIndex = 14
        '
        'colnproposta1
        '
        Me.colnproposta1.FieldName = "nproposta"
        Me.colnproposta1.Name = "colnproposta1"
        Me.colnproposta1.Visible = True
        Me.colnproposta1.VisibleIndex = 15
        '
        'colnapolice1
        '
        Me.colnapolice1.FieldName = "napolice"
        Me.colnapolice1.Name = "colnapolice1"
        Me.colnapolice1.Visible = True
        Me.colnapolice1.VisibleIndex = 16
        '
        'colnendosso1
        '
        Me.colnendosso1.FieldName = "nendosso"
        Me.colnendosso1.Name = "colnendosso1"
        Me.colnendosso1.Visible = True
        Me.colnendosso1.VisibleIndex = 17
        '
        'colemitido1
        '
        Me.colemitido1.FieldName = "emitido"
        Me.colemitido1.Name = "colemitido1"
        Me.colemitido1.Visible = True
        Me.colemitido1.VisibleIndex = 18
        '
        'colbloqueio1
        '
        Me.colbloqueio1.FieldName = "bloqueio"
        Me.colbloqueio1.Name = "colbloqueio1"
        Me.colbloqueio1.Visible = True
        Me.colbloqueio1.VisibleIndex = 19
        '
        'colatual
        '
        Me.colatual.FieldName = "atual"
        Me.colatual.Name = "colatual"
        Me.colatual.Visible = True
        Me.colatual.VisibleIndex = 20
        '
        'colobs1
        '
        Me.colobs1.FieldName = "obs"
        Me.colobs1.Name = "colobs1"
        Me.colobs1.Visible = True
        Me.colobs1.VisibleIndex = 21
        '
        'colcod_ramo
        '
        Me.colcod_ramo.FieldName = "cod_ramo"
        Me.colcod_ramo.Name = "colcod_ramo"
        Me.colcod_ramo.Visible = True
        Me.colcod_ramo.VisibleIndex = 22
        '
        'colnome_cliente
        '
        Me.colnome_cliente.FieldName = "nome_cliente"
        Me.colnome_cliente.Name = "colnome_cliente"
        Me.colnome_cliente.Visible = True
        Me.colnome_cliente.VisibleIndex = 23
        '
        'coldescricao_ramo
        '
        Me.coldescricao_ramo.FieldName = "descricao_ramo"
        Me.coldescricao_ramo.Name = "coldescricao_ramo"
        Me.coldescricao_ramo.Visible = True
        Me.coldescricao_ramo.VisibleIndex = 24
        '
        'colimagem
        '
        Me.colimagem.FieldName = "imagem"
        Me.colimagem.Name = "colimagem"
        Me.colimagem.Visible = True
        Me.colimagem.VisibleIndex = 25
        '
        'coldescricao_seguradora
        '
        Me.coldescricao_seguradora.FieldName = "descricao_seguradora"
        Me.coldescricao_seguradora.Name = "coldescricao_seguradora"
        Me.coldescricao_seguradora.Visible = True
        Me.coldescricao_seguradora.VisibleIndex = 26
        '
        'coldescricao_produto
        '
        Me.coldescricao_produto.FieldName = "descricao_produto"
        Me.coldescricao_produto.Name = "coldescricao_produto"
        Me.coldescricao_produto.Visible = True
        Me.coldescricao_produto.VisibleIndex = 27
        '
        'colnome_produtor
        '
        Me.colnome_produtor.FieldName = "nome_produtor"
        Me.colnome_produtor.Name = "colnome_produtor"
        Me.colnome_produtor.Visible = True
        Me.colnome_produtor.VisibleIndex = 28
        '
        'colgerarnome
        '
        Me.colgerarnome.FieldName = "gerarnome"
        Me.colgerarnome.Name = "colgerarnome"
        Me.colgerarnome.Visible = True
        Me.colgerarnome.VisibleIndex = 29
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ArquivodesegurosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemMemoEdit1, Me.RepositoryItemLookUpEdit7})
        Me.GridControl2.Size = New System.Drawing.Size(992, 479)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2, Me.GridView1})
        '
        'ArquivodesegurosBindingSource
        '
        Me.ArquivodesegurosBindingSource.DataMember = "arquivo_de_seguros"
        Me.ArquivodesegurosBindingSource.DataSource = Me.DsSeguros
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.EvenRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.GroupRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.AppearancePrint.Lines.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.Lines.Options.UseFont = True
        Me.GridView2.AppearancePrint.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView2.AppearancePrint.OddRow.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.OddRow.Options.UseFont = True
        Me.GridView2.AppearancePrint.Preview.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView2.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.Row.Options.UseFont = True
        Me.GridView2.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.coldescricaoseguro, Me.colcod_seguradora, Me.colcod_produtor, Me.coldtfinalvig, Me.colcod_status, Me.colcod_produto, Me.colcod_tipoproposta, Me.colcod_tipoendosso, Me.colcmp_endosso, Me.colrenovar, Me.coldtcadastro, Me.coldtemissao, Me.coldtiniciovig, Me.colnproposta, Me.colnapolice, Me.colnendosso, Me.colemitido, Me.colbloqueio, Me.colobs, Me.GridColumn1, Me.GridColumn51, Me.GridColumn52, Me.GridColumn55, Me.GridColumn56, Me.GridColumn58, Me.GridColumn60})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
