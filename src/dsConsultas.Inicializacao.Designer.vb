Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePropostasGeral = CType(MyBase.Tables("PropostasGeral"),PropostasGeralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePropostasGeral) Is Nothing) Then
                Me.tablePropostasGeral.InitVars
            End If
        End If
        Me.tableComissoesGeral = CType(MyBase.Tables("ComissoesGeral"),ComissoesGeralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComissoesGeral) Is Nothing) Then
                Me.tableComissoesGeral.InitVars
            End If
        End If
        Me.tableComissoesGrafico = CType(MyBase.Tables("ComissoesGrafico"),ComissoesGraficoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComissoesGrafico) Is Nothing) Then
                Me.tableComissoesGrafico.InitVars
            End If
        End If
        Me.tableProducaoDetalhada = CType(MyBase.Tables("ProducaoDetalhada"),ProducaoDetalhadaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducaoDetalhada) Is Nothing) Then
                Me.tableProducaoDetalhada.InitVars
            End If
        End If
        Me.tableEvolucaoProducao = CType(MyBase.Tables("EvolucaoProducao"),EvolucaoProducaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEvolucaoProducao) Is Nothing) Then
                Me.tableEvolucaoProducao.InitVars
            End If
        End If
        Me.tableativas_ramo = CType(MyBase.Tables("ativas_ramo"),ativas_ramoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableativas_ramo) Is Nothing) Then
                Me.tableativas_ramo.InitVars
            End If
        End If
        Me.tablecomparativo_produtor = CType(MyBase.Tables("comparativo_produtor"),comparativo_produtorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomparativo_produtor) Is Nothing) Then
                Me.tablecomparativo_produtor.InitVars
            End If
        End If
        Me.tableScoreCliente = CType(MyBase.Tables("ScoreCliente"),ScoreClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScoreCliente) Is Nothing) Then
                Me.tableScoreCliente.InitVars
            End If
        End If
        Me.tablecomissao_agruado = CType(MyBase.Tables("comissao_agruado"),comissao_agruadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissao_agruado) Is Nothing) Then
                Me.tablecomissao_agruado.InitVars
            End If
        End If
        Me.tablemelhores_clientes = CType(MyBase.Tables("melhores_clientes"),melhores_clientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemelhores_clientes) Is Nothing) Then
                Me.tablemelhores_clientes.InitVars
            End If
        End If
        Me.tablenegocios_ativos = CType(MyBase.Tables("negocios_ativos"),negocios_ativosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenegocios_ativos) Is Nothing) Then
                Me.tablenegocios_ativos.InitVars
            End If
        End If
        Me.tablegraficosinistrodetalhado = CType(MyBase.Tables("graficosinistrodetalhado"),graficosinistrodetalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegraficosinistrodetalhado) Is Nothing) Then
                Me.tablegraficosinistrodetalhado.InitVars
            End If
        End If
        Me.tablevidasdetalhado = CType(MyBase.Tables("vidasdetalhado"),vidasdetalhadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevidasdetalhado) Is Nothing) Then
                Me.tablevidasdetalhado.InitVars
            End If
        End If
        Me.tablevidasfaixaetaria = CType(MyBase.Tables("vidasfaixaetaria"),vidasfaixaetariaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevidasfaixaetaria) Is Nothing) Then
                Me.tablevidasfaixaetaria.InitVars
            End If
        End If
        Me.tablegvidaramo = CType(MyBase.Tables("gvidaramo"),gvidaramoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegvidaramo) Is Nothing) Then
                Me.tablegvidaramo.InitVars
            End If
        End If
        Me.tablegvidaprodutor = CType(MyBase.Tables("gvidaprodutor"),gvidaprodutorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegvidaprodutor) Is Nothing) Then
                Me.tablegvidaprodutor.InitVars
            End If
        End If
        Me.tablegvidaseguradora = CType(MyBase.Tables("gvidaseguradora"),gvidaseguradoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegvidaseguradora) Is Nothing) Then
                Me.tablegvidaseguradora.InitVars
            End If
        End If
        Me.tablevidasdetalhadocliente = CType(MyBase.Tables("vidasdetalhadocliente"),vidasdetalhadoclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevidasdetalhadocliente) Is Nothing) Then
                Me.tablevidasdetalhadocliente.InitVars
            End If
        End If
        Me.tableEvolucaoProducaoMedia = CType(MyBase.Tables("EvolucaoProducaoMedia"),EvolucaoProducaoMediaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEvolucaoProducaoMedia) Is Nothing) Then
                Me.tableEvolucaoProducaoMedia.InitVars
            End If
        End If
        Me.tableEvolucaoProducaoMedia1 = CType(MyBase.Tables("EvolucaoProducaoMedia1"),EvolucaoProducaoMedia1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEvolucaoProducaoMedia1) Is Nothing) Then
                Me.tableEvolucaoProducaoMedia1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsConsultas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsConsultas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePropostasGeral = New PropostasGeralDataTable()
        MyBase.Tables.Add(Me.tablePropostasGeral)
        Me.tableComissoesGeral = New ComissoesGeralDataTable()
        MyBase.Tables.Add(Me.tableComissoesGeral)
        Me.tableComissoesGrafico = New ComissoesGraficoDataTable()
        MyBase.Tables.Add(Me.tableComissoesGrafico)
        Me.tableProducaoDetalhada = New ProducaoDetalhadaDataTable()
        MyBase.Tables.Add(Me.tableProducaoDetalhada)
        Me.tableEvolucaoProducao = New EvolucaoProducaoDataTable()
        MyBase.Tables.Add(Me.tableEvolucaoProducao)
        Me.tableativas_ramo = New ativas_ramoDataTable()
        MyBase.Tables.Add(Me.tableativas_ramo)
        Me.tablecomparativo_produtor = New comparativo_produtorDataTable()
        MyBase.Tables.Add(Me.tablecomparativo_produtor)
        Me.tableScoreCliente = New ScoreClienteDataTable()
        MyBase.Tables.Add(Me.tableScoreCliente)
        Me.tablecomissao_agruado = New comissao_agruadoDataTable()
        MyBase.Tables.Add(Me.tablecomissao_agruado)
        Me.tablemelhores_clientes = New melhores_clientesDataTable()
        MyBase.Tables.Add(Me.tablemelhores_clientes)
        Me.tablenegocios_ativos = New negocios_ativosDataTable()
        MyBase.Tables.Add(Me.tablenegocios_ativos)
        Me.tablegraficosinistrodetalhado = New graficosinistrodetalhadoDataTable()
        MyBase.Tables.Add(Me.tablegraficosinistrodetalhado)
        Me.tablevidasdetalhado = New vidasdetalhadoDataTable()
        MyBase.Tables.Add(Me.tablevidasdetalhado)
        Me.tablevidasfaixaetaria = New vidasfaixaetariaDataTable()
        MyBase.Tables.Add(Me.tablevidasfaixaetaria)
        Me.tablegvidaramo = New gvidaramoDataTable()
        MyBase.Tables.Add(Me.tablegvidaramo)
        Me.tablegvidaprodutor = New gvidaprodutorDataTable()
        MyBase.Tables.Add(Me.tablegvidaprodutor)
        Me.tablegvidaseguradora = New gvidaseguradoraDataTable()
        MyBase.Tables.Add(Me.tablegvidaseguradora)
        Me.tablevidasdetalhadocliente = New vidasdetalhadoclienteDataTable()
        MyBase.Tables.Add(Me.tablevidasdetalhadocliente)
        Me.tableEvolucaoProducaoMedia = New EvolucaoProducaoMediaDataTable()
        MyBase.Tables.Add(Me.tableEvolucaoProducaoMedia)
        Me.tableEvolucaoProducaoMedia1 = New EvolucaoProducaoMedia1DataTable()
        MyBase.Tables.Add(Me.tableEvolucaoProducaoMedia1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePropostasGeral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComissoesGeral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComissoesGrafico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProducaoDetalhada() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEvolucaoProducao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeativas_ramo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomparativo_produtor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeScoreCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecomissao_agruado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemelhores_clientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenegocios_ativos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegraficosinistrodetalhado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevidasdetalhado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevidasfaixaetaria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegvidaramo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegvidaprodutor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegvidaseguradora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevidasdetalhadocliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEvolucaoProducaoMedia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEvolucaoProducaoMedia1() As Boolean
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
        Dim ds As dsConsultas = New dsConsultas()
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
    Partial Public Class PropostasGeralDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropostasGeralRow)
        
        Private columnqtdsinitros As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columncod_seguradora As Global.System.Data.DataColumn
        
        Private columncod_produto As Global.System.Data.DataColumn
        
        Private columncod_produtor As Global.System.Data.DataColumn
        
        Private columncod_tipoproposta As Global.System.Data.DataColumn
        
        Private columncod_tipoendosso As Global.System.Data.DataColumn
        
        Private columncod_status As Global.System.Data.DataColumn
        
        Private columndescricaoseguro As Global.System.Data.DataColumn
        
        Private columncmp_endosso As Global.System.Data.DataColumn
        
        Private columnrenovar As Global.System.Data.DataColumn
        
        Private columndtcadastro As Global.System.Data.DataColumn
        
        Private columndtemissao As Global.System.Data.DataColumn
        
        Private columndtiniciovig As Global.System.Data.DataColumn
        
        Private columndtfinalvig As Global.System.Data.DataColumn
        
        Private columnnproposta As Global.System.Data.DataColumn
        
        Private columnnapolice As Global.System.Data.DataColumn
        
        Private columnnendosso As Global.System.Data.DataColumn
        
        Private columnemitido As Global.System.Data.DataColumn
        
        Private columncod_ramo As Global.System.Data.DataColumn
        
        Private columncodcli As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columncodpessoa As Global.System.Data.DataColumn
        
        Private columncpf As Global.System.Data.DataColumn
        
        Private columncnpj As Global.System.Data.DataColumn
        
        Private columnnumeropasta As Global.System.Data.DataColumn
        
        Private columntelefones As Global.System.Data.DataColumn
        
        Private columnqtdsinistrosefeito As Global.System.Data.DataColumn
        
        Private columnmotivoinativo As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columncodigocliente As Global.System.Data.DataColumn
        
        Private columncod_intermedio As Global.System.Data.DataColumn
        
        Private columncpfcnpj As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PropostasGeral"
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
        Public ReadOnly Property qtdsinitrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdsinitros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipoproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tipoendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipoendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cmp_endossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmp_endosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property renovarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenovar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtcadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtcadastro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property npropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property emitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemitido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codpessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodpessoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property numeropastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeropasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property telefonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtdsinistrosefeitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdsinistrosefeito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property motivoinativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmotivoinativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigocliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_intermedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_intermedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cpfcnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpfcnpj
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropostasGeralRow
            Get
                Return CType(Me.Rows(index),PropostasGeralRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PropostasGeralRowChanging As PropostasGeralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PropostasGeralRowChanged As PropostasGeralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PropostasGeralRowDeleting As PropostasGeralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PropostasGeralRowDeleted As PropostasGeralRowChangeEventHandler
        
    End Class
    
End Class
