' Declares the designer-managed fields of a DevExpress XtraForm partial class: navigation-bar
' items, group and panel controls, check edits, spin and lookup editors, grid columns with lookup
' repository items, binding sources and two typed datasets. Every control field is declared
' WithEvents, so methods in the class's other part can attach to their events with Handles
' clauses. Each field starts as Nothing until the class's other part creates it, so that code must
' run before any control is used.
Imports DevExpress.XtraEditors.Popup
Imports System.Reflection.Emit
Imports DevExpress.XtraReports.Parameters
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailParcela
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A CheckEdit exposes its state through the Boolean Checked property and raises CheckedChanged
    ''' when that state changes.
    ''' </summary>
    Friend WithEvents rEmailCadastrado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rNumero As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' A SpinEdit returns its number through the Value property as a Decimal, so code that needs an
    ''' Integer must convert it.
    ''' </summary>
    Friend WithEvents cNumero As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MailparcelaBindingSource As BindingSource
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that a grid column uses for its cells; one item can
    ''' be shared by several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rForma As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cForma As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsFinanceiroSeguro As dsFinanceiroSeguro
    Friend WithEvents SegformapagBindingSource As BindingSource
    ''' <summary>
    ''' A NavBarItem raises LinkClicked when its link is clicked, which a Handles clause in the
    ''' other part can catch.
    ''' </summary>
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navCopiar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rStatusCliente As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cStatusCliente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AstatusclienteBindingSource As BindingSource
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AbancoBindingSource As BindingSource
    Friend WithEvents DsApoio As dsApoio
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AbandeiracartaoBindingSource As BindingSource
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' This field is public and starts as an empty dataset until some code assigns
    ''' it.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' This field is private and also starts empty. Only this class can assign it, so code in
    ''' the other part must create or fill it before any row is read or added.
    ''' </summary>
    Private tbMala As New DataTable
End Class
