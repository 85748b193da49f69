Partial Public Class frmProspeccao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, because the finalizer path must not
        ' touch other managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer


    ''' <summary>
    ''' These start as empty tables, so they are never Nothing before data loads.
    ''' </summary>
    Public tbProspect As New DataTable
    Public tbStatusProspect As New DataTable


    Dim tbProdutores As New DataTable

End Class
