Option Strict Off
Option Explicit On

Partial Public Class dsFinanceiroSeguro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class estorna_comissaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of estorna_comissaoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addestorna_comissaoRow(ByVal row As estorna_comissaoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addestorna_comissaoRow( _
                    ByVal chkestorna As Boolean,  _
                    ByVal codigo As Integer,  _
                    ByVal cod_cabec As Integer,  _
                    ByVal cod_status As Integer,  _
                    ByVal nparcela As Integer,  _
                    ByVal dtrecebe As Date,  _
                    ByVal vlrecebe As Decimal,  _
                    ByVal automatica As Boolean,  _
                    ByVal qtd_comissao As Integer,  _
                    ByVal premioliquido As Decimal,  _
                    ByVal parcelacalculo As Decimal,  _
                    ByVal comissaotrab As Decimal,  _
                    ByVal obs As String,  _
                    ByVal cod_tipolanca As Integer,  _
                    ByVal impostoretido As Decimal,  _
                    ByVal tipolanca_descricao As String,  _
                    ByVal cod_ramo As Integer,  _
                    ByVal ramos_descricao As String,  _
                    ByVal nome As String,  _
                    ByVal cod_seguradora As Integer,  _
                    ByVal nproposta As String,  _
                    ByVal napolice As String,  _
                    ByVal nendosso As String,  _
                    ByVal descricaoseguro As String,  _
                    ByVal dtiniciovig As Date,  _
                    ByVal dtfinalvig As Date,  _
                    ByVal cod_produto As Integer,  _
                    ByVal tipoproposta_descricao As String,  _
                    ByVal cod_produtor As Integer,  _
                    ByVal cod_grupo As Integer,  _
                    ByVal faturaseguradora As String,  _
                    ByVal datafaturaseguradora As Date,  _
                    ByVal cod_produtorextra As Integer) As estorna_comissaoRow
            Dim rowestorna_comissaoRow As estorna_comissaoRow = CType(Me.NewRow,estorna_comissaoRow)
            Dim columnValuesArray() As Object = New Object() {chkestorna, codigo, cod_cabec, cod_status, nparcela, dtrecebe, vlrecebe, automatica, qtd_comissao, premioliquido, parcelacalculo, comissaotrab, obs, cod_tipolanca, impostoretido, tipolanca_descricao, cod_ramo, ramos_descricao, nome, Nothing, cod_seguradora, nproposta, napolice, nendosso, Nothing, descricaoseguro, dtiniciovig, dtfinalvig, cod_produto, tipoproposta_descricao, cod_produtor, cod_grupo, faturaseguradora, datafaturaseguradora, cod_produtorextra}
            rowestorna_comissaoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowestorna_comissaoRow)
            Return rowestorna_comissaoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As estorna_comissaoDataTable = CType(MyBase.Clone,estorna_comissaoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New estorna_comissaoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnchkestorna = MyBase.Columns("chkestorna")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_cabec = MyBase.Columns("cod_cabec")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columndtrecebe = MyBase.Columns("dtrecebe")
            Me.columnvlrecebe = MyBase.Columns("vlrecebe")
            Me.columnautomatica = MyBase.Columns("automatica")
            Me.columnqtd_comissao = MyBase.Columns("qtd_comissao")
            Me.columnpremioliquido = MyBase.Columns("premioliquido")
            Me.columnparcelacalculo = MyBase.Columns("parcelacalculo")
            Me.columncomissaotrab = MyBase.Columns("comissaotrab")
            Me.columnobs = MyBase.Columns("obs")
            Me.columncod_tipolanca = MyBase.Columns("cod_tipolanca")
            Me.columnimpostoretido = MyBase.Columns("impostoretido")
            Me.columntipolanca_descricao = MyBase.Columns("tipolanca_descricao")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columnramos_descricao = MyBase.Columns("ramos_descricao")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncodcli = MyBase.Columns("codcli")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columnnproposta = MyBase.Columns("nproposta")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columnchave_proposta = MyBase.Columns("chave_proposta")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columncod_produto = MyBase.Columns("cod_produto")
            Me.columntipoproposta_descricao = MyBase.Columns("tipoproposta_descricao")
            Me.columncod_produtor = MyBase.Columns("cod_produtor")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columnfaturaseguradora = MyBase.Columns("faturaseguradora")
            Me.columndatafaturaseguradora = MyBase.Columns("datafaturaseguradora")
            Me.columncod_produtorextra = MyBase.Columns("cod_produtorextra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnchkestorna = New Global.System.Data.DataColumn("chkestorna", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkestorna)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_cabec = New Global.System.Data.DataColumn("cod_cabec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cabec)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columndtrecebe = New Global.System.Data.DataColumn("dtrecebe", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtrecebe)
            Me.columnvlrecebe = New Global.System.Data.DataColumn("vlrecebe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlrecebe)
            Me.columnautomatica = New Global.System.Data.DataColumn("automatica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautomatica)
            Me.columnqtd_comissao = New Global.System.Data.DataColumn("qtd_comissao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_comissao)
            Me.columnpremioliquido = New Global.System.Data.DataColumn("premioliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremioliquido)
            Me.columnparcelacalculo = New Global.System.Data.DataColumn("parcelacalculo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcelacalculo)
            Me.columncomissaotrab = New Global.System.Data.DataColumn("comissaotrab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissaotrab)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columncod_tipolanca = New Global.System.Data.DataColumn("cod_tipolanca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tipolanca)
            Me.columnimpostoretido = New Global.System.Data.DataColumn("impostoretido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimpostoretido)
            Me.columntipolanca_descricao = New Global.System.Data.DataColumn("tipolanca_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipolanca_descricao)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columnramos_descricao = New Global.System.Data.DataColumn("ramos_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnramos_descricao)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columnnproposta = New Global.System.Data.DataColumn("nproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnproposta)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columnnendosso = New Global.System.Data.DataColumn("nendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnendosso)
            Me.columnchave_proposta = New Global.System.Data.DataColumn("chave_proposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave_proposta)
            Me.columndescricaoseguro = New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoseguro)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columncod_produto = New Global.System.Data.DataColumn("cod_produto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produto)
            Me.columntipoproposta_descricao = New Global.System.Data.DataColumn("tipoproposta_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoproposta_descricao)
            Me.columncod_produtor = New Global.System.Data.DataColumn("cod_produtor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produtor)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columnfaturaseguradora = New Global.System.Data.DataColumn("faturaseguradora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaturaseguradora)
            Me.columndatafaturaseguradora = New Global.System.Data.DataColumn("datafaturaseguradora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatafaturaseguradora)
            Me.columncod_produtorextra = New Global.System.Data.DataColumn("cod_produtorextra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produtorextra)
            Me.columnobs.MaxLength = 20
            Me.columntipolanca_descricao.MaxLength = 10
            Me.columnramos_descricao.MaxLength = 20
            Me.columnnome.MaxLength = 60
            Me.columncodcli.AutoIncrement = true
            Me.columncodcli.AutoIncrementSeed = -1
            Me.columncodcli.AutoIncrementStep = -1
            Me.columncodcli.AllowDBNull = false
            Me.columncodcli.ReadOnly = true
            Me.columnnproposta.MaxLength = 30
            Me.columnnapolice.MaxLength = 20
            Me.columnnendosso.MaxLength = 20
            Me.columnchave_proposta.AutoIncrement = true
            Me.columnchave_proposta.AutoIncrementSeed = -1
            Me.columnchave_proposta.AutoIncrementStep = -1
            Me.columnchave_proposta.AllowDBNull = false
            Me.columnchave_proposta.ReadOnly = true
            Me.columndescricaoseguro.MaxLength = 200
            Me.columntipoproposta_descricao.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newestorna_comissaoRow() As estorna_comissaoRow
            Return CType(Me.NewRow,estorna_comissaoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New estorna_comissaoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(estorna_comissaoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.estorna_comissaoRowChangedEvent) Is Nothing) Then
                RaiseEvent estorna_comissaoRowChanged(Me, New estorna_comissaoRowChangeEvent(CType(e.Row,estorna_comissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.estorna_comissaoRowChangingEvent) Is Nothing) Then
                RaiseEvent estorna_comissaoRowChanging(Me, New estorna_comissaoRowChangeEvent(CType(e.Row,estorna_comissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.estorna_comissaoRowDeletedEvent) Is Nothing) Then
                RaiseEvent estorna_comissaoRowDeleted(Me, New estorna_comissaoRowChangeEvent(CType(e.Row,estorna_comissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.estorna_comissaoRowDeletingEvent) Is Nothing) Then
                RaiseEvent estorna_comissaoRowDeleting(Me, New estorna_comissaoRowChangeEvent(CType(e.Row,estorna_comissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeestorna_comissaoRow(ByVal row As estorna_comissaoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsFinanceiroSeguro = New dsFinanceiroSeguro()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "estorna_comissaoDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class extrato_produtorDataTable
        Inherits Global.System.Data.TypedTableBase(Of extrato_produtorRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnhora As Global.System.Data.DataColumn
        
        Private columncod_produtor As Global.System.Data.DataColumn
        
        Private columncod_usuario As Global.System.Data.DataColumn
        
        Private columncod_origem As Global.System.Data.DataColumn
        
        Private columntipodc As Global.System.Data.DataColumn
        
        Private columnvalorc As Global.System.Data.DataColumn
        
        Private columnvalord As Global.System.Data.DataColumn
        
        Private columnsaldo As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columnnome_cliente As Global.System.Data.DataColumn
        
        Private columncod_ramo As Global.System.Data.DataColumn
        
        Private columndescricaoseguro As Global.System.Data.DataColumn
        
        Private columncod_produto As Global.System.Data.DataColumn
        
        Private columncod_seguradora As Global.System.Data.DataColumn
        
        Private columncodcli As Global.System.Data.DataColumn
        
        Private columndescricao_seguradora As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "extrato_produtor"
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
        
    End Class
    
End Class
