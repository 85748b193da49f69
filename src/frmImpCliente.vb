' Designer-generated declarations for part of a DevExpress form: editors, grid columns, a binding
' source, panels, group controls and a nav bar item, all declared WithEvents so Handles clauses in
' the class can react to them.
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports SyteLio.dsCliente
Imports System.ServiceProcess
Imports System.ServiceModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImpCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents rIntermedio As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cIntermedio As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item holds the settings that a grid column uses for in-place editing; it is not
    ''' a standalone control on the form.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' A BindingSource sits between a data source and its bound controls and tracks the current row
    ''' they display.
    ''' </summary>
    Friend WithEvents ClientesintermedioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A NavBarItem raises LinkClicked when the user clicks it in its navigation bar.
    ''' </summary>
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem


End Class
