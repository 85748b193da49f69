'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSeguros"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSeguros
    Inherits Global.System.Data.DataSet
    
    Private tableseg_pasta As seg_pastaDataTable
    
    Private tablearquivo_de_seguros As arquivo_de_segurosDataTable
    
    Private tablea_tipoproposta As a_tipopropostaDataTable
    
    Private tablea_tipoendosso As a_tipoendossoDataTable
    
    Private tablea_statusproposta As a_statuspropostaDataTable
    
    Private tableseg_proposta As seg_propostaDataTable
    
    Private tableseg_itens As seg_itensDataTable
    
    Private tablecoberturas As coberturasDataTable
    
    Private tableseg_itenscobertura As seg_itenscoberturaDataTable
    
    Private tableclausulas As clausulasDataTable
    
    Private tableseg_itensclausula As seg_itensclausulaDataTable
    
    Private tablea_truefalse As a_truefalseDataTable
    
    Private tableseg_grupo As seg_grupoDataTable
    
    Private tabletodositens As todositensDataTable
    
    Private tableseguradora_produto As seguradora_produtoDataTable
    
    Private relationNVRI_SEGITENS_PROPOSTA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_SEGPROPOSTA_PASTA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            If (Not (ds.Tables("seg_pasta")) Is Nothing) Then
                MyBase.Tables.Add(New seg_pastaDataTable(ds.Tables("seg_pasta")))
            End If
            If (Not (ds.Tables("arquivo_de_seguros")) Is Nothing) Then
                MyBase.Tables.Add(New arquivo_de_segurosDataTable(ds.Tables("arquivo_de_seguros")))
            End If
            If (Not (ds.Tables("a_tipoproposta")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipopropostaDataTable(ds.Tables("a_tipoproposta")))
            End If
            If (Not (ds.Tables("a_tipoendosso")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipoendossoDataTable(ds.Tables("a_tipoendosso")))
            End If
            If (Not (ds.Tables("a_statusproposta")) Is Nothing) Then
                MyBase.Tables.Add(New a_statuspropostaDataTable(ds.Tables("a_statusproposta")))
            End If
            If (Not (ds.Tables("seg_proposta")) Is Nothing) Then
                MyBase.Tables.Add(New seg_propostaDataTable(ds.Tables("seg_proposta")))
            End If
            If (Not (ds.Tables("seg_itens")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensDataTable(ds.Tables("seg_itens")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("seg_itenscobertura")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itenscoberturaDataTable(ds.Tables("seg_itenscobertura")))
            End If
            If (Not (ds.Tables("clausulas")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasDataTable(ds.Tables("clausulas")))
            End If
            If (Not (ds.Tables("seg_itensclausula")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensclausulaDataTable(ds.Tables("seg_itensclausula")))
            End If
            If (Not (ds.Tables("a_truefalse")) Is Nothing) Then
                MyBase.Tables.Add(New a_truefalseDataTable(ds.Tables("a_truefalse")))
            End If
            If (Not (ds.Tables("seg_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New seg_grupoDataTable(ds.Tables("seg_grupo")))
            End If
            If (Not (ds.Tables("todositens")) Is Nothing) Then
                MyBase.Tables.Add(New todositensDataTable(ds.Tables("todositens")))
            End If
            If (Not (ds.Tables("seguradora_produto")) Is Nothing) Then
                MyBase.Tables.Add(New seguradora_produtoDataTable(ds.Tables("seguradora_produto")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_pasta() As seg_pastaDataTable
        Get
            Return Me.tableseg_pasta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property arquivo_de_seguros() As arquivo_de_segurosDataTable
        Get
            Return Me.tablearquivo_de_seguros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_tipoproposta() As a_tipopropostaDataTable
        Get
            Return Me.tablea_tipoproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_tipoendosso() As a_tipoendossoDataTable
        Get
            Return Me.tablea_tipoendosso
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_statusproposta() As a_statuspropostaDataTable
        Get
            Return Me.tablea_statusproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_proposta() As seg_propostaDataTable
        Get
            Return Me.tableseg_proposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itens() As seg_itensDataTable
        Get
            Return Me.tableseg_itens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property coberturas() As coberturasDataTable
        Get
            Return Me.tablecoberturas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itenscobertura() As seg_itenscoberturaDataTable
        Get
            Return Me.tableseg_itenscobertura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clausulas() As clausulasDataTable
        Get
            Return Me.tableclausulas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itensclausula() As seg_itensclausulaDataTable
        Get
            Return Me.tableseg_itensclausula
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_truefalse() As a_truefalseDataTable
        Get
            Return Me.tablea_truefalse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_grupo() As seg_grupoDataTable
        Get
            Return Me.tableseg_grupo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property todositens() As todositensDataTable
        Get
            Return Me.tabletodositens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seguradora_produto() As seguradora_produtoDataTable
        Get
            Return Me.tableseguradora_produto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSeguros = CType(MyBase.Clone,dsSeguros)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("seg_pasta")) Is Nothing) Then
                MyBase.Tables.Add(New seg_pastaDataTable(ds.Tables("seg_pasta")))
            End If
            If (Not (ds.Tables("arquivo_de_seguros")) Is Nothing) Then
                MyBase.Tables.Add(New arquivo_de_segurosDataTable(ds.Tables("arquivo_de_seguros")))
            End If
            If (Not (ds.Tables("a_tipoproposta")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipopropostaDataTable(ds.Tables("a_tipoproposta")))
            End If
            If (Not (ds.Tables("a_tipoendosso")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipoendossoDataTable(ds.Tables("a_tipoendosso")))
            End If
            If (Not (ds.Tables("a_statusproposta")) Is Nothing) Then
                MyBase.Tables.Add(New a_statuspropostaDataTable(ds.Tables("a_statusproposta")))
            End If
            If (Not (ds.Tables("seg_proposta")) Is Nothing) Then
                MyBase.Tables.Add(New seg_propostaDataTable(ds.Tables("seg_proposta")))
            End If
            If (Not (ds.Tables("seg_itens")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensDataTable(ds.Tables("seg_itens")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("seg_itenscobertura")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itenscoberturaDataTable(ds.Tables("seg_itenscobertura")))
            End If
            If (Not (ds.Tables("clausulas")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasDataTable(ds.Tables("clausulas")))
            End If
            If (Not (ds.Tables("seg_itensclausula")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensclausulaDataTable(ds.Tables("seg_itensclausula")))
            End If
            If (Not (ds.Tables("a_truefalse")) Is Nothing) Then
                MyBase.Tables.Add(New a_truefalseDataTable(ds.Tables("a_truefalse")))
            End If
            If (Not (ds.Tables("seg_grupo")) Is Nothing) Then
                MyBase.Tables.Add(New seg_grupoDataTable(ds.Tables("seg_grupo")))
            End If
            If (Not (ds.Tables("todositens")) Is Nothing) Then
                MyBase.Tables.Add(New todositensDataTable(ds.Tables("todositens")))
            End If
            If (Not (ds.Tables("seguradora_produto")) Is Nothing) Then
                MyBase.Tables.Add(New seguradora_produtoDataTable(ds.Tables("seguradora_produto")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableseg_pasta = CType(MyBase.Tables("seg_pasta"),seg_pastaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_pasta) Is Nothing) Then
                Me.tableseg_pasta.InitVars
            End If
        End If
        Me.tablearquivo_de_seguros = CType(MyBase.Tables("arquivo_de_seguros"),arquivo_de_segurosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearquivo_de_seguros) Is Nothing) Then
                Me.tablearquivo_de_seguros.InitVars
            End If
        End If
        Me.tablea_tipoproposta = CType(MyBase.Tables("a_tipoproposta"),a_tipopropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_tipoproposta) Is Nothing) Then
                Me.tablea_tipoproposta.InitVars
            End If
        End If
        Me.tablea_tipoendosso = CType(MyBase.Tables("a_tipoendosso"),a_tipoendossoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_tipoendosso) Is Nothing) Then
                Me.tablea_tipoendosso.InitVars
            End If
        End If
        Me.tablea_statusproposta = CType(MyBase.Tables("a_statusproposta"),a_statuspropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_statusproposta) Is Nothing) Then
                Me.tablea_statusproposta.InitVars
            End If
        End If
        Me.tableseg_proposta = CType(MyBase.Tables("seg_proposta"),seg_propostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_proposta) Is Nothing) Then
                Me.tableseg_proposta.InitVars
            End If
        End If
        Me.tableseg_itens = CType(MyBase.Tables("seg_itens"),seg_itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itens) Is Nothing) Then
                Me.tableseg_itens.InitVars
            End If
        End If
        Me.tablecoberturas = CType(MyBase.Tables("coberturas"),coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturas) Is Nothing) Then
                Me.tablecoberturas.InitVars
            End If
        End If
        Me.tableseg_itenscobertura = CType(MyBase.Tables("seg_itenscobertura"),seg_itenscoberturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itenscobertura) Is Nothing) Then
                Me.tableseg_itenscobertura.InitVars
            End If
        End If
        Me.tableclausulas = CType(MyBase.Tables("clausulas"),clausulasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclausulas) Is Nothing) Then
                Me.tableclausulas.InitVars
            End If
        End If
        Me.tableseg_itensclausula = CType(MyBase.Tables("seg_itensclausula"),seg_itensclausulaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itensclausula) Is Nothing) Then
                Me.tableseg_itensclausula.InitVars
            End If
        End If
        Me.tablea_truefalse = CType(MyBase.Tables("a_truefalse"),a_truefalseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_truefalse) Is Nothing) Then
                Me.tablea_truefalse.InitVars
            End If
        End If
        Me.tableseg_grupo = CType(MyBase.Tables("seg_grupo"),seg_grupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_grupo) Is Nothing) Then
                Me.tableseg_grupo.InitVars
            End If
        End If
        Me.tabletodositens = CType(MyBase.Tables("todositens"),todositensDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletodositens) Is Nothing) Then
                Me.tabletodositens.InitVars
            End If
        End If
        Me.tableseguradora_produto = CType(MyBase.Tables("seguradora_produto"),seguradora_produtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseguradora_produto) Is Nothing) Then
                Me.tableseguradora_produto.InitVars
            End If
        End If
        Me.relationNVRI_SEGITENS_PROPOSTA_RE_NVRF = Me.Relations("NVRI_SEGITENS_PROPOSTA_RE_NVRF")
        Me.relationNVRI_SEGPROPOSTA_PASTA_RE_NVRF = Me.Relations("NVRI_SEGPROPOSTA_PASTA_RE_NVRF")
        Me.relationNVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF = Me.Relations("NVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF")
        Me.relationNVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF = Me.Relations("NVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF")
        Me.relationNVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF = Me.Relations("NVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF")
        Me.relationNVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF = Me.Relations("NVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF")
        Me.relationNVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF = Me.Relations("NVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF")
    End Sub
    
End Class
