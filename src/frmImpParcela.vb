' Declares the controls and data components of a DevExpress XtraForm whose designer-generated
' partial class continues elsewhere. The form holds a navigation bar with groups and clickable
' items, check boxes placed beside spin and lookup editors, and grid columns that can use lookup
' repository editors. Binding sources and typed datasets supply the data. Because the fields are
' declared WithEvents, handlers in the same class can attach to them with Handles clauses. Two
' plain data holders close the class and are created along with the form instance.
Imports MimeTypes
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImpParcela
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rEnderecoCadastrado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rNumero As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' SpinEdit is a numeric editor with up and down buttons, and its value is read as a Decimal.
    ''' </summary>
    Friend WithEvents cNumero As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' A BindingSource sits between a data list and its bound controls, tracking the current row
    ''' and passing list changes on to them.
    ''' </summary>
    Friend WithEvents MailparcelaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items define in-place editors that grid columns can reuse, and a lookup shows a
    ''' display text for a stored key value.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rForma As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cForma As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsFinanceiroSeguro As SyteLio.dsFinanceiroSeguro
    Friend WithEvents SegformapagBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' NavBarItem raises LinkClicked when the user clicks it, so each of these items acts like a
    ''' command button.
    ''' </summary>
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsImp As SyteLio.dsImp
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navCarta As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rApenasSemEmail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rStatusCliente As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cStatusCliente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AstatusclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AbancoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsApoio As SyteLio.dsApoio
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AbandeiracartaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' It is public, so code outside the form can read or fill it, and it starts out holding no
    ''' tables.
    ''' </summary>
    Public dsTabelas As New System.Data.DataSet
    ''' <summary>
    ''' Nothing assigns this table here, so it stays empty until code sets it.
    ''' </summary>
    Private tbMala As New DataTable

End Class
