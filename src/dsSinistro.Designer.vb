'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSinistro"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Private tablesinistros As sinistrosDataTable
    
    Private tablesinistro_natureza As sinistro_naturezaDataTable
    
    Private tablesinistro_status As sinistro_statusDataTable
    
    Private tablesinistro_guincho As sinistro_guinchoDataTable
    
    Private tablesinistro_culpa As sinistro_culpaDataTable
    
    Private tablesinistro_prejuizo As sinistro_prejuizoDataTable
    
    Private tablecoberturas As coberturasDataTable
    
    Private tablesinistro_oficinatipo As sinistro_oficinatipoDataTable
    
    Private tablesinistro_terceiro As sinistro_terceiroDataTable
    
    Private tablesinistro_historico As sinistro_historicoDataTable
    
    Private tablecabec As cabecDataTable
    
    Private tablesinistro_coberturas As sinistro_coberturasDataTable
    
    Private tablesinistro_terceiros As sinistro_terceirosDataTable
    
    Private tablehistorico_segurado As historico_seguradoDataTable
    
    Private tablehistorico_terceiro As historico_terceiroDataTable
    
    Private tableescolhe_terceiro As escolhe_terceiroDataTable
    
    Private relationFK__sinistro___cod_s__3FF073BA As Global.System.Data.DataRelation
    
    Private relationFK__sinistro___cod_t__40E497F3 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("sinistros")) Is Nothing) Then
                MyBase.Tables.Add(New sinistrosDataTable(ds.Tables("sinistros")))
            End If
            If (Not (ds.Tables("sinistro_natureza")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_naturezaDataTable(ds.Tables("sinistro_natureza")))
            End If
            If (Not (ds.Tables("sinistro_status")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_statusDataTable(ds.Tables("sinistro_status")))
            End If
            If (Not (ds.Tables("sinistro_guincho")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_guinchoDataTable(ds.Tables("sinistro_guincho")))
            End If
            If (Not (ds.Tables("sinistro_culpa")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_culpaDataTable(ds.Tables("sinistro_culpa")))
            End If
            If (Not (ds.Tables("sinistro_prejuizo")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_prejuizoDataTable(ds.Tables("sinistro_prejuizo")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("sinistro_oficinatipo")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_oficinatipoDataTable(ds.Tables("sinistro_oficinatipo")))
            End If
            If (Not (ds.Tables("sinistro_terceiro")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceiroDataTable(ds.Tables("sinistro_terceiro")))
            End If
            If (Not (ds.Tables("sinistro_historico")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_historicoDataTable(ds.Tables("sinistro_historico")))
            End If
            If (Not (ds.Tables("cabec")) Is Nothing) Then
                MyBase.Tables.Add(New cabecDataTable(ds.Tables("cabec")))
            End If
            If (Not (ds.Tables("sinistro_coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_coberturasDataTable(ds.Tables("sinistro_coberturas")))
            End If
            If (Not (ds.Tables("sinistro_terceiros")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceirosDataTable(ds.Tables("sinistro_terceiros")))
            End If
            If (Not (ds.Tables("historico_segurado")) Is Nothing) Then
                MyBase.Tables.Add(New historico_seguradoDataTable(ds.Tables("historico_segurado")))
            End If
            If (Not (ds.Tables("historico_terceiro")) Is Nothing) Then
                MyBase.Tables.Add(New historico_terceiroDataTable(ds.Tables("historico_terceiro")))
            End If
            If (Not (ds.Tables("escolhe_terceiro")) Is Nothing) Then
                MyBase.Tables.Add(New escolhe_terceiroDataTable(ds.Tables("escolhe_terceiro")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistros() As sinistrosDataTable
        Get
            Return Me.tablesinistros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_natureza() As sinistro_naturezaDataTable
        Get
            Return Me.tablesinistro_natureza
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_status() As sinistro_statusDataTable
        Get
            Return Me.tablesinistro_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_guincho() As sinistro_guinchoDataTable
        Get
            Return Me.tablesinistro_guincho
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_culpa() As sinistro_culpaDataTable
        Get
            Return Me.tablesinistro_culpa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_prejuizo() As sinistro_prejuizoDataTable
        Get
            Return Me.tablesinistro_prejuizo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property coberturas() As coberturasDataTable
        Get
            Return Me.tablecoberturas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_oficinatipo() As sinistro_oficinatipoDataTable
        Get
            Return Me.tablesinistro_oficinatipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_terceiro() As sinistro_terceiroDataTable
        Get
            Return Me.tablesinistro_terceiro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_historico() As sinistro_historicoDataTable
        Get
            Return Me.tablesinistro_historico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property cabec() As cabecDataTable
        Get
            Return Me.tablecabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_coberturas() As sinistro_coberturasDataTable
        Get
            Return Me.tablesinistro_coberturas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sinistro_terceiros() As sinistro_terceirosDataTable
        Get
            Return Me.tablesinistro_terceiros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property historico_segurado() As historico_seguradoDataTable
        Get
            Return Me.tablehistorico_segurado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property historico_terceiro() As historico_terceiroDataTable
        Get
            Return Me.tablehistorico_terceiro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property escolhe_terceiro() As escolhe_terceiroDataTable
        Get
            Return Me.tableescolhe_terceiro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSinistro = CType(MyBase.Clone, dsSinistro)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("sinistros")) Is Nothing) Then
                MyBase.Tables.Add(New sinistrosDataTable(ds.Tables("sinistros")))
            End If
            If (Not (ds.Tables("sinistro_natureza")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_naturezaDataTable(ds.Tables("sinistro_natureza")))
            End If
            If (Not (ds.Tables("sinistro_status")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_statusDataTable(ds.Tables("sinistro_status")))
            End If
            If (Not (ds.Tables("sinistro_guincho")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_guinchoDataTable(ds.Tables("sinistro_guincho")))
            End If
            If (Not (ds.Tables("sinistro_culpa")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_culpaDataTable(ds.Tables("sinistro_culpa")))
            End If
            If (Not (ds.Tables("sinistro_prejuizo")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_prejuizoDataTable(ds.Tables("sinistro_prejuizo")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("sinistro_oficinatipo")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_oficinatipoDataTable(ds.Tables("sinistro_oficinatipo")))
            End If
            If (Not (ds.Tables("sinistro_terceiro")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceiroDataTable(ds.Tables("sinistro_terceiro")))
            End If
            If (Not (ds.Tables("sinistro_historico")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_historicoDataTable(ds.Tables("sinistro_historico")))
            End If
            If (Not (ds.Tables("cabec")) Is Nothing) Then
                MyBase.Tables.Add(New cabecDataTable(ds.Tables("cabec")))
            End If
            If (Not (ds.Tables("sinistro_coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_coberturasDataTable(ds.Tables("sinistro_coberturas")))
            End If
            If (Not (ds.Tables("sinistro_terceiros")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceirosDataTable(ds.Tables("sinistro_terceiros")))
            End If
            If (Not (ds.Tables("historico_segurado")) Is Nothing) Then
                MyBase.Tables.Add(New historico_seguradoDataTable(ds.Tables("historico_segurado")))
            End If
            If (Not (ds.Tables("historico_terceiro")) Is Nothing) Then
                MyBase.Tables.Add(New historico_terceiroDataTable(ds.Tables("historico_terceiro")))
            End If
            If (Not (ds.Tables("escolhe_terceiro")) Is Nothing) Then
                MyBase.Tables.Add(New escolhe_terceiroDataTable(ds.Tables("escolhe_terceiro")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesinistros = CType(MyBase.Tables("sinistros"), sinistrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistros) Is Nothing) Then
                Me.tablesinistros.InitVars
            End If
        End If
        Me.tablesinistro_natureza = CType(MyBase.Tables("sinistro_natureza"), sinistro_naturezaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_natureza) Is Nothing) Then
                Me.tablesinistro_natureza.InitVars
            End If
        End If
        Me.tablesinistro_status = CType(MyBase.Tables("sinistro_status"), sinistro_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_status) Is Nothing) Then
                Me.tablesinistro_status.InitVars
            End If
        End If
        Me.tablesinistro_guincho = CType(MyBase.Tables("sinistro_guincho"), sinistro_guinchoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_guincho) Is Nothing) Then
                Me.tablesinistro_guincho.InitVars
            End If
        End If
        Me.tablesinistro_culpa = CType(MyBase.Tables("sinistro_culpa"), sinistro_culpaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_culpa) Is Nothing) Then
                Me.tablesinistro_culpa.InitVars
            End If
        End If
        Me.tablesinistro_prejuizo = CType(MyBase.Tables("sinistro_prejuizo"), sinistro_prejuizoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_prejuizo) Is Nothing) Then
                Me.tablesinistro_prejuizo.InitVars
            End If
        End If
        Me.tablecoberturas = CType(MyBase.Tables("coberturas"), coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturas) Is Nothing) Then
                Me.tablecoberturas.InitVars
            End If
        End If
        Me.tablesinistro_oficinatipo = CType(MyBase.Tables("sinistro_oficinatipo"), sinistro_oficinatipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_oficinatipo) Is Nothing) Then
                Me.tablesinistro_oficinatipo.InitVars
            End If
        End If
        Me.tablesinistro_terceiro = CType(MyBase.Tables("sinistro_terceiro"), sinistro_terceiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_terceiro) Is Nothing) Then
                Me.tablesinistro_terceiro.InitVars
            End If
        End If
        Me.tablesinistro_historico = CType(MyBase.Tables("sinistro_historico"), sinistro_historicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_historico) Is Nothing) Then
                Me.tablesinistro_historico.InitVars
            End If
        End If
        Me.tablecabec = CType(MyBase.Tables("cabec"), cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecabec) Is Nothing) Then
                Me.tablecabec.InitVars
            End If
        End If
        Me.tablesinistro_coberturas = CType(MyBase.Tables("sinistro_coberturas"), sinistro_coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_coberturas) Is Nothing) Then
                Me.tablesinistro_coberturas.InitVars
            End If
        End If
        Me.tablesinistro_terceiros = CType(MyBase.Tables("sinistro_terceiros"), sinistro_terceirosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_terceiros) Is Nothing) Then
                Me.tablesinistro_terceiros.InitVars
            End If
        End If
        Me.tablehistorico_segurado = CType(MyBase.Tables("historico_segurado"), historico_seguradoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehistorico_segurado) Is Nothing) Then
                Me.tablehistorico_segurado.InitVars
            End If
        End If
        Me.tablehistorico_terceiro = CType(MyBase.Tables("historico_terceiro"), historico_terceiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehistorico_terceiro) Is Nothing) Then
                Me.tablehistorico_terceiro.InitVars
            End If
        End If
        Me.tableescolhe_terceiro = CType(MyBase.Tables("escolhe_terceiro"), escolhe_terceiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableescolhe_terceiro) Is Nothing) Then
                Me.tableescolhe_terceiro.InitVars
            End If
        End If
        Me.relationFK__sinistro___cod_s__3FF073BA = Me.Relations("FK__sinistro___cod_s__3FF073BA")
        Me.relationFK__sinistro___cod_t__40E497F3 = Me.Relations("FK__sinistro___cod_t__40E497F3")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "dsSinistro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSinistro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesinistros = New sinistrosDataTable()
        MyBase.Tables.Add(Me.tablesinistros)
        Me.tablesinistro_natureza = New sinistro_naturezaDataTable()
        MyBase.Tables.Add(Me.tablesinistro_natureza)
        Me.tablesinistro_status = New sinistro_statusDataTable()
        MyBase.Tables.Add(Me.tablesinistro_status)
        Me.tablesinistro_guincho = New sinistro_guinchoDataTable()
        MyBase.Tables.Add(Me.tablesinistro_guincho)
        Me.tablesinistro_culpa = New sinistro_culpaDataTable()
        MyBase.Tables.Add(Me.tablesinistro_culpa)
        Me.tablesinistro_prejuizo = New sinistro_prejuizoDataTable()
        MyBase.Tables.Add(Me.tablesinistro_prejuizo)
        Me.tablecoberturas = New coberturasDataTable()
        MyBase.Tables.Add(Me.tablecoberturas)
        Me.tablesinistro_oficinatipo = New sinistro_oficinatipoDataTable()
        MyBase.Tables.Add(Me.tablesinistro_oficinatipo)
        Me.tablesinistro_terceiro = New sinistro_terceiroDataTable()
        MyBase.Tables.Add(Me.tablesinistro_terceiro)
        Me.tablesinistro_historico = New sinistro_historicoDataTable()
        MyBase.Tables.Add(Me.tablesinistro_historico)
        Me.tablecabec = New cabecDataTable()
        MyBase.Tables.Add(Me.tablecabec)
        Me.tablesinistro_coberturas = New sinistro_coberturasDataTable()
        MyBase.Tables.Add(Me.tablesinistro_coberturas)
        Me.tablesinistro_terceiros = New sinistro_terceirosDataTable()
        MyBase.Tables.Add(Me.tablesinistro_terceiros)
        Me.tablehistorico_segurado = New historico_seguradoDataTable()
        MyBase.Tables.Add(Me.tablehistorico_segurado)
        Me.tablehistorico_terceiro = New historico_terceiroDataTable()
        MyBase.Tables.Add(Me.tablehistorico_terceiro)
        Me.tableescolhe_terceiro = New escolhe_terceiroDataTable()
        MyBase.Tables.Add(Me.tableescolhe_terceiro)
        Me.relationFK__sinistro___cod_s__3FF073BA = New Global.System.Data.DataRelation("FK__sinistro___cod_s__3FF073BA", New Global.System.Data.DataColumn() {Me.tablesinistro_status.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablesinistro_terceiro.cod_statusColumn}, false)
        Me.Relations.Add(Me.relationFK__sinistro___cod_s__3FF073BA)
        Me.relationFK__sinistro___cod_t__40E497F3 = New Global.System.Data.DataRelation("FK__sinistro___cod_t__40E497F3", New Global.System.Data.DataColumn() {Me.tablesinistro_oficinatipo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablesinistro_terceiro.cod_tipooficinaColumn}, false)
        Me.Relations.Add(Me.relationFK__sinistro___cod_t__40E497F3)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializesinistros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializesinistro_natureza() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializesinistro_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializesinistro_guincho() As Boolean
        Return false
    End Function
    
End Class
