Option Strict Off
Option Explicit On

Partial Public Class dsPagar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class titulos_pagosDataTable
        Inherits Global.System.Data.TypedTableBase(Of titulos_pagosRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columncod_nota As Global.System.Data.DataColumn
        
        Private columntitulo As Global.System.Data.DataColumn
        
        Private columncod_local As Global.System.Data.DataColumn
        
        Private columnextra As Global.System.Data.DataColumn
        
        Private columndtvencimento As Global.System.Data.DataColumn
        
        Private columnvloriginal As Global.System.Data.DataColumn
        
        Private columnvldesconto As Global.System.Data.DataColumn
        
        Private columndocumento As Global.System.Data.DataColumn
        
        Private columnnparcela As Global.System.Data.DataColumn
        
        Private columndtpagamento As Global.System.Data.DataColumn
        
        Private columnvlpago As Global.System.Data.DataColumn
        
        Private columnvljuros As Global.System.Data.DataColumn
        
        Private columnnota As Global.System.Data.DataColumn
        
        Private columncod_ccusto As Global.System.Data.DataColumn
        
        Private columncod_fornecedor As Global.System.Data.DataColumn
        
        Private columncod_grupo As Global.System.Data.DataColumn
        
        Private columncod_subgrupo As Global.System.Data.DataColumn
        
        Private columndtemissao As Global.System.Data.DataColumn
        
        Private columnvlbruto As Global.System.Data.DataColumn
        
        Private columnvldesconto1 As Global.System.Data.DataColumn
        
        Private columnvlliquido As Global.System.Data.DataColumn
        
        Private columnautomatico As Global.System.Data.DataColumn
        
        Private columnlocaltitulo_descricao As Global.System.Data.DataColumn
        
        Private columnccusto_descricao As Global.System.Data.DataColumn
        
        Private columnfornecedor_descricao As Global.System.Data.DataColumn
        
        Private columngrupo_descricao As Global.System.Data.DataColumn
        
        Private columnsubgrupo_descricao As Global.System.Data.DataColumn
        
        Private columncontacorrente_descricao As Global.System.Data.DataColumn
        
        Private columnformapagamento_descricao As Global.System.Data.DataColumn
        
        Private columnstatustitulo_descricao As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event titulos_pagosRowDeleting As titulos_pagosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event titulos_pagosRowDeleted As titulos_pagosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addtitulos_pagosRow(ByVal row As titulos_pagosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addtitulos_pagosRow(ByVal cod_nota As Integer, ByVal titulo As String, ByVal cod_local As Integer, ByVal extra As String, ByVal dtvencimento As Date, ByVal vloriginal As Decimal, ByVal vldesconto As Decimal, ByVal documento As String, ByVal nparcela As Integer, ByVal dtpagamento As Date, ByVal vlpago As Decimal, ByVal vljuros As Decimal, ByVal nota As String, ByVal cod_ccusto As Integer, ByVal cod_fornecedor As Integer, ByVal cod_grupo As Integer, ByVal cod_subgrupo As Integer, ByVal dtemissao As Date, ByVal vlbruto As Decimal, ByVal vldesconto1 As Decimal, ByVal vlliquido As Decimal, ByVal automatico As String, ByVal localtitulo_descricao As String, ByVal ccusto_descricao As String, ByVal fornecedor_descricao As String, ByVal grupo_descricao As String, ByVal subgrupo_descricao As String, ByVal contacorrente_descricao As String, ByVal formapagamento_descricao As String, ByVal statustitulo_descricao As String, ByVal obs As String) As titulos_pagosRow
            Dim rowtitulos_pagosRow As titulos_pagosRow = CType(Me.NewRow,titulos_pagosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cod_nota, titulo, cod_local, extra, dtvencimento, vloriginal, vldesconto, documento, nparcela, dtpagamento, vlpago, vljuros, nota, cod_ccusto, cod_fornecedor, cod_grupo, cod_subgrupo, dtemissao, vlbruto, vldesconto1, vlliquido, automatico, localtitulo_descricao, ccusto_descricao, fornecedor_descricao, grupo_descricao, subgrupo_descricao, contacorrente_descricao, formapagamento_descricao, statustitulo_descricao, obs}
            rowtitulos_pagosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtitulos_pagosRow)
            Return rowtitulos_pagosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As titulos_pagosRow
            Return CType(Me.Rows.Find(New Object() {codigo}),titulos_pagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As titulos_pagosDataTable = CType(MyBase.Clone,titulos_pagosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New titulos_pagosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_nota = MyBase.Columns("cod_nota")
            Me.columntitulo = MyBase.Columns("titulo")
            Me.columncod_local = MyBase.Columns("cod_local")
            Me.columnextra = MyBase.Columns("extra")
            Me.columndtvencimento = MyBase.Columns("dtvencimento")
            Me.columnvloriginal = MyBase.Columns("vloriginal")
            Me.columnvldesconto = MyBase.Columns("vldesconto")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columndtpagamento = MyBase.Columns("dtpagamento")
            Me.columnvlpago = MyBase.Columns("vlpago")
            Me.columnvljuros = MyBase.Columns("vljuros")
            Me.columnnota = MyBase.Columns("nota")
            Me.columncod_ccusto = MyBase.Columns("cod_ccusto")
            Me.columncod_fornecedor = MyBase.Columns("cod_fornecedor")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columncod_subgrupo = MyBase.Columns("cod_subgrupo")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columnvlbruto = MyBase.Columns("vlbruto")
            Me.columnvldesconto1 = MyBase.Columns("vldesconto1")
            Me.columnvlliquido = MyBase.Columns("vlliquido")
            Me.columnautomatico = MyBase.Columns("automatico")
            Me.columnlocaltitulo_descricao = MyBase.Columns("localtitulo_descricao")
            Me.columnccusto_descricao = MyBase.Columns("ccusto_descricao")
            Me.columnfornecedor_descricao = MyBase.Columns("fornecedor_descricao")
            Me.columngrupo_descricao = MyBase.Columns("grupo_descricao")
            Me.columnsubgrupo_descricao = MyBase.Columns("subgrupo_descricao")
            Me.columncontacorrente_descricao = MyBase.Columns("contacorrente_descricao")
            Me.columnformapagamento_descricao = MyBase.Columns("formapagamento_descricao")
            Me.columnstatustitulo_descricao = MyBase.Columns("statustitulo_descricao")
            Me.columnobs = MyBase.Columns("obs")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_nota = New Global.System.Data.DataColumn("cod_nota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_nota)
            Me.columntitulo = New Global.System.Data.DataColumn("titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitulo)
            Me.columncod_local = New Global.System.Data.DataColumn("cod_local", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_local)
            Me.columnextra = New Global.System.Data.DataColumn("extra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnextra)
            Me.columndtvencimento = New Global.System.Data.DataColumn("dtvencimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvencimento)
            Me.columnvloriginal = New Global.System.Data.DataColumn("vloriginal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvloriginal)
            Me.columnvldesconto = New Global.System.Data.DataColumn("vldesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columndtpagamento = New Global.System.Data.DataColumn("dtpagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpagamento)
            Me.columnvlpago = New Global.System.Data.DataColumn("vlpago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlpago)
            Me.columnvljuros = New Global.System.Data.DataColumn("vljuros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvljuros)
            Me.columnnota = New Global.System.Data.DataColumn("nota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota)
            Me.columncod_ccusto = New Global.System.Data.DataColumn("cod_ccusto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ccusto)
            Me.columncod_fornecedor = New Global.System.Data.DataColumn("cod_fornecedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fornecedor)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columncod_subgrupo = New Global.System.Data.DataColumn("cod_subgrupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_subgrupo)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columnvlbruto = New Global.System.Data.DataColumn("vlbruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlbruto)
            Me.columnvldesconto1 = New Global.System.Data.DataColumn("vldesconto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto1)
            Me.columnvlliquido = New Global.System.Data.DataColumn("vlliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlliquido)
            Me.columnautomatico = New Global.System.Data.DataColumn("automatico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautomatico)
            Me.columnlocaltitulo_descricao = New Global.System.Data.DataColumn("localtitulo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocaltitulo_descricao)
            Me.columnccusto_descricao = New Global.System.Data.DataColumn("ccusto_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccusto_descricao)
            Me.columnfornecedor_descricao = New Global.System.Data.DataColumn("fornecedor_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfornecedor_descricao)
            Me.columngrupo_descricao = New Global.System.Data.DataColumn("grupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_descricao)
            Me.columnsubgrupo_descricao = New Global.System.Data.DataColumn("subgrupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubgrupo_descricao)
            Me.columncontacorrente_descricao = New Global.System.Data.DataColumn("contacorrente_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontacorrente_descricao)
            Me.columnformapagamento_descricao = New Global.System.Data.DataColumn("formapagamento_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformapagamento_descricao)
            Me.columnstatustitulo_descricao = New Global.System.Data.DataColumn("statustitulo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatustitulo_descricao)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
            Me.columntitulo.MaxLength = 15
            Me.columnextra.MaxLength = 1
            Me.columndocumento.MaxLength = 15
            Me.columnnota.MaxLength = 15
            Me.columnautomatico.MaxLength = 1
            Me.columnlocaltitulo_descricao.MaxLength = 20
            Me.columnccusto_descricao.MaxLength = 25
            Me.columnfornecedor_descricao.MaxLength = 20
            Me.columngrupo_descricao.MaxLength = 25
            Me.columnsubgrupo_descricao.MaxLength = 25
            Me.columncontacorrente_descricao.MaxLength = 25
            Me.columnformapagamento_descricao.MaxLength = 25
            Me.columnstatustitulo_descricao.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newtitulos_pagosRow() As titulos_pagosRow
            Return CType(Me.NewRow,titulos_pagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New titulos_pagosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(titulos_pagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent titulos_pagosRowChanged(Me, New titulos_pagosRowChangeEvent(CType(e.Row,titulos_pagosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent titulos_pagosRowChanging(Me, New titulos_pagosRowChangeEvent(CType(e.Row,titulos_pagosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent titulos_pagosRowDeleted(Me, New titulos_pagosRowChangeEvent(CType(e.Row,titulos_pagosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent titulos_pagosRowDeleting(Me, New titulos_pagosRowChangeEvent(CType(e.Row,titulos_pagosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removetitulos_pagosRow(ByVal row As titulos_pagosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPagar = New dsPagar()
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
            attribute2.FixedValue = "titulos_pagosDataTable"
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
    Partial Public Class acumulado_diaDataTable
        Inherits Global.System.Data.TypedTableBase(Of acumulado_diaRow)
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columnacumulado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "acumulado_dia"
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
        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property acumuladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacumulado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As acumulado_diaRow
            Get
                Return CType(Me.Rows(index),acumulado_diaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event acumulado_diaRowChanging As acumulado_diaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event acumulado_diaRowChanged As acumulado_diaRowChangeEventHandler
        
    End Class
    
End Class
