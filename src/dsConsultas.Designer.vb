<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsConsultas"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet
    
    Private tablePropostasGeral As PropostasGeralDataTable
    
    Private tableComissoesGeral As ComissoesGeralDataTable
    
    Private tableComissoesGrafico As ComissoesGraficoDataTable
    
    Private tableProducaoDetalhada As ProducaoDetalhadaDataTable
    
    Private tableEvolucaoProducao As EvolucaoProducaoDataTable
    
    Private tableativas_ramo As ativas_ramoDataTable
    
    Private tablecomparativo_produtor As comparativo_produtorDataTable
    
    Private tableScoreCliente As ScoreClienteDataTable
    
    Private tablecomissao_agruado As comissao_agruadoDataTable
    
    Private tablemelhores_clientes As melhores_clientesDataTable
    
    Private tablenegocios_ativos As negocios_ativosDataTable
    
    Private tablegraficosinistrodetalhado As graficosinistrodetalhadoDataTable
    
    Private tablevidasdetalhado As vidasdetalhadoDataTable
    
    Private tablevidasfaixaetaria As vidasfaixaetariaDataTable
    
    Private tablegvidaramo As gvidaramoDataTable
    
    Private tablegvidaprodutor As gvidaprodutorDataTable
    
    Private tablegvidaseguradora As gvidaseguradoraDataTable
    
    Private tablevidasdetalhadocliente As vidasdetalhadoclienteDataTable
    
    Private tableEvolucaoProducaoMedia As EvolucaoProducaoMediaDataTable
    
    Private tableEvolucaoProducaoMedia1 As EvolucaoProducaoMedia1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PropostasGeral")) Is Nothing) Then
                MyBase.Tables.Add(New PropostasGeralDataTable(ds.Tables("PropostasGeral")))
            End If
            If (Not (ds.Tables("ComissoesGeral")) Is Nothing) Then
                MyBase.Tables.Add(New ComissoesGeralDataTable(ds.Tables("ComissoesGeral")))
            End If
            If (Not (ds.Tables("ComissoesGrafico")) Is Nothing) Then
                MyBase.Tables.Add(New ComissoesGraficoDataTable(ds.Tables("ComissoesGrafico")))
            End If
            If (Not (ds.Tables("ProducaoDetalhada")) Is Nothing) Then
                MyBase.Tables.Add(New ProducaoDetalhadaDataTable(ds.Tables("ProducaoDetalhada")))
            End If
            If (Not (ds.Tables("EvolucaoProducao")) Is Nothing) Then
                MyBase.Tables.Add(New EvolucaoProducaoDataTable(ds.Tables("EvolucaoProducao")))
            End If
            If (Not (ds.Tables("ativas_ramo")) Is Nothing) Then
                MyBase.Tables.Add(New ativas_ramoDataTable(ds.Tables("ativas_ramo")))
            End If
            If (Not (ds.Tables("comparativo_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New comparativo_produtorDataTable(ds.Tables("comparativo_produtor")))
            End If
            If (Not (ds.Tables("ScoreCliente")) Is Nothing) Then
                MyBase.Tables.Add(New ScoreClienteDataTable(ds.Tables("ScoreCliente")))
            End If
            If (Not (ds.Tables("comissao_agruado")) Is Nothing) Then
                MyBase.Tables.Add(New comissao_agruadoDataTable(ds.Tables("comissao_agruado")))
            End If
            If (Not (ds.Tables("melhores_clientes")) Is Nothing) Then
                MyBase.Tables.Add(New melhores_clientesDataTable(ds.Tables("melhores_clientes")))
            End If
            If (Not (ds.Tables("negocios_ativos")) Is Nothing) Then
                MyBase.Tables.Add(New negocios_ativosDataTable(ds.Tables("negocios_ativos")))
            End If
            If (Not (ds.Tables("graficosinistrodetalhado")) Is Nothing) Then
                MyBase.Tables.Add(New graficosinistrodetalhadoDataTable(ds.Tables("graficosinistrodetalhado")))
            End If
            If (Not (ds.Tables("vidasdetalhado")) Is Nothing) Then
                MyBase.Tables.Add(New vidasdetalhadoDataTable(ds.Tables("vidasdetalhado")))
            End If
            If (Not (ds.Tables("vidasfaixaetaria")) Is Nothing) Then
                MyBase.Tables.Add(New vidasfaixaetariaDataTable(ds.Tables("vidasfaixaetaria")))
            End If
            If (Not (ds.Tables("gvidaramo")) Is Nothing) Then
                MyBase.Tables.Add(New gvidaramoDataTable(ds.Tables("gvidaramo")))
            End If
            If (Not (ds.Tables("gvidaprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New gvidaprodutorDataTable(ds.Tables("gvidaprodutor")))
            End If
            If (Not (ds.Tables("gvidaseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New gvidaseguradoraDataTable(ds.Tables("gvidaseguradora")))
            End If
            If (Not (ds.Tables("vidasdetalhadocliente")) Is Nothing) Then
                MyBase.Tables.Add(New vidasdetalhadoclienteDataTable(ds.Tables("vidasdetalhadocliente")))
            End If
            If (Not (ds.Tables("EvolucaoProducaoMedia")) Is Nothing) Then
                MyBase.Tables.Add(New EvolucaoProducaoMediaDataTable(ds.Tables("EvolucaoProducaoMedia")))
            End If
            If (Not (ds.Tables("EvolucaoProducaoMedia1")) Is Nothing) Then
                MyBase.Tables.Add(New EvolucaoProducaoMedia1DataTable(ds.Tables("EvolucaoProducaoMedia1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PropostasGeral() As PropostasGeralDataTable
        Get
            Return Me.tablePropostasGeral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComissoesGeral() As ComissoesGeralDataTable
        Get
            Return Me.tableComissoesGeral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComissoesGrafico() As ComissoesGraficoDataTable
        Get
            Return Me.tableComissoesGrafico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProducaoDetalhada() As ProducaoDetalhadaDataTable
        Get
            Return Me.tableProducaoDetalhada
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EvolucaoProducao() As EvolucaoProducaoDataTable
        Get
            Return Me.tableEvolucaoProducao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ativas_ramo() As ativas_ramoDataTable
        Get
            Return Me.tableativas_ramo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comparativo_produtor() As comparativo_produtorDataTable
        Get
            Return Me.tablecomparativo_produtor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScoreCliente() As ScoreClienteDataTable
        Get
            Return Me.tableScoreCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissao_agruado() As comissao_agruadoDataTable
        Get
            Return Me.tablecomissao_agruado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property melhores_clientes() As melhores_clientesDataTable
        Get
            Return Me.tablemelhores_clientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property negocios_ativos() As negocios_ativosDataTable
        Get
            Return Me.tablenegocios_ativos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property graficosinistrodetalhado() As graficosinistrodetalhadoDataTable
        Get
            Return Me.tablegraficosinistrodetalhado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vidasdetalhado() As vidasdetalhadoDataTable
        Get
            Return Me.tablevidasdetalhado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vidasfaixaetaria() As vidasfaixaetariaDataTable
        Get
            Return Me.tablevidasfaixaetaria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gvidaramo() As gvidaramoDataTable
        Get
            Return Me.tablegvidaramo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gvidaprodutor() As gvidaprodutorDataTable
        Get
            Return Me.tablegvidaprodutor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gvidaseguradora() As gvidaseguradoraDataTable
        Get
            Return Me.tablegvidaseguradora
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vidasdetalhadocliente() As vidasdetalhadoclienteDataTable
        Get
            Return Me.tablevidasdetalhadocliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EvolucaoProducaoMedia() As EvolucaoProducaoMediaDataTable
        Get
            Return Me.tableEvolucaoProducaoMedia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EvolucaoProducaoMedia1() As EvolucaoProducaoMedia1DataTable
        Get
            Return Me.tableEvolucaoProducaoMedia1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsConsultas = CType(MyBase.Clone,dsConsultas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PropostasGeral")) Is Nothing) Then
                MyBase.Tables.Add(New PropostasGeralDataTable(ds.Tables("PropostasGeral")))
            End If
            If (Not (ds.Tables("ComissoesGeral")) Is Nothing) Then
                MyBase.Tables.Add(New ComissoesGeralDataTable(ds.Tables("ComissoesGeral")))
            End If
            If (Not (ds.Tables("ComissoesGrafico")) Is Nothing) Then
                MyBase.Tables.Add(New ComissoesGraficoDataTable(ds.Tables("ComissoesGrafico")))
            End If
            If (Not (ds.Tables("ProducaoDetalhada")) Is Nothing) Then
                MyBase.Tables.Add(New ProducaoDetalhadaDataTable(ds.Tables("ProducaoDetalhada")))
            End If
            If (Not (ds.Tables("EvolucaoProducao")) Is Nothing) Then
                MyBase.Tables.Add(New EvolucaoProducaoDataTable(ds.Tables("EvolucaoProducao")))
            End If
            If (Not (ds.Tables("ativas_ramo")) Is Nothing) Then
                MyBase.Tables.Add(New ativas_ramoDataTable(ds.Tables("ativas_ramo")))
            End If
            If (Not (ds.Tables("comparativo_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New comparativo_produtorDataTable(ds.Tables("comparativo_produtor")))
            End If
            If (Not (ds.Tables("ScoreCliente")) Is Nothing) Then
                MyBase.Tables.Add(New ScoreClienteDataTable(ds.Tables("ScoreCliente")))
            End If
            If (Not (ds.Tables("comissao_agruado")) Is Nothing) Then
                MyBase.Tables.Add(New comissao_agruadoDataTable(ds.Tables("comissao_agruado")))
            End If
            If (Not (ds.Tables("melhores_clientes")) Is Nothing) Then
                MyBase.Tables.Add(New melhores_clientesDataTable(ds.Tables("melhores_clientes")))
            End If
            If (Not (ds.Tables("negocios_ativos")) Is Nothing) Then
                MyBase.Tables.Add(New negocios_ativosDataTable(ds.Tables("negocios_ativos")))
            End If
            If (Not (ds.Tables("graficosinistrodetalhado")) Is Nothing) Then
                MyBase.Tables.Add(New graficosinistrodetalhadoDataTable(ds.Tables("graficosinistrodetalhado")))
            End If
            If (Not (ds.Tables("vidasdetalhado")) Is Nothing) Then
                MyBase.Tables.Add(New vidasdetalhadoDataTable(ds.Tables("vidasdetalhado")))
            End If
            If (Not (ds.Tables("vidasfaixaetaria")) Is Nothing) Then
                MyBase.Tables.Add(New vidasfaixaetariaDataTable(ds.Tables("vidasfaixaetaria")))
            End If
            If (Not (ds.Tables("gvidaramo")) Is Nothing) Then
                MyBase.Tables.Add(New gvidaramoDataTable(ds.Tables("gvidaramo")))
            End If
            If (Not (ds.Tables("gvidaprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New gvidaprodutorDataTable(ds.Tables("gvidaprodutor")))
            End If
            If (Not (ds.Tables("gvidaseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New gvidaseguradoraDataTable(ds.Tables("gvidaseguradora")))
            End If
            If (Not (ds.Tables("vidasdetalhadocliente")) Is Nothing) Then
                MyBase.Tables.Add(New vidasdetalhadoclienteDataTable(ds.Tables("vidasdetalhadocliente")))
            End If
            If (Not (ds.Tables("EvolucaoProducaoMedia")) Is Nothing) Then
                MyBase.Tables.Add(New EvolucaoProducaoMediaDataTable(ds.Tables("EvolucaoProducaoMedia")))
            End If
            If (Not (ds.Tables("EvolucaoProducaoMedia1")) Is Nothing) Then
                MyBase.Tables.Add(New EvolucaoProducaoMedia1DataTable(ds.Tables("EvolucaoProducaoMedia1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
