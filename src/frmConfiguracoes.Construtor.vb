' Holds the settings form's DataTables, builds its controls in the constructor, and on disposal
' frees the component container before the base form.
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.Drawing.Internal.Fonts.Interop
Imports System.Net.Mail

Partial Public Class frmConfiguracoes
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Dim tbAEstado As New DataTable
    Dim tbParametros As New DataTable("parametros")
    ''' <summary>
    ''' Public, unlike the other tables, so it can be reached from outside the form.
    ''' </summary>
    Public tbParametrosEmail As New DataTable("parametrosemail")
    Dim tbControle As New DataTable
    Dim tbParametrosOpcoes As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are freed only on an explicit Dispose, and only if the container
        ' exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
