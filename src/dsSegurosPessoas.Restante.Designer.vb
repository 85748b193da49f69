Option Strict Off
Option Explicit On

''' <summary>
''' The members the piece of dsSegurosPessoas lacks: the insured persons of a pessoas item and their summary.
''' </summary>
Partial Public Class dsSegurosPessoas

    Private tableresumo_pessoas As resumo_pessoasDataTable

    Private tableseg_itenspessoas As seg_itenspessoasDataTable

    Private tableseg_itensdependente As seg_itensdependenteDataTable

    Private tableseg_itensbeneficiario As seg_itensbeneficiarioDataTable

    Private tableseg_itensmovimento As seg_itensmovimentoDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        Me.InitVars(false)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property resumo_pessoas() As resumo_pessoasDataTable
        Get
            Return Me.tableresumo_pessoas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itenspessoas() As seg_itenspessoasDataTable
        Get
            Return Me.tableseg_itenspessoas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itensdependente() As seg_itensdependenteDataTable
        Get
            Return Me.tableseg_itensdependente
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itensbeneficiario() As seg_itensbeneficiarioDataTable
        Get
            Return Me.tableseg_itensbeneficiario
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itensmovimento() As seg_itensmovimentoDataTable
        Get
            Return Me.tableseg_itensmovimento
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSegurosPessoas = CType(MyBase.Clone,dsSegurosPessoas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableresumo_pessoas = CType(MyBase.Tables("resumo_pessoas"),resumo_pessoasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresumo_pessoas) Is Nothing) Then
                Me.tableresumo_pessoas.InitVars
            End If
        End If
        Me.tableseg_itenspessoas = CType(MyBase.Tables("seg_itenspessoas"),seg_itenspessoasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itenspessoas) Is Nothing) Then
                Me.tableseg_itenspessoas.InitVars
            End If
        End If
        Me.tableseg_itensdependente = CType(MyBase.Tables("seg_itensdependente"),seg_itensdependenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itensdependente) Is Nothing) Then
                Me.tableseg_itensdependente.InitVars
            End If
        End If
        Me.tableseg_itensbeneficiario = CType(MyBase.Tables("seg_itensbeneficiario"),seg_itensbeneficiarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itensbeneficiario) Is Nothing) Then
                Me.tableseg_itensbeneficiario.InitVars
            End If
        End If
        Me.tableseg_itensmovimento = CType(MyBase.Tables("seg_itensmovimento"),seg_itensmovimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itensmovimento) Is Nothing) Then
                Me.tableseg_itensmovimento.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsSegurosPessoas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSegurosPessoas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableresumo_pessoas = New resumo_pessoasDataTable()
        MyBase.Tables.Add(Me.tableresumo_pessoas)
        Me.tableseg_itenspessoas = New seg_itenspessoasDataTable()
        MyBase.Tables.Add(Me.tableseg_itenspessoas)
        Me.tableseg_itensdependente = New seg_itensdependenteDataTable()
        MyBase.Tables.Add(Me.tableseg_itensdependente)
        Me.tableseg_itensbeneficiario = New seg_itensbeneficiarioDataTable()
        MyBase.Tables.Add(Me.tableseg_itensbeneficiario)
        Me.tableseg_itensmovimento = New seg_itensmovimentoDataTable()
        MyBase.Tables.Add(Me.tableseg_itensmovimento)
    End Sub

    Private Function ShouldSerializeresumo_pessoas() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_itenspessoas() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_itensdependente() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_itensbeneficiario() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeseg_itensmovimento() As Boolean
        Return false
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSegurosPessoas = New dsSegurosPessoas()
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

    Public Delegate Sub resumo_pessoasRowChangeEventHandler(ByVal sender As Object, ByVal e As resumo_pessoasRowChangeEvent)

    Public Delegate Sub seg_itenspessoasRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itenspessoasRowChangeEvent)

    Public Delegate Sub seg_itensdependenteRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itensdependenteRowChangeEvent)

    Public Delegate Sub seg_itensbeneficiarioRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itensbeneficiarioRowChangeEvent)

    Public Delegate Sub seg_itensmovimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itensmovimentoRowChangeEvent)

    Partial Public Class resumo_pessoasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "resumo_pessoas"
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

        Public ReadOnly Property nitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnitem
            End Get
        End Property

        Public ReadOnly Property relacao_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelacao_descricao
            End Get
        End Property

        Public ReadOnly Property nome_titularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome_titular
            End Get
        End Property

        Public ReadOnly Property nome_dependenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome_dependente
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property ecivil_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecivil_descricao
            End Get
        End Property

        Public ReadOnly Property idadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidade
            End Get
        End Property

        Public ReadOnly Property descricao_sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_sexo
            End Get
        End Property

        Public ReadOnly Property dtinclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtinclusao
            End Get
        End Property

        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property

        Public ReadOnly Property nomemaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomemae
            End Get
        End Property

        Public ReadOnly Property valormensalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalormensal
            End Get
        End Property

        Public ReadOnly Property cartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncartao
            End Get
        End Property

        Public ReadOnly Property ativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnativo
            End Get
        End Property

        Public ReadOnly Property dtexclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtexclusao
            End Get
        End Property

        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property

        Public ReadOnly Property produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproduto
            End Get
        End Property

        Public ReadOnly Property dtoperacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtoperacao
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As resumo_pessoasRow
            Get
                Return CType(Me.Rows(index),resumo_pessoasRow)
            End Get
        End Property

        Public Event resumo_pessoasRowChanging As resumo_pessoasRowChangeEventHandler

    End Class

    Partial Public Class resumo_pessoasRow
        Inherits Global.System.Data.DataRow

        Private tableresumo_pessoas As resumo_pessoasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableresumo_pessoas = CType(Me.Table,resumo_pessoasDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tableresumo_pessoas.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tableresumo_pessoas.chaveColumn) = value
            End Set
        End Property

        Public Property nitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.nitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nitem' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.nitemColumn) = value
            End Set
        End Property

        Public Property relacao_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.relacao_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'relacao_descricao' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.relacao_descricaoColumn) = value
            End Set
        End Property

        Public Property nome_titular() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.nome_titularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome_titular' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.nome_titularColumn) = value
            End Set
        End Property

        Public Property nome_dependente() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.nome_dependenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome_dependente' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.nome_dependenteColumn) = value
            End Set
        End Property

        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.cpfColumn) = value
            End Set
        End Property

        Public Property nascimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.nascimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.nascimentoColumn) = value
            End Set
        End Property

        Public Property ecivil_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.ecivil_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ecivil_descricao' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.ecivil_descricaoColumn) = value
            End Set
        End Property

        Public Property idade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.idadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'idade' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.idadeColumn) = value
            End Set
        End Property

        Public Property descricao_sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.descricao_sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao_sexo' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.descricao_sexoColumn) = value
            End Set
        End Property

        Public Property dtinclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.dtinclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtinclusao' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.dtinclusaoColumn) = value
            End Set
        End Property

        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.dtiniciovigColumn) = value
            End Set
        End Property

        Public Property nomemae() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.nomemaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomemae' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.nomemaeColumn) = value
            End Set
        End Property

        Public Property valormensal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.valormensalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valormensal' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.valormensalColumn) = value
            End Set
        End Property

        Public Property cartao() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.cartaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cartao' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.cartaoColumn) = value
            End Set
        End Property

        Public Property ativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.ativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ativo' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.ativoColumn) = value
            End Set
        End Property

        Public Property dtexclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.dtexclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtexclusao' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.dtexclusaoColumn) = value
            End Set
        End Property

        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.dtfinalvigColumn) = value
            End Set
        End Property

        Public Property produto() As String
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.produtoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'produto' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.produtoColumn) = value
            End Set
        End Property

        Public Property dtoperacao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresumo_pessoas.dtoperacaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtoperacao' na tabela 'resumo_pessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresumo_pessoas.dtoperacaoColumn) = value
            End Set
        End Property

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tableresumo_pessoas.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tableresumo_pessoas.cpfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableresumo_pessoas.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tableresumo_pessoas.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableresumo_pessoas.dtiniciovigColumn)
        End Function

        Public Sub SetdtiniciovigNull()
            Me(Me.tableresumo_pessoas.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsativoNull() As Boolean
            Return Me.IsNull(Me.tableresumo_pessoas.ativoColumn)
        End Function

        Public Sub SetativoNull()
            Me(Me.tableresumo_pessoas.ativoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tableresumo_pessoas.dtfinalvigColumn)
        End Function

        Public Sub SetdtfinalvigNull()
            Me(Me.tableresumo_pessoas.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class resumo_pessoasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As resumo_pessoasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As resumo_pessoasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As resumo_pessoasRow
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

    Partial Public Class seg_itenspessoasDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_itenspessoasRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columnnome As Global.System.Data.DataColumn

        Private columncpf As Global.System.Data.DataColumn

        Private columnnascimento As Global.System.Data.DataColumn

        Private columncodsexo As Global.System.Data.DataColumn

        Private columncodecivil As Global.System.Data.DataColumn

        Private columnnomemae As Global.System.Data.DataColumn

        Private columnativo As Global.System.Data.DataColumn

        Private columndtinclusao As Global.System.Data.DataColumn

        Private columndtiniciovig As Global.System.Data.DataColumn

        Private columndtexclusao As Global.System.Data.DataColumn

        Private columndtfinalvig As Global.System.Data.DataColumn

        Private columnnitem As Global.System.Data.DataColumn

        Private columncartao As Global.System.Data.DataColumn

        Private columnobservacoes As Global.System.Data.DataColumn

        Private columnproduto As Global.System.Data.DataColumn

        Private columnvalormensal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itenspessoas"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property codsexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodsexo
            End Get
        End Property

        Public ReadOnly Property codecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodecivil
            End Get
        End Property

        Public ReadOnly Property nomemaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomemae
            End Get
        End Property

        Public ReadOnly Property ativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnativo
            End Get
        End Property

        Public ReadOnly Property dtinclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtinclusao
            End Get
        End Property

        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property

        Public ReadOnly Property dtexclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtexclusao
            End Get
        End Property

        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property

        Public ReadOnly Property nitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnitem
            End Get
        End Property

        Public ReadOnly Property cartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncartao
            End Get
        End Property

        Public ReadOnly Property observacoesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservacoes
            End Get
        End Property

        Public ReadOnly Property produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproduto
            End Get
        End Property

        Public ReadOnly Property valormensalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalormensal
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itenspessoasRow
            Get
                Return CType(Me.Rows(index),seg_itenspessoasRow)
            End Get
        End Property

        Public Event seg_itenspessoasRowChanging As seg_itenspessoasRowChangeEventHandler

        Public Event seg_itenspessoasRowChanged As seg_itenspessoasRowChangeEventHandler

        Public Event seg_itenspessoasRowDeleting As seg_itenspessoasRowChangeEventHandler

        Public Event seg_itenspessoasRowDeleted As seg_itenspessoasRowChangeEventHandler

        Public Overloads Sub Addseg_itenspessoasRow(ByVal row As seg_itenspessoasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itenspessoasDataTable = CType(MyBase.Clone,seg_itenspessoasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenspessoasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columncodsexo = MyBase.Columns("codsexo")
            Me.columncodecivil = MyBase.Columns("codecivil")
            Me.columnnomemae = MyBase.Columns("nomemae")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columndtinclusao = MyBase.Columns("dtinclusao")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columndtexclusao = MyBase.Columns("dtexclusao")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columnnitem = MyBase.Columns("nitem")
            Me.columncartao = MyBase.Columns("cartao")
            Me.columnobservacoes = MyBase.Columns("observacoes")
            Me.columnproduto = MyBase.Columns("produto")
            Me.columnvalormensal = MyBase.Columns("valormensal")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columncodsexo = New Global.System.Data.DataColumn("codsexo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodsexo)
            Me.columncodecivil = New Global.System.Data.DataColumn("codecivil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodecivil)
            Me.columnnomemae = New Global.System.Data.DataColumn("nomemae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomemae)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
            Me.columndtinclusao = New Global.System.Data.DataColumn("dtinclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtinclusao)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columndtexclusao = New Global.System.Data.DataColumn("dtexclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtexclusao)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columnnitem = New Global.System.Data.DataColumn("nitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnitem)
            Me.columncartao = New Global.System.Data.DataColumn("cartao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncartao)
            Me.columnobservacoes = New Global.System.Data.DataColumn("observacoes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservacoes)
            Me.columnproduto = New Global.System.Data.DataColumn("produto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproduto)
            Me.columnvalormensal = New Global.System.Data.DataColumn("valormensal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalormensal)
        End Sub

        Public Function Newseg_itenspessoasRow() As seg_itenspessoasRow
            Return CType(Me.NewRow,seg_itenspessoasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itenspessoasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itenspessoasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itenspessoasRowChanged(Me, New seg_itenspessoasRowChangeEvent(CType(e.Row,seg_itenspessoasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itenspessoasRowChanging(Me, New seg_itenspessoasRowChangeEvent(CType(e.Row,seg_itenspessoasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itenspessoasRowDeleted(Me, New seg_itenspessoasRowChangeEvent(CType(e.Row,seg_itenspessoasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itenspessoasRowDeleting(Me, New seg_itenspessoasRowChangeEvent(CType(e.Row,seg_itenspessoasRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_itenspessoasRow

        Public Property dtexclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.dtexclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtexclusao' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.dtexclusaoColumn) = value
            End Set
        End Property

        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.dtfinalvigColumn) = value
            End Set
        End Property

        Public Property nitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.nitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nitem' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.nitemColumn) = value
            End Set
        End Property

        Public Property cartao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.cartaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cartao' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.cartaoColumn) = value
            End Set
        End Property

        Public Property observacoes() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.observacoesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'observacoes' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.observacoesColumn) = value
            End Set
        End Property

        Public Property produto() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.produtoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'produto' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.produtoColumn) = value
            End Set
        End Property

        Public Property valormensal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenspessoas.valormensalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valormensal' na tabela 'seg_itenspessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenspessoas.valormensalColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tableseg_itenspessoas.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tableseg_itenspessoas.nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tableseg_itenspessoas.cpfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tableseg_itenspessoas.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodsexoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.codsexoColumn)
        End Function

        Public Sub SetcodsexoNull()
            Me(Me.tableseg_itenspessoas.codsexoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodecivilNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.codecivilColumn)
        End Function

        Public Sub SetcodecivilNull()
            Me(Me.tableseg_itenspessoas.codecivilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsativoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.ativoColumn)
        End Function

        Public Sub SetativoNull()
            Me(Me.tableseg_itenspessoas.ativoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.dtiniciovigColumn)
        End Function

        Public Sub SetdtiniciovigNull()
            Me(Me.tableseg_itenspessoas.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenspessoas.dtfinalvigColumn)
        End Function

        Public Sub SetdtfinalvigNull()
            Me(Me.tableseg_itenspessoas.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seg_itenspessoasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_itenspessoasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_itenspessoasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_itenspessoasRow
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

    Partial Public Class seg_itensdependenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_itensdependenteRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnativo As Global.System.Data.DataColumn

        Private columncartao As Global.System.Data.DataColumn

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columncodecivil As Global.System.Data.DataColumn

        Private columncodsexo As Global.System.Data.DataColumn

        Private columncodtiporelacao As Global.System.Data.DataColumn

        Private columncpf As Global.System.Data.DataColumn

        Private columndtexclusao As Global.System.Data.DataColumn

        Private columndtfinalvig As Global.System.Data.DataColumn

        Private columndtinclusao As Global.System.Data.DataColumn

        Private columndtiniciovig As Global.System.Data.DataColumn

        Private columnnascimento As Global.System.Data.DataColumn

        Private columnnome As Global.System.Data.DataColumn

        Private columnnomemae As Global.System.Data.DataColumn

        Private columnvalormensal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itensdependente"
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

        Public ReadOnly Property cartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncartao
            End Get
        End Property

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property codecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodecivil
            End Get
        End Property

        Public ReadOnly Property codsexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodsexo
            End Get
        End Property

        Public ReadOnly Property codtiporelacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtiporelacao
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        Public ReadOnly Property dtexclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtexclusao
            End Get
        End Property

        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property

        Public ReadOnly Property dtinclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtinclusao
            End Get
        End Property

        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property nomemaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomemae
            End Get
        End Property

        Public ReadOnly Property valormensalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalormensal
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itensdependenteRow
            Get
                Return CType(Me.Rows(index),seg_itensdependenteRow)
            End Get
        End Property

        Public Event seg_itensdependenteRowChanging As seg_itensdependenteRowChangeEventHandler

        Public Event seg_itensdependenteRowChanged As seg_itensdependenteRowChangeEventHandler

        Public Event seg_itensdependenteRowDeleting As seg_itensdependenteRowChangeEventHandler

        Public Event seg_itensdependenteRowDeleted As seg_itensdependenteRowChangeEventHandler

        Public Overloads Sub Addseg_itensdependenteRow(ByVal row As seg_itensdependenteRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itensdependenteDataTable = CType(MyBase.Clone,seg_itensdependenteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensdependenteDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columncartao = MyBase.Columns("cartao")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columncodecivil = MyBase.Columns("codecivil")
            Me.columncodsexo = MyBase.Columns("codsexo")
            Me.columncodtiporelacao = MyBase.Columns("codtiporelacao")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columndtexclusao = MyBase.Columns("dtexclusao")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columndtinclusao = MyBase.Columns("dtinclusao")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnnome = MyBase.Columns("nome")
            Me.columnnomemae = MyBase.Columns("nomemae")
            Me.columnvalormensal = MyBase.Columns("valormensal")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
            Me.columncartao = New Global.System.Data.DataColumn("cartao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncartao)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columncodecivil = New Global.System.Data.DataColumn("codecivil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodecivil)
            Me.columncodsexo = New Global.System.Data.DataColumn("codsexo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodsexo)
            Me.columncodtiporelacao = New Global.System.Data.DataColumn("codtiporelacao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtiporelacao)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columndtexclusao = New Global.System.Data.DataColumn("dtexclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtexclusao)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columndtinclusao = New Global.System.Data.DataColumn("dtinclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtinclusao)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columnnomemae = New Global.System.Data.DataColumn("nomemae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomemae)
            Me.columnvalormensal = New Global.System.Data.DataColumn("valormensal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalormensal)
        End Sub

        Public Function Newseg_itensdependenteRow() As seg_itensdependenteRow
            Return CType(Me.NewRow,seg_itensdependenteRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itensdependenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itensdependenteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itensdependenteRowChanged(Me, New seg_itensdependenteRowChangeEvent(CType(e.Row,seg_itensdependenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itensdependenteRowChanging(Me, New seg_itensdependenteRowChangeEvent(CType(e.Row,seg_itensdependenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itensdependenteRowDeleted(Me, New seg_itensdependenteRowChangeEvent(CType(e.Row,seg_itensdependenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itensdependenteRowDeleting(Me, New seg_itensdependenteRowChangeEvent(CType(e.Row,seg_itensdependenteRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_itensdependenteRow
        Inherits Global.System.Data.DataRow

        Private tableseg_itensdependente As seg_itensdependenteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itensdependente = CType(Me.Table,seg_itensdependenteDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.chaveColumn) = value
            End Set
        End Property

        Public Property ativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.ativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ativo' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.ativoColumn) = value
            End Set
        End Property

        Public Property cartao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.cartaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cartao' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.cartaoColumn) = value
            End Set
        End Property

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.chaveitemColumn) = value
            End Set
        End Property

        Public Property codecivil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.codecivilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codecivil' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.codecivilColumn) = value
            End Set
        End Property

        Public Property codsexo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.codsexoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codsexo' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.codsexoColumn) = value
            End Set
        End Property

        Public Property codtiporelacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.codtiporelacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codtiporelacao' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.codtiporelacaoColumn) = value
            End Set
        End Property

        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.cpfColumn) = value
            End Set
        End Property

        Public Property dtexclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.dtexclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtexclusao' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.dtexclusaoColumn) = value
            End Set
        End Property

        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.dtfinalvigColumn) = value
            End Set
        End Property

        Public Property dtinclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.dtinclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtinclusao' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.dtinclusaoColumn) = value
            End Set
        End Property

        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.dtiniciovigColumn) = value
            End Set
        End Property

        Public Property nascimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.nascimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.nascimentoColumn) = value
            End Set
        End Property

        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.nomeColumn) = value
            End Set
        End Property

        Public Property nomemae() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.nomemaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomemae' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.nomemaeColumn) = value
            End Set
        End Property

        Public Property valormensal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensdependente.valormensalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valormensal' na tabela 'seg_itensdependente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensdependente.valormensalColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tableseg_itensdependente.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsativoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.ativoColumn)
        End Function

        Public Sub SetativoNull()
            Me(Me.tableseg_itensdependente.ativoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodecivilNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.codecivilColumn)
        End Function

        Public Sub SetcodecivilNull()
            Me(Me.tableseg_itensdependente.codecivilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodsexoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.codsexoColumn)
        End Function

        Public Sub SetcodsexoNull()
            Me(Me.tableseg_itensdependente.codsexoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodtiporelacaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.codtiporelacaoColumn)
        End Function

        Public Sub SetcodtiporelacaoNull()
            Me(Me.tableseg_itensdependente.codtiporelacaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tableseg_itensdependente.cpfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.dtfinalvigColumn)
        End Function

        Public Sub SetdtfinalvigNull()
            Me(Me.tableseg_itensdependente.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.dtiniciovigColumn)
        End Function

        Public Sub SetdtiniciovigNull()
            Me(Me.tableseg_itensdependente.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tableseg_itensdependente.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensdependente.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tableseg_itensdependente.nomeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seg_itensdependenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_itensdependenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_itensdependenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_itensdependenteRow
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

    Partial Public Class seg_itensbeneficiarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_itensbeneficiarioRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columncodtiporelacao As Global.System.Data.DataColumn

        Private columncpf As Global.System.Data.DataColumn

        Private columndtexclusao As Global.System.Data.DataColumn

        Private columndtfinalvig As Global.System.Data.DataColumn

        Private columndtinclusao As Global.System.Data.DataColumn

        Private columndtiniciovig As Global.System.Data.DataColumn

        Private columnnascimento As Global.System.Data.DataColumn

        Private columnnome As Global.System.Data.DataColumn

        Private columnvalormensal As Global.System.Data.DataColumn

        Private columncodsexo As Global.System.Data.DataColumn

        Private columncodecivil As Global.System.Data.DataColumn

        Private columnnomemae As Global.System.Data.DataColumn

        Private columnativo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itensbeneficiario"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property codtiporelacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtiporelacao
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        Public ReadOnly Property dtexclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtexclusao
            End Get
        End Property

        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property

        Public ReadOnly Property dtinclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtinclusao
            End Get
        End Property

        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property valormensalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalormensal
            End Get
        End Property

        Public ReadOnly Property codsexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodsexo
            End Get
        End Property

        Public ReadOnly Property codecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodecivil
            End Get
        End Property

        Public ReadOnly Property nomemaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomemae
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itensbeneficiarioRow
            Get
                Return CType(Me.Rows(index),seg_itensbeneficiarioRow)
            End Get
        End Property

        Public Event seg_itensbeneficiarioRowChanging As seg_itensbeneficiarioRowChangeEventHandler

        Public Event seg_itensbeneficiarioRowChanged As seg_itensbeneficiarioRowChangeEventHandler

        Public Event seg_itensbeneficiarioRowDeleting As seg_itensbeneficiarioRowChangeEventHandler

        Public Event seg_itensbeneficiarioRowDeleted As seg_itensbeneficiarioRowChangeEventHandler

        Public Overloads Sub Addseg_itensbeneficiarioRow(ByVal row As seg_itensbeneficiarioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itensbeneficiarioDataTable = CType(MyBase.Clone,seg_itensbeneficiarioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensbeneficiarioDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columncodtiporelacao = MyBase.Columns("codtiporelacao")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columndtexclusao = MyBase.Columns("dtexclusao")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columndtinclusao = MyBase.Columns("dtinclusao")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnnome = MyBase.Columns("nome")
            Me.columnvalormensal = MyBase.Columns("valormensal")
            Me.columncodsexo = MyBase.Columns("codsexo")
            Me.columncodecivil = MyBase.Columns("codecivil")
            Me.columnnomemae = MyBase.Columns("nomemae")
            Me.columnativo = MyBase.Columns("ativo")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columncodtiporelacao = New Global.System.Data.DataColumn("codtiporelacao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtiporelacao)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columndtexclusao = New Global.System.Data.DataColumn("dtexclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtexclusao)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columndtinclusao = New Global.System.Data.DataColumn("dtinclusao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtinclusao)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columnvalormensal = New Global.System.Data.DataColumn("valormensal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalormensal)
            Me.columncodsexo = New Global.System.Data.DataColumn("codsexo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodsexo)
            Me.columncodecivil = New Global.System.Data.DataColumn("codecivil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodecivil)
            Me.columnnomemae = New Global.System.Data.DataColumn("nomemae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomemae)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
        End Sub

        Public Function Newseg_itensbeneficiarioRow() As seg_itensbeneficiarioRow
            Return CType(Me.NewRow,seg_itensbeneficiarioRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itensbeneficiarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itensbeneficiarioRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itensbeneficiarioRowChanged(Me, New seg_itensbeneficiarioRowChangeEvent(CType(e.Row,seg_itensbeneficiarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itensbeneficiarioRowChanging(Me, New seg_itensbeneficiarioRowChangeEvent(CType(e.Row,seg_itensbeneficiarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itensbeneficiarioRowDeleted(Me, New seg_itensbeneficiarioRowChangeEvent(CType(e.Row,seg_itensbeneficiarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itensbeneficiarioRowDeleting(Me, New seg_itensbeneficiarioRowChangeEvent(CType(e.Row,seg_itensbeneficiarioRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_itensbeneficiarioRow
        Inherits Global.System.Data.DataRow

        Private tableseg_itensbeneficiario As seg_itensbeneficiarioDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itensbeneficiario = CType(Me.Table,seg_itensbeneficiarioDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.chaveColumn) = value
            End Set
        End Property

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.chaveitemColumn) = value
            End Set
        End Property

        Public Property codtiporelacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.codtiporelacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codtiporelacao' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.codtiporelacaoColumn) = value
            End Set
        End Property

        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.cpfColumn) = value
            End Set
        End Property

        Public Property dtexclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.dtexclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtexclusao' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.dtexclusaoColumn) = value
            End Set
        End Property

        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.dtfinalvigColumn) = value
            End Set
        End Property

        Public Property dtinclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.dtinclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtinclusao' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.dtinclusaoColumn) = value
            End Set
        End Property

        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.dtiniciovigColumn) = value
            End Set
        End Property

        Public Property nascimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.nascimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.nascimentoColumn) = value
            End Set
        End Property

        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.nomeColumn) = value
            End Set
        End Property

        Public Property valormensal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.valormensalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valormensal' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.valormensalColumn) = value
            End Set
        End Property

        Public Property codsexo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.codsexoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codsexo' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.codsexoColumn) = value
            End Set
        End Property

        Public Property codecivil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.codecivilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codecivil' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.codecivilColumn) = value
            End Set
        End Property

        Public Property nomemae() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.nomemaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomemae' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.nomemaeColumn) = value
            End Set
        End Property

        Public Property ativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensbeneficiario.ativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ativo' na tabela 'seg_itensbeneficiario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensbeneficiario.ativoColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tableseg_itensbeneficiario.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodtiporelacaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.codtiporelacaoColumn)
        End Function

        Public Sub SetcodtiporelacaoNull()
            Me(Me.tableseg_itensbeneficiario.codtiporelacaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tableseg_itensbeneficiario.cpfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.dtfinalvigColumn)
        End Function

        Public Sub SetdtfinalvigNull()
            Me(Me.tableseg_itensbeneficiario.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.dtiniciovigColumn)
        End Function

        Public Sub SetdtiniciovigNull()
            Me(Me.tableseg_itensbeneficiario.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tableseg_itensbeneficiario.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tableseg_itensbeneficiario.nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodsexoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.codsexoColumn)
        End Function

        Public Sub SetcodsexoNull()
            Me(Me.tableseg_itensbeneficiario.codsexoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodecivilNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.codecivilColumn)
        End Function

        Public Sub SetcodecivilNull()
            Me(Me.tableseg_itensbeneficiario.codecivilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsativoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensbeneficiario.ativoColumn)
        End Function

        Public Sub SetativoNull()
            Me(Me.tableseg_itensbeneficiario.ativoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seg_itensbeneficiarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_itensbeneficiarioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_itensbeneficiarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_itensbeneficiarioRow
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

    Partial Public Class seg_itensmovimentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of seg_itensmovimentoRow)

        Private columnchave As Global.System.Data.DataColumn

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columndata As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itensmovimento"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itensmovimentoRow
            Get
                Return CType(Me.Rows(index),seg_itensmovimentoRow)
            End Get
        End Property

        Public Event seg_itensmovimentoRowChanging As seg_itensmovimentoRowChangeEventHandler

        Public Event seg_itensmovimentoRowChanged As seg_itensmovimentoRowChangeEventHandler

        Public Event seg_itensmovimentoRowDeleting As seg_itensmovimentoRowChangeEventHandler

        Public Event seg_itensmovimentoRowDeleted As seg_itensmovimentoRowChangeEventHandler

        Public Overloads Sub Addseg_itensmovimentoRow(ByVal row As seg_itensmovimentoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itensmovimentoDataTable = CType(MyBase.Clone,seg_itensmovimentoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensmovimentoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columndata = MyBase.Columns("data")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function Newseg_itensmovimentoRow() As seg_itensmovimentoRow
            Return CType(Me.NewRow,seg_itensmovimentoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itensmovimentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itensmovimentoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itensmovimentoRowChanged(Me, New seg_itensmovimentoRowChangeEvent(CType(e.Row,seg_itensmovimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itensmovimentoRowChanging(Me, New seg_itensmovimentoRowChangeEvent(CType(e.Row,seg_itensmovimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itensmovimentoRowDeleted(Me, New seg_itensmovimentoRowChangeEvent(CType(e.Row,seg_itensmovimentoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itensmovimentoRowDeleting(Me, New seg_itensmovimentoRowChangeEvent(CType(e.Row,seg_itensmovimentoRow), e.Action))
        End Sub

    End Class

    Partial Public Class seg_itensmovimentoRow
        Inherits Global.System.Data.DataRow

        Private tableseg_itensmovimento As seg_itensmovimentoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itensmovimento = CType(Me.Table,seg_itensmovimentoDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensmovimento.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seg_itensmovimento' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensmovimento.chaveColumn) = value
            End Set
        End Property

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensmovimento.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'seg_itensmovimento' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensmovimento.chaveitemColumn) = value
            End Set
        End Property

        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensmovimento.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'seg_itensmovimento' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensmovimento.dataColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensmovimento.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'seg_itensmovimento' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensmovimento.descricaoColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensmovimento.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tableseg_itensmovimento.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensmovimento.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tableseg_itensmovimento.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensmovimento.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableseg_itensmovimento.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seg_itensmovimentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seg_itensmovimentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seg_itensmovimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seg_itensmovimentoRow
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
