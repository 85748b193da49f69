Partial Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPastas))
        Me.RibbonControl1.MaxItemId = 108
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.SearchItemPosition = DevExpress.XtraBars.Ribbon.SearchItemPosition.OptionsDropDown
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(998, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'cmdNovoSeguro2
        '
        Me.cmdNovoSeguro2.Caption = "Novo Seguro"
        Me.cmdNovoSeguro2.Id = 3
        Me.cmdNovoSeguro2.ImageOptions.SvgImage = CType(resources.GetObject("cmdNovoSeguro2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNovoSeguro2.Name = "cmdNovoSeguro2"
        Me.cmdNovoSeguro2.Tag = "100110010"
        '
        'cmdRenovarSeguro2
        '
        Me.cmdRenovarSeguro2.Caption = "Renovar Seguro"
        Me.cmdRenovarSeguro2.Id = 4
        Me.cmdRenovarSeguro2.ImageOptions.SvgImage = CType(resources.GetObject("cmdRenovarSeguro2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRenovarSeguro2.Name = "cmdRenovarSeguro2"
        Me.cmdRenovarSeguro2.Tag = "100110040"
        '
        'cmdEditarPedido
        '
        Me.cmdEditarPedido.Caption = "Visualizar e Imprimir"
        Me.cmdEditarPedido.Id = 5
        Me.cmdEditarPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarPedido.Name = "cmdEditarPedido"
        Me.cmdEditarPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdEditarPedido.Tag = "100100020"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdTEF
        '
        Me.cmdTEF.Caption = "TEF"
        Me.cmdTEF.Id = 7
        Me.cmdTEF.ImageOptions.SvgImage = CType(resources.GetObject("cmdTEF.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTEF.Name = "cmdTEF"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Cancelar"
        Me.cmdSair.Id = 15
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Enviado -> Finalizado"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdSalvarCopia
        '
        Me.cmdSalvarCopia.Caption = "Salvar Cópia"
        Me.cmdSalvarCopia.Id = 19
        Me.cmdSalvarCopia.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarCopia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarCopia.Name = "cmdSalvarCopia"
        Me.cmdSalvarCopia.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdSalvarCopia.Tag = "100100070"
        '
        'cmdFinanceiro2
        '
        Me.cmdFinanceiro2.Caption = "Financeiro"
        Me.cmdFinanceiro2.Id = 20
        Me.cmdFinanceiro2.ImageOptions.SvgImage = CType(resources.GetObject("cmdFinanceiro2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFinanceiro2.Name = "cmdFinanceiro2"
        Me.cmdFinanceiro2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdFinanceiro2.Tag = "100110060"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Id = 21
        Me.cmdTroco.ImageOptions.SvgImage = CType(resources.GetObject("cmdTroco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTroco.Name = "cmdTroco"
        Me.cmdTroco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Opções Loja"
        Me.BarSubItem2.Id = 22
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopiaPedidoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProcedimento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAvisosLoja)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdCopiaPedidoLoja
        '
        Me.cmdCopiaPedidoLoja.Caption = "Cópia Pedido para Loja"
        Me.cmdCopiaPedidoLoja.Id = 23
        Me.cmdCopiaPedidoLoja.Name = "cmdCopiaPedidoLoja"
        Me.cmdCopiaPedidoLoja.Tag = "100100025"
        '
        'cmdProcedimento
        '
        Me.cmdProcedimento.Caption = "Procedimento Loja"
        Me.cmdProcedimento.Id = 24
        Me.cmdProcedimento.Name = "cmdProcedimento"
        Me.cmdProcedimento.Tag = "100100030"
        '
        'cmdAvisosLoja
        '
        Me.cmdAvisosLoja.Caption = "Avisos para Loja"
        Me.cmdAvisosLoja.Id = 25
        Me.cmdAvisosLoja.Name = "cmdAvisosLoja"
        Me.cmdAvisosLoja.Tag = "100100065"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Impressão"
        Me.BarSubItem3.Id = 26
        Me.BarSubItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedidoFotos), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirListagem), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProdutosEtiquetas)})
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdImprimirPedido
        '
        Me.cmdImprimirPedido.Caption = "Imprimir Pedido"
        Me.cmdImprimirPedido.Id = 27
        Me.cmdImprimirPedido.Name = "cmdImprimirPedido"
        Me.cmdImprimirPedido.Tag = "100100050"
        '
        'cmdImprimirPedidoFotos
        '
        Me.cmdImprimirPedidoFotos.Caption = "Imprimir Pedido/Fotos"
        Me.cmdImprimirPedidoFotos.Id = 29
        Me.cmdImprimirPedidoFotos.Name = "cmdImprimirPedidoFotos"
        Me.cmdImprimirPedidoFotos.Tag = "100100140"
        '
        'cmdImprimirListagem
        '
        Me.cmdImprimirListagem.Caption = "Imprimir Listagem"
        Me.cmdImprimirListagem.Id = 30
        Me.cmdImprimirListagem.Name = "cmdImprimirListagem"
        '
        'cmdProdutosEtiquetas
        '
        Me.cmdProdutosEtiquetas.Caption = "Listagem para Fornecedor"
        Me.cmdProdutosEtiquetas.Id = 31
        Me.cmdProdutosEtiquetas.Name = "cmdProdutosEtiquetas"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem12.Id = 28
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Atualizar Recebido/Receber"
        Me.BarButtonItem16.Id = 32
        Me.BarButtonItem16.Name = "BarButtonItem16"
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Outras Opções"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarLocal), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarContaPrevista), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCanelar), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSomatoria)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdAlterarLocal
        '
        Me.cmdAlterarLocal.Caption = "Alterar Local"
        Me.cmdAlterarLocal.Id = 34
        Me.cmdAlterarLocal.Name = "cmdAlterarLocal"
        Me.cmdAlterarLocal.Tag = "400100010"
        '
        'cmdAlterarContaPrevista
        '
        Me.cmdAlterarContaPrevista.Caption = "Alterar Conta Prevista"
        Me.cmdAlterarContaPrevista.Id = 35
        Me.cmdAlterarContaPrevista.Name = "cmdAlterarContaPrevista"
        Me.cmdAlterarContaPrevista.Tag = "400100010"
        '
        'cmdCanelar
        '
        Me.cmdCanelar.Caption = "Cancelar Título"
        Me.cmdCanelar.Id = 52
        Me.cmdCanelar.Name = "cmdCanelar"
        Me.cmdCanelar.Tag = "400110030"
        '
        'cmdSomatoria
        '
        Me.cmdSomatoria.Caption = "Somatória dos Marcados"
        Me.cmdSomatoria.Id = 54
        Me.cmdSomatoria.Name = "cmdSomatoria"
        Me.cmdSomatoria.Tag = "400100010"
        '
        'cmdCancelarPedido
        '
        Me.cmdCancelarPedido.Caption = "Cancelar Pedido"
        Me.cmdCancelarPedido.Id = 36
        Me.cmdCancelarPedido.Name = "cmdCancelarPedido"
        Me.cmdCancelarPedido.Tag = "100100080"
        '
        'cmdExcluirPedido
        '
        Me.cmdExcluirPedido.Caption = "Excluir Pedido"
        Me.cmdExcluirPedido.Id = 37
        Me.cmdExcluirPedido.Name = "cmdExcluirPedido"
        Me.cmdExcluirPedido.Tag = "100100110"
        '
        'cmdReceber
        '
        Me.cmdReceber.Caption = "Receber Mercadoria"
        Me.cmdReceber.Id = 38
        Me.cmdReceber.Name = "cmdReceber"
        Me.cmdReceber.Tag = "100100120"
        '
        'cmdStatusRecebido
        '
        Me.cmdStatusRecebido.Caption = "Alterar Status para RECEBIDO"
        Me.cmdStatusRecebido.Id = 39
        Me.cmdStatusRecebido.Name = "cmdStatusRecebido"
        Me.cmdStatusRecebido.Tag = "100100130"
        '
        'cmdAbrirPedido
        '
        Me.cmdAbrirPedido.Caption = "Alterar Status para EM ABERTO"
        Me.cmdAbrirPedido.Id = 40
        Me.cmdAbrirPedido.Name = "cmdAbrirPedido"
        Me.cmdAbrirPedido.Tag = "100100150"
        '
        'navLayout
        '
        Me.navLayout.Caption = "Layout"
        Me.navLayout.Id = 41
        Me.navLayout.ImageOptions.SvgImage = CType(resources.GetObject("navLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaLayout1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiLayout2)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdSalvaLayout1
        '
        Me.cmdSalvaLayout1.Caption = "Salvar"
        Me.cmdSalvaLayout1.Id = 42
        Me.cmdSalvaLayout1.Name = "cmdSalvaLayout1"
        '
        'cmdExcluiLayout2
        '
        Me.cmdExcluiLayout2.Caption = "Excluir"
        Me.cmdExcluiLayout2.Id = 43
        Me.cmdExcluiLayout2.Name = "cmdExcluiLayout2"
        '
        'cmdSair1
        '
        Me.cmdSair1.Caption = "Sair"
        Me.cmdSair1.Id = 44
        Me.cmdSair1.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair1.Name = "cmdSair1"
        Me.cmdSair1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdTodosItens
        '
        Me.cmdTodosItens.Caption = "Buscar Itens"
        Me.cmdTodosItens.Id = 45
        Me.cmdTodosItens.ImageOptions.SvgImage = CType(resources.GetObject("cmdTodosItens.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTodosItens.Name = "cmdTodosItens"
        Me.cmdTodosItens.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdTodosItens.Tag = "100110078"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Opções do Cliente"
        Me.BarSubItem5.Id = 46
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdVerCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdMotivo), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarStatus), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarValor)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdVerCliente
        '
        Me.cmdVerCliente.Caption = "Ver Cliente"
        Me.cmdVerCliente.Id = 47
        Me.cmdVerCliente.Name = "cmdVerCliente"
        Me.cmdVerCliente.Tag = "100130070"
        '
        'cmdMotivo
        '
        Me.cmdMotivo.Caption = "Ver Motivo"
        Me.cmdMotivo.Id = 48
        Me.cmdMotivo.Name = "cmdMotivo"
        Me.cmdMotivo.Tag = "100130080"
        '
        'cmdAlterarStatus
        '
        Me.cmdAlterarStatus.Caption = "Alterar Status"
        Me.cmdAlterarStatus.Id = 49
        Me.cmdAlterarStatus.Name = "cmdAlterarStatus"
        Me.cmdAlterarStatus.Tag = "100130090"
        '
        'cmdAlterarValor
        '
        Me.cmdAlterarValor.Caption = "Alterar Valor"
        Me.cmdAlterarValor.Id = 50
        Me.cmdAlterarValor.Name = "cmdAlterarValor"
        Me.cmdAlterarValor.Tag = "100130100"
        '
        'cmdConferidoRetaguarda
        '
        Me.cmdConferidoRetaguarda.Caption = "Conferido Retaguarda"
        Me.cmdConferidoRetaguarda.Id = 51
        Me.cmdConferidoRetaguarda.ImageOptions.SvgImage = CType(resources.GetObject("cmdConferidoRetaguarda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConferidoRetaguarda.Name = "cmdConferidoRetaguarda"
        Me.cmdConferidoRetaguarda.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdConferidoRetaguarda.Tag = "400110050"
        '
        'cmdNovo5
        '
        Me.cmdNovo5.Caption = "Repositório NF-e"
        Me.cmdNovo5.Id = 53
        Me.cmdNovo5.Name = "cmdNovo5"
        Me.cmdNovo5.Tag = "400100010"
        '
        'cmdPedidoCompra
        '
        Me.cmdPedidoCompra.Caption = "Buscar Pedido de Compra"
        Me.cmdPedidoCompra.Id = 55
        Me.cmdPedidoCompra.ImageOptions.SvgImage = CType(resources.GetObject("cmdPedidoCompra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPedidoCompra.Name = "cmdPedidoCompra"
        Me.cmdPedidoCompra.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdPedidoCompra.Tag = "400100040"
        '
        'cmdVerPedidos
        '
        Me.cmdVerPedidos.Caption = "Ver Pedidos de Compra"
        Me.cmdVerPedidos.Id = 56
        Me.cmdVerPedidos.ImageOptions.SvgImage = CType(resources.GetObject("cmdVerPedidos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVerPedidos.Name = "cmdVerPedidos"
        Me.cmdVerPedidos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdVerPedidos.Tag = "400100050"
        '
        'cmdFornecedor
        '
        Me.cmdFornecedor.Caption = "Cadastro do Fornecedor"
        Me.cmdFornecedor.Id = 57
        Me.cmdFornecedor.ImageOptions.SvgImage = CType(resources.GetObject("cmdFornecedor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFornecedor.Name = "cmdFornecedor"
        Me.cmdFornecedor.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdFornecedor.Tag = "400100080"
        '
        'cmdNCM
        '
        Me.cmdNCM.Caption = "Acertar NCM"
        Me.cmdNCM.Id = 58
        Me.cmdNCM.ImageOptions.SvgImage = CType(resources.GetObject("cmdNCM.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNCM.Name = "cmdNCM"
        Me.cmdNCM.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdNCM.Tag = "400100090"
        '
        'cmdZerarDiferenca
        '
        Me.cmdZerarDiferenca.Caption = "Zerar Diferença"
        Me.cmdZerarDiferenca.Id = 59
        Me.cmdZerarDiferenca.ImageOptions.SvgImage = CType(resources.GetObject("cmdZerarDiferenca.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdZerarDiferenca.Name = "cmdZerarDiferenca"
        Me.cmdZerarDiferenca.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdZerarDiferenca.Tag = "400100110"
        '
        'cmdOutroAno
        '
        Me.cmdOutroAno.Caption = "Duplicar para Outro Ano"
        Me.cmdOutroAno.Id = 60
        Me.cmdOutroAno.ImageOptions.SvgImage = CType(resources.GetObject("cmdOutroAno.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdOutroAno.Name = "cmdOutroAno"
        Me.cmdOutroAno.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdOutroAno.Tag = "400100120"
        '
        'cmdClonar
        '
        Me.cmdClonar.Caption = "Clonar para Outras Lojas"
        Me.cmdClonar.Id = 61
        Me.cmdClonar.ImageOptions.SvgImage = CType(resources.GetObject("cmdClonar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdClonar.Name = "cmdClonar"
        Me.cmdClonar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdSair2
        '
        Me.cmdSair2.Caption = "Sair"
        Me.cmdSair2.Id = 62
        Me.cmdSair2.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair2.Name = "cmdSair2"
        Me.cmdSair2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdAlterarSeguro2
        '
        Me.cmdAlterarSeguro2.Caption = "Alterar Seguro"
        Me.cmdAlterarSeguro2.Id = 63
        Me.cmdAlterarSeguro2.ImageOptions.SvgImage = CType(resources.GetObject("cmdAlterarSeguro2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAlterarSeguro2.Name = "cmdAlterarSeguro2"
        Me.cmdAlterarSeguro2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdAlterarSeguro2.Tag = "100110030"
        '
        'cmdExcluirItem
        '
        Me.cmdExcluirItem.Caption = "Excluir"
        Me.cmdExcluirItem.Id = 64
        Me.cmdExcluirItem.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirItem.Name = "cmdExcluirItem"
        Me.cmdExcluirItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdExcluirItem.Tag = "4035"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Prêmio Líquido"
        Me.BarSubItem6.Id = 65
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Receber"
        Me.BarButtonItem1.Id = 66
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Restituir"
        Me.BarButtonItem2.Id = 67
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'cmdExtraItem
        '
        Me.cmdExtraItem.Caption = "Campos Extras"
        Me.cmdExtraItem.Id = 68
        Me.cmdExtraItem.ImageOptions.SvgImage = CType(resources.GetObject("cmdExtraItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExtraItem.Name = "cmdExtraItem"
        Me.cmdExtraItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdExtraItem.Tag = "4083"
        '
        'cmdArquivoDigital2
        '
        Me.cmdArquivoDigital2.Caption = "Arquivo Digital"
        Me.cmdArquivoDigital2.Id = 69
        Me.cmdArquivoDigital2.ImageOptions.SvgImage = CType(resources.GetObject("cmdArquivoDigital2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdArquivoDigital2.Name = "cmdArquivoDigital2"
        Me.cmdArquivoDigital2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdArquivoDigital2.Tag = "100110070"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Alterações"
        Me.BarSubItem7.Id = 70
        Me.BarSubItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraLancamento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraParcelaCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraDataProducao), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraParcelaComissao), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraParcelaMultipla), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdDuplicarLancamento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdConfirmarLancamento)})
        Me.BarSubItem7.Name = "BarSubItem7"
        Me.BarSubItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdAlteraLancamento
        '
        Me.cmdAlteraLancamento.Caption = "Lançamento"
        Me.cmdAlteraLancamento.Id = 72
        Me.cmdAlteraLancamento.Name = "cmdAlteraLancamento"
        Me.cmdAlteraLancamento.Tag = "4040"
        '
        'cmdAlteraParcelaCliente
        '
        Me.cmdAlteraParcelaCliente.Caption = "Parcela do Cliente"
        Me.cmdAlteraParcelaCliente.Id = 73
        Me.cmdAlteraParcelaCliente.Name = "cmdAlteraParcelaCliente"
        Me.cmdAlteraParcelaCliente.Tag = "4045"
        '
        'cmdAlteraDataProducao
        '
        Me.cmdAlteraDataProducao.Caption = "Data de Produção"
        Me.cmdAlteraDataProducao.Id = 74
        Me.cmdAlteraDataProducao.Name = "cmdAlteraDataProducao"
        Me.cmdAlteraDataProducao.Tag = "4050"
        '
        'cmdAlteraParcelaComissao
        '
        Me.cmdAlteraParcelaComissao.Caption = "Parcela de Comissão"
        Me.cmdAlteraParcelaComissao.Id = 80
        Me.cmdAlteraParcelaComissao.Name = "cmdAlteraParcelaComissao"
        Me.cmdAlteraParcelaComissao.Tag = "4055"
        '
        'cmdAlteraParcelaMultipla
        '
        Me.cmdAlteraParcelaMultipla.Caption = "Parcela do Cliente Múltipla"
        Me.cmdAlteraParcelaMultipla.Id = 75
        Me.cmdAlteraParcelaMultipla.Name = "cmdAlteraParcelaMultipla"
        Me.cmdAlteraParcelaMultipla.Tag = "4060"
        '
        'cmdDuplicarLancamento
        '
        Me.cmdDuplicarLancamento.Caption = "Duplicar Lançamento"
        Me.cmdDuplicarLancamento.Id = 76
        Me.cmdDuplicarLancamento.Name = "cmdDuplicarLancamento"
        Me.cmdDuplicarLancamento.Tag = "4065"
        '
        'cmdConfirmarLancamento
        '
        Me.cmdConfirmarLancamento.Caption = "Confirmar Lançamento"
        Me.cmdConfirmarLancamento.Id = 77
        Me.cmdConfirmarLancamento.Name = "cmdConfirmarLancamento"
        Me.cmdConfirmarLancamento.Tag = "4070"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "Exclusões"
        Me.BarSubItem8.Id = 71
        Me.BarSubItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem21)})
        Me.BarSubItem8.Name = "BarSubItem8"
        Me.BarSubItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Selecionado"
        Me.BarButtonItem20.Id = 78
        Me.BarButtonItem20.Name = "BarButtonItem20"
        Me.BarButtonItem20.Tag = "4075"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Todos"
        Me.BarButtonItem21.Id = 79
        Me.BarButtonItem21.Name = "BarButtonItem21"
        Me.BarButtonItem21.Tag = "4080"
        '
        'cmdDuplicarItem
        '
        Me.cmdDuplicarItem.Caption = "Duplicar Item"
        Me.cmdDuplicarItem.Id = 81
        Me.cmdDuplicarItem.ImageOptions.SvgImage = CType(resources.GetObject("cmdDuplicarItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDuplicarItem.Name = "cmdDuplicarItem"
        Me.cmdDuplicarItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Caption = "Outras Opções"
        Me.BarSubItem9.Id = 82
        Me.BarSubItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem9.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdPropostaAntiga2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdBloquearProposta2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdPadraoCobertura), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCancelarSeguro2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirProposta2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarStatus2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdTransferirCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdTransferirRamo), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvarCopia2)})
        Me.BarSubItem9.Name = "BarSubItem9"
        Me.BarSubItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdPropostaAntiga2
        '
        Me.cmdPropostaAntiga2.Caption = "Proposta Antiga"
        Me.cmdPropostaAntiga2.Id = 83
        Me.cmdPropostaAntiga2.Name = "cmdPropostaAntiga2"
        Me.cmdPropostaAntiga2.Tag = "100110020"
        '
        'cmdBloquearProposta2
        '
        Me.cmdBloquearProposta2.Caption = "Bloquear Proposta"
        Me.cmdBloquearProposta2.Id = 84
        Me.cmdBloquearProposta2.Name = "cmdBloquearProposta2"
        Me.cmdBloquearProposta2.Tag = "100110110"
        '
        'cmdPadraoCobertura
        '
        Me.cmdPadraoCobertura.Caption = "Padronizar Coberturas e Cláusulas"
        Me.cmdPadraoCobertura.Id = 85
        Me.cmdPadraoCobertura.Name = "cmdPadraoCobertura"
        Me.cmdPadraoCobertura.Tag = "100110115"
        '
        'cmdCancelarSeguro2
        '
        Me.cmdCancelarSeguro2.Caption = "Cancelar Seguro"
        Me.cmdCancelarSeguro2.Id = 91
        Me.cmdCancelarSeguro2.Name = "cmdCancelarSeguro2"
        Me.cmdCancelarSeguro2.Tag = "100110080"
        '
        'cmdExcluirProposta2
        '
        Me.cmdExcluirProposta2.Caption = "Excluir Proposta"
        Me.cmdExcluirProposta2.Id = 92
        Me.cmdExcluirProposta2.Name = "cmdExcluirProposta2"
        Me.cmdExcluirProposta2.Tag = "100110090"
        '
        'cmdAlterarStatus2
        '
        Me.cmdAlterarStatus2.Caption = "Alterar Status"
        Me.cmdAlterarStatus2.Id = 93
        Me.cmdAlterarStatus2.Name = "cmdAlterarStatus2"
        Me.cmdAlterarStatus2.Tag = "100110100"
        '
        'cmdTransferirCliente
        '
        Me.cmdTransferirCliente.Caption = "Transferir Cliente"
        Me.cmdTransferirCliente.Id = 95
        Me.cmdTransferirCliente.Name = "cmdTransferirCliente"
        Me.cmdTransferirCliente.Tag = "100110127"
        '
        'cmdTransferirRamo
        '
        Me.cmdTransferirRamo.Caption = "Transferir Ramo"
        Me.cmdTransferirRamo.Id = 96
        Me.cmdTransferirRamo.Name = "cmdTransferirRamo"
        Me.cmdTransferirRamo.Tag = "100110128"
        '
        'cmdSalvarCopia2
        '
        Me.cmdSalvarCopia2.Caption = "Salvar Cópia"
        Me.cmdSalvarCopia2.Id = 97
        Me.cmdSalvarCopia2.Name = "cmdSalvarCopia2"
        Me.cmdSalvarCopia2.Tag = "100110129"
        '
        'cmdEndossarSeguro2
        '
        Me.cmdEndossarSeguro2.Caption = "Endossar Seguro"
        Me.cmdEndossarSeguro2.Id = 86
        Me.cmdEndossarSeguro2.ImageOptions.SvgImage = CType(resources.GetObject("cmdEndossarSeguro2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEndossarSeguro2.Name = "cmdEndossarSeguro2"
        Me.cmdEndossarSeguro2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdEndossarSeguro2.Tag = "100110050"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "Imprimir"
        Me.BarSubItem10.Id = 87
        Me.BarSubItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem10.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirFicha), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdResumoItens), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimir2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdRecibos)})
        Me.BarSubItem10.Name = "BarSubItem10"
        Me.BarSubItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdImprimirFicha
        '
        Me.cmdImprimirFicha.Caption = "Ficha do Seguro"
        Me.cmdImprimirFicha.Id = 88
        Me.cmdImprimirFicha.Name = "cmdImprimirFicha"
        Me.cmdImprimirFicha.Tag = "100110075"
        '
        'cmdResumoItens
        '
        Me.cmdResumoItens.Caption = "Resumo de Itens"
        Me.cmdResumoItens.Id = 89
        Me.cmdResumoItens.Name = "cmdResumoItens"
        Me.cmdResumoItens.Tag = "100110077"
        '
        'cmdImprimir2
        '
        Me.cmdImprimir2.Caption = "Listagem"
        Me.cmdImprimir2.Id = 90
        Me.cmdImprimir2.Name = "cmdImprimir2"
        Me.cmdImprimir2.Tag = "100110130"
        '
        'cmdRecibos
        '
        Me.cmdRecibos.Caption = "Recibos"
        Me.cmdRecibos.Id = 94
        Me.cmdRecibos.Name = "cmdRecibos"
        Me.cmdRecibos.Tag = "100110125"
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Caption = "Layout"
        Me.BarSubItem11.Id = 98
        Me.BarSubItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem28), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem29)})
        Me.BarSubItem11.Name = "BarSubItem11"
        Me.BarSubItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "Salvar Layout"
        Me.BarButtonItem28.Id = 99
        Me.BarButtonItem28.Name = "BarButtonItem28"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "Excluir Layout"
        Me.BarButtonItem29.Id = 100
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarSubItem12
        '
        Me.BarSubItem12.Caption = "Chamados"
        Me.BarSubItem12.Id = 101
        Me.BarSubItem12.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem12.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdChamado2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdChamadosCliente)})
        Me.BarSubItem12.Name = "BarSubItem12"
        Me.BarSubItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdChamado2
        '
        Me.cmdChamado2.Caption = "Novo Chamado"
        Me.cmdChamado2.Id = 102
        Me.cmdChamado2.Name = "cmdChamado2"
        Me.cmdChamado2.Tag = "100110120"
        '
        'cmdChamadosCliente
        '
        Me.cmdChamadosCliente.Caption = "Chamados do Cliente"
        Me.cmdChamadosCliente.Id = 103
        Me.cmdChamadosCliente.Name = "cmdChamadosCliente"
        Me.cmdChamadosCliente.Tag = "100110122"
        '
        'cmdSelecionarTipoProposta
        '
        Me.cmdSelecionarTipoProposta.Caption = "Histórico de Propostas"
        Me.cmdSelecionarTipoProposta.Id = 104
        Me.cmdSelecionarTipoProposta.ImageOptions.SvgImage = CType(resources.GetObject("cmdSelecionarTipoProposta.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSelecionarTipoProposta.Name = "cmdSelecionarTipoProposta"
        Me.cmdSelecionarTipoProposta.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ribImg1
        '
        Me.ribImg1.Caption = "img1"
        Me.ribImg1.Id = 105
        Me.ribImg1.ImageOptions.SvgImage = CType(resources.GetObject("ribImg1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribImg1.Name = "ribImg1"
        Me.ribImg1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'ribImg2
        '
        Me.ribImg2.Caption = "img2"
        Me.ribImg2.Id = 106
        Me.ribImg2.ImageOptions.SvgImage = CType(resources.GetObject("ribImg2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribImg2.Name = "ribImg2"
        Me.ribImg2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'cmdSelecionar
        '
        Me.cmdSelecionar.Caption = "Selecionar Proposta"
        Me.cmdSelecionar.Id = 107
        Me.cmdSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSelecionar.Name = "cmdSelecionar"
        Me.cmdSelecionar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdSelecionar.Tag = "EXIBIR"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribHisotrico, Me.ribSinistro, Me.ribCapa, Me.ribOutros, Me.ribG3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'ribHisotrico
        '
        Me.ribHisotrico.ItemLinks.Add(Me.cmdSelecionarTipoProposta)
        Me.ribHisotrico.Name = "ribHisotrico"
        '
        'ribSinistro
        '
        Me.ribSinistro.ItemLinks.Add(Me.cmdSelecionar)
        Me.ribSinistro.Name = "ribSinistro"
        '
        'ribCapa
        '
        Me.ribCapa.ItemLinks.Add(Me.cmdNovoSeguro2)
        Me.ribCapa.ItemLinks.Add(Me.cmdAlterarSeguro2)
        Me.ribCapa.ItemLinks.Add(Me.cmdRenovarSeguro2)
        Me.ribCapa.ItemLinks.Add(Me.cmdEndossarSeguro2)
        Me.ribCapa.ItemLinks.Add(Me.BarSubItem9)
        Me.ribCapa.Name = "ribCapa"
        Me.ribCapa.Text = "Capa"
        '
        'ribOutros
        '
        Me.ribOutros.ItemLinks.Add(Me.cmdFinanceiro2)
        Me.ribOutros.ItemLinks.Add(Me.cmdArquivoDigital2)
        Me.ribOutros.ItemLinks.Add(Me.cmdTodosItens)
        Me.ribOutros.ItemLinks.Add(Me.BarSubItem12)
        Me.ribOutros.ItemLinks.Add(Me.BarSubItem10)
        Me.ribOutros.Name = "ribOutros"
        '
        'ribG3
        '
        Me.ribG3.ItemLinks.Add(Me.BarSubItem11)
        Me.ribG3.ItemLinks.Add(Me.cmdSair1)
        Me.ribG3.ItemLinks.Add(Me.ribImg1)
        Me.ribG3.ItemLinks.Add(Me.ribImg2)
        Me.ribG3.Name = "ribG3"
        '
        'frmPastas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmPastas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arquivo de Seguros do Cliente"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AstatuspropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArquivodesegurosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtipopropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtipoendossoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProspectstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProspect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.BindingSourceRamos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePastas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAnteriores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguros1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceHistorico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
