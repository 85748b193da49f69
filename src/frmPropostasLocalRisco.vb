' Declares the controls and data components of a DevExpress XtraForm as fields, with no logic of
' its own beyond one Boolean flag. Each field is WithEvents, so any method in the class can
' subscribe to its events through a Handles clause. Each is also Friend, so code in the same
' assembly can reach it. The DesignerGenerated attribute marks the class as managed by the Windows
' Forms designer.
Imports DevExpress.XtraEditors

Imports System.Data.SqlClient
Imports System

Imports Google.Apis.Drive.v3

Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports MimeTypeMap.List
Imports DevExpress.XtraRichEdit.API.Native

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPropostasLocalRisco
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' These BindingSource fields hold Nothing until they are assigned, so any code that reads them
    ''' before then gets a NullReferenceException.
    ''' </summary>
    Friend WithEvents AtipopropostaBindingSource As BindingSource
    Friend WithEvents AtipoendossoBindingSource As BindingSource
    Friend WithEvents navDigital As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents SeggrupoBindingSource As BindingSource
    Friend WithEvents colcodgrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' GroupControl10 only contains these editors visually; the fields themselves carry no link
    ''' between a CheckEdit and a DateEdit.
    ''' </summary>
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rInicio2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rInicio1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtInicio2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navQuebraLinha As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rUltimaProposta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ClientesintermedioBindingSource As BindingSource
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The check and date editors here are declared in a different order from those in
    ''' GroupControl10, but field order has no effect on behaviour or layout.
    ''' </summary>
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtCadastro2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtCadastro1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rCadastro1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rCadastro2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents UsuariosBindingSource As BindingSource
    ''' <summary>
    ''' VB names are case-insensitive, so this field and its type differ only in case; inside the
    ''' class, the name DsLogin resolves to the field rather than the type.
    ''' </summary>
    Friend WithEvents DsLogin As dsLogin
    Friend WithEvents navChamado As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' At class level, Dim declares a Private instance field. Each new form instance starts with it
    ''' False, and it cannot be reached from outside the class.
    ''' </summary>
    Dim wl_quebra As Boolean

End Class
