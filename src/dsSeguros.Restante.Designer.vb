Option Strict Off
Option Explicit On

''' <summary>
''' The members the pieces of dsSeguros lack: the proposal folders, proposals and items with their
''' coverages and clauses, the catalogues the proposal screens bind to, and the tables built from them.
''' </summary>
Partial Public Class dsSeguros

    Private Sub InitClass()
        Me.DataSetName = "dsSeguros"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSeguros.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseg_pasta = New seg_pastaDataTable()
        MyBase.Tables.Add(Me.tableseg_pasta)
        Me.tablearquivo_de_seguros = New arquivo_de_segurosDataTable()
        MyBase.Tables.Add(Me.tablearquivo_de_seguros)
        Me.tablea_tipoproposta = New a_tipopropostaDataTable()
        MyBase.Tables.Add(Me.tablea_tipoproposta)
        Me.tablea_tipoendosso = New a_tipoendossoDataTable()
        MyBase.Tables.Add(Me.tablea_tipoendosso)
        Me.tablea_statusproposta = New a_statuspropostaDataTable()
        MyBase.Tables.Add(Me.tablea_statusproposta)
        Me.tableseg_proposta = New seg_propostaDataTable()
        MyBase.Tables.Add(Me.tableseg_proposta)
        Me.tableseg_itens = New seg_itensDataTable()
        MyBase.Tables.Add(Me.tableseg_itens)
        Me.tablecoberturas = New coberturasDataTable()
        MyBase.Tables.Add(Me.tablecoberturas)
        Me.tableseg_itenscobertura = New seg_itenscoberturaDataTable()
        MyBase.Tables.Add(Me.tableseg_itenscobertura)
        Me.tableclausulas = New clausulasDataTable()
        MyBase.Tables.Add(Me.tableclausulas)
        Me.tableseg_itensclausula = New seg_itensclausulaDataTable()
        MyBase.Tables.Add(Me.tableseg_itensclausula)
        Me.tablea_truefalse = New a_truefalseDataTable()
        MyBase.Tables.Add(Me.tablea_truefalse)
        Me.tableseg_grupo = New seg_grupoDataTable()
        MyBase.Tables.Add(Me.tableseg_grupo)
        Me.tabletodositens = New todositensDataTable()
        MyBase.Tables.Add(Me.tabletodositens)
        Me.tableseguradora_produto = New seguradora_produtoDataTable()
        MyBase.Tables.Add(Me.tableseguradora_produto)
        Me.relationNVRI_SEGITENS_PROPOSTA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGITENS_PROPOSTA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableseg_proposta.chaveColumn}, New Global.System.Data.DataColumn() {Me.tableseg_itens.chavepropostaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGITENS_PROPOSTA_RE_NVRF)
        Me.relationNVRI_SEGPROPOSTA_PASTA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGPROPOSTA_PASTA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableseg_pasta.chaveColumn}, New Global.System.Data.DataColumn() {Me.tableseg_proposta.chavepastaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGPROPOSTA_PASTA_RE_NVRF)
        Me.relationNVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_statusproposta.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableseg_proposta.cod_statusColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF)
        Me.relationNVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_tipoendosso.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableseg_proposta.cod_tipoendossoColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF)
        Me.relationNVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_tipoproposta.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableseg_proposta.cod_tipopropostaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF)
        Me.relationNVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableseg_itens.chaveColumn}, New Global.System.Data.DataColumn() {Me.tableseg_itenscobertura.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF)
        Me.relationNVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF = New Global.System.Data.DataRelation("NVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableseg_itens.chaveColumn}, New Global.System.Data.DataColumn() {Me.tableseg_itensclausula.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationNVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF)
    End Sub

    Private Function ShouldSerializeseg_pasta() As Boolean
        Return false
    End Function

    Private Function ShouldSerializearquivo_de_seguros() As Boolean
        Return false
    End Function

    Private Function ShouldSerializea_tipoproposta() As Boolean
        Return false
    End Function

    Private Function ShouldSerializea_tipoendosso() As Boolean
        Return false
    End Function

    Private Function ShouldSerializea_statusproposta() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_proposta() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_itens() As Boolean
        Return false
    End Function

    Private Function ShouldSerializecoberturas() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_itenscobertura() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeclausulas() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_itensclausula() As Boolean
        Return false
    End Function

    Private Function ShouldSerializea_truefalse() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_grupo() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetodositens() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseguradora_produto() As Boolean
        Return false
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSeguros = New dsSeguros()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If Not xs.Contains(dsSchema.TargetNamespace) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function

    Public Delegate Sub seg_pastaRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_pastaRowChangeEvent)

    Public Delegate Sub arquivo_de_segurosRowChangeEventHandler(ByVal sender As Object, ByVal e As arquivo_de_segurosRowChangeEvent)

    Public Delegate Sub a_tipopropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As a_tipopropostaRowChangeEvent)

    Public Delegate Sub a_tipoendossoRowChangeEventHandler(ByVal sender As Object, ByVal e As a_tipoendossoRowChangeEvent)

    Public Delegate Sub a_statuspropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As a_statuspropostaRowChangeEvent)

    Public Delegate Sub seg_propostaRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_propostaRowChangeEvent)

    Public Delegate Sub seg_itensRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itensRowChangeEvent)

    Public Delegate Sub coberturasRowChangeEventHandler(ByVal sender As Object, ByVal e As coberturasRowChangeEvent)

    Public Delegate Sub seg_itenscoberturaRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itenscoberturaRowChangeEvent)

    Public Delegate Sub clausulasRowChangeEventHandler(ByVal sender As Object, ByVal e As clausulasRowChangeEvent)

    Public Delegate Sub seg_itensclausulaRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itensclausulaRowChangeEvent)

    Public Delegate Sub a_truefalseRowChangeEventHandler(ByVal sender As Object, ByVal e As a_truefalseRowChangeEvent)

    Public Delegate Sub seg_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_grupoRowChangeEvent)

    Public Delegate Sub todositensRowChangeEventHandler(ByVal sender As Object, ByVal e As todositensRowChangeEvent)

    Public Delegate Sub seguradora_produtoRowChangeEventHandler(ByVal sender As Object, ByVal e As seguradora_produtoRowChangeEvent)

    Partial Public Class seg_pastaDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_pastaRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columncod_ramo As Global.System.Data.DataColumn

        Private columncodcli As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_pasta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        Public ReadOnly Property codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcli
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_pastaRow
            Get
                Return CType(Me.Rows(index),seg_pastaRow)
            End Get
        End Property

        Public Event seg_pastaRowChanging As seg_pastaRowChangeEventHandler

        Public Event seg_pastaRowChanged As seg_pastaRowChangeEventHandler

        Public Event seg_pastaRowDeleting As seg_pastaRowChangeEventHandler

        Public Event seg_pastaRowDeleted As seg_pastaRowChangeEventHandler

        Public Overloads Sub Addseg_pastaRow(ByVal row As seg_pastaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_pastaDataTable = CType(MyBase.Clone,seg_pastaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_pastaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columncodcli = MyBase.Columns("codcli")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
        End Sub

        Public Function Newseg_pastaRow() As seg_pastaRow
            Return CType(Me.NewRow,seg_pastaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_pastaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_pastaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_pastaRowChanged(Me, New seg_pastaRowChangeEvent(CType(e.Row,seg_pastaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_pastaRowChanging(Me, New seg_pastaRowChangeEvent(CType(e.Row,seg_pastaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_pastaRowDeleted(Me, New seg_pastaRowChangeEvent(CType(e.Row,seg_pastaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_pastaRowDeleting(Me, New seg_pastaRowChangeEvent(CType(e.Row,seg_pastaRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_pastaRow
        Inherits Global.System.Data.DataRow

        Private tableseg_pasta As seg_pastaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_pasta = CType(Me.Table,seg_pastaDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_pasta.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seg_pasta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_pasta.chaveColumn) = value
            End Set
        End Property

        Public Property cod_ramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_pasta.cod_ramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'seg_pasta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_pasta.cod_ramoColumn) = value
            End Set
        End Property

        Public Property codcli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_pasta.codcliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codcli' na tabela 'seg_pasta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_pasta.codcliColumn) = value
            End Set
        End Property

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tableseg_pasta.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tableseg_pasta.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableseg_pasta.codcliColumn)
        End Function

        Public Sub SetcodcliNull()
            Me(Me.tableseg_pasta.codcliColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seg_pastaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_pastaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_pastaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_pastaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class arquivo_de_segurosDataTable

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

        Private columncod_ramo As Global.System.Data.DataColumn

        Private columnnome_cliente As Global.System.Data.DataColumn

        Private columndescricao_ramo As Global.System.Data.DataColumn

        Private columndescricao_seguradora As Global.System.Data.DataColumn

        Private columndescricao_produto As Global.System.Data.DataColumn

        Private columnnome_produtor As Global.System.Data.DataColumn

        Private columngerarnome As Global.System.Data.DataColumn

        Private columnchaveorigem As Global.System.Data.DataColumn

        Private columnnumeropasta As Global.System.Data.DataColumn

        Private columnqtdsinistros As Global.System.Data.DataColumn

        Private columnqtdsinistrosefeito As Global.System.Data.DataColumn

        Private columnmotivoinativo As Global.System.Data.DataColumn

        Private columnvencido As Global.System.Data.DataColumn

        Private columncod_statusprospect As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "arquivo_de_seguros"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property chavepastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavepasta
            End Get
        End Property

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property cod_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produto
            End Get
        End Property

        Public ReadOnly Property cod_produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produtor
            End Get
        End Property

        Public ReadOnly Property cod_tipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipoproposta
            End Get
        End Property

        Public ReadOnly Property cod_tipoendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipoendosso
            End Get
        End Property

        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property

        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property

        Public ReadOnly Property cmp_endossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmp_endosso
            End Get
        End Property

        Public ReadOnly Property renovarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenovar
            End Get
        End Property

        Public ReadOnly Property dtcadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtcadastro
            End Get
        End Property

        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property

        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property

        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property

        Public ReadOnly Property npropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnproposta
            End Get
        End Property

        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property

        Public ReadOnly Property nendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnendosso
            End Get
        End Property

        Public ReadOnly Property emitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemitido
            End Get
        End Property

        Public ReadOnly Property bloqueioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbloqueio
            End Get
        End Property

        Public ReadOnly Property atualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatual
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        Public ReadOnly Property nome_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome_cliente
            End Get
        End Property

        Public ReadOnly Property descricao_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_ramo
            End Get
        End Property

        Public ReadOnly Property descricao_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_seguradora
            End Get
        End Property

        Public ReadOnly Property descricao_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_produto
            End Get
        End Property

        Public ReadOnly Property nome_produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome_produtor
            End Get
        End Property

        Public ReadOnly Property gerarnomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngerarnome
            End Get
        End Property

        Public ReadOnly Property chaveorigemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveorigem
            End Get
        End Property

        Public ReadOnly Property numeropastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeropasta
            End Get
        End Property

        Public ReadOnly Property qtdsinistrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdsinistros
            End Get
        End Property

        Public ReadOnly Property qtdsinistrosefeitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdsinistrosefeito
            End Get
        End Property

        Public ReadOnly Property motivoinativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmotivoinativo
            End Get
        End Property

        Public ReadOnly Property vencidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencido
            End Get
        End Property

        Public ReadOnly Property cod_statusprospectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_statusprospect
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As arquivo_de_segurosRow
            Get
                Return CType(Me.Rows(index),arquivo_de_segurosRow)
            End Get
        End Property

        Public Event arquivo_de_segurosRowChanging As arquivo_de_segurosRowChangeEventHandler

        Public Event arquivo_de_segurosRowChanged As arquivo_de_segurosRowChangeEventHandler

        Public Event arquivo_de_segurosRowDeleting As arquivo_de_segurosRowChangeEventHandler

        Public Event arquivo_de_segurosRowDeleted As arquivo_de_segurosRowChangeEventHandler

        Public Overloads Sub Addarquivo_de_segurosRow(ByVal row As arquivo_de_segurosRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBychave(ByVal chave As Integer) As arquivo_de_segurosRow
            Return CType(Me.Rows.Find(New Object() {chave}),arquivo_de_segurosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As arquivo_de_segurosDataTable = CType(MyBase.Clone,arquivo_de_segurosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New arquivo_de_segurosDataTable()
        End Function

    End Class

    Partial Public Class arquivo_de_segurosRow
        Inherits Global.System.Data.DataRow

        Private tablearquivo_de_seguros As arquivo_de_segurosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearquivo_de_seguros = CType(Me.Table,arquivo_de_segurosDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tablearquivo_de_seguros.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.chaveColumn) = value
            End Set
        End Property

        Public Property chavepasta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.chavepastaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chavepasta' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.chavepastaColumn) = value
            End Set
        End Property

        Public Property cod_seguradora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_seguradoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Property cod_produto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_produtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produto' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_produtoColumn) = value
            End Set
        End Property

        Public Property cod_produtor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_produtorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produtor' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_produtorColumn) = value
            End Set
        End Property

        Public Property cod_tipoproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_tipopropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipoproposta' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_tipopropostaColumn) = value
            End Set
        End Property

        Public Property cod_tipoendosso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_tipoendossoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipoendosso' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_tipoendossoColumn) = value
            End Set
        End Property

        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_statusColumn) = value
            End Set
        End Property

        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaoseguro' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.descricaoseguroColumn) = value
            End Set
        End Property

        Public Property cmp_endosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cmp_endossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cmp_endosso' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cmp_endossoColumn) = value
            End Set
        End Property

        Public Property renovar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.renovarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'renovar' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.renovarColumn) = value
            End Set
        End Property

        Public Property dtcadastro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.dtcadastroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtcadastro' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.dtcadastroColumn) = value
            End Set
        End Property

        Public Property dtemissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.dtemissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.dtemissaoColumn) = value
            End Set
        End Property

        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.dtiniciovigColumn) = value
            End Set
        End Property

        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.dtfinalvigColumn) = value
            End Set
        End Property

        Public Property nproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.npropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nproposta' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.npropostaColumn) = value
            End Set
        End Property

        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'napolice' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.napoliceColumn) = value
            End Set
        End Property

        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nendosso' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.nendossoColumn) = value
            End Set
        End Property

        Public Property emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.emitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emitido' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.emitidoColumn) = value
            End Set
        End Property

        Public Property bloqueio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.bloqueioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bloqueio' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.bloqueioColumn) = value
            End Set
        End Property

        Public Property atual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.atualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atual' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.atualColumn) = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.obsColumn) = value
            End Set
        End Property

        Public Property cod_ramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_ramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_ramoColumn) = value
            End Set
        End Property

        Public Property nome_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.nome_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome_cliente' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.nome_clienteColumn) = value
            End Set
        End Property

        Public Property descricao_ramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.descricao_ramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao_ramo' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.descricao_ramoColumn) = value
            End Set
        End Property

        Public Property descricao_seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.descricao_seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao_seguradora' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.descricao_seguradoraColumn) = value
            End Set
        End Property

        Public Property descricao_produto() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.descricao_produtoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao_produto' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.descricao_produtoColumn) = value
            End Set
        End Property

        Public Property nome_produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.nome_produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome_produtor' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.nome_produtorColumn) = value
            End Set
        End Property

        Public Property gerarnome() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.gerarnomeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'gerarnome' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.gerarnomeColumn) = value
            End Set
        End Property

        Public Property chaveorigem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.chaveorigemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveorigem' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.chaveorigemColumn) = value
            End Set
        End Property

        Public Property numeropasta() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.numeropastaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numeropasta' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.numeropastaColumn) = value
            End Set
        End Property

        Public Property qtdsinistros() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.qtdsinistrosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdsinistros' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.qtdsinistrosColumn) = value
            End Set
        End Property

        Public Property qtdsinistrosefeito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.qtdsinistrosefeitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdsinistrosefeito' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.qtdsinistrosefeitoColumn) = value
            End Set
        End Property

        Public Property motivoinativo() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.motivoinativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'motivoinativo' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.motivoinativoColumn) = value
            End Set
        End Property

        Public Property vencido() As String
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.vencidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vencido' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.vencidoColumn) = value
            End Set
        End Property

        Public Property cod_statusprospect() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearquivo_de_seguros.cod_statusprospectColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_statusprospect' na tabela 'arquivo_de_seguros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearquivo_de_seguros.cod_statusprospectColumn) = value
            End Set
        End Property

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tablearquivo_de_seguros.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_produtoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cod_produtoColumn)
        End Function

        Public Sub Setcod_produtoNull()
            Me(Me.tablearquivo_de_seguros.cod_produtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_produtorNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cod_produtorColumn)
        End Function

        Public Sub Setcod_produtorNull()
            Me(Me.tablearquivo_de_seguros.cod_produtorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_tipopropostaNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cod_tipopropostaColumn)
        End Function

        Public Sub Setcod_tipopropostaNull()
            Me(Me.tablearquivo_de_seguros.cod_tipopropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_tipoendossoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cod_tipoendossoColumn)
        End Function

        Public Sub Setcod_tipoendossoNull()
            Me(Me.tablearquivo_de_seguros.cod_tipoendossoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_statusNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cod_statusColumn)
        End Function

        Public Sub Setcod_statusNull()
            Me(Me.tablearquivo_de_seguros.cod_statusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoseguroNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.descricaoseguroColumn)
        End Function

        Public Sub SetdescricaoseguroNull()
            Me(Me.tablearquivo_de_seguros.descricaoseguroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscmp_endossoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cmp_endossoColumn)
        End Function

        Public Sub Setcmp_endossoNull()
            Me(Me.tablearquivo_de_seguros.cmp_endossoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsrenovarNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.renovarColumn)
        End Function

        Public Sub SetrenovarNull()
            Me(Me.tablearquivo_de_seguros.renovarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtcadastroNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.dtcadastroColumn)
        End Function

        Public Sub SetdtcadastroNull()
            Me(Me.tablearquivo_de_seguros.dtcadastroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.dtemissaoColumn)
        End Function

        Public Sub SetdtemissaoNull()
            Me(Me.tablearquivo_de_seguros.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.dtiniciovigColumn)
        End Function

        Public Sub SetdtiniciovigNull()
            Me(Me.tablearquivo_de_seguros.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.dtfinalvigColumn)
        End Function

        Public Sub SetdtfinalvigNull()
            Me(Me.tablearquivo_de_seguros.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnpropostaNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.npropostaColumn)
        End Function

        Public Sub SetnpropostaNull()
            Me(Me.tablearquivo_de_seguros.npropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.napoliceColumn)
        End Function

        Public Sub SetnapoliceNull()
            Me(Me.tablearquivo_de_seguros.napoliceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.nendossoColumn)
        End Function

        Public Sub SetnendossoNull()
            Me(Me.tablearquivo_de_seguros.nendossoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsemitidoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.emitidoColumn)
        End Function

        Public Sub SetemitidoNull()
            Me(Me.tablearquivo_de_seguros.emitidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tablearquivo_de_seguros.obsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tablearquivo_de_seguros.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isnome_clienteNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.nome_clienteColumn)
        End Function

        Public Sub Setnome_clienteNull()
            Me(Me.tablearquivo_de_seguros.nome_clienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isdescricao_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.descricao_seguradoraColumn)
        End Function

        Public Sub Setdescricao_seguradoraNull()
            Me(Me.tablearquivo_de_seguros.descricao_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isnome_produtorNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.nome_produtorColumn)
        End Function

        Public Function IschaveorigemNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.chaveorigemColumn)
        End Function

        Public Sub SetchaveorigemNull()
            Me(Me.tablearquivo_de_seguros.chaveorigemColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnumeropastaNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.numeropastaColumn)
        End Function

        Public Sub SetnumeropastaNull()
            Me(Me.tablearquivo_de_seguros.numeropastaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqtdsinistrosNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.qtdsinistrosColumn)
        End Function

        Public Sub SetqtdsinistrosNull()
            Me(Me.tablearquivo_de_seguros.qtdsinistrosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqtdsinistrosefeitoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.qtdsinistrosefeitoColumn)
        End Function

        Public Sub SetqtdsinistrosefeitoNull()
            Me(Me.tablearquivo_de_seguros.qtdsinistrosefeitoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmotivoinativoNull() As Boolean
            Return Me.IsNull(Me.tablearquivo_de_seguros.motivoinativoColumn)
        End Function

        Public Sub SetmotivoinativoNull()
            Me(Me.tablearquivo_de_seguros.motivoinativoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class arquivo_de_segurosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As arquivo_de_segurosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As arquivo_de_segurosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As arquivo_de_segurosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class a_tipopropostaDataTable

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnendosso = New Global.System.Data.DataColumn("endosso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendosso)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.Unique = true
        End Sub

        Public Function Newa_tipopropostaRow() As a_tipopropostaRow
            Return CType(Me.NewRow,a_tipopropostaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_tipopropostaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_tipopropostaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_tipopropostaRowChanged(Me, New a_tipopropostaRowChangeEvent(CType(e.Row,a_tipopropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_tipopropostaRowChanging(Me, New a_tipopropostaRowChangeEvent(CType(e.Row,a_tipopropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_tipopropostaRowDeleted(Me, New a_tipopropostaRowChangeEvent(CType(e.Row,a_tipopropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_tipopropostaRowDeleting(Me, New a_tipopropostaRowChangeEvent(CType(e.Row,a_tipopropostaRow), e.Action))
        End Sub

    End Class

    Partial Public Class a_tipopropostaRow
        Inherits Global.System.Data.DataRow

        Private tablea_tipoproposta As a_tipopropostaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablea_tipoproposta = CType(Me.Table,a_tipopropostaDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablea_tipoproposta.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablea_tipoproposta.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablea_tipoproposta.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'a_tipoproposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_tipoproposta.descricaoColumn) = value
            End Set
        End Property

        Public Property endosso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablea_tipoproposta.endossoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'endosso' na tabela 'a_tipoproposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_tipoproposta.endossoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablea_tipoproposta.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablea_tipoproposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class a_tipopropostaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_tipopropostaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_tipopropostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_tipopropostaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class a_tipoendossoDataTable
        Inherits Global.System.Data.TypedTableBase(Of a_tipoendossoRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columncancela As Global.System.Data.DataColumn

        Private columncod_ramo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "a_tipoendosso"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property cancelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncancela
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As a_tipoendossoRow
            Get
                Return CType(Me.Rows(index),a_tipoendossoRow)
            End Get
        End Property

        Public Event a_tipoendossoRowChanging As a_tipoendossoRowChangeEventHandler

        Public Event a_tipoendossoRowChanged As a_tipoendossoRowChangeEventHandler

        Public Event a_tipoendossoRowDeleting As a_tipoendossoRowChangeEventHandler

        Public Event a_tipoendossoRowDeleted As a_tipoendossoRowChangeEventHandler

        Public Overloads Sub Adda_tipoendossoRow(ByVal row As a_tipoendossoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As a_tipoendossoDataTable = CType(MyBase.Clone,a_tipoendossoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_tipoendossoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncancela = MyBase.Columns("cancela")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncancela = New Global.System.Data.DataColumn("cancela", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncancela)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function Newa_tipoendossoRow() As a_tipoendossoRow
            Return CType(Me.NewRow,a_tipoendossoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_tipoendossoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_tipoendossoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_tipoendossoRowChanged(Me, New a_tipoendossoRowChangeEvent(CType(e.Row,a_tipoendossoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_tipoendossoRowChanging(Me, New a_tipoendossoRowChangeEvent(CType(e.Row,a_tipoendossoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_tipoendossoRowDeleted(Me, New a_tipoendossoRowChangeEvent(CType(e.Row,a_tipoendossoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_tipoendossoRowDeleting(Me, New a_tipoendossoRowChangeEvent(CType(e.Row,a_tipoendossoRow), e.Action))
        End Sub

    End Class

    Partial Public Class a_tipoendossoRow
        Inherits Global.System.Data.DataRow

        Private tablea_tipoendosso As a_tipoendossoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablea_tipoendosso = CType(Me.Table,a_tipoendossoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablea_tipoendosso.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'a_tipoendosso' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_tipoendosso.codigoColumn) = value
            End Set
        End Property

        Public Property cancela() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablea_tipoendosso.cancelaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cancela' na tabela 'a_tipoendosso' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_tipoendosso.cancelaColumn) = value
            End Set
        End Property

        Public Property cod_ramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablea_tipoendosso.cod_ramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'a_tipoendosso' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_tipoendosso.cod_ramoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablea_tipoendosso.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'a_tipoendosso' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_tipoendosso.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablea_tipoendosso.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablea_tipoendosso.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tablea_tipoendosso.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tablea_tipoendosso.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablea_tipoendosso.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablea_tipoendosso.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class a_tipoendossoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_tipoendossoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_tipoendossoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_tipoendossoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class a_statuspropostaDataTable
        Inherits Global.System.Data.TypedTableBase(Of a_statuspropostaRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "a_statusproposta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As a_statuspropostaRow
            Get
                Return CType(Me.Rows(index),a_statuspropostaRow)
            End Get
        End Property

        Public Event a_statuspropostaRowChanging As a_statuspropostaRowChangeEventHandler

        Public Event a_statuspropostaRowChanged As a_statuspropostaRowChangeEventHandler

        Public Event a_statuspropostaRowDeleting As a_statuspropostaRowChangeEventHandler

        Public Event a_statuspropostaRowDeleted As a_statuspropostaRowChangeEventHandler

        Public Overloads Sub Adda_statuspropostaRow(ByVal row As a_statuspropostaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As a_statuspropostaDataTable = CType(MyBase.Clone,a_statuspropostaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_statuspropostaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function Newa_statuspropostaRow() As a_statuspropostaRow
            Return CType(Me.NewRow,a_statuspropostaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_statuspropostaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_statuspropostaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_statuspropostaRowChanged(Me, New a_statuspropostaRowChangeEvent(CType(e.Row,a_statuspropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_statuspropostaRowChanging(Me, New a_statuspropostaRowChangeEvent(CType(e.Row,a_statuspropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_statuspropostaRowDeleted(Me, New a_statuspropostaRowChangeEvent(CType(e.Row,a_statuspropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_statuspropostaRowDeleting(Me, New a_statuspropostaRowChangeEvent(CType(e.Row,a_statuspropostaRow), e.Action))
        End Sub

    End Class

    Partial Public Class a_statuspropostaRow
        Inherits Global.System.Data.DataRow

        Private tablea_statusproposta As a_statuspropostaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablea_statusproposta = CType(Me.Table,a_statuspropostaDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablea_statusproposta.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'a_statusproposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_statusproposta.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablea_statusproposta.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'a_statusproposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_statusproposta.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablea_statusproposta.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablea_statusproposta.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablea_statusproposta.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablea_statusproposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class a_statuspropostaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_statuspropostaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_statuspropostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_statuspropostaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class seg_propostaDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_proposta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property chavepastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavepasta
            End Get
        End Property

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property cod_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produto
            End Get
        End Property

        Public ReadOnly Property cod_produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produtor
            End Get
        End Property

        Public ReadOnly Property cod_tipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipoproposta
            End Get
        End Property

        Public ReadOnly Property cod_tipoendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipoendosso
            End Get
        End Property

        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property

        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property

        Public ReadOnly Property cmp_endossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmp_endosso
            End Get
        End Property

        Public ReadOnly Property renovarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenovar
            End Get
        End Property

        Public ReadOnly Property dtcadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtcadastro
            End Get
        End Property

        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property

        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property

        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property

        Public ReadOnly Property npropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnproposta
            End Get
        End Property

        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property

        Public ReadOnly Property nendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnendosso
            End Get
        End Property

        Public ReadOnly Property emitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemitido
            End Get
        End Property

    End Class

    Partial Public Class seg_propostaRow
        Inherits Global.System.Data.DataRow

        Private tableseg_proposta As seg_propostaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_proposta = CType(Me.Table,seg_propostaDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tableseg_proposta.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tableseg_proposta.chaveColumn) = value
            End Set
        End Property

        Public Property chavepasta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.chavepastaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chavepasta' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.chavepastaColumn) = value
            End Set
        End Property

        Public Property cod_seguradora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_seguradoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Property cod_produto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_produtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produto' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_produtoColumn) = value
            End Set
        End Property

        Public Property cod_produtor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_produtorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produtor' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_produtorColumn) = value
            End Set
        End Property

        Public Property cod_tipoproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_tipopropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipoproposta' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_tipopropostaColumn) = value
            End Set
        End Property

        Public Property cod_tipoendosso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_tipoendossoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipoendosso' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_tipoendossoColumn) = value
            End Set
        End Property

        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_statusColumn) = value
            End Set
        End Property

        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaoseguro' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.descricaoseguroColumn) = value
            End Set
        End Property

        Public Property cmp_endosso() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cmp_endossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cmp_endosso' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cmp_endossoColumn) = value
            End Set
        End Property

        Public Property renovar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.renovarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'renovar' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.renovarColumn) = value
            End Set
        End Property

        Public Property dtcadastro() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.dtcadastroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtcadastro' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.dtcadastroColumn) = value
            End Set
        End Property

        Public Property dtemissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.dtemissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.dtemissaoColumn) = value
            End Set
        End Property

        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.dtiniciovigColumn) = value
            End Set
        End Property

        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.dtfinalvigColumn) = value
            End Set
        End Property

        Public Property nproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.npropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nproposta' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.npropostaColumn) = value
            End Set
        End Property

        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'napolice' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.napoliceColumn) = value
            End Set
        End Property

        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nendosso' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.nendossoColumn) = value
            End Set
        End Property

        Public Property emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.emitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emitido' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.emitidoColumn) = value
            End Set
        End Property

        Public Property bloqueio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.bloqueioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bloqueio' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.bloqueioColumn) = value
            End Set
        End Property

        Public Property atual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.atualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atual' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.atualColumn) = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.obsColumn) = value
            End Set
        End Property

        Public Property gerarnome() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.gerarnomeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'gerarnome' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.gerarnomeColumn) = value
            End Set
        End Property

        Public Property chaveorigem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.chaveorigemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveorigem' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.chaveorigemColumn) = value
            End Set
        End Property

        Public Property dtprospeccao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.dtprospeccaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtprospeccao' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.dtprospeccaoColumn) = value
            End Set
        End Property

        Public Property cod_grupo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_grupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_grupo' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_grupoColumn) = value
            End Set
        End Property

        Public Property numeropasta() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.numeropastaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numeropasta' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.numeropastaColumn) = value
            End Set
        End Property

        Public Property cod_usuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_proposta.cod_usuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_usuario' na tabela 'seg_proposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_proposta.cod_usuarioColumn) = value
            End Set
        End Property

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tableseg_proposta.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_produtoNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_produtoColumn)
        End Function

        Public Sub Setcod_produtoNull()
            Me(Me.tableseg_proposta.cod_produtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_produtorNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_produtorColumn)
        End Function

        Public Sub Setcod_produtorNull()
            Me(Me.tableseg_proposta.cod_produtorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_tipopropostaNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_tipopropostaColumn)
        End Function

        Public Sub Setcod_tipopropostaNull()
            Me(Me.tableseg_proposta.cod_tipopropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_tipoendossoNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_tipoendossoColumn)
        End Function

        Public Sub Setcod_tipoendossoNull()
            Me(Me.tableseg_proposta.cod_tipoendossoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_statusNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_statusColumn)
        End Function

        Public Sub Setcod_statusNull()
            Me(Me.tableseg_proposta.cod_statusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoseguroNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.descricaoseguroColumn)
        End Function

        Public Sub SetdescricaoseguroNull()
            Me(Me.tableseg_proposta.descricaoseguroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscmp_endossoNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cmp_endossoColumn)
        End Function

        Public Sub Setcmp_endossoNull()
            Me(Me.tableseg_proposta.cmp_endossoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsrenovarNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.renovarColumn)
        End Function

        Public Sub SetrenovarNull()
            Me(Me.tableseg_proposta.renovarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtcadastroNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.dtcadastroColumn)
        End Function

        Public Sub SetdtcadastroNull()
            Me(Me.tableseg_proposta.dtcadastroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.dtemissaoColumn)
        End Function

        Public Sub SetdtemissaoNull()
            Me(Me.tableseg_proposta.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.dtiniciovigColumn)
        End Function

        Public Sub SetdtiniciovigNull()
            Me(Me.tableseg_proposta.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.dtfinalvigColumn)
        End Function

        Public Sub SetdtfinalvigNull()
            Me(Me.tableseg_proposta.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnpropostaNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.npropostaColumn)
        End Function

        Public Sub SetnpropostaNull()
            Me(Me.tableseg_proposta.npropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.napoliceColumn)
        End Function

        Public Sub SetnapoliceNull()
            Me(Me.tableseg_proposta.napoliceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.nendossoColumn)
        End Function

        Public Sub SetnendossoNull()
            Me(Me.tableseg_proposta.nendossoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsemitidoNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.emitidoColumn)
        End Function

        Public Sub SetemitidoNull()
            Me(Me.tableseg_proposta.emitidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tableseg_proposta.obsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IschaveorigemNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.chaveorigemColumn)
        End Function

        Public Sub SetchaveorigemNull()
            Me(Me.tableseg_proposta.chaveorigemColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_grupoNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_grupoColumn)
        End Function

        Public Sub Setcod_grupoNull()
            Me(Me.tableseg_proposta.cod_grupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnumeropastaNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.numeropastaColumn)
        End Function

        Public Sub SetnumeropastaNull()
            Me(Me.tableseg_proposta.numeropastaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_usuarioNull() As Boolean
            Return Me.IsNull(Me.tableseg_proposta.cod_usuarioColumn)
        End Function

        Public Sub Setcod_usuarioNull()
            Me(Me.tableseg_proposta.cod_usuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property seg_pastaRow() As seg_pastaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_SEGPROPOSTA_PASTA_RE_NVRF")),seg_pastaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_SEGPROPOSTA_PASTA_RE_NVRF"))
            End Set
        End Property

        Public Property a_statuspropostaRow() As a_statuspropostaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF")),a_statuspropostaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_SEGPROPOSTA_STATUSPROPOSTA_RE_NVRF"))
            End Set
        End Property

        Public Property a_tipoendossoRow() As a_tipoendossoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF")),a_tipoendossoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_SEGPROPOSTA_TIPOENDOSSO_RE_NVRF"))
            End Set
        End Property

        Public Property a_tipopropostaRow() As a_tipopropostaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF")),a_tipopropostaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_SEGPROPOSTA_TIPOPROPOSTA_RE_NVRF"))
            End Set
        End Property

    End Class

    Partial Public Class seg_propostaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_propostaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_propostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_propostaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class seg_itensDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itens"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property

        Public ReadOnly Property nitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnitem
            End Get
        End Property

        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property

        Public ReadOnly Property ativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnativo
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itensRow
            Get
                Return CType(Me.Rows(index),seg_itensRow)
            End Get
        End Property

        Public Overloads Sub Addseg_itensRow(ByVal row As seg_itensRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itensDataTable = CType(MyBase.Clone,seg_itensDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columnnitem = MyBase.Columns("nitem")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columnativo = MyBase.Columns("ativo")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveproposta)
            Me.columnnitem = New Global.System.Data.DataColumn("nitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnitem)
            Me.columndescricaoseguro = New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoseguro)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
        End Sub

        Public Function Newseg_itensRow() As seg_itensRow
            Return CType(Me.NewRow,seg_itensRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itensRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itensRowChanged(Me, New seg_itensRowChangeEvent(CType(e.Row,seg_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itensRowChanging(Me, New seg_itensRowChangeEvent(CType(e.Row,seg_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itensRowDeleted(Me, New seg_itensRowChangeEvent(CType(e.Row,seg_itensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itensRowDeleting(Me, New seg_itensRowChangeEvent(CType(e.Row,seg_itensRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_itensRow
        Inherits Global.System.Data.DataRow

        Private tableseg_itens As seg_itensDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itens = CType(Me.Table,seg_itensDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itens.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seg_itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itens.chaveColumn) = value
            End Set
        End Property

        Public Property chaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itens.chavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveproposta' na tabela 'seg_itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itens.chavepropostaColumn) = value
            End Set
        End Property

        Public Property nitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itens.nitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nitem' na tabela 'seg_itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itens.nitemColumn) = value
            End Set
        End Property

        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itens.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaoseguro' na tabela 'seg_itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itens.descricaoseguroColumn) = value
            End Set
        End Property

        Public Property ativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_itens.ativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ativo' na tabela 'seg_itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itens.ativoColumn) = value
            End Set
        End Property

        Public Function IschavepropostaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itens.chavepropostaColumn)
        End Function

        Public Sub SetchavepropostaNull()
            Me(Me.tableseg_itens.chavepropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoseguroNull() As Boolean
            Return Me.IsNull(Me.tableseg_itens.descricaoseguroColumn)
        End Function

        Public Sub SetdescricaoseguroNull()
            Me(Me.tableseg_itens.descricaoseguroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsativoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itens.ativoColumn)
        End Function

        Public Sub SetativoNull()
            Me(Me.tableseg_itens.ativoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property seg_propostaRow() As seg_propostaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_SEGITENS_PROPOSTA_RE_NVRF")),seg_propostaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_SEGITENS_PROPOSTA_RE_NVRF"))
            End Set
        End Property

    End Class

    Partial Public Class seg_itensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_itensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_itensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_itensRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class coberturasDataTable
        Inherits Global.System.Data.TypedTableBase(Of coberturasRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnativo As Global.System.Data.DataColumn

        Private columncod_ramo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Private columnfranquia_padrao As Global.System.Data.DataColumn

        Private columnid_importacao As Global.System.Data.DataColumn

        Private columnis_padrao As Global.System.Data.DataColumn

        Private columnobs_padrao As Global.System.Data.DataColumn

        Private columnordem As Global.System.Data.DataColumn

        Private columnpremio_padrao As Global.System.Data.DataColumn

        Private columnuso_padrao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "coberturas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property ativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnativo
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property franquia_padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfranquia_padrao
            End Get
        End Property

        Public ReadOnly Property id_importacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_importacao
            End Get
        End Property

        Public ReadOnly Property is_padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_padrao
            End Get
        End Property

        Public ReadOnly Property obs_padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs_padrao
            End Get
        End Property

        Public ReadOnly Property ordemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordem
            End Get
        End Property

        Public ReadOnly Property premio_padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremio_padrao
            End Get
        End Property

        Public ReadOnly Property uso_padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuso_padrao
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As coberturasRow
            Get
                Return CType(Me.Rows(index),coberturasRow)
            End Get
        End Property

        Public Event coberturasRowChanging As coberturasRowChangeEventHandler

        Public Event coberturasRowChanged As coberturasRowChangeEventHandler

        Public Event coberturasRowDeleting As coberturasRowChangeEventHandler

        Public Event coberturasRowDeleted As coberturasRowChangeEventHandler

        Public Overloads Sub AddcoberturasRow(ByVal row As coberturasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As coberturasDataTable = CType(MyBase.Clone,coberturasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New coberturasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnfranquia_padrao = MyBase.Columns("franquia_padrao")
            Me.columnid_importacao = MyBase.Columns("id_importacao")
            Me.columnis_padrao = MyBase.Columns("is_padrao")
            Me.columnobs_padrao = MyBase.Columns("obs_padrao")
            Me.columnordem = MyBase.Columns("ordem")
            Me.columnpremio_padrao = MyBase.Columns("premio_padrao")
            Me.columnuso_padrao = MyBase.Columns("uso_padrao")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnfranquia_padrao = New Global.System.Data.DataColumn("franquia_padrao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfranquia_padrao)
            Me.columnid_importacao = New Global.System.Data.DataColumn("id_importacao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_importacao)
            Me.columnis_padrao = New Global.System.Data.DataColumn("is_padrao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_padrao)
            Me.columnobs_padrao = New Global.System.Data.DataColumn("obs_padrao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs_padrao)
            Me.columnordem = New Global.System.Data.DataColumn("ordem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnordem)
            Me.columnpremio_padrao = New Global.System.Data.DataColumn("premio_padrao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremio_padrao)
            Me.columnuso_padrao = New Global.System.Data.DataColumn("uso_padrao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuso_padrao)
        End Sub

        Public Function NewcoberturasRow() As coberturasRow
            Return CType(Me.NewRow,coberturasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New coberturasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(coberturasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent coberturasRowChanged(Me, New coberturasRowChangeEvent(CType(e.Row,coberturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent coberturasRowChanging(Me, New coberturasRowChangeEvent(CType(e.Row,coberturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent coberturasRowDeleted(Me, New coberturasRowChangeEvent(CType(e.Row,coberturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent coberturasRowDeleting(Me, New coberturasRowChangeEvent(CType(e.Row,coberturasRow), e.Action))
        End Sub

    End Class

    Partial Public Class coberturasRow
        Inherits Global.System.Data.DataRow

        Private tablecoberturas As coberturasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecoberturas = CType(Me.Table,coberturasDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.chaveColumn) = value
            End Set
        End Property

        Public Property ativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.ativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ativo' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.ativoColumn) = value
            End Set
        End Property

        Public Property cod_ramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.cod_ramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.cod_ramoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.descricaoColumn) = value
            End Set
        End Property

        Public Property franquia_padrao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.franquia_padraoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'franquia_padrao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.franquia_padraoColumn) = value
            End Set
        End Property

        Public Property id_importacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.id_importacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'id_importacao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.id_importacaoColumn) = value
            End Set
        End Property

        Public Property is_padrao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.is_padraoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'is_padrao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.is_padraoColumn) = value
            End Set
        End Property

        Public Property obs_padrao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.obs_padraoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs_padrao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.obs_padraoColumn) = value
            End Set
        End Property

        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ordem' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.ordemColumn) = value
            End Set
        End Property

        Public Property premio_padrao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.premio_padraoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premio_padrao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.premio_padraoColumn) = value
            End Set
        End Property

        Public Property uso_padrao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.uso_padraoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'uso_padrao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.uso_padraoColumn) = value
            End Set
        End Property

        Public Function IsativoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.ativoColumn)
        End Function

        Public Sub SetativoNull()
            Me(Me.tablecoberturas.ativoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tablecoberturas.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecoberturas.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isid_importacaoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.id_importacaoColumn)
        End Function

        Public Sub Setid_importacaoNull()
            Me(Me.tablecoberturas.id_importacaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.ordemColumn)
        End Function

        Public Sub SetordemNull()
            Me(Me.tablecoberturas.ordemColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class coberturasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As coberturasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As coberturasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As coberturasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class seg_itenscoberturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_itenscoberturaRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnchavecobertura As Global.System.Data.DataColumn

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columnfranquia As Global.System.Data.DataColumn

        Private columnobs As Global.System.Data.DataColumn

        Private columnpremio As Global.System.Data.DataColumn

        Private columnvaloris As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itenscobertura"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property chavecoberturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavecobertura
            End Get
        End Property

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property franquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfranquia
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        Public ReadOnly Property premioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremio
            End Get
        End Property

        Public ReadOnly Property valorisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaloris
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itenscoberturaRow
            Get
                Return CType(Me.Rows(index),seg_itenscoberturaRow)
            End Get
        End Property

        Public Event seg_itenscoberturaRowChanging As seg_itenscoberturaRowChangeEventHandler

        Public Event seg_itenscoberturaRowChanged As seg_itenscoberturaRowChangeEventHandler

        Public Event seg_itenscoberturaRowDeleting As seg_itenscoberturaRowChangeEventHandler

        Public Event seg_itenscoberturaRowDeleted As seg_itenscoberturaRowChangeEventHandler

        Public Overloads Sub Addseg_itenscoberturaRow(ByVal row As seg_itenscoberturaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itenscoberturaDataTable = CType(MyBase.Clone,seg_itenscoberturaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenscoberturaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchavecobertura = MyBase.Columns("chavecobertura")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columnfranquia = MyBase.Columns("franquia")
            Me.columnobs = MyBase.Columns("obs")
            Me.columnpremio = MyBase.Columns("premio")
            Me.columnvaloris = MyBase.Columns("valoris")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchavecobertura = New Global.System.Data.DataColumn("chavecobertura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavecobertura)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columnfranquia = New Global.System.Data.DataColumn("franquia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfranquia)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columnpremio = New Global.System.Data.DataColumn("premio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremio)
            Me.columnvaloris = New Global.System.Data.DataColumn("valoris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaloris)
        End Sub

        Public Function Newseg_itenscoberturaRow() As seg_itenscoberturaRow
            Return CType(Me.NewRow,seg_itenscoberturaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itenscoberturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itenscoberturaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itenscoberturaRowChanged(Me, New seg_itenscoberturaRowChangeEvent(CType(e.Row,seg_itenscoberturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itenscoberturaRowChanging(Me, New seg_itenscoberturaRowChangeEvent(CType(e.Row,seg_itenscoberturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itenscoberturaRowDeleted(Me, New seg_itenscoberturaRowChangeEvent(CType(e.Row,seg_itenscoberturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itenscoberturaRowDeleting(Me, New seg_itenscoberturaRowChangeEvent(CType(e.Row,seg_itenscoberturaRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_itenscoberturaRow
        Inherits Global.System.Data.DataRow

        Private tableseg_itenscobertura As seg_itenscoberturaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itenscobertura = CType(Me.Table,seg_itenscoberturaDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seg_itenscobertura' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.chaveColumn) = value
            End Set
        End Property

        Public Property chavecobertura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.chavecoberturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chavecobertura' na tabela 'seg_itenscobertura' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.chavecoberturaColumn) = value
            End Set
        End Property

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'seg_itenscobertura' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.chaveitemColumn) = value
            End Set
        End Property

        Public Property franquia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.franquiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'franquia' na tabela 'seg_itenscobertura' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.franquiaColumn) = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'seg_itenscobertura' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.obsColumn) = value
            End Set
        End Property

        Public Property premio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.premioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premio' na tabela 'seg_itenscobertura' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.premioColumn) = value
            End Set
        End Property

        Public Property valoris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.valorisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valoris' na tabela 'seg_itenscobertura' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.valorisColumn) = value
            End Set
        End Property

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscobertura.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tableseg_itenscobertura.obsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property seg_itensRow() As seg_itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF")),seg_itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_SEGITENSCOBERTURA_ITEM_RE_NVRF"))
            End Set
        End Property

    End Class

    Partial Public Class seg_itenscoberturaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_itenscoberturaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_itenscoberturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_itenscoberturaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class clausulasDataTable
        Inherits Global.System.Data.TypedTableBase(Of clausulasRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnativo As Global.System.Data.DataColumn

        Private columncod_ramo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Private columnobs_padrao As Global.System.Data.DataColumn

        Private columnordem As Global.System.Data.DataColumn

        Private columnuso_padrao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "clausulas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property ativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnativo
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property obs_padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs_padrao
            End Get
        End Property

        Public ReadOnly Property ordemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordem
            End Get
        End Property

        Public ReadOnly Property uso_padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuso_padrao
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As clausulasRow
            Get
                Return CType(Me.Rows(index),clausulasRow)
            End Get
        End Property

        Public Event clausulasRowChanging As clausulasRowChangeEventHandler

        Public Event clausulasRowChanged As clausulasRowChangeEventHandler

        Public Event clausulasRowDeleting As clausulasRowChangeEventHandler

        Public Event clausulasRowDeleted As clausulasRowChangeEventHandler

        Public Overloads Sub AddclausulasRow(ByVal row As clausulasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clausulasDataTable = CType(MyBase.Clone,clausulasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clausulasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnobs_padrao = MyBase.Columns("obs_padrao")
            Me.columnordem = MyBase.Columns("ordem")
            Me.columnuso_padrao = MyBase.Columns("uso_padrao")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnobs_padrao = New Global.System.Data.DataColumn("obs_padrao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs_padrao)
            Me.columnordem = New Global.System.Data.DataColumn("ordem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnordem)
            Me.columnuso_padrao = New Global.System.Data.DataColumn("uso_padrao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuso_padrao)
        End Sub

        Public Function NewclausulasRow() As clausulasRow
            Return CType(Me.NewRow,clausulasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clausulasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clausulasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clausulasRowChanged(Me, New clausulasRowChangeEvent(CType(e.Row,clausulasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clausulasRowChanging(Me, New clausulasRowChangeEvent(CType(e.Row,clausulasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clausulasRowDeleted(Me, New clausulasRowChangeEvent(CType(e.Row,clausulasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clausulasRowDeleting(Me, New clausulasRowChangeEvent(CType(e.Row,clausulasRow), e.Action))
        End Sub

    End Class

    Partial Public Class clausulasRow
        Inherits Global.System.Data.DataRow

        Private tableclausulas As clausulasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclausulas = CType(Me.Table,clausulasDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.chaveColumn) = value
            End Set
        End Property

        Public Property ativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.ativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ativo' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.ativoColumn) = value
            End Set
        End Property

        Public Property cod_ramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.cod_ramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.cod_ramoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.descricaoColumn) = value
            End Set
        End Property

        Public Property obs_padrao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.obs_padraoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs_padrao' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.obs_padraoColumn) = value
            End Set
        End Property

        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ordem' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.ordemColumn) = value
            End Set
        End Property

        Public Property uso_padrao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.uso_padraoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'uso_padrao' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.uso_padraoColumn) = value
            End Set
        End Property

        Public Function IsativoNull() As Boolean
            Return Me.IsNull(Me.tableclausulas.ativoColumn)
        End Function

        Public Sub SetativoNull()
            Me(Me.tableclausulas.ativoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tableclausulas.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tableclausulas.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableclausulas.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableclausulas.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tableclausulas.ordemColumn)
        End Function

        Public Sub SetordemNull()
            Me(Me.tableclausulas.ordemColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class clausulasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clausulasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clausulasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clausulasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class seg_itensclausulaDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_itensclausulaRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnchaveclausula As Global.System.Data.DataColumn

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columnobs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itensclausula"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property chaveclausulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveclausula
            End Get
        End Property

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itensclausulaRow
            Get
                Return CType(Me.Rows(index),seg_itensclausulaRow)
            End Get
        End Property

        Public Event seg_itensclausulaRowChanging As seg_itensclausulaRowChangeEventHandler

        Public Event seg_itensclausulaRowChanged As seg_itensclausulaRowChangeEventHandler

        Public Event seg_itensclausulaRowDeleting As seg_itensclausulaRowChangeEventHandler

        Public Event seg_itensclausulaRowDeleted As seg_itensclausulaRowChangeEventHandler

        Public Overloads Sub Addseg_itensclausulaRow(ByVal row As seg_itensclausulaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itensclausulaDataTable = CType(MyBase.Clone,seg_itensclausulaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensclausulaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchaveclausula = MyBase.Columns("chaveclausula")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columnobs = MyBase.Columns("obs")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchaveclausula = New Global.System.Data.DataColumn("chaveclausula", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveclausula)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
        End Sub

        Public Function Newseg_itensclausulaRow() As seg_itensclausulaRow
            Return CType(Me.NewRow,seg_itensclausulaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itensclausulaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itensclausulaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itensclausulaRowChanged(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row,seg_itensclausulaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itensclausulaRowChanging(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row,seg_itensclausulaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itensclausulaRowDeleted(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row,seg_itensclausulaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itensclausulaRowDeleting(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row,seg_itensclausulaRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_itensclausulaRow
        Inherits Global.System.Data.DataRow

        Private tableseg_itensclausula As seg_itensclausulaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itensclausula = CType(Me.Table,seg_itensclausulaDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensclausula.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seg_itensclausula' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensclausula.chaveColumn) = value
            End Set
        End Property

        Public Property chaveclausula() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensclausula.chaveclausulaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveclausula' na tabela 'seg_itensclausula' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensclausula.chaveclausulaColumn) = value
            End Set
        End Property

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensclausula.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'seg_itensclausula' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensclausula.chaveitemColumn) = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensclausula.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'seg_itensclausula' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensclausula.obsColumn) = value
            End Set
        End Property

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensclausula.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tableseg_itensclausula.obsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property seg_itensRow() As seg_itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF")),seg_itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NVRI_SEGITENSCLAUSULA_ITEM_RE_NVRF"))
            End Set
        End Property

    End Class

    Partial Public Class seg_itensclausulaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_itensclausulaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_itensclausulaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_itensclausulaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class a_truefalseDataTable
        Inherits Global.System.Data.TypedTableBase(Of a_truefalseRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "a_truefalse"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As a_truefalseRow
            Get
                Return CType(Me.Rows(index),a_truefalseRow)
            End Get
        End Property

        Public Event a_truefalseRowChanging As a_truefalseRowChangeEventHandler

        Public Event a_truefalseRowChanged As a_truefalseRowChangeEventHandler

        Public Event a_truefalseRowDeleting As a_truefalseRowChangeEventHandler

        Public Event a_truefalseRowDeleted As a_truefalseRowChangeEventHandler

        Public Overloads Sub Adda_truefalseRow(ByVal row As a_truefalseRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As a_truefalseDataTable = CType(MyBase.Clone,a_truefalseDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_truefalseDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function Newa_truefalseRow() As a_truefalseRow
            Return CType(Me.NewRow,a_truefalseRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New a_truefalseRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(a_truefalseRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent a_truefalseRowChanged(Me, New a_truefalseRowChangeEvent(CType(e.Row,a_truefalseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent a_truefalseRowChanging(Me, New a_truefalseRowChangeEvent(CType(e.Row,a_truefalseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent a_truefalseRowDeleted(Me, New a_truefalseRowChangeEvent(CType(e.Row,a_truefalseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent a_truefalseRowDeleting(Me, New a_truefalseRowChangeEvent(CType(e.Row,a_truefalseRow), e.Action))
        End Sub

    End Class

    Partial Public Class a_truefalseRow
        Inherits Global.System.Data.DataRow

        Private tablea_truefalse As a_truefalseDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablea_truefalse = CType(Me.Table,a_truefalseDataTable)
        End Sub

        Public Property codigo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablea_truefalse.codigoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'a_truefalse' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_truefalse.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablea_truefalse.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'a_truefalse' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablea_truefalse.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablea_truefalse.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablea_truefalse.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablea_truefalse.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablea_truefalse.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class a_truefalseRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As a_truefalseRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As a_truefalseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As a_truefalseRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class seg_grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_grupoRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_grupo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_grupoRow
            Get
                Return CType(Me.Rows(index),seg_grupoRow)
            End Get
        End Property

        Public Event seg_grupoRowChanging As seg_grupoRowChangeEventHandler

        Public Event seg_grupoRowChanged As seg_grupoRowChangeEventHandler

        Public Event seg_grupoRowDeleting As seg_grupoRowChangeEventHandler

        Public Event seg_grupoRowDeleted As seg_grupoRowChangeEventHandler

        Public Overloads Sub Addseg_grupoRow(ByVal row As seg_grupoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_grupoDataTable = CType(MyBase.Clone,seg_grupoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_grupoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function Newseg_grupoRow() As seg_grupoRow
            Return CType(Me.NewRow,seg_grupoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_grupoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_grupoRowChanged(Me, New seg_grupoRowChangeEvent(CType(e.Row,seg_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_grupoRowChanging(Me, New seg_grupoRowChangeEvent(CType(e.Row,seg_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_grupoRowDeleted(Me, New seg_grupoRowChangeEvent(CType(e.Row,seg_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_grupoRowDeleting(Me, New seg_grupoRowChangeEvent(CType(e.Row,seg_grupoRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_grupoRow
        Inherits Global.System.Data.DataRow

        Private tableseg_grupo As seg_grupoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_grupo = CType(Me.Table,seg_grupoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_grupo.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'seg_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_grupo.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_grupo.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'seg_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_grupo.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableseg_grupo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableseg_grupo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_grupo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableseg_grupo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seg_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_grupoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class todositensDataTable
        Inherits Global.System.Data.TypedTableBase(Of todositensRow)

        Private columndescricaoseguro As Global.System.Data.DataColumn

        Private columnnproposta As Global.System.Data.DataColumn

        Private columnnapolice As Global.System.Data.DataColumn

        Private columndescricao_ramo As Global.System.Data.DataColumn

        Private columnnitem As Global.System.Data.DataColumn

        Private columndescricaoitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "todositens"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property

        Public ReadOnly Property npropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnproposta
            End Get
        End Property

        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property

        Public ReadOnly Property descricao_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_ramo
            End Get
        End Property

        Public ReadOnly Property nitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnitem
            End Get
        End Property

        Public ReadOnly Property descricaoitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As todositensRow
            Get
                Return CType(Me.Rows(index),todositensRow)
            End Get
        End Property

        Public Event todositensRowChanging As todositensRowChangeEventHandler

        Public Event todositensRowChanged As todositensRowChangeEventHandler

        Public Event todositensRowDeleting As todositensRowChangeEventHandler

        Public Event todositensRowDeleted As todositensRowChangeEventHandler

        Public Overloads Sub AddtodositensRow(ByVal row As todositensRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As todositensDataTable = CType(MyBase.Clone,todositensDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New todositensDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columnnproposta = MyBase.Columns("nproposta")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columndescricao_ramo = MyBase.Columns("descricao_ramo")
            Me.columnnitem = MyBase.Columns("nitem")
            Me.columndescricaoitem = MyBase.Columns("descricaoitem")
        End Sub

        Private Sub InitClass()
            Me.columndescricaoseguro = New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoseguro)
            Me.columnnproposta = New Global.System.Data.DataColumn("nproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnproposta)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columndescricao_ramo = New Global.System.Data.DataColumn("descricao_ramo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao_ramo)
            Me.columnnitem = New Global.System.Data.DataColumn("nitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnitem)
            Me.columndescricaoitem = New Global.System.Data.DataColumn("descricaoitem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoitem)
        End Sub

        Public Function NewtodositensRow() As todositensRow
            Return CType(Me.NewRow,todositensRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New todositensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(todositensRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent todositensRowChanged(Me, New todositensRowChangeEvent(CType(e.Row,todositensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent todositensRowChanging(Me, New todositensRowChangeEvent(CType(e.Row,todositensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent todositensRowDeleted(Me, New todositensRowChangeEvent(CType(e.Row,todositensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent todositensRowDeleting(Me, New todositensRowChangeEvent(CType(e.Row,todositensRow), e.Action))
        End Sub

    End Class

    Partial Public Class todositensRow
        Inherits Global.System.Data.DataRow

        Private tabletodositens As todositensDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletodositens = CType(Me.Table,todositensDataTable)
        End Sub

        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletodositens.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaoseguro' na tabela 'todositens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletodositens.descricaoseguroColumn) = value
            End Set
        End Property

        Public Property nproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tabletodositens.npropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nproposta' na tabela 'todositens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletodositens.npropostaColumn) = value
            End Set
        End Property

        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tabletodositens.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'napolice' na tabela 'todositens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletodositens.napoliceColumn) = value
            End Set
        End Property

        Public Property descricao_ramo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletodositens.descricao_ramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao_ramo' na tabela 'todositens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletodositens.descricao_ramoColumn) = value
            End Set
        End Property

        Public Property nitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletodositens.nitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nitem' na tabela 'todositens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletodositens.nitemColumn) = value
            End Set
        End Property

        Public Property descricaoitem() As String
            Get
                Try 
                    Return CType(Me(Me.tabletodositens.descricaoitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaoitem' na tabela 'todositens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletodositens.descricaoitemColumn) = value
            End Set
        End Property

        Public Function IsdescricaoseguroNull() As Boolean
            Return Me.IsNull(Me.tabletodositens.descricaoseguroColumn)
        End Function

        Public Sub SetdescricaoseguroNull()
            Me(Me.tabletodositens.descricaoseguroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnpropostaNull() As Boolean
            Return Me.IsNull(Me.tabletodositens.npropostaColumn)
        End Function

        Public Sub SetnpropostaNull()
            Me(Me.tabletodositens.npropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tabletodositens.napoliceColumn)
        End Function

        Public Sub SetnapoliceNull()
            Me(Me.tabletodositens.napoliceColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class todositensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As todositensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As todositensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As todositensRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class seguradora_produtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of seguradora_produtoRow)

        Private columndescricao_completa As Global.System.Data.DataColumn

        Private columncodigo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seguradora_produto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property descricao_completaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_completa
            End Get
        End Property

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seguradora_produtoRow
            Get
                Return CType(Me.Rows(index),seguradora_produtoRow)
            End Get
        End Property

        Public Event seguradora_produtoRowChanging As seguradora_produtoRowChangeEventHandler

        Public Event seguradora_produtoRowChanged As seguradora_produtoRowChangeEventHandler

        Public Event seguradora_produtoRowDeleting As seguradora_produtoRowChangeEventHandler

        Public Event seguradora_produtoRowDeleted As seguradora_produtoRowChangeEventHandler

        Public Overloads Sub Addseguradora_produtoRow(ByVal row As seguradora_produtoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seguradora_produtoDataTable = CType(MyBase.Clone,seguradora_produtoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seguradora_produtoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndescricao_completa = MyBase.Columns("descricao_completa")
            Me.columncodigo = MyBase.Columns("codigo")
        End Sub

        Private Sub InitClass()
            Me.columndescricao_completa = New Global.System.Data.DataColumn("descricao_completa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao_completa)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
        End Sub

        Public Function Newseguradora_produtoRow() As seguradora_produtoRow
            Return CType(Me.NewRow,seguradora_produtoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seguradora_produtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seguradora_produtoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seguradora_produtoRowChanged(Me, New seguradora_produtoRowChangeEvent(CType(e.Row,seguradora_produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seguradora_produtoRowChanging(Me, New seguradora_produtoRowChangeEvent(CType(e.Row,seguradora_produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seguradora_produtoRowDeleted(Me, New seguradora_produtoRowChangeEvent(CType(e.Row,seguradora_produtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seguradora_produtoRowDeleting(Me, New seguradora_produtoRowChangeEvent(CType(e.Row,seguradora_produtoRow), e.Action))
        End Sub

    End Class

    Partial Public Class seguradora_produtoRow
        Inherits Global.System.Data.DataRow

        Private tableseguradora_produto As seguradora_produtoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradora_produto = CType(Me.Table,seguradora_produtoDataTable)
        End Sub

        Public Property descricao_completa() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradora_produto.descricao_completaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao_completa' na tabela 'seguradora_produto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradora_produto.descricao_completaColumn) = value
            End Set
        End Property

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradora_produto.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'seguradora_produto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradora_produto.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableseguradora_produto.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableseguradora_produto.codigoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seguradora_produtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seguradora_produtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seguradora_produtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seguradora_produtoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

End Class
