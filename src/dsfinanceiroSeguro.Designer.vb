'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsFinanceiroSeguro"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsFinanceiroSeguro
    Inherits Global.System.Data.DataSet

    Private tablecom_cabec As com_cabecDataTable

    Private tablecom_parcelas As com_parcelasDataTable

    Private tablecom_rateio As com_rateioDataTable

    Private tablecom_status As com_statusDataTable

    Private tablecom_tipolanca As com_tipolancaDataTable

    Private tablecom_dc As com_dcDataTable

    Private tableseg_parcelas As seg_parcelasDataTable

    Private tableseg_formapag As seg_formapagDataTable

    Private tablecom_tipoextra As com_tipoextraDataTable

    Private tablebaixa_comissao As baixa_comissaoDataTable

    Private tableestorna_comissao As estorna_comissaoDataTable

    Private tableextrato_produtor As extrato_produtorDataTable

    Private tablepagamento_produtor As pagamento_produtorDataTable

    Private tablecomissoesrecebidasgeral As comissoesrecebidasgeralDataTable

    Private tablerecibocomissao As recibocomissaoDataTable

    Private tablesaldoprodutores As saldoprodutoresDataTable

    Private relationParcelas As Global.System.Data.DataRelation

    Private relationRateio As Global.System.Data.DataRelation

    Private relationFK__com_parce__cod_s__546180BB As Global.System.Data.DataRelation

    Private relationFK__com_cabec__cod_t__4EA8A765 As Global.System.Data.DataRelation

    Private relationFK__com_cabec__cod_d__72E607DB As Global.System.Data.DataRelation

    Private relationFK__seg_parce__cod_s__7F4BDEC0 As Global.System.Data.DataRelation

    Private relationParcelasCliente As Global.System.Data.DataRelation

    Private relationNVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF As Global.System.Data.DataRelation

    Private relationNVRI_COMRATEIO_CODCABEC_RE_NVRF As Global.System.Data.DataRelation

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
            If (Not (ds.Tables("com_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New com_cabecDataTable(ds.Tables("com_cabec")))
            End If
            If (Not (ds.Tables("com_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New com_parcelasDataTable(ds.Tables("com_parcelas")))
            End If
            If (Not (ds.Tables("com_rateio")) Is Nothing) Then
                MyBase.Tables.Add(New com_rateioDataTable(ds.Tables("com_rateio")))
            End If
            If (Not (ds.Tables("com_status")) Is Nothing) Then
                MyBase.Tables.Add(New com_statusDataTable(ds.Tables("com_status")))
            End If
            If (Not (ds.Tables("com_tipolanca")) Is Nothing) Then
                MyBase.Tables.Add(New com_tipolancaDataTable(ds.Tables("com_tipolanca")))
            End If
            If (Not (ds.Tables("com_dc")) Is Nothing) Then
                MyBase.Tables.Add(New com_dcDataTable(ds.Tables("com_dc")))
            End If
            If (Not (ds.Tables("seg_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New seg_parcelasDataTable(ds.Tables("seg_parcelas")))
            End If
            If (Not (ds.Tables("seg_formapag")) Is Nothing) Then
                MyBase.Tables.Add(New seg_formapagDataTable(ds.Tables("seg_formapag")))
            End If
            If (Not (ds.Tables("com_tipoextra")) Is Nothing) Then
                MyBase.Tables.Add(New com_tipoextraDataTable(ds.Tables("com_tipoextra")))
            End If
            If (Not (ds.Tables("baixa_comissao")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissaoDataTable(ds.Tables("baixa_comissao")))
            End If
            If (Not (ds.Tables("estorna_comissao")) Is Nothing) Then
                MyBase.Tables.Add(New estorna_comissaoDataTable(ds.Tables("estorna_comissao")))
            End If
            If (Not (ds.Tables("extrato_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New extrato_produtorDataTable(ds.Tables("extrato_produtor")))
            End If
            If (Not (ds.Tables("pagamento_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New pagamento_produtorDataTable(ds.Tables("pagamento_produtor")))
            End If
            If (Not (ds.Tables("comissoesrecebidasgeral")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesrecebidasgeralDataTable(ds.Tables("comissoesrecebidasgeral")))
            End If
            If (Not (ds.Tables("recibocomissao")) Is Nothing) Then
                MyBase.Tables.Add(New recibocomissaoDataTable(ds.Tables("recibocomissao")))
            End If
            If (Not (ds.Tables("saldoprodutores")) Is Nothing) Then
                MyBase.Tables.Add(New saldoprodutoresDataTable(ds.Tables("saldoprodutores")))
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
    Public ReadOnly Property com_cabec() As com_cabecDataTable
        Get
            Return Me.tablecom_cabec
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_parcelas() As com_parcelasDataTable
        Get
            Return Me.tablecom_parcelas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_rateio() As com_rateioDataTable
        Get
            Return Me.tablecom_rateio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_status() As com_statusDataTable
        Get
            Return Me.tablecom_status
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_tipolanca() As com_tipolancaDataTable
        Get
            Return Me.tablecom_tipolanca
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_dc() As com_dcDataTable
        Get
            Return Me.tablecom_dc
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_parcelas() As seg_parcelasDataTable
        Get
            Return Me.tableseg_parcelas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_formapag() As seg_formapagDataTable
        Get
            Return Me.tableseg_formapag
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_tipoextra() As com_tipoextraDataTable
        Get
            Return Me.tablecom_tipoextra
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property baixa_comissao() As baixa_comissaoDataTable
        Get
            Return Me.tablebaixa_comissao
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estorna_comissao() As estorna_comissaoDataTable
        Get
            Return Me.tableestorna_comissao
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extrato_produtor() As extrato_produtorDataTable
        Get
            Return Me.tableextrato_produtor
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pagamento_produtor() As pagamento_produtorDataTable
        Get
            Return Me.tablepagamento_produtor
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoesrecebidasgeral() As comissoesrecebidasgeralDataTable
        Get
            Return Me.tablecomissoesrecebidasgeral
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recibocomissao() As recibocomissaoDataTable
        Get
            Return Me.tablerecibocomissao
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property saldoprodutores() As saldoprodutoresDataTable
        Get
            Return Me.tablesaldoprodutores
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
        Dim cln As dsFinanceiroSeguro = CType(MyBase.Clone,dsFinanceiroSeguro)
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
            If (Not (ds.Tables("com_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New com_cabecDataTable(ds.Tables("com_cabec")))
            End If
            If (Not (ds.Tables("com_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New com_parcelasDataTable(ds.Tables("com_parcelas")))
            End If
            If (Not (ds.Tables("com_rateio")) Is Nothing) Then
                MyBase.Tables.Add(New com_rateioDataTable(ds.Tables("com_rateio")))
            End If
            If (Not (ds.Tables("com_status")) Is Nothing) Then
                MyBase.Tables.Add(New com_statusDataTable(ds.Tables("com_status")))
            End If
            If (Not (ds.Tables("com_tipolanca")) Is Nothing) Then
                MyBase.Tables.Add(New com_tipolancaDataTable(ds.Tables("com_tipolanca")))
            End If
            If (Not (ds.Tables("com_dc")) Is Nothing) Then
                MyBase.Tables.Add(New com_dcDataTable(ds.Tables("com_dc")))
            End If
            If (Not (ds.Tables("seg_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New seg_parcelasDataTable(ds.Tables("seg_parcelas")))
            End If
            If (Not (ds.Tables("seg_formapag")) Is Nothing) Then
                MyBase.Tables.Add(New seg_formapagDataTable(ds.Tables("seg_formapag")))
            End If
            If (Not (ds.Tables("com_tipoextra")) Is Nothing) Then
                MyBase.Tables.Add(New com_tipoextraDataTable(ds.Tables("com_tipoextra")))
            End If
            If (Not (ds.Tables("baixa_comissao")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissaoDataTable(ds.Tables("baixa_comissao")))
            End If
            If (Not (ds.Tables("estorna_comissao")) Is Nothing) Then
                MyBase.Tables.Add(New estorna_comissaoDataTable(ds.Tables("estorna_comissao")))
            End If
            If (Not (ds.Tables("extrato_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New extrato_produtorDataTable(ds.Tables("extrato_produtor")))
            End If
            If (Not (ds.Tables("pagamento_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New pagamento_produtorDataTable(ds.Tables("pagamento_produtor")))
            End If
            If (Not (ds.Tables("comissoesrecebidasgeral")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesrecebidasgeralDataTable(ds.Tables("comissoesrecebidasgeral")))
            End If
            If (Not (ds.Tables("recibocomissao")) Is Nothing) Then
                MyBase.Tables.Add(New recibocomissaoDataTable(ds.Tables("recibocomissao")))
            End If
            If (Not (ds.Tables("saldoprodutores")) Is Nothing) Then
                MyBase.Tables.Add(New saldoprodutoresDataTable(ds.Tables("saldoprodutores")))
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecom_cabec = CType(MyBase.Tables("com_cabec"),com_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_cabec) Is Nothing) Then
                Me.tablecom_cabec.InitVars
            End If
        End If
        Me.tablecom_parcelas = CType(MyBase.Tables("com_parcelas"),com_parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_parcelas) Is Nothing) Then
                Me.tablecom_parcelas.InitVars
            End If
        End If
        Me.tablecom_rateio = CType(MyBase.Tables("com_rateio"),com_rateioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_rateio) Is Nothing) Then
                Me.tablecom_rateio.InitVars
            End If
        End If
        Me.tablecom_status = CType(MyBase.Tables("com_status"),com_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_status) Is Nothing) Then
                Me.tablecom_status.InitVars
            End If
        End If
        Me.tablecom_tipolanca = CType(MyBase.Tables("com_tipolanca"),com_tipolancaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_tipolanca) Is Nothing) Then
                Me.tablecom_tipolanca.InitVars
            End If
        End If
        Me.tablecom_dc = CType(MyBase.Tables("com_dc"),com_dcDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_dc) Is Nothing) Then
                Me.tablecom_dc.InitVars
            End If
        End If
        Me.tableseg_parcelas = CType(MyBase.Tables("seg_parcelas"),seg_parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_parcelas) Is Nothing) Then
                Me.tableseg_parcelas.InitVars
            End If
        End If
        Me.tableseg_formapag = CType(MyBase.Tables("seg_formapag"),seg_formapagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_formapag) Is Nothing) Then
                Me.tableseg_formapag.InitVars
            End If
        End If
        Me.tablecom_tipoextra = CType(MyBase.Tables("com_tipoextra"),com_tipoextraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_tipoextra) Is Nothing) Then
                Me.tablecom_tipoextra.InitVars
            End If
        End If
        Me.tablebaixa_comissao = CType(MyBase.Tables("baixa_comissao"),baixa_comissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebaixa_comissao) Is Nothing) Then
                Me.tablebaixa_comissao.InitVars
            End If
        End If
        Me.tableestorna_comissao = CType(MyBase.Tables("estorna_comissao"),estorna_comissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestorna_comissao) Is Nothing) Then
                Me.tableestorna_comissao.InitVars
            End If
        End If
        Me.tableextrato_produtor = CType(MyBase.Tables("extrato_produtor"),extrato_produtorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextrato_produtor) Is Nothing) Then
                Me.tableextrato_produtor.InitVars
            End If
        End If
        Me.tablepagamento_produtor = CType(MyBase.Tables("pagamento_produtor"),pagamento_produtorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepagamento_produtor) Is Nothing) Then
                Me.tablepagamento_produtor.InitVars
            End If
        End If
        Me.tablecomissoesrecebidasgeral = CType(MyBase.Tables("comissoesrecebidasgeral"),comissoesrecebidasgeralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoesrecebidasgeral) Is Nothing) Then
                Me.tablecomissoesrecebidasgeral.InitVars
            End If
        End If
        Me.tablerecibocomissao = CType(MyBase.Tables("recibocomissao"),recibocomissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecibocomissao) Is Nothing) Then
                Me.tablerecibocomissao.InitVars
            End If
        End If
        Me.tablesaldoprodutores = CType(MyBase.Tables("saldoprodutores"),saldoprodutoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesaldoprodutores) Is Nothing) Then
                Me.tablesaldoprodutores.InitVars
            End If
        End If
        Me.relationParcelas = Me.Relations("Parcelas")
        Me.relationRateio = Me.Relations("Rateio")
        Me.relationFK__com_parce__cod_s__546180BB = Me.Relations("FK__com_parce__cod_s__546180BB")
        Me.relationFK__com_cabec__cod_t__4EA8A765 = Me.Relations("FK__com_cabec__cod_t__4EA8A765")
        Me.relationFK__com_cabec__cod_d__72E607DB = Me.Relations("FK__com_cabec__cod_d__72E607DB")
        Me.relationFK__seg_parce__cod_s__7F4BDEC0 = Me.Relations("FK__seg_parce__cod_s__7F4BDEC0")
        Me.relationParcelasCliente = Me.Relations("ParcelasCliente")
        Me.relationNVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF = Me.Relations("NVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF")
        Me.relationNVRI_COMRATEIO_CODCABEC_RE_NVRF = Me.Relations("NVRI_COMRATEIO_CODCABEC_RE_NVRF")
    End Sub

End Class
