Partial Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmInicial))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BarSubItem22.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem22.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem22.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem149), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem150), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem151), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem152), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem153), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem154), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem155)})
        Me.BarSubItem22.Name = "BarSubItem22"
        Me.BarSubItem22.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarSubItem22.Tag = "EXIBIR"
        '
        'BarButtonItem149
        '
        Me.BarButtonItem149.Caption = "Configurar Comissão"
        Me.BarButtonItem149.Id = 175
        Me.BarButtonItem149.Name = "BarButtonItem149"
        Me.BarButtonItem149.Tag = "500390"
        '
        'BarButtonItem150
        '
        Me.BarButtonItem150.Caption = "Grades de Comissão"
        Me.BarButtonItem150.Id = 176
        Me.BarButtonItem150.Name = "BarButtonItem150"
        Me.BarButtonItem150.Tag = "500395"
        '
        'BarButtonItem151
        '
        Me.BarButtonItem151.Caption = "Comissão Extra"
        Me.BarButtonItem151.Id = 177
        Me.BarButtonItem151.Name = "BarButtonItem151"
        Me.BarButtonItem151.Tag = "500400"
        '
        'BarButtonItem152
        '
        Me.BarButtonItem152.Caption = "Tipos de Chamado"
        Me.BarButtonItem152.Id = 178
        Me.BarButtonItem152.Name = "BarButtonItem152"
        Me.BarButtonItem152.Tag = "500405"
        '
        'BarButtonItem153
        '
        Me.BarButtonItem153.Caption = "Subtipos de Chamado"
        Me.BarButtonItem153.Id = 179
        Me.BarButtonItem153.Name = "BarButtonItem153"
        Me.BarButtonItem153.Tag = "500410"
        '
        'BarButtonItem154
        '
        Me.BarButtonItem154.Caption = "Tipos de Documento Digital"
        Me.BarButtonItem154.Id = 180
        Me.BarButtonItem154.Name = "BarButtonItem154"
        Me.BarButtonItem154.Tag = "500420"
        '
        'BarButtonItem155
        '
        Me.BarButtonItem155.Caption = "Funções de Funcionários"
        Me.BarButtonItem155.Id = 181
        Me.BarButtonItem155.Name = "BarButtonItem155"
        Me.BarButtonItem155.Tag = "500430"
        '
        'BarButtonItem134
        '
        Me.BarButtonItem134.Caption = "BarButtonItem134"
        Me.BarButtonItem134.Id = 159
        Me.BarButtonItem134.Name = "BarButtonItem134"
        '
        'BarButtonItem145
        '
        Me.BarButtonItem145.Caption = "Cadastro de Questionários"
        Me.BarButtonItem145.Id = 170
        Me.BarButtonItem145.Name = "BarButtonItem145"
        '
        'BarButtonItem146
        '
        Me.BarButtonItem146.Caption = "Perguntas e Respostas"
        Me.BarButtonItem146.Id = 171
        Me.BarButtonItem146.Name = "BarButtonItem146"
        '
        'BarSubItem24
        '
        Me.BarSubItem24.Caption = "Perfil do Segurado"
        Me.BarSubItem24.Id = 172
        Me.BarSubItem24.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem24.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem24.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem147), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem148)})
        Me.BarSubItem24.Name = "BarSubItem24"
        Me.BarSubItem24.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarSubItem24.Tag = "EXIBIR"
        '
        'BarButtonItem147
        '
        Me.BarButtonItem147.Caption = "Cadastro de Questionários"
        Me.BarButtonItem147.Id = 173
        Me.BarButtonItem147.Name = "BarButtonItem147"
        Me.BarButtonItem147.Tag = "500370"
        '
        'BarButtonItem148
        '
        Me.BarButtonItem148.Caption = "Perguntas e Respostas"
        Me.BarButtonItem148.Id = 174
        Me.BarButtonItem148.Name = "BarButtonItem148"
        Me.BarButtonItem148.Tag = "500380"
        '
        'BarButtonItem156
        '
        Me.BarButtonItem156.Caption = "Configurações Gerais"
        Me.BarButtonItem156.Id = 182
        Me.BarButtonItem156.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem156.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem156.Name = "BarButtonItem156"
        Me.BarButtonItem156.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem156.Tag = "600100"
        '
        'BarSubItem25
        '
        Me.BarSubItem25.Caption = "Outras Opções"
        Me.BarSubItem25.Id = 183
        Me.BarSubItem25.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem25.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem25.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem162), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem163), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem164), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem165)})
        Me.BarSubItem25.Name = "BarSubItem25"
        Me.BarSubItem25.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarSubItem25.Tag = "EXIBIR"
        '
        'BarButtonItem162
        '
        Me.BarButtonItem162.Caption = "Atualizar Digital"
        Me.BarButtonItem162.Id = 191
        Me.BarButtonItem162.Name = "BarButtonItem162"
        Me.BarButtonItem162.Tag = "600110"
        '
        'BarButtonItem163
        '
        Me.BarButtonItem163.Caption = "Pastas Digitais"
        Me.BarButtonItem163.Id = 192
        Me.BarButtonItem163.Name = "BarButtonItem163"
        Me.BarButtonItem163.Tag = "600120"
        '
        'BarButtonItem164
        '
        Me.BarButtonItem164.Caption = "Configurar Cores"
        Me.BarButtonItem164.Id = 193
        Me.BarButtonItem164.Name = "BarButtonItem164"
        Me.BarButtonItem164.Tag = "600125"
        '
        'BarButtonItem165
        '
        Me.BarButtonItem165.Caption = "Exclusão Arquivo Digital"
        Me.BarButtonItem165.Id = 194
        Me.BarButtonItem165.Name = "BarButtonItem165"
        Me.BarButtonItem165.Tag = "600127"
        '
        'BarButtonItem157
        '
        Me.BarButtonItem157.Caption = "Cadastro de Usuários"
        Me.BarButtonItem157.Id = 184
        Me.BarButtonItem157.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem157.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem157.Name = "BarButtonItem157"
        Me.BarButtonItem157.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem157.Tag = "600130"
        '
        'BarButtonItem158
        '
        Me.BarButtonItem158.Caption = "Controle de Acesso"
        Me.BarButtonItem158.Id = 185
        Me.BarButtonItem158.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem158.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem158.Name = "BarButtonItem158"
        Me.BarButtonItem158.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem158.Tag = "600140"
        '
        'BarSubItem26
        '
        Me.BarSubItem26.Caption = "Outras Opções"
        Me.BarSubItem26.Id = 186
        Me.BarSubItem26.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem26.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem26.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem166), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem167)})
        Me.BarSubItem26.Name = "BarSubItem26"
        Me.BarSubItem26.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarSubItem26.Tag = "EXIBIR"
        '
        'BarButtonItem166
        '
        Me.BarButtonItem166.Caption = "Computadores Liberados"
        Me.BarButtonItem166.Id = 195
        Me.BarButtonItem166.Name = "BarButtonItem166"
        Me.BarButtonItem166.Tag = "600150"
        '
        'BarButtonItem167
        '
        Me.BarButtonItem167.Caption = "Backup do Banco de Dados"
        Me.BarButtonItem167.Id = 196
        Me.BarButtonItem167.Name = "BarButtonItem167"
        Me.BarButtonItem167.Tag = "600160"
        '
        'BarButtonItem159
        '
        Me.BarButtonItem159.Caption = "Suporte Remoto"
        Me.BarButtonItem159.Id = 187
        Me.BarButtonItem159.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem159.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem159.Name = "BarButtonItem159"
        Me.BarButtonItem159.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem159.Tag = "600170"
        '
        'BarButtonItem160
        '
        Me.BarButtonItem160.Caption = "Chat  Online"
        Me.BarButtonItem160.Id = 188
        Me.BarButtonItem160.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem160.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem160.Name = "BarButtonItem160"
        Me.BarButtonItem160.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem160.Tag = "600195"
        '
        'BarSubItem27
        '
        Me.BarSubItem27.Caption = "Outras Opções"
        Me.BarSubItem27.Id = 189
        Me.BarSubItem27.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem27.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem27.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem168), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem169), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem170), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem171)})
        Me.BarSubItem27.Name = "BarSubItem27"
        Me.BarSubItem27.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarSubItem27.Tag = "EXIBIR"
        '
        'BarButtonItem168
        '
        Me.BarButtonItem168.Caption = "Atualizar SyteLio"
        Me.BarButtonItem168.Id = 197
        Me.BarButtonItem168.Name = "BarButtonItem168"
        Me.BarButtonItem168.Tag = "600180"
        '
        'BarButtonItem169
        '
        Me.BarButtonItem169.Caption = "Site do SyteLio"
        Me.BarButtonItem169.Id = 198
        Me.BarButtonItem169.Name = "BarButtonItem169"
        Me.BarButtonItem169.Tag = "600190"
        '
        'BarButtonItem170
        '
        Me.BarButtonItem170.Caption = "Área de Manutenção"
        Me.BarButtonItem170.Id = 199
        Me.BarButtonItem170.Name = "BarButtonItem170"
        Me.BarButtonItem170.Tag = "600200"
        '
        'BarButtonItem171
        '
        Me.BarButtonItem171.Caption = "Migrar SegFlex"
        Me.BarButtonItem171.Id = 200
        Me.BarButtonItem171.Name = "BarButtonItem171"
        Me.BarButtonItem171.Tag = "600210"
        '
        'BarButtonItem161
        '
        Me.BarButtonItem161.Caption = "Menu  Personalizado"
        Me.BarButtonItem161.Id = 190
        Me.BarButtonItem161.Name = "BarButtonItem161"
        Me.BarButtonItem161.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem161.Tag = "600145"
        '
        'BarSubItem28
        '
        Me.BarSubItem28.Caption = "Menu  Personalizado"
        Me.BarSubItem28.Id = 201
        Me.BarSubItem28.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem28.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem28.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem172), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem173)})
        Me.BarSubItem28.Name = "BarSubItem28"
        Me.BarSubItem28.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarSubItem28.Tag = "EXIBIR"
        '
        'BarButtonItem172
        '
        Me.BarButtonItem172.Caption = "Gerenciar Menu"
        Me.BarButtonItem172.Id = 202
        Me.BarButtonItem172.Name = "BarButtonItem172"
        Me.BarButtonItem172.Tag = "600145"
        '
        'BarButtonItem173
        '
        Me.BarButtonItem173.Caption = "Atribuir a Usuário"
        Me.BarButtonItem173.Id = 203
        Me.BarButtonItem173.Name = "BarButtonItem173"
        Me.BarButtonItem173.Tag = "600146"
        '
        'ribP01
        '
        Me.ribP01.Caption = "ribP01"
        Me.ribP01.Id = 204
        Me.ribP01.Name = "ribP01"
        Me.ribP01.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP02
        '
        Me.ribP02.Caption = "ribP02"
        Me.ribP02.Id = 205
        Me.ribP02.Name = "ribP02"
        Me.ribP02.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP03
        '
        Me.ribP03.Caption = "ribP03"
        Me.ribP03.Id = 206
        Me.ribP03.Name = "ribP03"
        Me.ribP03.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP04
        '
        Me.ribP04.Caption = "ribP04"
        Me.ribP04.Id = 207
        Me.ribP04.Name = "ribP04"
        Me.ribP04.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP05
        '
        Me.ribP05.Caption = "ribP05"
        Me.ribP05.Id = 208
        Me.ribP05.Name = "ribP05"
        Me.ribP05.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP06
        '
        Me.ribP06.Caption = "ribP06"
        Me.ribP06.Id = 209
        Me.ribP06.Name = "ribP06"
        Me.ribP06.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP07
        '
        Me.ribP07.Caption = "ribP07"
        Me.ribP07.Id = 210
        Me.ribP07.Name = "ribP07"
        Me.ribP07.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP08
        '
        Me.ribP08.Caption = "ribP08"
        Me.ribP08.Id = 211
        Me.ribP08.Name = "ribP08"
        Me.ribP08.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP09
        '
        Me.ribP09.Caption = "ribP09"
        Me.ribP09.Id = 212
        Me.ribP09.Name = "ribP09"
        Me.ribP09.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP10
        '
        Me.ribP10.Caption = "ribP10"
        Me.ribP10.Id = 213
        Me.ribP10.Name = "ribP10"
        Me.ribP10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP11
        '
        Me.ribP11.Caption = "ribP11"
        Me.ribP11.Id = 214
        Me.ribP11.Name = "ribP11"
        Me.ribP11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP12
        '
        Me.ribP12.Caption = "ribP12"
        Me.ribP12.Id = 215
        Me.ribP12.Name = "ribP12"
        Me.ribP12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP13
        '
        Me.ribP13.Caption = "ribP13"
        Me.ribP13.Id = 216
        Me.ribP13.Name = "ribP13"
        Me.ribP13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP14
        '
        Me.ribP14.Caption = "ribP14"
        Me.ribP14.Id = 217
        Me.ribP14.Name = "ribP14"
        Me.ribP14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribP15
        '
        Me.ribP15.Caption = "ribP15"
        Me.ribP15.Id = 218
        Me.ribP15.Name = "ribP15"
        Me.ribP15.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribImagemPadrao
        '
        Me.ribImagemPadrao.Caption = "imagempadrao"
        Me.ribImagemPadrao.Id = 219
        Me.ribImagemPadrao.ImageOptions.SvgImage = CType(resources.GetObject("ribImagemPadrao.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribImagemPadrao.Name = "ribImagemPadrao"
        Me.ribImagemPadrao.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.ribImagemPadrao.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'cmdSalvarLayoutBarra
        '
        Me.cmdSalvarLayoutBarra.Caption = "Salvar Layout"
        Me.cmdSalvarLayoutBarra.Id = 220
        Me.cmdSalvarLayoutBarra.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayoutBarra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayoutBarra.Name = "cmdSalvarLayoutBarra"
        '
        'BarSubItem29
        '
        Me.BarSubItem29.Caption = "Barra Acesso Rápido"
        Me.BarSubItem29.Id = 221
        Me.BarSubItem29.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem29.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem29.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvarLayoutRibbon), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirLayoutRibbon)})
        Me.BarSubItem29.Name = "BarSubItem29"
        Me.BarSubItem29.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarSubItem29.Tag = "EXIBIR"
        '
        'cmdSalvarLayoutRibbon
        '
        Me.cmdSalvarLayoutRibbon.Caption = "Salvar Layout"
        Me.cmdSalvarLayoutRibbon.Id = 222
        Me.cmdSalvarLayoutRibbon.Name = "cmdSalvarLayoutRibbon"
        Me.cmdSalvarLayoutRibbon.Tag = "EXIBIR"
        '
        'cmdExcluirLayoutRibbon
        '
        Me.cmdExcluirLayoutRibbon.Caption = "Excluir Layout"
        Me.cmdExcluirLayoutRibbon.Id = 223
        Me.cmdExcluirLayoutRibbon.Name = "cmdExcluirLayoutRibbon"
        Me.cmdExcluirLayoutRibbon.Tag = "EXIBIR"
        '
        'ribPersonalizado
        '
        Me.ribPersonalizado.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribPersonalizado.Appearance.Options.UseFont = True
        Me.ribPersonalizado.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribPersonalizado.AppearanceHovered.Options.UseFont = True
        Me.ribPersonalizado.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribPersonalizado.AppearanceSelected.Options.UseFont = True
        Me.ribPersonalizado.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.ribPersonalizado.Name = "ribPersonalizado"
        Me.ribPersonalizado.Text = "Personalizado"
        Me.ribPersonalizado.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP01)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP02)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP03)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP04)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP05)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP06)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP07)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP08)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP09)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP10)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP11)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP12)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP13)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP14)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribP15)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ribImagemPadrao)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'ribPrincipal
        '
        Me.ribPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribPrincipal.Appearance.Options.UseFont = True
        Me.ribPrincipal.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribPrincipal.AppearanceHovered.Options.UseFont = True
        Me.ribPrincipal.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribPrincipal.AppearanceSelected.Options.UseFont = True
        Me.ribPrincipal.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.ribPrincipal.Name = "ribPrincipal"
        Me.ribPrincipal.Text = "Principal"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem5)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Cliente Selecionado"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarSubItem6)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Outras Opções"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage1.Appearance.Options.UseFont = True
        Me.RibbonPage1.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage1.AppearanceHovered.Options.UseFont = True
        Me.RibbonPage1.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage1.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Financeiro"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem33)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarSubItem7)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem35)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Comissões"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarSubItem8)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarSubItem9)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Conta à Pagar"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarSubItem10)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage2.Appearance.Options.UseFont = True
        Me.RibbonPage2.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage2.AppearanceHovered.Options.UseFont = True
        Me.RibbonPage2.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage2.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup9})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Comunicação"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem64)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarSubItem11)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarSubItem12)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "E-mail"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem71)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarSubItem13)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Impressão"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem76)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarSubItem14)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Envelopes e Etiquetas"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage3.Appearance.Options.UseFont = True
        Me.RibbonPage3.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage3.AppearanceHovered.Options.UseFont = True
        Me.RibbonPage3.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage3.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup11, Me.RibbonPageGroup12})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Consultas"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem81)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem82)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem83)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarSubItem15)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Seguros"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem84)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem85)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem86)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem87)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem88)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarSubItem16)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Comissão"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem89)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem90)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem91)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarSubItem17)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Produção"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage4.Appearance.Options.UseFont = True
        Me.RibbonPage4.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage4.AppearanceHovered.Options.UseFont = True
        Me.RibbonPage4.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage4.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup13})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Cadastros"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarSubItem18)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarSubItem19)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarSubItem20)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarSubItem21)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarSubItem24)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarSubItem22)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage5.Appearance.Options.UseFont = True
        Me.RibbonPage5.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage5.AppearanceHovered.Options.UseFont = True
        Me.RibbonPage5.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage5.AppearanceSelected.Options.UseFont = True
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.RibbonPageGroup16})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Manutenção"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem156)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarSubItem25)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Configurações"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem157)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem158)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItem28)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItem26)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItem29)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Segurança e Login"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem159)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem160)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarSubItem27)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "Suporte e Atualização"
        '
        'panelAgenda
        '
        Me.panelAgenda.Controls.Add(Me.SchedulerControl1)
        Me.panelAgenda.Controls.Add(Me.DateNavigator1)
        Me.panelAgenda.Controls.Add(Me.PanelControl5)
        Me.panelAgenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelAgenda.Location = New System.Drawing.Point(0, 0)
        Me.panelAgenda.Name = "panelAgenda"
        Me.panelAgenda.Size = New System.Drawing.Size(491, 415)
        Me.panelAgenda.TabIndex = 4
        Me.panelAgenda.Visible = False
        '
        'BarSubItem23
        '
        Me.BarSubItem23.Caption = "Cadastros Cliente"
        Me.BarSubItem23.Id = 127
        Me.BarSubItem23.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem23.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem23.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem108), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem109), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem110), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem111), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem112), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem113), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem114), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem115), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem116), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem117), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem118), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem119), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem120)})
        Me.BarSubItem23.Name = "BarSubItem23"
        Me.BarSubItem23.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RepositoryItemRibbonSearchEdit1
        '
        Me.RepositoryItemRibbonSearchEdit1.AllowFocused = False
        Me.RepositoryItemRibbonSearchEdit1.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions1.SvgImage = CType(resources.GetObject("EditorButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemRibbonSearchEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemRibbonSearchEdit1.Name = "RepositoryItemRibbonSearchEdit1"
        Me.RepositoryItemRibbonSearchEdit1.NullText = "Search"
        '
        'splitInicial
        '
        Me.splitInicial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.splitInicial.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.splitInicial.Appearance.Options.UseBackColor = True
        Me.splitInicial.Location = New System.Drawing.Point(12, 190)
        Me.splitInicial.Name = "splitInicial"
        '
        'splitInicial.Panel1
        '
        Me.splitInicial.Panel1.Controls.Add(Me.panelClientes)
        Me.splitInicial.Panel1.Text = "Panel1"
        '
        'splitInicial.Panel2
        '
        Me.splitInicial.Panel2.Controls.Add(Me.panelAgenda)
        Me.splitInicial.Panel2.Text = "Panel2"
        Me.splitInicial.Size = New System.Drawing.Size(974, 415)
        Me.splitInicial.SplitterPosition = 471
        Me.splitInicial.TabIndex = 5
        Me.splitInicial.Visible = False
        '
        'frmInicial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Tile
        Me.BackgroundImageStore = My.Resources.Resources.iStock_896359564
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.splitInicial)
        Me.Controls.Add(Me.ribGeral)
        Me.Controls.Add(Me.PanelControl10)
        Me.IconOptions.Icon = CType(resources.GetObject("frmInicial.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmInicial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SegFlex NET"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtipoclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AstatusclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppointmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAgenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.panelClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelClientes.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraBuscaCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBuscaCliente.ResumeLayout(False)
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTipoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipoCliente.ResumeLayout(False)
        CType(Me.CheckedComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.panelLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelLogo.ResumeLayout(False)
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.parametrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribGeral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelAgenda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelAgenda.ResumeLayout(False)
        CType(Me.RepositoryItemRibbonSearchEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitInicial.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitInicial.Panel1.ResumeLayout(False)
        CType(Me.splitInicial.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitInicial.Panel2.ResumeLayout(False)
        CType(Me.splitInicial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitInicial.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
