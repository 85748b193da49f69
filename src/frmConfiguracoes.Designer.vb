Partial Class frmConfiguracoes
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracoes))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ControleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsManutencao = New SyteLio.dsManutencao()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.ParametrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraEstado = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEstado = New DevExpress.XtraEditors.LookUpEdit()
        Me.AestadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComunicacao = New SyteLio.dsComunicacao()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtLogradouro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipoLogradouro = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.fraCEP = New DevExpress.XtraEditors.GroupControl()
        Me.txtCEP = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.ParametrosemailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLogoEmail = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.pctLogoEmail = New System.Windows.Forms.PictureBox()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLogoImp = New DevExpress.XtraEditors.TextEdit()
        Me.pctLogoImp = New System.Windows.Forms.PictureBox()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDataPadraoBaixa = New DevExpress.XtraEditors.LabelControl()
        Me.optDataPadraoBaixa = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDataProducao = New DevExpress.XtraEditors.LabelControl()
        Me.optDataProducao = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl34 = New DevExpress.XtraEditors.PanelControl()
        Me.lblVigenciaAdm = New DevExpress.XtraEditors.LabelControl()
        Me.optVigenciaAdm = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl32 = New DevExpress.XtraEditors.PanelControl()
        Me.lblMultiplasJanelas = New DevExpress.XtraEditors.LabelControl()
        Me.optMultiplasJanelas = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.lblAvisoVigencia10dias = New DevExpress.XtraEditors.LabelControl()
        Me.optAvisoVigencia10dias = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl31 = New DevExpress.XtraEditors.PanelControl()
        Me.lblProdutorVisualizaClientes = New DevExpress.XtraEditors.LabelControl()
        Me.optProdutorVisualizaClientes = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.lblAvisoChamado = New DevExpress.XtraEditors.LabelControl()
        Me.optAvisoChamado = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl30 = New DevExpress.XtraEditors.PanelControl()
        Me.lblIT = New DevExpress.XtraEditors.LabelControl()
        Me.optIT = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl29 = New DevExpress.XtraEditors.PanelControl()
        Me.lblAlteraProdutor = New DevExpress.XtraEditors.LabelControl()
        Me.optAlteraProdutor = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl28 = New DevExpress.XtraEditors.PanelControl()
        Me.lblAtualizaCabecChamado = New DevExpress.XtraEditors.LabelControl()
        Me.optAtualizaCabecChamado = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl27 = New DevExpress.XtraEditors.PanelControl()
        Me.lblExibirFinalVigencia = New DevExpress.XtraEditors.LabelControl()
        Me.optExibirFinalVigencia = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl26 = New DevExpress.XtraEditors.PanelControl()
        Me.lblAvisoVigencia = New DevExpress.XtraEditors.LabelControl()
        Me.optAvisoVigencia = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl25 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCodigoCliente = New DevExpress.XtraEditors.LabelControl()
        Me.optCodigoCliente = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl24 = New DevExpress.XtraEditors.PanelControl()
        Me.lblBaixaImpostoRetido = New DevExpress.XtraEditors.LabelControl()
        Me.optBaixaImpostoRetido = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDetalhadaFaturaPrimeiraParcela = New DevExpress.XtraEditors.LabelControl()
        Me.optDetalhadaFaturaPrimeiraParcela = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDetalhadaFaturaDataPessoas = New DevExpress.XtraEditors.LabelControl()
        Me.optDetalhadaFaturaDataPessoas = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.lblBaixaAjuste = New DevExpress.XtraEditors.LabelControl()
        Me.optBaixaAjuste = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.lblLetraProspect = New DevExpress.XtraEditors.LabelControl()
        Me.optLetraProspect = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.lblLetraChamado = New DevExpress.XtraEditors.LabelControl()
        Me.optLetraChamado = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.optFecharSistema = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelControl33 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ControleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsManutencao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstado.SuspendLayout()
        CType(Me.cmbEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AestadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbTipoLogradouro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCEP.SuspendLayout()
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametrosemailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.txtLogoEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLogoEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.txtLogoImp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLogoImp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.optDataPadraoBaixa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.optDataProducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl34.SuspendLayout()
        CType(Me.optVigenciaAdm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl32.SuspendLayout()
        CType(Me.optMultiplasJanelas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.optAvisoVigencia10dias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl31.SuspendLayout()
        CType(Me.optProdutorVisualizaClientes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.optAvisoChamado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl30.SuspendLayout()
        CType(Me.optIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl29.SuspendLayout()
        CType(Me.optAlteraProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl28.SuspendLayout()
        CType(Me.optAtualizaCabecChamado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl27.SuspendLayout()
        CType(Me.optExibirFinalVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl26.SuspendLayout()
        CType(Me.optAvisoVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl25.SuspendLayout()
        CType(Me.optCodigoCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl24.SuspendLayout()
        CType(Me.optBaixaImpostoRetido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl23.SuspendLayout()
        CType(Me.optDetalhadaFaturaPrimeiraParcela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.optDetalhadaFaturaDataPessoas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.optBaixaAjuste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.optLetraProspect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.optLetraChamado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.optFecharSistema.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl33.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 2)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(993, 621)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl15)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(991, 592)
        Me.XtraTabPage1.Text = "Corretora"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl2)
        Me.PanelControl11.Controls.Add(Me.GroupControl28)
        Me.PanelControl11.Controls.Add(Me.GroupControl1)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 465)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(991, 93)
        Me.PanelControl11.TabIndex = 21
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.TextEdit11)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(567, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(422, 89)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Integração com APP Insurance Tools"
        '
        'TextEdit11
        '
        Me.TextEdit11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit11.EnterMoveNextControl = True
        Me.TextEdit11.Location = New System.Drawing.Point(6, 45)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.MaxLength = 60
        Me.TextEdit11.Size = New System.Drawing.Size(411, 38)
        Me.TextEdit11.TabIndex = 9
        '
        'GroupControl28
        '
        Me.GroupControl28.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl28.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl28.AppearanceCaption.Options.UseFont = True
        Me.GroupControl28.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl28.Controls.Add(Me.LabelControl2)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl28.Location = New System.Drawing.Point(249, 2)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(318, 89)
        Me.GroupControl28.TabIndex = 1
        Me.GroupControl28.Text = "Código da Corretora para Consultas Web"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(314, 65)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "LabelControl2"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(247, 89)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Nº de Registro SyteLio"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ControleBindingSource, "registro", True))
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(243, 65)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'ControleBindingSource
        '
        Me.ControleBindingSource.DataMember = "controle"
        Me.ControleBindingSource.DataSource = Me.DsManutencao
        '
        'DsManutencao
        '
        Me.DsManutencao.DataSetName = "dsManutencao"
        Me.DsManutencao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.GroupControl14)
        Me.GroupControl11.Controls.Add(Me.GroupControl13)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl11.Location = New System.Drawing.Point(0, 384)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(991, 81)
        Me.GroupControl11.TabIndex = 20
        Me.GroupControl11.Text = "Internet"
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.TextEdit2)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl14.Location = New System.Drawing.Point(489, 22)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(500, 57)
        Me.GroupControl14.TabIndex = 23
        Me.GroupControl14.Text = "Site"
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "website", True))
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextEdit2.Properties.MaxLength = 60
        Me.TextEdit2.Size = New System.Drawing.Size(496, 24)
        Me.TextEdit2.TabIndex = 24
        '
        'ParametrosBindingSource
        '
        Me.ParametrosBindingSource.DataMember = "parametros"
        Me.ParametrosBindingSource.DataSource = Me.DsManutencao
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.TextEdit1)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(487, 57)
        Me.GroupControl13.TabIndex = 21
        Me.GroupControl13.Text = "Email"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "email", True))
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextEdit1.Properties.MaxLength = 60
        Me.TextEdit1.Size = New System.Drawing.Size(483, 24)
        Me.TextEdit1.TabIndex = 22
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.TextEdit3)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl12.Location = New System.Drawing.Point(0, 327)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(991, 57)
        Me.GroupControl12.TabIndex = 18
        Me.GroupControl12.Text = "Telefones"
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "fones", True))
        Me.TextEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit3.EnterMoveNextControl = True
        Me.TextEdit3.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit3.Properties.MaxLength = 100
        Me.TextEdit3.Size = New System.Drawing.Size(987, 24)
        Me.TextEdit3.TabIndex = 19
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.PanelControl2)
        Me.GroupControl7.Controls.Add(Me.PanelControl3)
        Me.GroupControl7.Controls.Add(Me.fraCEP)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(0, 137)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(991, 190)
        Me.GroupControl7.TabIndex = 17
        Me.GroupControl7.Text = "Endereço"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.fraEstado)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 131)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(987, 52)
        Me.PanelControl2.TabIndex = 16
        '
        'fraEstado
        '
        Me.fraEstado.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEstado.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraEstado.AppearanceCaption.Options.UseFont = True
        Me.fraEstado.AppearanceCaption.Options.UseForeColor = True
        Me.fraEstado.Controls.Add(Me.cmbEstado)
        Me.fraEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraEstado.Location = New System.Drawing.Point(729, 2)
        Me.fraEstado.Name = "fraEstado"
        Me.fraEstado.Size = New System.Drawing.Size(256, 48)
        Me.fraEstado.TabIndex = 18
        Me.fraEstado.Text = "Estado"
        '
        'cmbEstado
        '
        Me.cmbEstado.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ParametrosBindingSource, "estado", True))
        Me.cmbEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEstado.EnterMoveNextControl = True
        Me.cmbEstado.Location = New System.Drawing.Point(2, 22)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEstado.Properties.Appearance.Options.UseFont = True
        Me.cmbEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEstado.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sigla", "Estado", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEstado.Properties.DataSource = Me.AestadoBindingSource
        Me.cmbEstado.Properties.DisplayMember = "sigla"
        Me.cmbEstado.Properties.ValueMember = "sigla"
        Me.cmbEstado.Size = New System.Drawing.Size(252, 24)
        Me.cmbEstado.TabIndex = 19
        '
        'AestadoBindingSource
        '
        Me.AestadoBindingSource.DataMember = "a_estado"
        Me.AestadoBindingSource.DataSource = Me.DsComunicacao
        '
        'DsComunicacao
        '
        Me.DsComunicacao.DataSetName = "dsComunicacao"
        Me.DsComunicacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.txtCidade)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(402, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(327, 48)
        Me.GroupControl9.TabIndex = 16
        Me.GroupControl9.Text = "Cidade"
        '
        'txtCidade
        '
        Me.txtCidade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "cidade", True))
        Me.txtCidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCidade.EnterMoveNextControl = True
        Me.txtCidade.Location = New System.Drawing.Point(2, 22)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCidade.Properties.Appearance.Options.UseFont = True
        Me.txtCidade.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidade.Properties.MaxLength = 40
        Me.txtCidade.Size = New System.Drawing.Size(323, 24)
        Me.txtCidade.TabIndex = 17
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.txtBairro)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(400, 48)
        Me.GroupControl10.TabIndex = 14
        Me.GroupControl10.Text = "Bairro"
        '
        'txtBairro
        '
        Me.txtBairro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "bairro", True))
        Me.txtBairro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBairro.EnterMoveNextControl = True
        Me.txtBairro.Location = New System.Drawing.Point(2, 22)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBairro.Properties.Appearance.Options.UseFont = True
        Me.txtBairro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBairro.Properties.MaxLength = 40
        Me.txtBairro.Size = New System.Drawing.Size(396, 24)
        Me.txtBairro.TabIndex = 15
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl6)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 79)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(987, 52)
        Me.PanelControl3.TabIndex = 15
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.txtComplemento)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(729, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(256, 48)
        Me.GroupControl6.TabIndex = 11
        Me.GroupControl6.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "complemento", True))
        Me.txtComplemento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtComplemento.EnterMoveNextControl = True
        Me.txtComplemento.Location = New System.Drawing.Point(2, 22)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtComplemento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComplemento.Properties.MaxLength = 20
        Me.txtComplemento.Size = New System.Drawing.Size(252, 24)
        Me.txtComplemento.TabIndex = 12
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.txtNumero)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(603, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(126, 48)
        Me.GroupControl5.TabIndex = 9
        Me.GroupControl5.Text = "Número"
        '
        'txtNumero
        '
        Me.txtNumero.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "numero", True))
        Me.txtNumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(2, 22)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(122, 24)
        Me.txtNumero.TabIndex = 10
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.txtLogradouro)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(119, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(484, 48)
        Me.GroupControl4.TabIndex = 7
        Me.GroupControl4.Text = "Logradouro"
        '
        'txtLogradouro
        '
        Me.txtLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "logradouro", True))
        Me.txtLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogradouro.EnterMoveNextControl = True
        Me.txtLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogradouro.Properties.Appearance.Options.UseFont = True
        Me.txtLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLogradouro.Properties.MaxLength = 60
        Me.txtLogradouro.Size = New System.Drawing.Size(480, 24)
        Me.txtLogradouro.TabIndex = 8
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.cmbTipoLogradouro)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(117, 48)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Tipo"
        '
        'cmbTipoLogradouro
        '
        Me.cmbTipoLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "tipologradouro", True))
        Me.cmbTipoLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTipoLogradouro.EnterMoveNextControl = True
        Me.cmbTipoLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.cmbTipoLogradouro.Name = "cmbTipoLogradouro"
        Me.cmbTipoLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoLogradouro.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoLogradouro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmbTipoLogradouro.Properties.MaxLength = 10
        Me.cmbTipoLogradouro.Size = New System.Drawing.Size(113, 24)
        Me.cmbTipoLogradouro.TabIndex = 6
        '
        'fraCEP
        '
        Me.fraCEP.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCEP.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCEP.AppearanceCaption.Options.UseFont = True
        Me.fraCEP.AppearanceCaption.Options.UseForeColor = True
        Me.fraCEP.Controls.Add(Me.txtCEP)
        Me.fraCEP.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCEP.Location = New System.Drawing.Point(2, 22)
        Me.fraCEP.Name = "fraCEP"
        Me.fraCEP.Size = New System.Drawing.Size(987, 57)
        Me.fraCEP.TabIndex = 14
        Me.fraCEP.Text = "CEP"
        '
        'txtCEP
        '
        Me.txtCEP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "cep", True))
        Me.txtCEP.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtCEP.EditValue = ""
        Me.txtCEP.EnterMoveNextControl = True
        Me.txtCEP.Location = New System.Drawing.Point(2, 22)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCEP.Properties.Appearance.Options.UseFont = True
        Me.txtCEP.Properties.Mask.EditMask = "\d\d\d\d\d\-\d\d\d"
        Me.txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCEP.Size = New System.Drawing.Size(117, 32)
        Me.txtCEP.TabIndex = 3
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.PanelControl10)
        Me.GroupControl15.Controls.Add(Me.PanelControl12)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(991, 137)
        Me.GroupControl15.TabIndex = 20
        Me.GroupControl15.Text = "Nome"
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.GroupControl17)
        Me.PanelControl10.Controls.Add(Me.SimpleButton1)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 76)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(987, 55)
        Me.PanelControl10.TabIndex = 12
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl17.Controls.Add(Me.TextEdit5)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(915, 51)
        Me.GroupControl17.TabIndex = 11
        Me.GroupControl17.Text = "Nome para Exibição"
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "nome", True))
        Me.TextEdit5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit5.EnterMoveNextControl = True
        Me.TextEdit5.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit5.Properties.MaxLength = 60
        Me.TextEdit5.Size = New System.Drawing.Size(911, 28)
        Me.TextEdit5.TabIndex = 8
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.Location = New System.Drawing.Point(917, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(68, 51)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "COPIAR RAZÃO"
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.GroupControl16)
        Me.PanelControl12.Controls.Add(Me.GroupControl30)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(987, 54)
        Me.PanelControl12.TabIndex = 22
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl16.Controls.Add(Me.TextEdit4)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(740, 50)
        Me.GroupControl16.TabIndex = 10
        Me.GroupControl16.Text = "Razão Social"
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "razao", True))
        Me.TextEdit4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit4.EnterMoveNextControl = True
        Me.TextEdit4.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit4.Properties.MaxLength = 60
        Me.TextEdit4.Size = New System.Drawing.Size(736, 28)
        Me.TextEdit4.TabIndex = 8
        '
        'GroupControl30
        '
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl30.Controls.Add(Me.TextEdit10)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl30.Location = New System.Drawing.Point(742, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(243, 50)
        Me.GroupControl30.TabIndex = 11
        Me.GroupControl30.Text = "Nome Fantasia"
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "fantasia", True))
        Me.TextEdit10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit10.EditValue = ""
        Me.TextEdit10.EnterMoveNextControl = True
        Me.TextEdit10.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit10.Properties.MaxLength = 20
        Me.TextEdit10.Size = New System.Drawing.Size(239, 28)
        Me.TextEdit10.TabIndex = 8
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl20)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(991, 592)
        Me.XtraTabPage2.Text = "Logotipos e Email"
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl20.Controls.Add(Me.PanelControl15)
        Me.GroupControl20.Controls.Add(Me.PanelControl9)
        Me.GroupControl20.Controls.Add(Me.PanelControl8)
        Me.GroupControl20.Controls.Add(Me.PanelControl7)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl20.Location = New System.Drawing.Point(0, 296)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(991, 296)
        Me.GroupControl20.TabIndex = 35
        Me.GroupControl20.Text = "Configurações de Email"
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.SimpleButton2)
        Me.PanelControl15.Controls.Add(Me.LabelControl3)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl15.Location = New System.Drawing.Point(2, 190)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(987, 65)
        Me.PanelControl15.TabIndex = 53
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(73, 61)
        Me.SimpleButton2.TabIndex = 51
        Me.SimpleButton2.Text = "Testar SMTP"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(769, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(204, 13)
        Me.LabelControl3.TabIndex = 52
        Me.LabelControl3.Text = "*Para usuário diferente da conta de e-mail"
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl27)
        Me.PanelControl9.Controls.Add(Me.GroupControl29)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 134)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(987, 56)
        Me.PanelControl9.TabIndex = 50
        '
        'GroupControl27
        '
        Me.GroupControl27.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl27.AppearanceCaption.Options.UseFont = True
        Me.GroupControl27.Controls.Add(Me.TextEdit8)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl27.Location = New System.Drawing.Point(591, 2)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(394, 52)
        Me.GroupControl27.TabIndex = 53
        Me.GroupControl27.Text = "Conta para Cópia das Comunicações"
        '
        'TextEdit8
        '
        Me.TextEdit8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosemailBindingSource, "contacopia", True))
        Me.TextEdit8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit8.EditValue = ""
        Me.TextEdit8.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.MaxLength = 60
        Me.TextEdit8.Size = New System.Drawing.Size(390, 24)
        Me.TextEdit8.TabIndex = 54
        '
        'ParametrosemailBindingSource
        '
        Me.ParametrosemailBindingSource.DataMember = "parametros_email"
        Me.ParametrosemailBindingSource.DataSource = Me.DsManutencao
        '
        'GroupControl29
        '
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.Controls.Add(Me.CheckEdit4)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(589, 52)
        Me.GroupControl29.TabIndex = 51
        Me.GroupControl29.Text = "Receber Cópia de Todas as Comunicações por Email"
        '
        'CheckEdit4
        '
        Me.CheckEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ParametrosemailBindingSource, "chkcopia", True))
        Me.CheckEdit4.Location = New System.Drawing.Point(7, 26)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit4.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4.Properties.Caption = "Sim"
        Me.CheckEdit4.Size = New System.Drawing.Size(75, 20)
        Me.CheckEdit4.TabIndex = 52
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl24)
        Me.PanelControl8.Controls.Add(Me.GroupControl25)
        Me.PanelControl8.Controls.Add(Me.GroupControl8)
        Me.PanelControl8.Controls.Add(Me.GroupControl26)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 78)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(987, 56)
        Me.PanelControl8.TabIndex = 43
        '
        'GroupControl24
        '
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.Controls.Add(Me.CheckEdit2)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl24.Location = New System.Drawing.Point(691, 2)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(294, 52)
        Me.GroupControl24.TabIndex = 48
        Me.GroupControl24.Text = "Solicitar Confirmação de Leitura"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ParametrosemailBindingSource, "chkconfirmacao", True))
        Me.CheckEdit2.Location = New System.Drawing.Point(6, 25)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit2.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2.Properties.Caption = "Sim"
        Me.CheckEdit2.Size = New System.Drawing.Size(75, 20)
        Me.CheckEdit2.TabIndex = 49
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.Controls.Add(Me.TextEdit9)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl25.Location = New System.Drawing.Point(591, 2)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(100, 52)
        Me.GroupControl25.TabIndex = 46
        Me.GroupControl25.Text = "Senha"
        '
        'TextEdit9
        '
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosemailBindingSource, "senha", True))
        Me.TextEdit9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit9.EditValue = ""
        Me.TextEdit9.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.MaxLength = 20
        Me.TextEdit9.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEdit9.Size = New System.Drawing.Size(96, 24)
        Me.TextEdit9.TabIndex = 47
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.TextEdit12)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(344, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(247, 52)
        Me.GroupControl8.TabIndex = 45
        Me.GroupControl8.Text = "Usuário Alternativo*"
        '
        'TextEdit12
        '
        Me.TextEdit12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosemailBindingSource, "usuarioalternativo", True))
        Me.TextEdit12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit12.EditValue = ""
        Me.TextEdit12.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.MaxLength = 50
        Me.TextEdit12.Size = New System.Drawing.Size(243, 24)
        Me.TextEdit12.TabIndex = 45
        '
        'GroupControl26
        '
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.Controls.Add(Me.TextEdit7)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl26.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(342, 52)
        Me.GroupControl26.TabIndex = 44
        Me.GroupControl26.Text = "Usuário da Conta"
        '
        'TextEdit7
        '
        Me.TextEdit7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosemailBindingSource, "usuario", True))
        Me.TextEdit7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit7.EditValue = ""
        Me.TextEdit7.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.MaxLength = 60
        Me.TextEdit7.Size = New System.Drawing.Size(338, 24)
        Me.TextEdit7.TabIndex = 45
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl23)
        Me.PanelControl7.Controls.Add(Me.GroupControl22)
        Me.PanelControl7.Controls.Add(Me.GroupControl21)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(987, 56)
        Me.PanelControl7.TabIndex = 36
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.Controls.Add(Me.CheckEdit1)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl23.Location = New System.Drawing.Point(691, 2)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(294, 52)
        Me.GroupControl23.TabIndex = 41
        Me.GroupControl23.Text = "Autenticação de Segurança SSL"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ParametrosemailBindingSource, "chkssl", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(6, 25)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Sim"
        Me.CheckEdit1.Size = New System.Drawing.Size(75, 20)
        Me.CheckEdit1.TabIndex = 42
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.Controls.Add(Me.SpinEdit1)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(591, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(100, 52)
        Me.GroupControl22.TabIndex = 39
        Me.GroupControl22.Text = "Porta"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ParametrosemailBindingSource, "porta", True))
        Me.SpinEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 6
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(96, 24)
        Me.SpinEdit1.TabIndex = 40
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.Controls.Add(Me.TextEdit6)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(589, 52)
        Me.GroupControl21.TabIndex = 37
        Me.GroupControl21.Text = "Servidor SMTP"
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosemailBindingSource, "smtp", True))
        Me.TextEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit6.EditValue = ""
        Me.TextEdit6.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.MaxLength = 60
        Me.TextEdit6.Size = New System.Drawing.Size(585, 24)
        Me.TextEdit6.TabIndex = 38
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl19)
        Me.PanelControl4.Controls.Add(Me.GroupControl18)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(991, 296)
        Me.PanelControl4.TabIndex = 34
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl19.Controls.Add(Me.PanelControl6)
        Me.GroupControl19.Controls.Add(Me.pctLogoEmail)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl19.Location = New System.Drawing.Point(593, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(396, 292)
        Me.GroupControl19.TabIndex = 33
        Me.GroupControl19.Text = "Email"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.SimpleButton5)
        Me.PanelControl6.Controls.Add(Me.txtLogoEmail)
        Me.PanelControl6.Controls.Add(Me.SimpleButton4)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl6.Location = New System.Drawing.Point(2, 230)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(392, 60)
        Me.PanelControl6.TabIndex = 35
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(57, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(55, 56)
        Me.SimpleButton5.TabIndex = 33
        Me.SimpleButton5.Text = "Limpar"
        '
        'txtLogoEmail
        '
        Me.txtLogoEmail.Location = New System.Drawing.Point(137, 18)
        Me.txtLogoEmail.Name = "txtLogoEmail"
        Me.txtLogoEmail.Size = New System.Drawing.Size(138, 22)
        Me.txtLogoEmail.TabIndex = 34
        Me.txtLogoEmail.Visible = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(55, 56)
        Me.SimpleButton4.TabIndex = 30
        Me.SimpleButton4.Text = "Buscar"
        '
        'pctLogoEmail
        '
        Me.pctLogoEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctLogoEmail.Location = New System.Drawing.Point(3, 28)
        Me.pctLogoEmail.Name = "pctLogoEmail"
        Me.pctLogoEmail.Size = New System.Drawing.Size(200, 100)
        Me.pctLogoEmail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctLogoEmail.TabIndex = 29
        Me.pctLogoEmail.TabStop = False
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl18.Controls.Add(Me.PanelControl5)
        Me.GroupControl18.Controls.Add(Me.pctLogoImp)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(591, 292)
        Me.GroupControl18.TabIndex = 32
        Me.GroupControl18.Text = "Impressão"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.SimpleButton6)
        Me.PanelControl5.Controls.Add(Me.SimpleButton3)
        Me.PanelControl5.Controls.Add(Me.txtLogoImp)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(2, 230)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(587, 60)
        Me.PanelControl5.TabIndex = 33
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(57, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(55, 56)
        Me.SimpleButton6.TabIndex = 32
        Me.SimpleButton6.Text = "Limpar"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(55, 56)
        Me.SimpleButton3.TabIndex = 30
        Me.SimpleButton3.Text = "Buscar"
        '
        'txtLogoImp
        '
        Me.txtLogoImp.Location = New System.Drawing.Point(131, 18)
        Me.txtLogoImp.Name = "txtLogoImp"
        Me.txtLogoImp.Size = New System.Drawing.Size(330, 22)
        Me.txtLogoImp.TabIndex = 31
        Me.txtLogoImp.Visible = False
        '
        'pctLogoImp
        '
        Me.pctLogoImp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctLogoImp.Location = New System.Drawing.Point(3, 28)
        Me.pctLogoImp.Name = "pctLogoImp"
        Me.pctLogoImp.Size = New System.Drawing.Size(400, 200)
        Me.pctLogoImp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctLogoImp.TabIndex = 29
        Me.pctLogoImp.TabStop = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.XtraScrollableControl1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(991, 592)
        Me.XtraTabPage3.Text = "Extras"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl21)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl17)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl34)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl32)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl14)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl31)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl13)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl30)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl29)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl28)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl27)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl26)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl25)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl24)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl23)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl22)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl20)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl19)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl18)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl16)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(991, 592)
        Me.XtraScrollableControl1.TabIndex = 0
        '
        'PanelControl21
        '
        Me.PanelControl21.Controls.Add(Me.lblDataPadraoBaixa)
        Me.PanelControl21.Controls.Add(Me.optDataPadraoBaixa)
        Me.PanelControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl21.Location = New System.Drawing.Point(0, 598)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(991, 58)
        Me.PanelControl21.TabIndex = 73
        '
        'lblDataPadraoBaixa
        '
        Me.lblDataPadraoBaixa.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPadraoBaixa.Appearance.Options.UseFont = True
        Me.lblDataPadraoBaixa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDataPadraoBaixa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDataPadraoBaixa.Location = New System.Drawing.Point(2, 2)
        Me.lblDataPadraoBaixa.Name = "lblDataPadraoBaixa"
        Me.lblDataPadraoBaixa.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDataPadraoBaixa.Size = New System.Drawing.Size(987, 26)
        Me.lblDataPadraoBaixa.TabIndex = 0
        Me.lblDataPadraoBaixa.Text = "."
        '
        'optDataPadraoBaixa
        '
        Me.optDataPadraoBaixa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.optDataPadraoBaixa.Location = New System.Drawing.Point(2, 28)
        Me.optDataPadraoBaixa.Name = "optDataPadraoBaixa"
        Me.optDataPadraoBaixa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDataPadraoBaixa.Properties.Appearance.Options.UseFont = True
        Me.optDataPadraoBaixa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Data do Dia"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Data Prevista Somente para Baixa Simples"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Data Prevista para Baixa Simples e Múltipla")})
        Me.optDataPadraoBaixa.Size = New System.Drawing.Size(987, 28)
        Me.optDataPadraoBaixa.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.lblDataProducao)
        Me.PanelControl17.Controls.Add(Me.optDataProducao)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Location = New System.Drawing.Point(0, 540)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(991, 58)
        Me.PanelControl17.TabIndex = 69
        '
        'lblDataProducao
        '
        Me.lblDataProducao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataProducao.Appearance.Options.UseFont = True
        Me.lblDataProducao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDataProducao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDataProducao.Location = New System.Drawing.Point(2, 2)
        Me.lblDataProducao.Name = "lblDataProducao"
        Me.lblDataProducao.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDataProducao.Size = New System.Drawing.Size(987, 28)
        Me.lblDataProducao.TabIndex = 0
        Me.lblDataProducao.Text = "."
        '
        'optDataProducao
        '
        Me.optDataProducao.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.optDataProducao.Location = New System.Drawing.Point(2, 30)
        Me.optDataProducao.Name = "optDataProducao"
        Me.optDataProducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDataProducao.Properties.Appearance.Options.UseFont = True
        Me.optDataProducao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Início de Vigência do Seguro"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Emissão do Seguro"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Cadastro da Proposta")})
        Me.optDataProducao.Size = New System.Drawing.Size(987, 26)
        Me.optDataProducao.TabIndex = 0
        '
        'PanelControl34
        '
        Me.PanelControl34.Controls.Add(Me.lblVigenciaAdm)
        Me.PanelControl34.Controls.Add(Me.optVigenciaAdm)
        Me.PanelControl34.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl34.Location = New System.Drawing.Point(0, 510)
        Me.PanelControl34.Name = "PanelControl34"
        Me.PanelControl34.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl34.TabIndex = 87
        '
        'lblVigenciaAdm
        '
        Me.lblVigenciaAdm.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVigenciaAdm.Appearance.Options.UseFont = True
        Me.lblVigenciaAdm.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVigenciaAdm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVigenciaAdm.Location = New System.Drawing.Point(130, 2)
        Me.lblVigenciaAdm.Name = "lblVigenciaAdm"
        Me.lblVigenciaAdm.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblVigenciaAdm.Size = New System.Drawing.Size(859, 26)
        Me.lblVigenciaAdm.TabIndex = 0
        Me.lblVigenciaAdm.Text = "."
        '
        'optVigenciaAdm
        '
        Me.optVigenciaAdm.Dock = System.Windows.Forms.DockStyle.Left
        Me.optVigenciaAdm.Location = New System.Drawing.Point(2, 2)
        Me.optVigenciaAdm.Name = "optVigenciaAdm"
        Me.optVigenciaAdm.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVigenciaAdm.Properties.Appearance.Options.UseFont = True
        Me.optVigenciaAdm.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim")})
        Me.optVigenciaAdm.Size = New System.Drawing.Size(128, 26)
        Me.optVigenciaAdm.TabIndex = 0
        '
        'PanelControl32
        '
        Me.PanelControl32.Controls.Add(Me.lblMultiplasJanelas)
        Me.PanelControl32.Controls.Add(Me.optMultiplasJanelas)
        Me.PanelControl32.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl32.Location = New System.Drawing.Point(0, 480)
        Me.PanelControl32.Name = "PanelControl32"
        Me.PanelControl32.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl32.TabIndex = 86
        '
        'lblMultiplasJanelas
        '
        Me.lblMultiplasJanelas.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiplasJanelas.Appearance.Options.UseFont = True
        Me.lblMultiplasJanelas.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMultiplasJanelas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMultiplasJanelas.Location = New System.Drawing.Point(130, 2)
        Me.lblMultiplasJanelas.Name = "lblMultiplasJanelas"
        Me.lblMultiplasJanelas.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblMultiplasJanelas.Size = New System.Drawing.Size(859, 26)
        Me.lblMultiplasJanelas.TabIndex = 0
        Me.lblMultiplasJanelas.Text = "."
        '
        'optMultiplasJanelas
        '
        Me.optMultiplasJanelas.Dock = System.Windows.Forms.DockStyle.Left
        Me.optMultiplasJanelas.Location = New System.Drawing.Point(2, 2)
        Me.optMultiplasJanelas.Name = "optMultiplasJanelas"
        Me.optMultiplasJanelas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMultiplasJanelas.Properties.Appearance.Options.UseFont = True
        Me.optMultiplasJanelas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim")})
        Me.optMultiplasJanelas.Size = New System.Drawing.Size(128, 26)
        Me.optMultiplasJanelas.TabIndex = 0
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.lblAvisoVigencia10dias)
        Me.PanelControl14.Controls.Add(Me.optAvisoVigencia10dias)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(0, 450)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl14.TabIndex = 85
        '
        'lblAvisoVigencia10dias
        '
        Me.lblAvisoVigencia10dias.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvisoVigencia10dias.Appearance.Options.UseFont = True
        Me.lblAvisoVigencia10dias.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAvisoVigencia10dias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAvisoVigencia10dias.Location = New System.Drawing.Point(130, 2)
        Me.lblAvisoVigencia10dias.Name = "lblAvisoVigencia10dias"
        Me.lblAvisoVigencia10dias.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblAvisoVigencia10dias.Size = New System.Drawing.Size(859, 26)
        Me.lblAvisoVigencia10dias.TabIndex = 0
        Me.lblAvisoVigencia10dias.Text = "."
        '
        'optAvisoVigencia10dias
        '
        Me.optAvisoVigencia10dias.Dock = System.Windows.Forms.DockStyle.Left
        Me.optAvisoVigencia10dias.Location = New System.Drawing.Point(2, 2)
        Me.optAvisoVigencia10dias.Name = "optAvisoVigencia10dias"
        Me.optAvisoVigencia10dias.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAvisoVigencia10dias.Properties.Appearance.Options.UseFont = True
        Me.optAvisoVigencia10dias.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optAvisoVigencia10dias.Size = New System.Drawing.Size(128, 26)
        Me.optAvisoVigencia10dias.TabIndex = 0
        '
        'PanelControl31
        '
        Me.PanelControl31.Controls.Add(Me.lblProdutorVisualizaClientes)
        Me.PanelControl31.Controls.Add(Me.optProdutorVisualizaClientes)
        Me.PanelControl31.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl31.Location = New System.Drawing.Point(0, 420)
        Me.PanelControl31.Name = "PanelControl31"
        Me.PanelControl31.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl31.TabIndex = 84
        '
        'lblProdutorVisualizaClientes
        '
        Me.lblProdutorVisualizaClientes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProdutorVisualizaClientes.Appearance.Options.UseFont = True
        Me.lblProdutorVisualizaClientes.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblProdutorVisualizaClientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProdutorVisualizaClientes.Location = New System.Drawing.Point(130, 2)
        Me.lblProdutorVisualizaClientes.Name = "lblProdutorVisualizaClientes"
        Me.lblProdutorVisualizaClientes.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblProdutorVisualizaClientes.Size = New System.Drawing.Size(859, 26)
        Me.lblProdutorVisualizaClientes.TabIndex = 0
        Me.lblProdutorVisualizaClientes.Text = "."
        '
        'optProdutorVisualizaClientes
        '
        Me.optProdutorVisualizaClientes.Dock = System.Windows.Forms.DockStyle.Left
        Me.optProdutorVisualizaClientes.Location = New System.Drawing.Point(2, 2)
        Me.optProdutorVisualizaClientes.Name = "optProdutorVisualizaClientes"
        Me.optProdutorVisualizaClientes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProdutorVisualizaClientes.Properties.Appearance.Options.UseFont = True
        Me.optProdutorVisualizaClientes.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optProdutorVisualizaClientes.Size = New System.Drawing.Size(128, 26)
        Me.optProdutorVisualizaClientes.TabIndex = 0
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.lblAvisoChamado)
        Me.PanelControl13.Controls.Add(Me.optAvisoChamado)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(0, 390)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl13.TabIndex = 83
        '
        'lblAvisoChamado
        '
        Me.lblAvisoChamado.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvisoChamado.Appearance.Options.UseFont = True
        Me.lblAvisoChamado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAvisoChamado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAvisoChamado.Location = New System.Drawing.Point(130, 2)
        Me.lblAvisoChamado.Name = "lblAvisoChamado"
        Me.lblAvisoChamado.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblAvisoChamado.Size = New System.Drawing.Size(859, 26)
        Me.lblAvisoChamado.TabIndex = 0
        Me.lblAvisoChamado.Text = "."
        '
        'optAvisoChamado
        '
        Me.optAvisoChamado.Dock = System.Windows.Forms.DockStyle.Left
        Me.optAvisoChamado.Location = New System.Drawing.Point(2, 2)
        Me.optAvisoChamado.Name = "optAvisoChamado"
        Me.optAvisoChamado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAvisoChamado.Properties.Appearance.Options.UseFont = True
        Me.optAvisoChamado.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optAvisoChamado.Size = New System.Drawing.Size(128, 26)
        Me.optAvisoChamado.TabIndex = 0
        '
        'PanelControl30
        '
        Me.PanelControl30.Controls.Add(Me.lblIT)
        Me.PanelControl30.Controls.Add(Me.optIT)
        Me.PanelControl30.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl30.Location = New System.Drawing.Point(0, 360)
        Me.PanelControl30.Name = "PanelControl30"
        Me.PanelControl30.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl30.TabIndex = 82
        '
        'lblIT
        '
        Me.lblIT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIT.Appearance.Options.UseFont = True
        Me.lblIT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblIT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIT.Location = New System.Drawing.Point(130, 2)
        Me.lblIT.Name = "lblIT"
        Me.lblIT.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblIT.Size = New System.Drawing.Size(859, 26)
        Me.lblIT.TabIndex = 0
        Me.lblIT.Text = "."
        '
        'optIT
        '
        Me.optIT.Dock = System.Windows.Forms.DockStyle.Left
        Me.optIT.Location = New System.Drawing.Point(2, 2)
        Me.optIT.Name = "optIT"
        Me.optIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIT.Properties.Appearance.Options.UseFont = True
        Me.optIT.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optIT.Size = New System.Drawing.Size(128, 26)
        Me.optIT.TabIndex = 0
        '
        'PanelControl29
        '
        Me.PanelControl29.Controls.Add(Me.lblAlteraProdutor)
        Me.PanelControl29.Controls.Add(Me.optAlteraProdutor)
        Me.PanelControl29.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl29.Location = New System.Drawing.Point(0, 330)
        Me.PanelControl29.Name = "PanelControl29"
        Me.PanelControl29.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl29.TabIndex = 81
        '
        'lblAlteraProdutor
        '
        Me.lblAlteraProdutor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlteraProdutor.Appearance.Options.UseFont = True
        Me.lblAlteraProdutor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAlteraProdutor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlteraProdutor.Location = New System.Drawing.Point(130, 2)
        Me.lblAlteraProdutor.Name = "lblAlteraProdutor"
        Me.lblAlteraProdutor.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblAlteraProdutor.Size = New System.Drawing.Size(859, 26)
        Me.lblAlteraProdutor.TabIndex = 0
        Me.lblAlteraProdutor.Text = "."
        '
        'optAlteraProdutor
        '
        Me.optAlteraProdutor.Dock = System.Windows.Forms.DockStyle.Left
        Me.optAlteraProdutor.Location = New System.Drawing.Point(2, 2)
        Me.optAlteraProdutor.Name = "optAlteraProdutor"
        Me.optAlteraProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlteraProdutor.Properties.Appearance.Options.UseFont = True
        Me.optAlteraProdutor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optAlteraProdutor.Size = New System.Drawing.Size(128, 26)
        Me.optAlteraProdutor.TabIndex = 0
        '
        'PanelControl28
        '
        Me.PanelControl28.Controls.Add(Me.lblAtualizaCabecChamado)
        Me.PanelControl28.Controls.Add(Me.optAtualizaCabecChamado)
        Me.PanelControl28.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl28.Location = New System.Drawing.Point(0, 300)
        Me.PanelControl28.Name = "PanelControl28"
        Me.PanelControl28.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl28.TabIndex = 80
        '
        'lblAtualizaCabecChamado
        '
        Me.lblAtualizaCabecChamado.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtualizaCabecChamado.Appearance.Options.UseFont = True
        Me.lblAtualizaCabecChamado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAtualizaCabecChamado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAtualizaCabecChamado.Location = New System.Drawing.Point(130, 2)
        Me.lblAtualizaCabecChamado.Name = "lblAtualizaCabecChamado"
        Me.lblAtualizaCabecChamado.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblAtualizaCabecChamado.Size = New System.Drawing.Size(859, 26)
        Me.lblAtualizaCabecChamado.TabIndex = 0
        Me.lblAtualizaCabecChamado.Text = "."
        '
        'optAtualizaCabecChamado
        '
        Me.optAtualizaCabecChamado.Dock = System.Windows.Forms.DockStyle.Left
        Me.optAtualizaCabecChamado.Location = New System.Drawing.Point(2, 2)
        Me.optAtualizaCabecChamado.Name = "optAtualizaCabecChamado"
        Me.optAtualizaCabecChamado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAtualizaCabecChamado.Properties.Appearance.Options.UseFont = True
        Me.optAtualizaCabecChamado.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optAtualizaCabecChamado.Size = New System.Drawing.Size(128, 26)
        Me.optAtualizaCabecChamado.TabIndex = 0
        '
        'PanelControl27
        '
        Me.PanelControl27.Controls.Add(Me.lblExibirFinalVigencia)
        Me.PanelControl27.Controls.Add(Me.optExibirFinalVigencia)
        Me.PanelControl27.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl27.Location = New System.Drawing.Point(0, 270)
        Me.PanelControl27.Name = "PanelControl27"
        Me.PanelControl27.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl27.TabIndex = 79
        '
        'lblExibirFinalVigencia
        '
        Me.lblExibirFinalVigencia.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExibirFinalVigencia.Appearance.Options.UseFont = True
        Me.lblExibirFinalVigencia.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblExibirFinalVigencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExibirFinalVigencia.Location = New System.Drawing.Point(130, 2)
        Me.lblExibirFinalVigencia.Name = "lblExibirFinalVigencia"
        Me.lblExibirFinalVigencia.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblExibirFinalVigencia.Size = New System.Drawing.Size(859, 26)
        Me.lblExibirFinalVigencia.TabIndex = 0
        Me.lblExibirFinalVigencia.Text = "."
        '
        'optExibirFinalVigencia
        '
        Me.optExibirFinalVigencia.Dock = System.Windows.Forms.DockStyle.Left
        Me.optExibirFinalVigencia.Location = New System.Drawing.Point(2, 2)
        Me.optExibirFinalVigencia.Name = "optExibirFinalVigencia"
        Me.optExibirFinalVigencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExibirFinalVigencia.Properties.Appearance.Options.UseFont = True
        Me.optExibirFinalVigencia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optExibirFinalVigencia.Size = New System.Drawing.Size(128, 26)
        Me.optExibirFinalVigencia.TabIndex = 0
        '
        'PanelControl26
        '
        Me.PanelControl26.Controls.Add(Me.lblAvisoVigencia)
        Me.PanelControl26.Controls.Add(Me.optAvisoVigencia)
        Me.PanelControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl26.Location = New System.Drawing.Point(0, 240)
        Me.PanelControl26.Name = "PanelControl26"
        Me.PanelControl26.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl26.TabIndex = 78
        '
        'lblAvisoVigencia
        '
        Me.lblAvisoVigencia.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvisoVigencia.Appearance.Options.UseFont = True
        Me.lblAvisoVigencia.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAvisoVigencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAvisoVigencia.Location = New System.Drawing.Point(130, 2)
        Me.lblAvisoVigencia.Name = "lblAvisoVigencia"
        Me.lblAvisoVigencia.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblAvisoVigencia.Size = New System.Drawing.Size(859, 26)
        Me.lblAvisoVigencia.TabIndex = 0
        Me.lblAvisoVigencia.Text = "."
        '
        'optAvisoVigencia
        '
        Me.optAvisoVigencia.Dock = System.Windows.Forms.DockStyle.Left
        Me.optAvisoVigencia.Location = New System.Drawing.Point(2, 2)
        Me.optAvisoVigencia.Name = "optAvisoVigencia"
        Me.optAvisoVigencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAvisoVigencia.Properties.Appearance.Options.UseFont = True
        Me.optAvisoVigencia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optAvisoVigencia.Size = New System.Drawing.Size(128, 26)
        Me.optAvisoVigencia.TabIndex = 0
        '
        'PanelControl25
        '
        Me.PanelControl25.Controls.Add(Me.lblCodigoCliente)
        Me.PanelControl25.Controls.Add(Me.optCodigoCliente)
        Me.PanelControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl25.Location = New System.Drawing.Point(0, 210)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl25.TabIndex = 77
        '
        'lblCodigoCliente
        '
        Me.lblCodigoCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigoCliente.Appearance.Options.UseFont = True
        Me.lblCodigoCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodigoCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodigoCliente.Location = New System.Drawing.Point(130, 2)
        Me.lblCodigoCliente.Name = "lblCodigoCliente"
        Me.lblCodigoCliente.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblCodigoCliente.Size = New System.Drawing.Size(859, 26)
        Me.lblCodigoCliente.TabIndex = 0
        Me.lblCodigoCliente.Text = "."
        '
        'optCodigoCliente
        '
        Me.optCodigoCliente.Dock = System.Windows.Forms.DockStyle.Left
        Me.optCodigoCliente.Location = New System.Drawing.Point(2, 2)
        Me.optCodigoCliente.Name = "optCodigoCliente"
        Me.optCodigoCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCodigoCliente.Properties.Appearance.Options.UseFont = True
        Me.optCodigoCliente.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optCodigoCliente.Size = New System.Drawing.Size(128, 26)
        Me.optCodigoCliente.TabIndex = 0
        '
        'PanelControl24
        '
        Me.PanelControl24.Controls.Add(Me.lblBaixaImpostoRetido)
        Me.PanelControl24.Controls.Add(Me.optBaixaImpostoRetido)
        Me.PanelControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl24.Location = New System.Drawing.Point(0, 180)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl24.TabIndex = 76
        '
        'lblBaixaImpostoRetido
        '
        Me.lblBaixaImpostoRetido.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaixaImpostoRetido.Appearance.Options.UseFont = True
        Me.lblBaixaImpostoRetido.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBaixaImpostoRetido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBaixaImpostoRetido.Location = New System.Drawing.Point(130, 2)
        Me.lblBaixaImpostoRetido.Name = "lblBaixaImpostoRetido"
        Me.lblBaixaImpostoRetido.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblBaixaImpostoRetido.Size = New System.Drawing.Size(859, 26)
        Me.lblBaixaImpostoRetido.TabIndex = 0
        Me.lblBaixaImpostoRetido.Text = "."
        '
        'optBaixaImpostoRetido
        '
        Me.optBaixaImpostoRetido.Dock = System.Windows.Forms.DockStyle.Left
        Me.optBaixaImpostoRetido.Location = New System.Drawing.Point(2, 2)
        Me.optBaixaImpostoRetido.Name = "optBaixaImpostoRetido"
        Me.optBaixaImpostoRetido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaixaImpostoRetido.Properties.Appearance.Options.UseFont = True
        Me.optBaixaImpostoRetido.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optBaixaImpostoRetido.Size = New System.Drawing.Size(128, 26)
        Me.optBaixaImpostoRetido.TabIndex = 0
        '
        'PanelControl23
        '
        Me.PanelControl23.Controls.Add(Me.lblDetalhadaFaturaPrimeiraParcela)
        Me.PanelControl23.Controls.Add(Me.optDetalhadaFaturaPrimeiraParcela)
        Me.PanelControl23.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl23.Location = New System.Drawing.Point(0, 150)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl23.TabIndex = 75
        '
        'lblDetalhadaFaturaPrimeiraParcela
        '
        Me.lblDetalhadaFaturaPrimeiraParcela.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetalhadaFaturaPrimeiraParcela.Appearance.Options.UseFont = True
        Me.lblDetalhadaFaturaPrimeiraParcela.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDetalhadaFaturaPrimeiraParcela.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDetalhadaFaturaPrimeiraParcela.Location = New System.Drawing.Point(130, 2)
        Me.lblDetalhadaFaturaPrimeiraParcela.Name = "lblDetalhadaFaturaPrimeiraParcela"
        Me.lblDetalhadaFaturaPrimeiraParcela.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDetalhadaFaturaPrimeiraParcela.Size = New System.Drawing.Size(859, 26)
        Me.lblDetalhadaFaturaPrimeiraParcela.TabIndex = 0
        Me.lblDetalhadaFaturaPrimeiraParcela.Text = "."
        '
        'optDetalhadaFaturaPrimeiraParcela
        '
        Me.optDetalhadaFaturaPrimeiraParcela.Dock = System.Windows.Forms.DockStyle.Left
        Me.optDetalhadaFaturaPrimeiraParcela.Location = New System.Drawing.Point(2, 2)
        Me.optDetalhadaFaturaPrimeiraParcela.Name = "optDetalhadaFaturaPrimeiraParcela"
        Me.optDetalhadaFaturaPrimeiraParcela.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDetalhadaFaturaPrimeiraParcela.Properties.Appearance.Options.UseFont = True
        Me.optDetalhadaFaturaPrimeiraParcela.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optDetalhadaFaturaPrimeiraParcela.Size = New System.Drawing.Size(128, 26)
        Me.optDetalhadaFaturaPrimeiraParcela.TabIndex = 0
        '
        'PanelControl22
        '
        Me.PanelControl22.Controls.Add(Me.lblDetalhadaFaturaDataPessoas)
        Me.PanelControl22.Controls.Add(Me.optDetalhadaFaturaDataPessoas)
        Me.PanelControl22.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl22.Location = New System.Drawing.Point(0, 120)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl22.TabIndex = 74
        '
        'lblDetalhadaFaturaDataPessoas
        '
        Me.lblDetalhadaFaturaDataPessoas.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetalhadaFaturaDataPessoas.Appearance.Options.UseFont = True
        Me.lblDetalhadaFaturaDataPessoas.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDetalhadaFaturaDataPessoas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDetalhadaFaturaDataPessoas.Location = New System.Drawing.Point(130, 2)
        Me.lblDetalhadaFaturaDataPessoas.Name = "lblDetalhadaFaturaDataPessoas"
        Me.lblDetalhadaFaturaDataPessoas.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDetalhadaFaturaDataPessoas.Size = New System.Drawing.Size(859, 26)
        Me.lblDetalhadaFaturaDataPessoas.TabIndex = 0
        Me.lblDetalhadaFaturaDataPessoas.Text = "."
        '
        'optDetalhadaFaturaDataPessoas
        '
        Me.optDetalhadaFaturaDataPessoas.Dock = System.Windows.Forms.DockStyle.Left
        Me.optDetalhadaFaturaDataPessoas.Location = New System.Drawing.Point(2, 2)
        Me.optDetalhadaFaturaDataPessoas.Name = "optDetalhadaFaturaDataPessoas"
        Me.optDetalhadaFaturaDataPessoas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDetalhadaFaturaDataPessoas.Properties.Appearance.Options.UseFont = True
        Me.optDetalhadaFaturaDataPessoas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optDetalhadaFaturaDataPessoas.Size = New System.Drawing.Size(128, 26)
        Me.optDetalhadaFaturaDataPessoas.TabIndex = 0
        '
        'PanelControl20
        '
        Me.PanelControl20.Controls.Add(Me.lblBaixaAjuste)
        Me.PanelControl20.Controls.Add(Me.optBaixaAjuste)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl20.Location = New System.Drawing.Point(0, 90)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl20.TabIndex = 72
        '
        'lblBaixaAjuste
        '
        Me.lblBaixaAjuste.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaixaAjuste.Appearance.Options.UseFont = True
        Me.lblBaixaAjuste.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBaixaAjuste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBaixaAjuste.Location = New System.Drawing.Point(130, 2)
        Me.lblBaixaAjuste.Name = "lblBaixaAjuste"
        Me.lblBaixaAjuste.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblBaixaAjuste.Size = New System.Drawing.Size(859, 26)
        Me.lblBaixaAjuste.TabIndex = 0
        Me.lblBaixaAjuste.Text = "."
        '
        'optBaixaAjuste
        '
        Me.optBaixaAjuste.Dock = System.Windows.Forms.DockStyle.Left
        Me.optBaixaAjuste.Location = New System.Drawing.Point(2, 2)
        Me.optBaixaAjuste.Name = "optBaixaAjuste"
        Me.optBaixaAjuste.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaixaAjuste.Properties.Appearance.Options.UseFont = True
        Me.optBaixaAjuste.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optBaixaAjuste.Size = New System.Drawing.Size(128, 26)
        Me.optBaixaAjuste.TabIndex = 0
        '
        'PanelControl19
        '
        Me.PanelControl19.Controls.Add(Me.lblLetraProspect)
        Me.PanelControl19.Controls.Add(Me.optLetraProspect)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl19.Location = New System.Drawing.Point(0, 60)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl19.TabIndex = 71
        '
        'lblLetraProspect
        '
        Me.lblLetraProspect.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetraProspect.Appearance.Options.UseFont = True
        Me.lblLetraProspect.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLetraProspect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLetraProspect.Location = New System.Drawing.Point(130, 2)
        Me.lblLetraProspect.Name = "lblLetraProspect"
        Me.lblLetraProspect.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblLetraProspect.Size = New System.Drawing.Size(859, 26)
        Me.lblLetraProspect.TabIndex = 0
        Me.lblLetraProspect.Text = "."
        '
        'optLetraProspect
        '
        Me.optLetraProspect.Dock = System.Windows.Forms.DockStyle.Left
        Me.optLetraProspect.Location = New System.Drawing.Point(2, 2)
        Me.optLetraProspect.Name = "optLetraProspect"
        Me.optLetraProspect.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLetraProspect.Properties.Appearance.Options.UseFont = True
        Me.optLetraProspect.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optLetraProspect.Size = New System.Drawing.Size(128, 26)
        Me.optLetraProspect.TabIndex = 0
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.lblLetraChamado)
        Me.PanelControl18.Controls.Add(Me.optLetraChamado)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(0, 30)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl18.TabIndex = 70
        '
        'lblLetraChamado
        '
        Me.lblLetraChamado.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetraChamado.Appearance.Options.UseFont = True
        Me.lblLetraChamado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLetraChamado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLetraChamado.Location = New System.Drawing.Point(130, 2)
        Me.lblLetraChamado.Name = "lblLetraChamado"
        Me.lblLetraChamado.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblLetraChamado.Size = New System.Drawing.Size(859, 26)
        Me.lblLetraChamado.TabIndex = 0
        Me.lblLetraChamado.Text = "."
        '
        'optLetraChamado
        '
        Me.optLetraChamado.Dock = System.Windows.Forms.DockStyle.Left
        Me.optLetraChamado.Location = New System.Drawing.Point(2, 2)
        Me.optLetraChamado.Name = "optLetraChamado"
        Me.optLetraChamado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLetraChamado.Properties.Appearance.Options.UseFont = True
        Me.optLetraChamado.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optLetraChamado.Size = New System.Drawing.Size(128, 26)
        Me.optLetraChamado.TabIndex = 0
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.LabelControl4)
        Me.PanelControl16.Controls.Add(Me.optFecharSistema)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(991, 30)
        Me.PanelControl16.TabIndex = 68
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(130, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(859, 26)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "SOLICITAR CONFIRMAÇÃO AO FECHAR O SISTEMA"
        '
        'optFecharSistema
        '
        Me.optFecharSistema.Dock = System.Windows.Forms.DockStyle.Left
        Me.optFecharSistema.Location = New System.Drawing.Point(2, 2)
        Me.optFecharSistema.Name = "optFecharSistema"
        Me.optFecharSistema.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFecharSistema.Properties.Appearance.Options.UseFont = True
        Me.optFecharSistema.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.optFecharSistema.Size = New System.Drawing.Size(128, 26)
        Me.optFecharSistema.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdSalvar)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 623)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(993, 45)
        Me.PanelControl1.TabIndex = 25
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvar.Location = New System.Drawing.Point(2, 2)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(76, 41)
        Me.cmdSalvar.TabIndex = 26
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(915, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(76, 41)
        Me.cmdCancela.TabIndex = 27
        Me.cmdCancela.Text = "Sair"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PanelControl33
        '
        Me.PanelControl33.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl33.Controls.Add(Me.PanelControl1)
        Me.PanelControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl33.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl33.Name = "PanelControl33"
        Me.PanelControl33.Size = New System.Drawing.Size(997, 670)
        Me.PanelControl33.TabIndex = 26
        '
        'frmConfiguracoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.PanelControl33)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmConfiguracoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurações"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ControleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsManutencao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraEstado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstado.ResumeLayout(False)
        CType(Me.cmbEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AestadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.cmbTipoLogradouro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCEP.ResumeLayout(False)
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        Me.PanelControl15.PerformLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametrosemailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.txtLogoEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLogoEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.txtLogoImp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLogoImp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.optDataPadraoBaixa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.optDataProducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl34.ResumeLayout(False)
        CType(Me.optVigenciaAdm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl32.ResumeLayout(False)
        CType(Me.optMultiplasJanelas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.optAvisoVigencia10dias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl31.ResumeLayout(False)
        CType(Me.optProdutorVisualizaClientes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.optAvisoChamado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl30.ResumeLayout(False)
        CType(Me.optIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl29.ResumeLayout(False)
        CType(Me.optAlteraProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl28.ResumeLayout(False)
        CType(Me.optAtualizaCabecChamado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl27.ResumeLayout(False)
        CType(Me.optExibirFinalVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl26.ResumeLayout(False)
        CType(Me.optAvisoVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl25.ResumeLayout(False)
        CType(Me.optCodigoCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl24.ResumeLayout(False)
        CType(Me.optBaixaImpostoRetido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl23.ResumeLayout(False)
        CType(Me.optDetalhadaFaturaPrimeiraParcela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.optDetalhadaFaturaDataPessoas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.optBaixaAjuste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.optLetraProspect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.optLetraChamado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.optFecharSistema.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl33.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
