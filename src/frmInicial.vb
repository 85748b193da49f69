' Declares the controls of a DevExpress XtraForm: two ribbon pages with their groups, many bar
' buttons and drop-down sub-items, a panel, a split container and a ribbon search editor item,
' plus a few plain fields and a constant. Every control field is Friend WithEvents, so event
' handlers in other parts of this partial class can attach to it with a Handles clause, and
' assigning a new instance to the field moves those handlers to the new object. The
' DesignerGenerated attribute marks the class as maintained by the Windows Forms designer, which
' can overwrite hand edits to these declarations.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ribPrincipal and RibbonPage1 are the two RibbonPage fields, and the groups are separate
    ''' RibbonPageGroup fields; the order of the fields here does not decide which page holds which
    ''' group.
    ''' </summary>
    Friend WithEvents ribPrincipal As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' cmdLogout is a BarButtonItem like the numbered ones, and its click arrives through the
    ''' ItemClick event, which a Handles clause can catch because the field is WithEvents.
    ''' </summary>
    Friend WithEvents cmdLogout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem is a drop-down entry that shows links to other bar items, and the numbers in
    ''' these names do not give the position of an item in any menu.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' panelAgenda is a PanelControl placed on the form as a container, whereas cmdAgenda on the
    ''' next line is a ribbon command item, so the two are separate objects despite the shared word.
    ''' </summary>
    Friend WithEvents panelAgenda As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdAgenda As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem167 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem168 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem169 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem170 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem171 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem28 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem172 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem173 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' ribP01 through ribP15 are fifteen separate BarButtonItem fields, so handling all of them in
    ''' one method needs each one listed in its Handles clause or wired one by one.
    ''' </summary>
    Friend WithEvents ribP01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribP15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribImagemPadrao As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' RepositoryItemRibbonSearchEdit1 comes from the Ribbon.Internal namespace and is a repository
    ''' item, an editor settings template used by a bar edit item, not a visible control on its own.
    ''' </summary>
    Friend WithEvents RepositoryItemRibbonSearchEdit1 As DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit
    ''' <summary>
    ''' splitInicial is a SplitContainerControl, which has two panels separated by a movable
    ''' splitter.
    ''' </summary>
    Friend WithEvents splitInicial As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' cmdSalvarLayoutBarra, cmdSalvarLayoutRibbon and cmdExcluirLayoutRibbon are plain
    ''' BarButtonItem fields; nothing in these declarations saves or removes a layout, which happens
    ''' only through the handlers attached to their clicks.
    ''' </summary>
    Friend WithEvents cmdSalvarLayoutBarra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem29 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvarLayoutRibbon As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirLayoutRibbon As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' In VB.NET the trailing As Integer applies to every name in the list, so all seven wn_codtipo
    ''' fields are Integer; Dim at class level makes them Private, and each holds 0 until assigned.
    ''' </summary>
    Dim wn_codtipo1, wn_codtipo2, wn_codtipo3, wn_codtipo4, wn_codtipo5, wn_codtipo6, wn_codtipo7 As Integer
    ''' <summary>
    ''' Unlike the other non-control fields this one is Public, so code outside the form can read or
    ''' set it; as a Boolean field it starts as False.
    ''' </summary>
    Public wl_entradaADMINISTRATIVA As Boolean

    ''' <summary>
    ''' A Const with no access modifier is Private inside a class, and &amp;H200 is hexadecimal for
    ''' 512, fixed at compile time.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200
End Class
