' Declares the controls and form-level state of a DevExpress print form, in a partial class marked
' DesignerGenerated. The constructor calls InitializeComponent, which creates the radio groups,
' group panels and print dialog declared here, and Dispose releases the components container. The
' data sets and string fields are shared by every method of the class.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPdfViewer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, and only when it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, after the owned components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to these controls' events.
    ''' </summary>
    Friend WithEvents optAcompanhante As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optDetalhes As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optFones As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optEmails As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optEnderecos As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraSalvar As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optSalvarPadrao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraParcelasComissao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optParcelasComissao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog

    ''' <summary>
    ''' Created with each form instance; dsRel uses the typed dsSeguro schema.
    ''' </summary>
    Dim ds As New DataSet
    Dim dsItem As New DataSet
    Dim dsRel As New dsSeguro
    ''' <summary>
    ''' These strings stay Nothing until assigned.
    ''' </summary>
    Dim wc_numeropasta As String
    Dim wc_qtdsinistros As String
    Dim dsInicialFicha As New DataSet
    Dim wc_descricaoseguro As String
    Dim wc_impressoralote As String

    ''' <summary>
    ''' The controls declared above stay Nothing until InitializeComponent returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
