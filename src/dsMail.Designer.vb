Partial Public Class dsMail
    Inherits Global.System.Data.DataSet
    
    Partial Public Class mail_parcelaDataTable
        Inherits Global.System.Data.TypedTableBase(Of mail_parcelaRow)
        
        Private columnok As Global.System.Data.DataColumn
        
        Private columnclientes_codcli As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columnemail_cliente As Global.System.Data.DataColumn
        
        Private columncodpessoa As Global.System.Data.DataColumn
        
        Private columncodtipo As Global.System.Data.DataColumn
        
        Private columnnparcela As Global.System.Data.DataColumn
        
        Private columndtvencimento As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columncod_formapagto As Global.System.Data.DataColumn
        
        Private columnproposta_chave As Global.System.Data.DataColumn
        
        Private columndescricaoseguro As Global.System.Data.DataColumn
        
        Private columncod_produtor As Global.System.Data.DataColumn
        
        Private columncod_seguradora As Global.System.Data.DataColumn
        
        Private columncod_status As Global.System.Data.DataColumn
        
        Private columncod_ramo As Global.System.Data.DataColumn
        
        Private columndtpagamento As Global.System.Data.DataColumn
        
        Private columnfonesms As Global.System.Data.DataColumn
        
        Private columnnapolice As Global.System.Data.DataColumn
        
        Private columnnproposta As Global.System.Data.DataColumn
        
        Private columnnendosso As Global.System.Data.DataColumn
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columncpf As Global.System.Data.DataColumn
        
        Private columncnpj As Global.System.Data.DataColumn
        
        Private columncod_banco As Global.System.Data.DataColumn
        
        Private columncod_grupo As Global.System.Data.DataColumn
        
        Private columnqtd_parcelas As Global.System.Data.DataColumn
        
        Private columnultimaparcela As Global.System.Data.DataColumn
        
        Private columncod_bandeira As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property qtd_parcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_parcelas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ultimaparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnultimaparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cod_bandeiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_bandeira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As mail_parcelaRow
            Get
                Return CType(Me.Rows(index),mail_parcelaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event mail_parcelaRowChanging As mail_parcelaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event mail_parcelaRowChanged As mail_parcelaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event mail_parcelaRowDeleting As mail_parcelaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event mail_parcelaRowDeleted As mail_parcelaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addmail_parcelaRow(ByVal row As mail_parcelaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addmail_parcelaRow( _
                    ByVal ok As Boolean,  _
                    ByVal nome As String,  _
                    ByVal email_cliente As String,  _
                    ByVal codpessoa As Integer,  _
                    ByVal codtipo As Integer,  _
                    ByVal nparcela As Integer,  _
                    ByVal dtvencimento As Date,  _
                    ByVal valor As Decimal,  _
                    ByVal cod_formapagto As Integer,  _
                    ByVal descricaoseguro As String,  _
                    ByVal cod_produtor As Integer,  _
                    ByVal cod_seguradora As Integer,  _
                    ByVal cod_status As Integer,  _
                    ByVal cod_ramo As Integer,  _
                    ByVal dtpagamento As Date,  _
                    ByVal fonesms As String,  _
                    ByVal napolice As String,  _
                    ByVal nproposta As String,  _
                    ByVal nendosso As String,  _
                    ByVal codigo As Integer,  _
                    ByVal cpf As String,  _
                    ByVal cnpj As String,  _
                    ByVal cod_banco As Integer,  _
                    ByVal cod_grupo As Integer,  _
                    ByVal qtd_parcelas As Integer,  _
                    ByVal ultimaparcela As String,  _
                    ByVal cod_bandeira As Integer) As mail_parcelaRow
            Dim rowmail_parcelaRow As mail_parcelaRow = CType(Me.NewRow,mail_parcelaRow)
            Dim columnValuesArray() As Object = New Object() {ok, Nothing, nome, email_cliente, codpessoa, codtipo, nparcela, dtvencimento, valor, cod_formapagto, Nothing, descricaoseguro, cod_produtor, cod_seguradora, cod_status, cod_ramo, dtpagamento, fonesms, napolice, nproposta, nendosso, codigo, cpf, cnpj, cod_banco, cod_grupo, qtd_parcelas, ultimaparcela, cod_bandeira}
            rowmail_parcelaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmail_parcelaRow)
            Return rowmail_parcelaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As mail_parcelaDataTable = CType(MyBase.Clone,mail_parcelaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_parcelaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnok = MyBase.Columns("ok")
            Me.columnclientes_codcli = MyBase.Columns("clientes_codcli")
            Me.columnnome = MyBase.Columns("nome")
            Me.columnemail_cliente = MyBase.Columns("email_cliente")
            Me.columncodpessoa = MyBase.Columns("codpessoa")
            Me.columncodtipo = MyBase.Columns("codtipo")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columndtvencimento = MyBase.Columns("dtvencimento")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columncod_formapagto = MyBase.Columns("cod_formapagto")
            Me.columnproposta_chave = MyBase.Columns("proposta_chave")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columncod_produtor = MyBase.Columns("cod_produtor")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columndtpagamento = MyBase.Columns("dtpagamento")
            Me.columnfonesms = MyBase.Columns("fonesms")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnnproposta = MyBase.Columns("nproposta")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncod_banco = MyBase.Columns("cod_banco")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columnqtd_parcelas = MyBase.Columns("qtd_parcelas")
            Me.columnultimaparcela = MyBase.Columns("ultimaparcela")
            Me.columncod_bandeira = MyBase.Columns("cod_bandeira")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnok = New Global.System.Data.DataColumn("ok", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnok)
            Me.columnclientes_codcli = New Global.System.Data.DataColumn("clientes_codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientes_codcli)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columnemail_cliente = New Global.System.Data.DataColumn("email_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail_cliente)
            Me.columncodpessoa = New Global.System.Data.DataColumn("codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpessoa)
            Me.columncodtipo = New Global.System.Data.DataColumn("codtipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipo)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columndtvencimento = New Global.System.Data.DataColumn("dtvencimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvencimento)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columncod_formapagto = New Global.System.Data.DataColumn("cod_formapagto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_formapagto)
            Me.columnproposta_chave = New Global.System.Data.DataColumn("proposta_chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproposta_chave)
            Me.columndescricaoseguro = New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoseguro)
            Me.columncod_produtor = New Global.System.Data.DataColumn("cod_produtor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produtor)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columndtpagamento = New Global.System.Data.DataColumn("dtpagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpagamento)
            Me.columnfonesms = New Global.System.Data.DataColumn("fonesms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfonesms)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columnnproposta = New Global.System.Data.DataColumn("nproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnproposta)
            Me.columnnendosso = New Global.System.Data.DataColumn("nendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnendosso)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columncod_banco = New Global.System.Data.DataColumn("cod_banco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_banco)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columnqtd_parcelas = New Global.System.Data.DataColumn("qtd_parcelas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_parcelas)
            Me.columnultimaparcela = New Global.System.Data.DataColumn("ultimaparcela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnultimaparcela)
            Me.columncod_bandeira = New Global.System.Data.DataColumn("cod_bandeira", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_bandeira)
            Me.columnok.ReadOnly = true
            Me.columnclientes_codcli.AutoIncrement = true
            Me.columnclientes_codcli.AutoIncrementSeed = -1
            Me.columnclientes_codcli.AutoIncrementStep = -1
            Me.columnclientes_codcli.AllowDBNull = false
            Me.columnclientes_codcli.ReadOnly = true
            Me.columnnome.MaxLength = 60
            Me.columnemail_cliente.ReadOnly = true
            Me.columnemail_cliente.MaxLength = 50
            Me.columnproposta_chave.AutoIncrement = true
            Me.columnproposta_chave.AutoIncrementSeed = -1
            Me.columnproposta_chave.AutoIncrementStep = -1
            Me.columnproposta_chave.AllowDBNull = false
            Me.columnproposta_chave.ReadOnly = true
            Me.columndescricaoseguro.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newmail_parcelaRow() As mail_parcelaRow
            Return CType(Me.NewRow,mail_parcelaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New mail_parcelaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mail_parcelaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.mail_parcelaRowChangedEvent) Is Nothing) Then
                RaiseEvent mail_parcelaRowChanged(Me, New mail_parcelaRowChangeEvent(CType(e.Row,mail_parcelaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.mail_parcelaRowChangingEvent) Is Nothing) Then
                RaiseEvent mail_parcelaRowChanging(Me, New mail_parcelaRowChangeEvent(CType(e.Row,mail_parcelaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.mail_parcelaRowDeletedEvent) Is Nothing) Then
                RaiseEvent mail_parcelaRowDeleted(Me, New mail_parcelaRowChangeEvent(CType(e.Row,mail_parcelaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.mail_parcelaRowDeletingEvent) Is Nothing) Then
                RaiseEvent mail_parcelaRowDeleting(Me, New mail_parcelaRowChangeEvent(CType(e.Row,mail_parcelaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removemail_parcelaRow(ByVal row As mail_parcelaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMail = New dsMail()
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
            attribute2.FixedValue = "mail_parcelaDataTable"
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
    Partial Public Class clientes_internetDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientes_internetRow)
        
        Private columnmarcar As Global.System.Data.DataColumn
        
        Private columninternet As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "clientes_internet"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property marcarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarcar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property internetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninternet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As clientes_internetRow
            Get
                Return CType(Me.Rows(index),clientes_internetRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event clientes_internetRowChanging As clientes_internetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event clientes_internetRowChanged As clientes_internetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event clientes_internetRowDeleting As clientes_internetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event clientes_internetRowDeleted As clientes_internetRowChangeEventHandler
        
    End Class
    
End Class
