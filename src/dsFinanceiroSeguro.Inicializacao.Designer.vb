Option Strict Off
Option Explicit On

Partial Public Class dsFinanceiroSeguro
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsFinanceiroSeguro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsFinanceiroSeguro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecom_cabec = New com_cabecDataTable()
        MyBase.Tables.Add(Me.tablecom_cabec)
        Me.tablecom_parcelas = New com_parcelasDataTable()
        MyBase.Tables.Add(Me.tablecom_parcelas)
        Me.tablecom_rateio = New com_rateioDataTable()
        MyBase.Tables.Add(Me.tablecom_rateio)
        Me.tablecom_status = New com_statusDataTable()
        MyBase.Tables.Add(Me.tablecom_status)
        Me.tablecom_tipolanca = New com_tipolancaDataTable()
        MyBase.Tables.Add(Me.tablecom_tipolanca)
        Me.tablecom_dc = New com_dcDataTable()
        MyBase.Tables.Add(Me.tablecom_dc)
        Me.tableseg_parcelas = New seg_parcelasDataTable()
        MyBase.Tables.Add(Me.tableseg_parcelas)
        Me.tableseg_formapag = New seg_formapagDataTable()
        MyBase.Tables.Add(Me.tableseg_formapag)
        Me.tablecom_tipoextra = New com_tipoextraDataTable()
        MyBase.Tables.Add(Me.tablecom_tipoextra)
        Me.tablebaixa_comissao = New baixa_comissaoDataTable()
        MyBase.Tables.Add(Me.tablebaixa_comissao)
        Me.tableestorna_comissao = New estorna_comissaoDataTable()
        MyBase.Tables.Add(Me.tableestorna_comissao)
        Me.tableextrato_produtor = New extrato_produtorDataTable()
        MyBase.Tables.Add(Me.tableextrato_produtor)
        Me.tablepagamento_produtor = New pagamento_produtorDataTable()
        MyBase.Tables.Add(Me.tablepagamento_produtor)
        Me.tablecomissoesrecebidasgeral = New comissoesrecebidasgeralDataTable()
        MyBase.Tables.Add(Me.tablecomissoesrecebidasgeral)
        Me.tablerecibocomissao = New recibocomissaoDataTable()
        MyBase.Tables.Add(Me.tablerecibocomissao)
        Me.tablesaldoprodutores = New saldoprodutoresDataTable()
        MyBase.Tables.Add(Me.tablesaldoprodutores)
        Me.relationParcelas = New Global.System.Data.DataRelation("Parcelas", New Global.System.Data.DataColumn() {Me.tablecom_cabec.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablecom_parcelas.cod_cabecColumn}, false)
        Me.Relations.Add(Me.relationParcelas)
        Me.relationRateio = New Global.System.Data.DataRelation("Rateio", New Global.System.Data.DataColumn() {Me.tablecom_parcelas.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablecom_rateio.cod_parcelaColumn}, false)
        Me.Relations.Add(Me.relationRateio)
        Me.relationFK__com_parce__cod_s__546180BB = New Global.System.Data.DataRelation("FK__com_parce__cod_s__546180BB", New Global.System.Data.DataColumn() {Me.tablecom_status.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablecom_parcelas.cod_statusColumn}, false)
        Me.Relations.Add(Me.relationFK__com_parce__cod_s__546180BB)
        Me.relationFK__com_cabec__cod_t__4EA8A765 = New Global.System.Data.DataRelation("FK__com_cabec__cod_t__4EA8A765", New Global.System.Data.DataColumn() {Me.tablecom_tipolanca.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablecom_cabec.cod_tipolancaColumn}, false)
        Me.Relations.Add(Me.relationFK__com_cabec__cod_t__4EA8A765)
        Me.relationFK__com_cabec__cod_d__72E607DB = New Global.System.Data.DataRelation("FK__com_cabec__cod_d__72E607DB", New Global.System.Data.DataColumn() {Me.tablecom_dc.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablecom_cabec.cod_dcColumn}, false)
        Me.Relations.Add(Me.relationFK__com_cabec__cod_d__72E607DB)
        Me.relationFK__seg_parce__cod_s__7F4BDEC0 = New Global.System.Data.DataRelation("FK__seg_parce__cod_s__7F4BDEC0", New Global.System.Data.DataColumn() {Me.tablecom_status.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableseg_parcelas.cod_statusColumn}, false)
        Me.Relations.Add(Me.relationFK__seg_parce__cod_s__7F4BDEC0)
        Me.relationParcelasCliente = New Global.System.Data.DataRelation("ParcelasCliente", New Global.System.Data.DataColumn() {Me.tablecom_cabec.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableseg_parcelas.cod_cabecColumn}, false)
        Me.Relations.Add(Me.relationParcelasCliente)
        Me.relationNVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableseg_formapag.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableseg_parcelas.cod_formapagtoColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF)
        Me.relationNVRI_COMRATEIO_CODCABEC_RE_NVRF = New Global.System.Data.DataRelation("NVRI_COMRATEIO_CODCABEC_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablecom_cabec.codigoColumn}, New Global.System.Data.DataColumn() {Me.tablecom_rateio.cod_cabecColumn}, false)
        Me.Relations.Add(Me.relationNVRI_COMRATEIO_CODCABEC_RE_NVRF)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecom_cabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecom_parcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecom_rateio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecom_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecom_tipolanca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecom_dc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeseg_parcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeseg_formapag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecom_tipoextra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializebaixa_comissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeestorna_comissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeextrato_produtor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepagamento_produtor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomissoesrecebidasgeral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerecibocomissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesaldoprodutores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsFinanceiroSeguro = New dsFinanceiroSeguro()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class com_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of com_cabecRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columncod_proposta As Global.System.Data.DataColumn
        
        Private columncod_tipolanca As Global.System.Data.DataColumn
        
        Private columnqtd_parcelas As Global.System.Data.DataColumn
        
        Private columndtproducao As Global.System.Data.DataColumn
        
        Private columnpremioliquido As Global.System.Data.DataColumn
        
        Private columncustoapolice As Global.System.Data.DataColumn
        
        Private columnadicional As Global.System.Data.DataColumn
        
        Private columniof As Global.System.Data.DataColumn
        
        Private columnimpostoretido As Global.System.Data.DataColumn
        
        Private columnparcelacalculo As Global.System.Data.DataColumn
        
        Private columncomissaotrab As Global.System.Data.DataColumn
        
        Private columncod_dc As Global.System.Data.DataColumn
        
        Private columnqtd_comissao As Global.System.Data.DataColumn
        
        Private columnvalorcomissao As Global.System.Data.DataColumn
        
        Private columncomissaobruta As Global.System.Data.DataColumn
        
        Private columndesconto As Global.System.Data.DataColumn
        
        Private columntipo_data As Global.System.Data.DataColumn
        
        Private columntipo_segunda As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columnparcelamento As Global.System.Data.DataColumn
        
        Private columnlancamentoconfirmado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "com_cabec"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_propostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_proposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tipolancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipolanca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtd_parcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_parcelas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtproducaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtproducao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property premioliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremioliquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property custoapoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustoapolice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property adicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadicional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property impostoretidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpostoretido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcelacalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelacalculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property comissaotrabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissaotrab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_dcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_dc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtd_comissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_comissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valorcomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorcomissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property comissaobrutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissaobruta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tipo_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tipo_segundaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_segunda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcelamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lancamentoconfirmadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlancamentoconfirmado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As com_cabecRow
            Get
                Return CType(Me.Rows(index),com_cabecRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event com_cabecRowChanging As com_cabecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event com_cabecRowChanged As com_cabecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event com_cabecRowDeleting As com_cabecRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event com_cabecRowDeleted As com_cabecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addcom_cabecRow(ByVal row As com_cabecRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
