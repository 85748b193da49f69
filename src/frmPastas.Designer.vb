Partial Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private tbTipoEndosso As DataTable = New DataTable()

    Private tbTipoProposta As DataTable = New DataTable()

    Private tbStatusProposta As DataTable = New DataTable()

    Private tbStatusProspect As DataTable = New DataTable()

    Private tbRamo As DataTable = New DataTable()

    Private tbItensProposta As DataTable = New DataTable()

    Public tbArquivoDeSeguros As DataTable = New DataTable()
    Public tbHistoricoPropostas As DataTable = New DataTable()
End Class
