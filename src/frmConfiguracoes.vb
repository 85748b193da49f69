' Declares, as fields of a DevExpress XtraForm, the labels, panels, scrollable container and radio
' group that the designer-generated form lays out.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfiguracoes
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events with Handles clauses,
    ''' and Friend makes the fields reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents lblAvisoChamado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl30 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblIT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblAlteraProdutor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblAtualizaCabecChamado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl33 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl34 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblVigenciaAdm As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The RadioGroup reports the chosen item through its edit value or selected index.
    ''' </summary>
    Friend WithEvents optVigenciaAdm As DevExpress.XtraEditors.RadioGroup

End Class
