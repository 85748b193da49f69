' Declares part of a DevExpress form: three public DataTables and one private DataTable, each
' created empty with the form, plus a constructor that builds the designer controls and a Dispose
' override that releases them.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Partial Public Class frmBaixaComisao
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public tbSeguradora As New DataTable
    Public tbProdutor As New DataTable
    Public tbComissoes As New DataTable
    Dim tbGrupoProposta As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only dispose the component container on an explicit Dispose call (disposing True), and
        ' only when the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run in every case so the form's own controls and handle are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
