' Declares the designer-maintained part of a DevExpress XtraForm; each control is a Friend
' WithEvents field, so event handlers in the form's other partial declarations can attach to it
' with a Handles clause.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAluguel
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents SimpleButton23 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton25 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents fraEstado As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFonteMenos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFonteMais As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Window class-style bit 0x200; when ORed into CreateParams.ClassStyle, Windows disables the
    ''' title-bar close button.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

End Class
