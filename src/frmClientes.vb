' Designer-generated half of a DevExpress form, declaring a group panel, a text editor, and public
' data table and row fields that other code can set.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClientes
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit

    Dim wl_primeira As Boolean
    Public stContaLinha As DataRow
    ''' <summary>
    ''' Unassigned here, so it stays Nothing until set.
    ''' </summary>
    Public tbCartao As DataTable
    Public stCartaoLinha As DataRow

End Class
