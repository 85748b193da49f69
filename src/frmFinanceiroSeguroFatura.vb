' Designer half of a DevExpress form class. It declares the form's editors, group boxes, typed
' data sets and binding sources as WithEvents fields, so handlers elsewhere in the class can use
' Handles clauses. The constructor builds them through InitializeComponent, and Dispose releases
' the components container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFinanceiroSeguroFatura
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Until InitializeComponent runs, every one of these control fields is Nothing.
    ''' </summary>
    Friend WithEvents dtPrevista As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtProducao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calParcelaCalculo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calTrabalhada As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DsFinanceiroSeguro As dsFinanceiroSeguro
    Friend WithEvents SegformapagBindingSource As BindingSource
    Friend WithEvents DsApoio As dsApoio
    Friend WithEvents AbancoBindingSource As BindingSource
    Friend WithEvents DsCliente As dsCliente
    Friend WithEvents ApessoaBindingSource As BindingSource
    Friend WithEvents AbandeiracartaoBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents ProdutoresBindingSource As BindingSource
    Friend WithEvents ComparcelasBindingSource As BindingSource
    Friend WithEvents ComrateioBindingSource As BindingSource
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraReplicar As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinReplicar As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents optAutomatica As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calIOF As DevExpress.XtraEditors.CalcEdit

    ''' <summary>
    ''' A Boolean field starts as False when the form is created.
    ''' </summary>
    Private wl_primeira As Boolean
    ''' <summary>
    ''' It is public, so a caller can set or read it directly. As a Single it holds only about seven
    ''' significant digits, so large or finely divided amounts are rounded.
    ''' </summary>
    Public wn_valcomissao As Single

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose, not from the finalizer, and is
        ' skipped when no components were added.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form and its child controls are still released
        ' when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
