' Holds a form's data sets, a seven-slot string array and a named table, and builds and disposes
' its designer components.
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraReports.Design.LinkedImages
Imports System.ServiceModel

Partial Public Class frmAuto
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public dsSeguro As New DataSet
    Dim dsCompara As New DataSet
    Dim dsEnvio As New DataSet
    ''' <summary>
    ''' With an upper bound of 6, the array has seven slots, indexes 0 to 6.
    ''' </summary>
    Dim vet_tabelas(6) As String
    Dim tbTrueFalse As New DataTable("tbTrueFalse")
    Dim wn_font As Integer = 11

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit dispose when the container exists; the base
        ' dispose below runs either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
