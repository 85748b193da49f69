' Designer-generated partial of a DevExpress form holding a public DataSet and DataTable, each
' created empty when the form is constructed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPropostasGeral
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Declared separately from dsTabelas and not added to it here.
    ''' </summary>
    Public tbPropostas As New DataTable

    Dim wl_quebra As Boolean
End Class
