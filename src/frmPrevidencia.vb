' Declares the designer-owned fields of a DevExpress XtraForm: panels and group boxes that frame
' text editors (one named for a CPF), a product combo box, a date editor, a rich text box and two
' pairs of buttons, plus two typed datasets and two binding sources. Because the fields are
' declared WithEvents, handlers elsewhere in the partial class can attach to them through Handles
' clauses. The SqlClient import brings SqlConnection and related ADO.NET types into scope for the
' whole class.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrevidencia
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DsCliente As dsCliente
    ''' <summary>
    ''' A BindingSource sits between bound editors and their data, so every control bound to it
    ''' shares one current position and receives change notifications.
    ''' </summary>
    Friend WithEvents AecivilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AsexoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmdProprio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbProdutoItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DsSegurosPrevidencia As dsSegurosPrevidencia
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFonteMenos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFonteMais As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' &amp;H200 is 512, the Win32 CS_NOCLOSE class style; OR-ing it into CreateParams.ClassStyle
    ''' disables the window's close button. With no As clause, the constant's type is inferred as
    ''' Integer from the literal.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200

End Class
