<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAgendaOpcoes
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgendaOpcoes))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navDefinirVisual = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDefinirHorario = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEscolherUsuario = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLiberarUso = New DevExpress.XtraNavBar.NavBarItem()
        Me.navMinhaAgenda = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCarregarPeriodoAgenda = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navMinhaAgenda, Me.navDefinirVisual, Me.navEscolherUsuario, Me.navLiberarUso, Me.navCarregarPeriodoAgenda, Me.navImprimir, Me.navSair, Me.navDefinirHorario})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 191
        Me.NavBarControl1.OptionsNavPane.ShowExpandButton = False
        Me.NavBarControl1.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl1.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl1.Size = New System.Drawing.Size(191, 443)
        Me.NavBarControl1.TabIndex = 6
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Opções"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navDefinirVisual), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDefinirHorario), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEscolherUsuario), New DevExpress.XtraNavBar.NavBarItemLink(Me.navLiberarUso), New DevExpress.XtraNavBar.NavBarItemLink(Me.navMinhaAgenda), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCarregarPeriodoAgenda), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navDefinirVisual
        '
        Me.navDefinirVisual.Appearance.Options.UseTextOptions = True
        Me.navDefinirVisual.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDefinirVisual.Caption = "Definir Visual"
        Me.navDefinirVisual.ImageOptions.SvgImage = CType(resources.GetObject("navDefinirVisual.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDefinirVisual.Name = "navDefinirVisual"
        '
        'navDefinirHorario
        '
        Me.navDefinirHorario.Appearance.Options.UseTextOptions = True
        Me.navDefinirHorario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDefinirHorario.Caption = "Definir Horário"
        Me.navDefinirHorario.ImageOptions.SvgImage = CType(resources.GetObject("navDefinirHorario.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDefinirHorario.Name = "navDefinirHorario"
        '
        'navEscolherUsuario
        '
        Me.navEscolherUsuario.Appearance.Options.UseTextOptions = True
        Me.navEscolherUsuario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEscolherUsuario.Caption = "Escolher Usuário"
        Me.navEscolherUsuario.ImageOptions.SvgImage = CType(resources.GetObject("navEscolherUsuario.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEscolherUsuario.Name = "navEscolherUsuario"
        '
        'navLiberarUso
        '
        Me.navLiberarUso.Appearance.Options.UseTextOptions = True
        Me.navLiberarUso.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navLiberarUso.Caption = "Liberar Uso"
        Me.navLiberarUso.ImageOptions.SvgImage = CType(resources.GetObject("navLiberarUso.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLiberarUso.Name = "navLiberarUso"
        '
        'navMinhaAgenda
        '
        Me.navMinhaAgenda.Appearance.Options.UseTextOptions = True
        Me.navMinhaAgenda.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navMinhaAgenda.Caption = "Minha Agenda"
        Me.navMinhaAgenda.ImageOptions.SvgImage = CType(resources.GetObject("navMinhaAgenda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navMinhaAgenda.Name = "navMinhaAgenda"
        '
        'navCarregarPeriodoAgenda
        '
        Me.navCarregarPeriodoAgenda.Appearance.Options.UseTextOptions = True
        Me.navCarregarPeriodoAgenda.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCarregarPeriodoAgenda.Caption = "Carregar Período"
        Me.navCarregarPeriodoAgenda.ImageOptions.SvgImage = CType(resources.GetObject("navCarregarPeriodoAgenda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCarregarPeriodoAgenda.Name = "navCarregarPeriodoAgenda"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmAgendaOpcoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(191, 443)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAgendaOpcoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opções Agenda"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navDefinirVisual As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navEscolherUsuario As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navLiberarUso As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navMinhaAgenda As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCarregarPeriodoAgenda As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDefinirHorario As DevExpress.XtraNavBar.NavBarItem
End Class
