' Declares the form's shared datasets and state fields, builds its controls on construction, and
' releases designer components on disposal.
Option Explicit On
Imports System.ComponentModel
Imports DevExpress.Charts.Model
Imports Google.Apis.Drive.v3.Data
Imports System.ServiceModel.Configuration
Partial Public Class frmPessoas
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public dsSeguro As New DataSet
    ''' <summary>
    ''' Each name gets its own new DataSet instance.
    ''' </summary>
    Dim dsCompara, dsEnvio As New DataSet
    ''' <summary>
    ''' Upper bound 6 gives seven elements, indexed 0 to 6.
    ''' </summary>
    Dim vet_tabelas((7 - 1)) As String
    Dim tbTrueFalse As New DataTable("tbTrueFalse")
    Dim wl_primeira As Boolean = True
    Dim wn_font As Integer = 11

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skip when finalizing or when no components exist.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
