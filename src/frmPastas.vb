' Declares form-level state for the designer-generated DevExpress XtraForm partial class
' frmPastas: two integer fields that start at zero and one private constant.
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports Google.Apis.Drive.v3
Imports System.Diagnostics.Eventing.Reader
Imports System.Runtime.Remoting.Messaging
Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.XtraPdfViewer.Localization
Imports MimeTypeMap
Imports System.Security.Policy
Imports DevExpress.XtraEditors.ButtonPanel
Imports System.Data.SqlTypes
Imports System.Security.AccessControl
Imports SyteLio.dsSeguros


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim wn_opcao_botao As Integer
    ''' <summary>
    ''' Visual Basic sets integer fields to 0, so this reads as zero until something assigns it.
    ''' </summary>
    Dim wn_indicegrid As Integer
    ''' <summary>
    ''' &amp;H200 is hexadecimal for 512, a value with a single bit set.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

End Class
