' Part of a DevExpress form that holds datasets, a true/false table and a font size, builds its
' designer controls on construction, and releases them on disposal.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmViagem
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public dsSeguro As DataSet = New DataSet
    Dim dsCompara As DataSet = New DataSet
    Dim dsEnvio As DataSet = New DataSet
    ''' <summary>
    ''' VB bounds are inclusive, so this array has five slots, indices 0 through 4.
    ''' </summary>
    Dim vet_tabelas(4) As String
    Dim tbTrueFalse As DataTable = New DataTable("tbTrueFalse")
    Dim wn_font As Integer = 11

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container may be null, so it is checked before disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
