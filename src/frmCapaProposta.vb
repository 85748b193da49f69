' Declares the designer-managed controls of a DevExpress XtraForm: ribbon command buttons,
' sub-menus, one ribbon page with three groups, panels and a two-page tab control. It also
' declares two form-level state fields and a window-style constant. Other partial code of the
' class handles these controls' events and reads the fields.
Imports System.Data.SqlClient
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms

Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Layout

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field lets handler methods elsewhere in the class attach through
    ''' Handles clauses. Assigning a new control to one of these fields moves those handlers from
    ''' the old instance to the new one, so replacing a control at runtime keeps its events wired.
    ''' </summary>
    Friend WithEvents cmdVerPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFornecedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdZerarDiferenca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOutroAno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdClonar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExtraCapa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExtraItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDigitalItem As DevExpress.XtraBars.BarButtonItem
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
    ''' <summary>
    ''' The ribbon page and its groups are held as fields like the buttons, so code can reach a
    ''' whole group as one object rather than each button in it.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribIncluir As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribAlterar As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdDuplicarItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The tab control is declared together with its two pages.
    ''' </summary>
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' A class-level Dim is Private, and a Boolean starts as False until code sets it.
    ''' </summary>
    Dim wl_primeira As Boolean

    ''' <summary>
    ''' This field is Private like the flag above, but it starts as Nothing, so String members
    ''' called on it before assignment would fail.
    ''' </summary>
    Dim wc_obsaltera As String

    ''' <summary>
    ''' &amp;H200 is 512, the Win32 CS_NOCLOSE class-style bit; OR-ed into a window's class style,
    ''' it disables the title-bar close button.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

End Class
