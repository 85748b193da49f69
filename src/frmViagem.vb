' Declares the designer-side half of a partial XtraForm: the form's controls and components as
' fields, namely panels and group boxes holding text and date editors, a grid with its view and
' columns, a navigation bar, lookup editors, binding sources, typed datasets and a rich text box.
' The Imports apply to the whole file and only shorten type names, though several fields still
' spell out full namespaces. Importing a class such as OleDbConnection makes its shared members
' usable without qualification.
Imports System.Data.OleDb.OleDbConnection
Imports System.Data.Odbc.OdbcConnection
Imports System.Management
Imports DevExpress.Export
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Timers
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Utils
Imports DevExpress.Pdf
Imports System.Security.Principal
Imports DevExpress.Utils.Internal
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.ComponentModel
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.Charts.Model
Imports DevExpress.XtraCharts
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraLayout
Imports System.ServiceModel.Security
Imports DevExpress.XtraRichEdit.Export
Imports System.Text.Json
Imports DevExpress.Office.History
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmViagem
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the assembly. WithEvents lets Handles
    ''' clauses in any part of the class attach to the control, and assigning a new instance to the
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The field names match the typed dataset types except for case. Visual Basic ignores case, so
    ''' a bare name inside the class needs care to tell the field from the type.
    ''' </summary>
    Friend WithEvents DsCliente As dsCliente
    Friend WithEvents AecivilBindingSource As BindingSource
    Friend WithEvents AsexoBindingSource As BindingSource
    Friend WithEvents cmdProprio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The grid draws its rows through a view object, and GridView6 is the view declared for it. A
    ''' GridColumn field below appears only once it is added to a view's Columns collection.
    ''' </summary>
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodtiporelacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcpf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnascimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodsexo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodecivil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomemae As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' Repository items are shared editor settings, not controls. A grid column uses one only when
    ''' its ColumnEdit refers to it, and one item can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AtiporelacaoBindingSource As BindingSource
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbProdutoItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DsSegurosViagem As dsSegurosViagem
    Friend WithEvents SegitensacompanhanteBindingSource As BindingSource
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A standard Windows Forms RichTextBox rather than a DevExpress editor. It therefore follows
    ''' Windows Forms styling, not DevExpress look-and-feel settings.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFonteMenos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFonteMais As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' &amp;H200 matches the Win32 class style CS_NOCLOSE. When that style is added to a window's
    ''' class style, the system menu's Close command and the title bar's close box are disabled.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

End Class
