Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCliente"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCliente
    Inherits Global.System.Data.DataSet
    
    Private tableclientes As clientesDataTable
    
    Private tablea_tipodoc As a_tipodocDataTable
    
    Private tablea_pessoa As a_pessoaDataTable
    
    Private tablea_statuscliente As a_statusclienteDataTable
    
    Private tablea_tipocliente As a_tipoclienteDataTable
    
    Private tablea_profissao As a_profissaoDataTable
    
    Private tablea_ecivil As a_ecivilDataTable
    
    Private tablea_renda As a_rendaDataTable
    
    Private tablea_sexo As a_sexoDataTable
    
    Private tablea_atividade As a_atividadeDataTable
    
    Private tableclientes_enderecos As clientes_enderecosDataTable
    
    Private tableclientes_fones As clientes_fonesDataTable
    
    Private tableclientes_internet As clientes_internetDataTable
    
    Private tableclientes_contas As clientes_contasDataTable
    
    Private tableclientes_cartoes As clientes_cartoesDataTable
    
    Private tablea_tiporelacao As a_tiporelacaoDataTable
    
    Private tablerelacionamentos As relacionamentosDataTable
    
    Private tableclientes_resumo As clientes_resumoDataTable
    
    Private tablevinculos_cliente As vinculos_clienteDataTable
    
    Private tableclientes_intermedio As clientes_intermedioDataTable
    
    Private tableopcoes_busca As opcoes_buscaDataTable
    
    Private relationNVRI_CLIENTESENDERECO_CLIENTE_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTESFONE_CLIENTE_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTESINTERNET_CLIENTE_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTESCONTAS_CLIENTE_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTESCARTOES_CLIENTE_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_ATIVIDADE_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_ECIVIL_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_PESSOA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_PROFISSAO_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_RENDA_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_SEXO_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_STATUS_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_TIPO_RE_NVRF As Global.System.Data.DataRelation
    
    Private relationNVRI_CLIENTE_TIPODOC_RE_NVRF As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("a_tipodoc")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipodocDataTable(ds.Tables("a_tipodoc")))
            End If
            If (Not (ds.Tables("a_pessoa")) Is Nothing) Then
                MyBase.Tables.Add(New a_pessoaDataTable(ds.Tables("a_pessoa")))
            End If
            If (Not (ds.Tables("a_statuscliente")) Is Nothing) Then
                MyBase.Tables.Add(New a_statusclienteDataTable(ds.Tables("a_statuscliente")))
            End If
            If (Not (ds.Tables("a_tipocliente")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipoclienteDataTable(ds.Tables("a_tipocliente")))
            End If
            If (Not (ds.Tables("a_profissao")) Is Nothing) Then
                MyBase.Tables.Add(New a_profissaoDataTable(ds.Tables("a_profissao")))
            End If
            If (Not (ds.Tables("a_ecivil")) Is Nothing) Then
                MyBase.Tables.Add(New a_ecivilDataTable(ds.Tables("a_ecivil")))
            End If
            If (Not (ds.Tables("a_renda")) Is Nothing) Then
                MyBase.Tables.Add(New a_rendaDataTable(ds.Tables("a_renda")))
            End If
            If (Not (ds.Tables("a_sexo")) Is Nothing) Then
                MyBase.Tables.Add(New a_sexoDataTable(ds.Tables("a_sexo")))
            End If
            If (Not (ds.Tables("a_atividade")) Is Nothing) Then
                MyBase.Tables.Add(New a_atividadeDataTable(ds.Tables("a_atividade")))
            End If
            If (Not (ds.Tables("clientes_enderecos")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_enderecosDataTable(ds.Tables("clientes_enderecos")))
            End If
            If (Not (ds.Tables("clientes_fones")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_fonesDataTable(ds.Tables("clientes_fones")))
            End If
            If (Not (ds.Tables("clientes_internet")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_internetDataTable(ds.Tables("clientes_internet")))
            End If
            If (Not (ds.Tables("clientes_contas")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_contasDataTable(ds.Tables("clientes_contas")))
            End If
            If (Not (ds.Tables("clientes_cartoes")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_cartoesDataTable(ds.Tables("clientes_cartoes")))
            End If
            If (Not (ds.Tables("a_tiporelacao")) Is Nothing) Then
                MyBase.Tables.Add(New a_tiporelacaoDataTable(ds.Tables("a_tiporelacao")))
            End If
            If (Not (ds.Tables("relacionamentos")) Is Nothing) Then
                MyBase.Tables.Add(New relacionamentosDataTable(ds.Tables("relacionamentos")))
            End If
            If (Not (ds.Tables("clientes_resumo")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_resumoDataTable(ds.Tables("clientes_resumo")))
            End If
            If (Not (ds.Tables("vinculos_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New vinculos_clienteDataTable(ds.Tables("vinculos_cliente")))
            End If
            If (Not (ds.Tables("clientes_intermedio")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_intermedioDataTable(ds.Tables("clientes_intermedio")))
            End If
            If (Not (ds.Tables("opcoes_busca")) Is Nothing) Then
                MyBase.Tables.Add(New opcoes_buscaDataTable(ds.Tables("opcoes_busca")))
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
    Public ReadOnly Property clientes() As clientesDataTable
        Get
            Return Me.tableclientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_tipodoc() As a_tipodocDataTable
        Get
            Return Me.tablea_tipodoc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_pessoa() As a_pessoaDataTable
        Get
            Return Me.tablea_pessoa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_statuscliente() As a_statusclienteDataTable
        Get
            Return Me.tablea_statuscliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_tipocliente() As a_tipoclienteDataTable
        Get
            Return Me.tablea_tipocliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_profissao() As a_profissaoDataTable
        Get
            Return Me.tablea_profissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_ecivil() As a_ecivilDataTable
        Get
            Return Me.tablea_ecivil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_renda() As a_rendaDataTable
        Get
            Return Me.tablea_renda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_sexo() As a_sexoDataTable
        Get
            Return Me.tablea_sexo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_atividade() As a_atividadeDataTable
        Get
            Return Me.tablea_atividade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_enderecos() As clientes_enderecosDataTable
        Get
            Return Me.tableclientes_enderecos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_fones() As clientes_fonesDataTable
        Get
            Return Me.tableclientes_fones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_internet() As clientes_internetDataTable
        Get
            Return Me.tableclientes_internet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_contas() As clientes_contasDataTable
        Get
            Return Me.tableclientes_contas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_cartoes() As clientes_cartoesDataTable
        Get
            Return Me.tableclientes_cartoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property a_tiporelacao() As a_tiporelacaoDataTable
        Get
            Return Me.tablea_tiporelacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relacionamentos() As relacionamentosDataTable
        Get
            Return Me.tablerelacionamentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_resumo() As clientes_resumoDataTable
        Get
            Return Me.tableclientes_resumo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vinculos_cliente() As vinculos_clienteDataTable
        Get
            Return Me.tablevinculos_cliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_intermedio() As clientes_intermedioDataTable
        Get
            Return Me.tableclientes_intermedio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property opcoes_busca() As opcoes_buscaDataTable
        Get
            Return Me.tableopcoes_busca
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
        Dim cln As dsCliente = CType(MyBase.Clone,dsCliente)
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
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("a_tipodoc")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipodocDataTable(ds.Tables("a_tipodoc")))
            End If
            If (Not (ds.Tables("a_pessoa")) Is Nothing) Then
                MyBase.Tables.Add(New a_pessoaDataTable(ds.Tables("a_pessoa")))
            End If
            If (Not (ds.Tables("a_statuscliente")) Is Nothing) Then
                MyBase.Tables.Add(New a_statusclienteDataTable(ds.Tables("a_statuscliente")))
            End If
            If (Not (ds.Tables("a_tipocliente")) Is Nothing) Then
                MyBase.Tables.Add(New a_tipoclienteDataTable(ds.Tables("a_tipocliente")))
            End If
            If (Not (ds.Tables("a_profissao")) Is Nothing) Then
                MyBase.Tables.Add(New a_profissaoDataTable(ds.Tables("a_profissao")))
            End If
            If (Not (ds.Tables("a_ecivil")) Is Nothing) Then
                MyBase.Tables.Add(New a_ecivilDataTable(ds.Tables("a_ecivil")))
            End If
            If (Not (ds.Tables("a_renda")) Is Nothing) Then
                MyBase.Tables.Add(New a_rendaDataTable(ds.Tables("a_renda")))
            End If
            If (Not (ds.Tables("a_sexo")) Is Nothing) Then
                MyBase.Tables.Add(New a_sexoDataTable(ds.Tables("a_sexo")))
            End If
            If (Not (ds.Tables("a_atividade")) Is Nothing) Then
                MyBase.Tables.Add(New a_atividadeDataTable(ds.Tables("a_atividade")))
            End If
            If (Not (ds.Tables("clientes_enderecos")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_enderecosDataTable(ds.Tables("clientes_enderecos")))
            End If
            If (Not (ds.Tables("clientes_fones")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_fonesDataTable(ds.Tables("clientes_fones")))
            End If
            If (Not (ds.Tables("clientes_internet")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_internetDataTable(ds.Tables("clientes_internet")))
            End If
            If (Not (ds.Tables("clientes_contas")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_contasDataTable(ds.Tables("clientes_contas")))
            End If
            If (Not (ds.Tables("clientes_cartoes")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_cartoesDataTable(ds.Tables("clientes_cartoes")))
            End If
            If (Not (ds.Tables("a_tiporelacao")) Is Nothing) Then
                MyBase.Tables.Add(New a_tiporelacaoDataTable(ds.Tables("a_tiporelacao")))
            End If
            If (Not (ds.Tables("relacionamentos")) Is Nothing) Then
                MyBase.Tables.Add(New relacionamentosDataTable(ds.Tables("relacionamentos")))
            End If
            If (Not (ds.Tables("clientes_resumo")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_resumoDataTable(ds.Tables("clientes_resumo")))
            End If
            If (Not (ds.Tables("vinculos_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New vinculos_clienteDataTable(ds.Tables("vinculos_cliente")))
            End If
            If (Not (ds.Tables("clientes_intermedio")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_intermedioDataTable(ds.Tables("clientes_intermedio")))
            End If
            If (Not (ds.Tables("opcoes_busca")) Is Nothing) Then
                MyBase.Tables.Add(New opcoes_buscaDataTable(ds.Tables("opcoes_busca")))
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
