' Declares the controls of a DevExpress XtraForm as Friend WithEvents fields: group boxes holding
' check boxes next to lookup, spin, text and date editors, grid columns with a lookup repository
' item, navigation bar items, two binding sources and a typed dataset. The Partial declaration
' merges these fields with the class's other declarations at compile time. The designer attribute
' marks the class for the Windows Forms designer.
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImpItemAuto
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' WithEvents lets methods of this class handle the control's events through Handles clauses,
    ''' and assigning a new instance to the field moves those handlers to it. Friend exposes the
    ''' field to the whole assembly.
    ''' </summary>
    Friend WithEvents rStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cStatus As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it, tracking the
    ''' current row they share.
    ''' </summary>
    Friend WithEvents MailitemautoBindingSource As BindingSource
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that grid columns use for in-place editing, not a
    ''' control placed on the form by itself.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rAnoModelo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rAnoFabricacao As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rModelo As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' SpinEdit holds a numeric value that the user can change with up and down buttons as well as
    ''' by typing.
    ''' </summary>
    Friend WithEvents cAnoModelo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cAnoFabricacao As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cModelo As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' NavBarItem links raise LinkClicked when the user clicks them in the navigation bar.
    ''' </summary>
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Visual Basic ignores case, so inside this class the name DsImp refers to this field rather
    ''' than the dsImp type.
    ''' </summary>
    Friend WithEvents DsImp As dsImp
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navCarta As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rApenasSemEmail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rStatusCliente As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cStatusCliente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AstatusclienteBindingSource As BindingSource
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The scrollable control shows scroll bars when its child controls extend past its visible
    ''' area.
    ''' </summary>
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rEmissao As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Each end of the date range is its own DateEdit, picked from a drop-down calendar.
    ''' </summary>
    Friend WithEvents dtFinalEmissao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicioEmissao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents fraPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rVigencia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtFinalVig As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicioVig As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn

End Class
