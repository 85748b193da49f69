<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFinanceiroSeguro
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ribOutros As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAlteraLancamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraParcelaCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraDataProducao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraParcelaMultipla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDuplicarLancamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdConfirmarLancamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlteraParcelaComissao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribExcluir As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Plain field, not WithEvents, so no Handles clause can attach to this DataSet. The load
    ''' creates its empty tables before the service's dataset replaces it.
    ''' </summary>
    Public dsFinanceiroWeb As New System.Data.DataSet


    ''' <summary>
    ''' Win32 CS_NOCLOSE class style bit. OR'd into CreateParams.ClassStyle, it disables the
    ''' window's close button and removes Close from the system menu. The value has no effect unless
    ''' it is combined into the class style before the handle is created.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

End Class
