Option Strict Off
Option Explicit On

Partial Public Class dsSeguros
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seg_propostaDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_propostaRow)
        
        Private columnchave As Global.System.Data.DataColumn
        
        Private columnchavepasta As Global.System.Data.DataColumn
        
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
        
        Private columnbloqueio As Global.System.Data.DataColumn
        
        Private columnatual As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columngerarnome As Global.System.Data.DataColumn
        
        Private columnchaveorigem As Global.System.Data.DataColumn
        
        Private columndtprospeccao As Global.System.Data.DataColumn
        
        Private columncod_grupo As Global.System.Data.DataColumn
        
        Private columnnumeropasta As Global.System.Data.DataColumn
        
        Private columncod_usuario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property bloqueioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbloqueio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property atualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatual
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property gerarnomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngerarnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chaveorigemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveorigem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property dtprospeccaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtprospeccao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property numeropastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeropasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cod_usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_usuario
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_propostaRow
            Get
                Return CType(Me.Rows(index),seg_propostaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_propostaRowChanging As seg_propostaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_propostaRowChanged As seg_propostaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_propostaRowDeleting As seg_propostaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_propostaRowDeleted As seg_propostaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addseg_propostaRow(ByVal row As seg_propostaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addseg_propostaRow(ByVal parentseg_pastaRowByNVRI_SEGPROPOSTA_PASTA_RE_NVRF As seg_pastaRow, ByVal cod_seguradora As Integer, ByVal cod_produto As Integer, ByVal cod_produtor As Integer, ByVal parenta_tipopropostaRowByNVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF As a_tipopropostaRow, ByVal parenta_tipoendossoRowByNVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF As a_tipoendossoRow, ByVal parenta_statuspropostaRowByNVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF As a_statuspropostaRow, ByVal descricaoseguro As String, ByVal cmp_endosso As String, ByVal renovar As Boolean, ByVal dtcadastro As Date, ByVal dtemissao As Date, ByVal dtiniciovig As Date, ByVal dtfinalvig As Date, ByVal nproposta As String, ByVal napolice As String, ByVal nendosso As String, ByVal emitido As Boolean, ByVal bloqueio As Boolean, ByVal atual As Boolean, ByVal obs As String, ByVal gerarnome As Boolean, ByVal chaveorigem As Integer, ByVal dtprospeccao As Date, ByVal cod_grupo As Integer, ByVal numeropasta As String, ByVal cod_usuario As Integer) As seg_propostaRow
            Dim rowseg_propostaRow As seg_propostaRow = CType(Me.NewRow,seg_propostaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, cod_seguradora, cod_produto, cod_produtor, Nothing, Nothing, Nothing, descricaoseguro, cmp_endosso, renovar, dtcadastro, dtemissao, dtiniciovig, dtfinalvig, nproposta, napolice, nendosso, emitido, bloqueio, atual, obs, gerarnome, chaveorigem, dtprospeccao, cod_grupo, numeropasta, cod_usuario}
            If (Not (parentseg_pastaRowByNVRI_SEGPROPOSTA_PASTA_RE_NVRF) Is Nothing) Then
                columnValuesArray(1) = parentseg_pastaRowByNVRI_SEGPROPOSTA_PASTA_RE_NVRF(0)
            End If
            If (Not (parenta_tipopropostaRowByNVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF) Is Nothing) Then
                columnValuesArray(5) = parenta_tipopropostaRowByNVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF(0)
            End If
            If (Not (parenta_tipoendossoRowByNVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF) Is Nothing) Then
                columnValuesArray(6) = parenta_tipoendossoRowByNVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF(0)
            End If
            If (Not (parenta_statuspropostaRowByNVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF) Is Nothing) Then
                columnValuesArray(7) = parenta_statuspropostaRowByNVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF(0)
            End If
            rowseg_propostaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowseg_propostaRow)
            Return rowseg_propostaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBychave(ByVal chave As Integer) As seg_propostaRow
            Return CType(Me.Rows.Find(New Object() {chave}),seg_propostaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_propostaDataTable = CType(MyBase.Clone,seg_propostaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_propostaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchavepasta = MyBase.Columns("chavepasta")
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
            Me.columnbloqueio = MyBase.Columns("bloqueio")
            Me.columnatual = MyBase.Columns("atual")
            Me.columnobs = MyBase.Columns("obs")
            Me.columngerarnome = MyBase.Columns("gerarnome")
            Me.columnchaveorigem = MyBase.Columns("chaveorigem")
            Me.columndtprospeccao = MyBase.Columns("dtprospeccao")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columnnumeropasta = MyBase.Columns("numeropasta")
            Me.columncod_usuario = MyBase.Columns("cod_usuario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchavepasta = New Global.System.Data.DataColumn("chavepasta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavepasta)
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
            Me.columnbloqueio = New Global.System.Data.DataColumn("bloqueio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbloqueio)
            Me.columnatual = New Global.System.Data.DataColumn("atual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatual)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columngerarnome = New Global.System.Data.DataColumn("gerarnome", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngerarnome)
            Me.columnchaveorigem = New Global.System.Data.DataColumn("chaveorigem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveorigem)
            Me.columndtprospeccao = New Global.System.Data.DataColumn("dtprospeccao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtprospeccao)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columnnumeropasta = New Global.System.Data.DataColumn("numeropasta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeropasta)
            Me.columncod_usuario = New Global.System.Data.DataColumn("cod_usuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_usuario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchave}, true))
            Me.columnchave.AutoIncrement = true
            Me.columnchave.AutoIncrementSeed = -1
            Me.columnchave.AutoIncrementStep = -1
            Me.columnchave.AllowDBNull = false
            Me.columnchave.ReadOnly = true
            Me.columnchave.Unique = true
            Me.columndescricaoseguro.DefaultValue = CType("",String)
            Me.columndescricaoseguro.MaxLength = 200
            Me.columncmp_endosso.DefaultValue = CType("",String)
            Me.columncmp_endosso.MaxLength = 30
            Me.columnrenovar.DefaultValue = CType(true,Boolean)
            Me.columnnproposta.DefaultValue = CType("",String)
            Me.columnnproposta.MaxLength = 30
            Me.columnnapolice.DefaultValue = CType("",String)
            Me.columnnapolice.MaxLength = 20
            Me.columnnendosso.DefaultValue = CType("",String)
            Me.columnnendosso.MaxLength = 25
            Me.columnemitido.DefaultValue = CType(false,Boolean)
            Me.columnbloqueio.DefaultValue = CType(false,Boolean)
            Me.columnatual.DefaultValue = CType(false,Boolean)
            Me.columnobs.DefaultValue = CType("",String)
            Me.columnobs.MaxLength = 2147483647
            Me.columngerarnome.DefaultValue = CType(true,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newseg_propostaRow() As seg_propostaRow
            Return CType(Me.NewRow,seg_propostaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_propostaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_propostaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.seg_propostaRowChangedEvent) Is Nothing) Then
                RaiseEvent seg_propostaRowChanged(Me, New seg_propostaRowChangeEvent(CType(e.Row,seg_propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.seg_propostaRowChangingEvent) Is Nothing) Then
                RaiseEvent seg_propostaRowChanging(Me, New seg_propostaRowChangeEvent(CType(e.Row,seg_propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.seg_propostaRowDeletedEvent) Is Nothing) Then
                RaiseEvent seg_propostaRowDeleted(Me, New seg_propostaRowChangeEvent(CType(e.Row,seg_propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.seg_propostaRowDeletingEvent) Is Nothing) Then
                RaiseEvent seg_propostaRowDeleting(Me, New seg_propostaRowChangeEvent(CType(e.Row,seg_propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removeseg_propostaRow(ByVal row As seg_propostaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSeguros = New dsSeguros()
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
            attribute2.FixedValue = "seg_propostaDataTable"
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
    Partial Public Class seg_itensDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_itensRow)
        
        Private columnchave As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columnnitem As Global.System.Data.DataColumn
        
        Private columndescricaoseguro As Global.System.Data.DataColumn
        
        Private columnativo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_itensRowChanging As seg_itensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_itensRowChanged As seg_itensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_itensRowDeleting As seg_itensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event seg_itensRowDeleted As seg_itensRowChangeEventHandler
        
    End Class
    
End Class
