Partial Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents cmdExtraItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdArquivoDigital2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAlteraLancamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraParcelaCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraDataProducao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraParcelaComissao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraParcelaMultipla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDuplicarLancamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdConfirmarLancamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDuplicarItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdPropostaAntiga2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdBloquearProposta2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPadraoCobertura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEndossarSeguro2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribCapa As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribOutros As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdCancelarSeguro2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirProposta2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTransferirCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTransferirRamo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem10 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdImprimirFicha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdResumoItens As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRecibos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSalvarCopia2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem11 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem12 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdChamado2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdChamadosCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribHisotrico As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdSelecionarTipoProposta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribImg1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribImg2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSelecionar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribSinistro As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property
End Class
