Option Strict Off
Option Explicit On

Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet

    Partial Public Class PropostasGeralDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropostasGeralRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddPropostasGeralRow(ByVal row As PropostasGeralRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddPropostasGeralRow(ByVal qtdsinitros As Integer, ByVal cod_seguradora As Integer, ByVal cod_produto As Integer, ByVal cod_produtor As Integer, ByVal cod_tipoproposta As Integer, ByVal cod_tipoendosso As Integer, ByVal cod_status As Integer, ByVal descricaoseguro As String, ByVal cmp_endosso As String, ByVal renovar As Boolean, ByVal dtcadastro As Date, ByVal dtemissao As Date, ByVal dtiniciovig As Date, ByVal dtfinalvig As Date, ByVal nproposta As String, ByVal napolice As String, ByVal nendosso As String, ByVal emitido As Boolean, ByVal cod_ramo As Integer, ByVal nome As String, ByVal codpessoa As Integer, ByVal cpf As String, ByVal cnpj As String, ByVal numeropasta As String, ByVal telefones As String, ByVal qtdsinistrosefeito As Integer, ByVal motivoinativo As String, ByVal email As String, ByVal codigocliente As String, ByVal cod_intermedio As Integer, ByVal cpfcnpj As String) As PropostasGeralRow
            Dim rowPropostasGeralRow As PropostasGeralRow = CType(Me.NewRow, PropostasGeralRow)
            Dim columnValuesArray() As Object = New Object() {qtdsinitros, Nothing, cod_seguradora, cod_produto, cod_produtor, cod_tipoproposta, cod_tipoendosso, cod_status, descricaoseguro, cmp_endosso, renovar, dtcadastro, dtemissao, dtiniciovig, dtfinalvig, nproposta, napolice, nendosso, emitido, cod_ramo, Nothing, nome, codpessoa, cpf, cnpj, numeropasta, telefones, qtdsinistrosefeito, motivoinativo, email, codigocliente, cod_intermedio, cpfcnpj}
            rowPropostasGeralRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPropostasGeralRow)
            Return rowPropostasGeralRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropostasGeralDataTable = CType(MyBase.Clone, PropostasGeralDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropostasGeralDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnqtdsinitros = MyBase.Columns("qtdsinitros")
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columncod_produto = MyBase.Columns("cod_produto")
            Me.columncod_produtor = MyBase.Columns("cod_produtor")
            Me.columncod_tipoproposta = MyBase.Columns("cod_tipoproposta")
            Me.columncod_tipoendosso = MyBase.Columns("cod_tipoendosso")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columncmp_endosso = MyBase.Columns("cmp_endosso")
            Me.columnrenovar = MyBase.Columns("renovar")
            Me.columndtcadastro = MyBase.Columns("dtcadastro")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columnnproposta = MyBase.Columns("nproposta")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columnemitido = MyBase.Columns("emitido")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columncodcli = MyBase.Columns("codcli")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncodpessoa = MyBase.Columns("codpessoa")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columnnumeropasta = MyBase.Columns("numeropasta")
            Me.columntelefones = MyBase.Columns("telefones")
            Me.columnqtdsinistrosefeito = MyBase.Columns("qtdsinistrosefeito")
            Me.columnmotivoinativo = MyBase.Columns("motivoinativo")
            Me.columnemail = MyBase.Columns("email")
            Me.columncodigocliente = MyBase.Columns("codigocliente")
            Me.columncod_intermedio = MyBase.Columns("cod_intermedio")
            Me.columncpfcnpj = MyBase.Columns("cpfcnpj")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnqtdsinitros = New Global.System.Data.DataColumn("qtdsinitros", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdsinitros)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveproposta)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columncod_produto = New Global.System.Data.DataColumn("cod_produto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produto)
            Me.columncod_produtor = New Global.System.Data.DataColumn("cod_produtor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produtor)
            Me.columncod_tipoproposta = New Global.System.Data.DataColumn("cod_tipoproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tipoproposta)
            Me.columncod_tipoendosso = New Global.System.Data.DataColumn("cod_tipoendosso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tipoendosso)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columndescricaoseguro = New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoseguro)
            Me.columncmp_endosso = New Global.System.Data.DataColumn("cmp_endosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmp_endosso)
            Me.columnrenovar = New Global.System.Data.DataColumn("renovar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrenovar)
            Me.columndtcadastro = New Global.System.Data.DataColumn("dtcadastro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtcadastro)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columnnproposta = New Global.System.Data.DataColumn("nproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnproposta)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columnnendosso = New Global.System.Data.DataColumn("nendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnendosso)
            Me.columnemitido = New Global.System.Data.DataColumn("emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemitido)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncodpessoa = New Global.System.Data.DataColumn("codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpessoa)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columnnumeropasta = New Global.System.Data.DataColumn("numeropasta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeropasta)
            Me.columntelefones = New Global.System.Data.DataColumn("telefones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefones)
            Me.columnqtdsinistrosefeito = New Global.System.Data.DataColumn("qtdsinistrosefeito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdsinistrosefeito)
            Me.columnmotivoinativo = New Global.System.Data.DataColumn("motivoinativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivoinativo)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columncodigocliente = New Global.System.Data.DataColumn("codigocliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigocliente)
            Me.columncod_intermedio = New Global.System.Data.DataColumn("cod_intermedio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_intermedio)
            Me.columncpfcnpj = New Global.System.Data.DataColumn("cpfcnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpfcnpj)
            Me.columnqtdsinitros.ReadOnly = True
            Me.columnchaveproposta.AutoIncrement = True
            Me.columnchaveproposta.AutoIncrementSeed = -1
            Me.columnchaveproposta.AutoIncrementStep = -1
            Me.columnchaveproposta.AllowDBNull = False
            Me.columnchaveproposta.ReadOnly = True
            Me.columndescricaoseguro.MaxLength = 200
            Me.columncmp_endosso.MaxLength = 30
            Me.columnnproposta.MaxLength = 30
            Me.columnnapolice.MaxLength = 20
            Me.columnnendosso.MaxLength = 20
            Me.columncodcli.AutoIncrement = True
            Me.columncodcli.AutoIncrementSeed = -1
            Me.columncodcli.AutoIncrementStep = -1
            Me.columncodcli.AllowDBNull = False
            Me.columncodcli.ReadOnly = True
            Me.columnnome.MaxLength = 60
            Me.columncpf.MaxLength = 14
            Me.columncnpj.MaxLength = 18
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewPropostasGeralRow() As PropostasGeralRow
            Return CType(Me.NewRow, PropostasGeralRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PropostasGeralRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PropostasGeralRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PropostasGeralRowChangedEvent) Is Nothing) Then
                RaiseEvent PropostasGeralRowChanged(Me, New PropostasGeralRowChangeEvent(CType(e.Row, PropostasGeralRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PropostasGeralRowChangingEvent) Is Nothing) Then
                RaiseEvent PropostasGeralRowChanging(Me, New PropostasGeralRowChangeEvent(CType(e.Row, PropostasGeralRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PropostasGeralRowDeletedEvent) Is Nothing) Then
                RaiseEvent PropostasGeralRowDeleted(Me, New PropostasGeralRowChangeEvent(CType(e.Row, PropostasGeralRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PropostasGeralRowDeletingEvent) Is Nothing) Then
                RaiseEvent PropostasGeralRowDeleting(Me, New PropostasGeralRowChangeEvent(CType(e.Row, PropostasGeralRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemovePropostasGeralRow(ByVal row As PropostasGeralRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsConsultas = New dsConsultas()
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
            attribute2.FixedValue = "PropostasGeralDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class ComissoesGeralDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComissoesGeralRow)

        Private columndtprevista As Global.System.Data.DataColumn

        Private columnvlprevisto As Global.System.Data.DataColumn

        Private columndtrecebe As Global.System.Data.DataColumn

        Private columnvlrecebe As Global.System.Data.DataColumn

        Private columnnparcela As Global.System.Data.DataColumn

        Private columncod_status As Global.System.Data.DataColumn

        Private columnqtd_parcelas As Global.System.Data.DataColumn

        Private columnqtd_comissao As Global.System.Data.DataColumn

        Private columncomissaotrab As Global.System.Data.DataColumn

        Private columnpremioliquido As Global.System.Data.DataColumn

        Private columnparcelacalculo As Global.System.Data.DataColumn

        Private columncod_tipolanca As Global.System.Data.DataColumn

        Private columnvalorcomissao As Global.System.Data.DataColumn

        Private columnobs As Global.System.Data.DataColumn

        Private columnnome As Global.System.Data.DataColumn

        Private columnchaveproposta As Global.System.Data.DataColumn

        Private columndescricaoseguro As Global.System.Data.DataColumn

        Private columncod_seguradora As Global.System.Data.DataColumn

        Private columncod_produtor As Global.System.Data.DataColumn

        Private columnnapolice As Global.System.Data.DataColumn

        Private columnnproposta As Global.System.Data.DataColumn

        Private columnnendosso As Global.System.Data.DataColumn

        Private columncod_ramo As Global.System.Data.DataColumn

        Private columncod_grupo As Global.System.Data.DataColumn

        Private columndtemissao As Global.System.Data.DataColumn

        Private columndtiniciovig As Global.System.Data.DataColumn

        Private columndtfinalvig As Global.System.Data.DataColumn

        Private columnvlrecebeliquido As Global.System.Data.DataColumn

        Private columnrateio As Global.System.Data.DataColumn

        Private columnvlaberto1 As Global.System.Data.DataColumn

        Private columnvlaberto2 As Global.System.Data.DataColumn

        Private columnvlrecebido1 As Global.System.Data.DataColumn

        Private columnvlrecebido2 As Global.System.Data.DataColumn

        Private columncod_tipoproposta As Global.System.Data.DataColumn

        Private columnparcelamento_cliente As Global.System.Data.DataColumn

        Private columnparcelamento_comissao As Global.System.Data.DataColumn

        Private columncpf As Global.System.Data.DataColumn

        Private columncnpj As Global.System.Data.DataColumn

        Private columncod_intermedio As Global.System.Data.DataColumn

        Private columnfaturaseguradora As Global.System.Data.DataColumn

        Private columndatafaturaseguradora As Global.System.Data.DataColumn

        Private columndtmovimento As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "ComissoesGeral"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property dtprevistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtprevista
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property vlprevistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlprevisto
            End Get
        End Property

    End Class

End Class
