' Builds the form's controls in its constructor, keeps a few tables and a dataset as form state,
' and releases the designer's components when disposed.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer
Imports SegFlexReports

Partial Public Class frmPagamentosProdutores
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Private tbTruFalse As DataTable = New DataTable()
    ''' <summary>
    ''' Public and created at declaration, so outside code can read or fill it before the form
    ''' loads.
    ''' </summary>
    Public tbProdutores As DataTable = New DataTable()
    Private tbParametros As DataTable = New DataTable()
    Public dsExtrato As DataSet = New DataSet()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization, and only
        ' if the designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
