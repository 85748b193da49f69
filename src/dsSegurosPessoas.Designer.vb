Option Strict Off
Option Explicit On

Partial Public Class dsSegurosPessoas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class resumo_pessoasDataTable
        Inherits Global.System.Data.TypedTableBase(Of resumo_pessoasRow)
        
        Private columnchave As Global.System.Data.DataColumn
        
        Private columnnitem As Global.System.Data.DataColumn
        
        Private columnrelacao_descricao As Global.System.Data.DataColumn
        
        Private columnnome_titular As Global.System.Data.DataColumn
        
        Private columnnome_dependente As Global.System.Data.DataColumn
        
        Private columncpf As Global.System.Data.DataColumn
        
        Private columnnascimento As Global.System.Data.DataColumn
        
        Private columnecivil_descricao As Global.System.Data.DataColumn
        
        Private columnidade As Global.System.Data.DataColumn
        
        Private columndescricao_sexo As Global.System.Data.DataColumn
        
        Private columndtinclusao As Global.System.Data.DataColumn
        
        Private columndtiniciovig As Global.System.Data.DataColumn
        
        Private columnnomemae As Global.System.Data.DataColumn
        
        Private columnvalormensal As Global.System.Data.DataColumn
        
        Private columncartao As Global.System.Data.DataColumn
        
        Private columnativo As Global.System.Data.DataColumn
        
        Private columndtexclusao As Global.System.Data.DataColumn
        
        Private columndtfinalvig As Global.System.Data.DataColumn
        
        Private columnproduto As Global.System.Data.DataColumn
        
        Private columndtoperacao As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event resumo_pessoasRowChanged As resumo_pessoasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event resumo_pessoasRowDeleting As resumo_pessoasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event resumo_pessoasRowDeleted As resumo_pessoasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addresumo_pessoasRow(ByVal row As resumo_pessoasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addresumo_pessoasRow( _
                    ByVal nitem As Integer,  _
                    ByVal relacao_descricao As String,  _
                    ByVal nome_titular As String,  _
                    ByVal nome_dependente As String,  _
                    ByVal cpf As String,  _
                    ByVal nascimento As Date,  _
                    ByVal ecivil_descricao As String,  _
                    ByVal idade As Integer,  _
                    ByVal descricao_sexo As String,  _
                    ByVal dtinclusao As Date,  _
                    ByVal dtiniciovig As Date,  _
                    ByVal nomemae As String,  _
                    ByVal valormensal As Decimal,  _
                    ByVal cartao As String,  _
                    ByVal ativo As Boolean,  _
                    ByVal dtexclusao As Date,  _
                    ByVal dtfinalvig As Date,  _
                    ByVal produto As String,  _
                    ByVal dtoperacao As Date) As resumo_pessoasRow
            Dim rowresumo_pessoasRow As resumo_pessoasRow = CType(Me.NewRow,resumo_pessoasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nitem, relacao_descricao, nome_titular, nome_dependente, cpf, nascimento, ecivil_descricao, idade, descricao_sexo, dtinclusao, dtiniciovig, nomemae, valormensal, cartao, ativo, dtexclusao, dtfinalvig, produto, dtoperacao}
            rowresumo_pessoasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowresumo_pessoasRow)
            Return rowresumo_pessoasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBychave(ByVal chave As Integer) As resumo_pessoasRow
            Return CType(Me.Rows.Find(New Object() {chave}),resumo_pessoasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As resumo_pessoasDataTable = CType(MyBase.Clone,resumo_pessoasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumo_pessoasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnnitem = MyBase.Columns("nitem")
            Me.columnrelacao_descricao = MyBase.Columns("relacao_descricao")
            Me.columnnome_titular = MyBase.Columns("nome_titular")
            Me.columnnome_dependente = MyBase.Columns("nome_dependente")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnecivil_descricao = MyBase.Columns("ecivil_descricao")
            Me.columnidade = MyBase.Columns("idade")
            Me.columndescricao_sexo = MyBase.Columns("descricao_sexo")
            Me.columndtinclusao = MyBase.Columns("dtinclusao")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columnnomemae = MyBase.Columns("nomemae")
            Me.columnvalormensal = MyBase.Columns("valormensal")
            Me.columncartao = MyBase.Columns("cartao")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columndtexclusao = MyBase.Columns("dtexclusao")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columnproduto = MyBase.Columns("produto")
            Me.columndtoperacao = MyBase.Columns("dtoperacao")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnnitem = New Global.System.Data.DataColumn("nitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnitem)
            Me.columnrelacao_descricao = New Global.System.Data.DataColumn("relacao_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelacao_descricao)
            Me.columnnome_titular = New Global.System.Data.DataColumn("nome_titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome_titular)
            Me.columnnome_dependente = New Global.System.Data.DataColumn("nome_dependente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome_dependente)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnecivil_descricao = New Global.System.Data.DataColumn("ecivil_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecivil_descricao)
            Me.columnidade = New Global.System.Data.DataColumn("idade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidade)
            Me.columndescricao_sexo = New Global.System.Data.DataColumn("descricao_sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao_sexo)
            Me.columndtinclusao = New Global.System.Data.DataColumn("dtinclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtinclusao)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columnnomemae = New Global.System.Data.DataColumn("nomemae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomemae)
            Me.columnvalormensal = New Global.System.Data.DataColumn("valormensal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalormensal)
            Me.columncartao = New Global.System.Data.DataColumn("cartao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncartao)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
            Me.columndtexclusao = New Global.System.Data.DataColumn("dtexclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtexclusao)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columnproduto = New Global.System.Data.DataColumn("produto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproduto)
            Me.columndtoperacao = New Global.System.Data.DataColumn("dtoperacao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtoperacao)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchave}, true))
            Me.columnchave.AutoIncrement = true
            Me.columnchave.AutoIncrementSeed = -1
            Me.columnchave.AutoIncrementStep = -1
            Me.columnchave.AllowDBNull = false
            Me.columnchave.ReadOnly = true
            Me.columnchave.Unique = true
            Me.columnrelacao_descricao.ReadOnly = true
            Me.columnrelacao_descricao.MaxLength = 7
            Me.columnnome_titular.MaxLength = 60
            Me.columnnome_dependente.ReadOnly = true
            Me.columnnome_dependente.MaxLength = 30
            Me.columnecivil_descricao.MaxLength = 15
            Me.columnidade.ReadOnly = true
            Me.columndescricao_sexo.MaxLength = 13
            Me.columnnomemae.MaxLength = 60
            Me.columncartao.MaxLength = 20
            Me.columnproduto.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newresumo_pessoasRow() As resumo_pessoasRow
            Return CType(Me.NewRow,resumo_pessoasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New resumo_pessoasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(resumo_pessoasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.resumo_pessoasRowChangedEvent) Is Nothing) Then
                RaiseEvent resumo_pessoasRowChanged(Me, New resumo_pessoasRowChangeEvent(CType(e.Row,resumo_pessoasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.resumo_pessoasRowChangingEvent) Is Nothing) Then
                RaiseEvent resumo_pessoasRowChanging(Me, New resumo_pessoasRowChangeEvent(CType(e.Row,resumo_pessoasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.resumo_pessoasRowDeletedEvent) Is Nothing) Then
                RaiseEvent resumo_pessoasRowDeleted(Me, New resumo_pessoasRowChangeEvent(CType(e.Row,resumo_pessoasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.resumo_pessoasRowDeletingEvent) Is Nothing) Then
                RaiseEvent resumo_pessoasRowDeleting(Me, New resumo_pessoasRowChangeEvent(CType(e.Row,resumo_pessoasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removeresumo_pessoasRow(ByVal row As resumo_pessoasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSegurosPessoas = New dsSegurosPessoas()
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
            attribute2.FixedValue = "resumo_pessoasDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class seg_itenspessoasRow
        Inherits Global.System.Data.DataRow
        
        Private tableseg_itenspessoas As seg_itenspessoasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itenspessoas = CType(Me.Table,seg_itenspessoasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tableseg_itenspessoas.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tableseg_itenspessoas.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nascimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.nascimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.nascimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property codsexo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.codsexoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codsexo' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.codsexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property codecivil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.codecivilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codecivil' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.codecivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nomemae() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.nomemaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomemae' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.nomemaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.ativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ativo' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.ativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtinclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.dtinclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtinclusao' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.dtinclusaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.dtiniciovigColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
