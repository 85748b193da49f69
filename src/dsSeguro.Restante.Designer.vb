Option Strict Off
Option Explicit On

''' <summary>
''' The members the pieces of dsSeguro lack: the proposal form (ficha) as the rptProposta* reports print it,
''' cover, client, contacts, premiums, installments, items and the item details related to itens.
''' </summary>
Partial Public Class dsSeguro

    Private tablecoberturas As coberturasDataTable

    Private tableclausulas As clausulasDataTable

    Private tablecapa As capaDataTable

    Private tableclientepf As clientepfDataTable

    Private tableclientepj As clientepjDataTable

    Private tablecontatos As contatosDataTable

    Private tableparcelas As parcelasDataTable

    Private tablepremios As premiosDataTable

    Private tablecomissoes As comissoesDataTable

    Private tableextraproposta As extrapropostaDataTable

    Private tableobsproposta As obspropostaDataTable

    Private tableitens As itensDataTable

    Private tablecondutores As condutoresDataTable

    Private tableperfil As perfilDataTable

    Private tableacessorios As acessoriosDataTable

    Private tableextraitem As extraitemDataTable

    Private tableobsitem As obsitemDataTable

    Private tableassina As assinaDataTable

    Private tablecomissoespessoas As comissoespessoasDataTable

    Private tabledependentes As dependentesDataTable

    Private tablealteracoes As alteracoesDataTable

    Private tablebeneficiarios As beneficiariosDataTable

    Private tablelocador As locadorDataTable

    Private tableimobiliaria As imobiliariaDataTable

    Private tablelocatario As locatarioDataTable

    Private tableacompanhante As acompanhanteDataTable

    Private relationitens_coberturas As Global.System.Data.DataRelation

    Private relationitens_clausulas As Global.System.Data.DataRelation

    Private relationitens_condutores As Global.System.Data.DataRelation

    Private relationitens_perfil As Global.System.Data.DataRelation

    Private relationitens_acessorios As Global.System.Data.DataRelation

    Private relationitens_extraitem As Global.System.Data.DataRelation

    Private relationitens_obsitem As Global.System.Data.DataRelation

    Private relationdependentes_itens As Global.System.Data.DataRelation

    Private relationalteracoes_itens As Global.System.Data.DataRelation

    Private relationbeneficiarios_itens As Global.System.Data.DataRelation

    Private relationitens_locador As Global.System.Data.DataRelation

    Private relationitens_locatario As Global.System.Data.DataRelation

    Private relationitens_imobiliaria As Global.System.Data.DataRelation

    Private relationitens_acompanhante As Global.System.Data.DataRelation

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
    Public ReadOnly Property coberturas() As coberturasDataTable
        Get
            Return Me.tablecoberturas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clausulas() As clausulasDataTable
        Get
            Return Me.tableclausulas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property capa() As capaDataTable
        Get
            Return Me.tablecapa
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientepf() As clientepfDataTable
        Get
            Return Me.tableclientepf
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientepj() As clientepjDataTable
        Get
            Return Me.tableclientepj
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contatos() As contatosDataTable
        Get
            Return Me.tablecontatos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parcelas() As parcelasDataTable
        Get
            Return Me.tableparcelas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property premios() As premiosDataTable
        Get
            Return Me.tablepremios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoes() As comissoesDataTable
        Get
            Return Me.tablecomissoes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extraproposta() As extrapropostaDataTable
        Get
            Return Me.tableextraproposta
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obsproposta() As obspropostaDataTable
        Get
            Return Me.tableobsproposta
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itens() As itensDataTable
        Get
            Return Me.tableitens
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property condutores() As condutoresDataTable
        Get
            Return Me.tablecondutores
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property perfil() As perfilDataTable
        Get
            Return Me.tableperfil
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acessorios() As acessoriosDataTable
        Get
            Return Me.tableacessorios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extraitem() As extraitemDataTable
        Get
            Return Me.tableextraitem
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obsitem() As obsitemDataTable
        Get
            Return Me.tableobsitem
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property assina() As assinaDataTable
        Get
            Return Me.tableassina
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoespessoas() As comissoespessoasDataTable
        Get
            Return Me.tablecomissoespessoas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dependentes() As dependentesDataTable
        Get
            Return Me.tabledependentes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alteracoes() As alteracoesDataTable
        Get
            Return Me.tablealteracoes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property beneficiarios() As beneficiariosDataTable
        Get
            Return Me.tablebeneficiarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property locador() As locadorDataTable
        Get
            Return Me.tablelocador
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property imobiliaria() As imobiliariaDataTable
        Get
            Return Me.tableimobiliaria
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property locatario() As locatarioDataTable
        Get
            Return Me.tablelocatario
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acompanhante() As acompanhanteDataTable
        Get
            Return Me.tableacompanhante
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
        Dim cln As dsSeguro = CType(MyBase.Clone,dsSeguro)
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

    Public Delegate Sub coberturasRowChangeEventHandler(ByVal sender As Object, ByVal e As coberturasRowChangeEvent)

    Public Delegate Sub clausulasRowChangeEventHandler(ByVal sender As Object, ByVal e As clausulasRowChangeEvent)

    Public Delegate Sub capaRowChangeEventHandler(ByVal sender As Object, ByVal e As capaRowChangeEvent)

    Public Delegate Sub clientepfRowChangeEventHandler(ByVal sender As Object, ByVal e As clientepfRowChangeEvent)

    Public Delegate Sub clientepjRowChangeEventHandler(ByVal sender As Object, ByVal e As clientepjRowChangeEvent)

    Public Delegate Sub contatosRowChangeEventHandler(ByVal sender As Object, ByVal e As contatosRowChangeEvent)

    Public Delegate Sub parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As parcelasRowChangeEvent)

    Public Delegate Sub premiosRowChangeEventHandler(ByVal sender As Object, ByVal e As premiosRowChangeEvent)

    Public Delegate Sub comissoesRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoesRowChangeEvent)

    Public Delegate Sub extrapropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As extrapropostaRowChangeEvent)

    Public Delegate Sub obspropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As obspropostaRowChangeEvent)

    Public Delegate Sub itensRowChangeEventHandler(ByVal sender As Object, ByVal e As itensRowChangeEvent)

    Public Delegate Sub condutoresRowChangeEventHandler(ByVal sender As Object, ByVal e As condutoresRowChangeEvent)

    Public Delegate Sub perfilRowChangeEventHandler(ByVal sender As Object, ByVal e As perfilRowChangeEvent)

    Public Delegate Sub acessoriosRowChangeEventHandler(ByVal sender As Object, ByVal e As acessoriosRowChangeEvent)

    Public Delegate Sub extraitemRowChangeEventHandler(ByVal sender As Object, ByVal e As extraitemRowChangeEvent)

    Public Delegate Sub obsitemRowChangeEventHandler(ByVal sender As Object, ByVal e As obsitemRowChangeEvent)

    Public Delegate Sub assinaRowChangeEventHandler(ByVal sender As Object, ByVal e As assinaRowChangeEvent)

    Public Delegate Sub comissoespessoasRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoespessoasRowChangeEvent)

    Public Delegate Sub dependentesRowChangeEventHandler(ByVal sender As Object, ByVal e As dependentesRowChangeEvent)

    Public Delegate Sub alteracoesRowChangeEventHandler(ByVal sender As Object, ByVal e As alteracoesRowChangeEvent)

    Public Delegate Sub beneficiariosRowChangeEventHandler(ByVal sender As Object, ByVal e As beneficiariosRowChangeEvent)

    Public Delegate Sub locadorRowChangeEventHandler(ByVal sender As Object, ByVal e As locadorRowChangeEvent)

    Public Delegate Sub imobiliariaRowChangeEventHandler(ByVal sender As Object, ByVal e As imobiliariaRowChangeEvent)

    Public Delegate Sub locatarioRowChangeEventHandler(ByVal sender As Object, ByVal e As locatarioRowChangeEvent)

    Public Delegate Sub acompanhanteRowChangeEventHandler(ByVal sender As Object, ByVal e As acompanhanteRowChangeEvent)

    Partial Public Class coberturasDataTable

        Private columnchave As Global.System.Data.DataColumn

        Private columnativo As Global.System.Data.DataColumn

        Private columncod_ramo As Global.System.Data.DataColumn

        Private columnfranquia_padrao As Global.System.Data.DataColumn

        Private columnid_importacao As Global.System.Data.DataColumn

        Private columnis_padrao As Global.System.Data.DataColumn

        Private columnobs_padrao As Global.System.Data.DataColumn

        Private columnordem As Global.System.Data.DataColumn

        Private columnpremio_padrao As Global.System.Data.DataColumn

        Private columnuso_padrao As Global.System.Data.DataColumn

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
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnvalorsegurado = MyBase.Columns("valorsegurado")
            Me.columncontribuicao = MyBase.Columns("contribuicao")
            Me.columnfranquia = MyBase.Columns("franquia")
            Me.columnchave = MyBase.Columns("chave")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columnfranquia_padrao = MyBase.Columns("franquia_padrao")
            Me.columnid_importacao = MyBase.Columns("id_importacao")
            Me.columnis_padrao = MyBase.Columns("is_padrao")
            Me.columnobs_padrao = MyBase.Columns("obs_padrao")
            Me.columnordem = MyBase.Columns("ordem")
            Me.columnpremio_padrao = MyBase.Columns("premio_padrao")
            Me.columnuso_padrao = MyBase.Columns("uso_padrao")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnvalorsegurado = New Global.System.Data.DataColumn("valorsegurado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorsegurado)
            Me.columncontribuicao = New Global.System.Data.DataColumn("contribuicao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontribuicao)
            Me.columnfranquia = New Global.System.Data.DataColumn("franquia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfranquia)
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnativo = New Global.System.Data.DataColumn("ativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnativo)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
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

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.chaveitemColumn) = value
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

        Public Property valorsegurado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.valorseguradoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorsegurado' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.valorseguradoColumn) = value
            End Set
        End Property

        Public Property contribuicao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.contribuicaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contribuicao' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.contribuicaoColumn) = value
            End Set
        End Property

        Public Property franquia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.franquiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'franquia' na tabela 'coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.franquiaColumn) = value
            End Set
        End Property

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

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecoberturas.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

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

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_coberturas")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_coberturas"))
            End Set
        End Property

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

    Partial Public Class clausulasDataTable
        Inherits Global.System.Data.TypedTableBase(Of clausulasRow)

        Private columnchaveitem As Global.System.Data.DataColumn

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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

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
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columnchave = MyBase.Columns("chave")
            Me.columnativo = MyBase.Columns("ativo")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnobs_padrao = MyBase.Columns("obs_padrao")
            Me.columnordem = MyBase.Columns("ordem")
            Me.columnuso_padrao = MyBase.Columns("uso_padrao")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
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

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'clausulas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.chaveitemColumn) = value
            End Set
        End Property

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

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_clausulas")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_clausulas"))
            End Set
        End Property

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

    Partial Public Class capaDataTable
        Inherits Global.System.Data.TypedTableBase(Of capaRow)

        Private columnvigencia As Global.System.Data.DataColumn

        Private columnemissao As Global.System.Data.DataColumn

        Private columntipoproposta As Global.System.Data.DataColumn

        Private columnprodutor As Global.System.Data.DataColumn

        Private columnseguradora As Global.System.Data.DataColumn

        Private columnnproposta As Global.System.Data.DataColumn

        Private columnnapolice As Global.System.Data.DataColumn

        Private columnnendosso As Global.System.Data.DataColumn

        Private columndescricaogrupo As Global.System.Data.DataColumn

        Private columnnomecliente As Global.System.Data.DataColumn

        Private columncpfcnpj As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "capa"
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

        Public ReadOnly Property vigenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvigencia
            End Get
        End Property

        Public ReadOnly Property emissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemissao
            End Get
        End Property

        Public ReadOnly Property tipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoproposta
            End Get
        End Property

        Public ReadOnly Property produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprodutor
            End Get
        End Property

        Public ReadOnly Property seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseguradora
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

        Public ReadOnly Property descricaogrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaogrupo
            End Get
        End Property

        Public ReadOnly Property nomeclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecliente
            End Get
        End Property

        Public ReadOnly Property cpfcnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpfcnpj
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As capaRow
            Get
                Return CType(Me.Rows(index),capaRow)
            End Get
        End Property

        Public Event capaRowChanging As capaRowChangeEventHandler

        Public Event capaRowChanged As capaRowChangeEventHandler

        Public Event capaRowDeleting As capaRowChangeEventHandler

        Public Event capaRowDeleted As capaRowChangeEventHandler

        Public Overloads Sub AddcapaRow(ByVal row As capaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As capaDataTable = CType(MyBase.Clone,capaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New capaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnvigencia = MyBase.Columns("vigencia")
            Me.columnemissao = MyBase.Columns("emissao")
            Me.columntipoproposta = MyBase.Columns("tipoproposta")
            Me.columnprodutor = MyBase.Columns("produtor")
            Me.columnseguradora = MyBase.Columns("seguradora")
            Me.columnnproposta = MyBase.Columns("nproposta")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columndescricaogrupo = MyBase.Columns("descricaogrupo")
            Me.columnnomecliente = MyBase.Columns("nomecliente")
            Me.columncpfcnpj = MyBase.Columns("cpfcnpj")
        End Sub

        Private Sub InitClass()
            Me.columnvigencia = New Global.System.Data.DataColumn("vigencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvigencia)
            Me.columnemissao = New Global.System.Data.DataColumn("emissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemissao)
            Me.columntipoproposta = New Global.System.Data.DataColumn("tipoproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoproposta)
            Me.columnprodutor = New Global.System.Data.DataColumn("produtor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprodutor)
            Me.columnseguradora = New Global.System.Data.DataColumn("seguradora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseguradora)
            Me.columnnproposta = New Global.System.Data.DataColumn("nproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnproposta)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columnnendosso = New Global.System.Data.DataColumn("nendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnendosso)
            Me.columndescricaogrupo = New Global.System.Data.DataColumn("descricaogrupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaogrupo)
            Me.columnnomecliente = New Global.System.Data.DataColumn("nomecliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomecliente)
            Me.columncpfcnpj = New Global.System.Data.DataColumn("cpfcnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpfcnpj)
            ' The sheet's cover also keeps the branch name apart (frmImprimeFichaAuto.monta_parte_comum).
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ramo", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Public Function NewcapaRow() As capaRow
            Return CType(Me.NewRow,capaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New capaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(capaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent capaRowChanged(Me, New capaRowChangeEvent(CType(e.Row,capaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent capaRowChanging(Me, New capaRowChangeEvent(CType(e.Row,capaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent capaRowDeleted(Me, New capaRowChangeEvent(CType(e.Row,capaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent capaRowDeleting(Me, New capaRowChangeEvent(CType(e.Row,capaRow), e.Action))
        End Sub

    End Class

    Partial Public Class capaRow
        Inherits Global.System.Data.DataRow

        Private tablecapa As capaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecapa = CType(Me.Table,capaDataTable)
        End Sub

        Public Property vigencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.vigenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vigencia' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.vigenciaColumn) = value
            End Set
        End Property

        Public Property emissao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.emissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emissao' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.emissaoColumn) = value
            End Set
        End Property

        Public Property tipoproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.tipopropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipoproposta' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.tipopropostaColumn) = value
            End Set
        End Property

        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'produtor' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.produtorColumn) = value
            End Set
        End Property

        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'seguradora' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.seguradoraColumn) = value
            End Set
        End Property

        Public Property nproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.npropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nproposta' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.npropostaColumn) = value
            End Set
        End Property

        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'napolice' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.napoliceColumn) = value
            End Set
        End Property

        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nendosso' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.nendossoColumn) = value
            End Set
        End Property

        Public Property descricaogrupo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.descricaogrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaogrupo' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.descricaogrupoColumn) = value
            End Set
        End Property

        Public Property nomecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.nomeclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomecliente' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.nomeclienteColumn) = value
            End Set
        End Property

        Public Property cpfcnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapa.cpfcnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpfcnpj' na tabela 'capa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapa.cpfcnpjColumn) = value
            End Set
        End Property

        Public Function IsvigenciaNull() As Boolean
            Return Me.IsNull(Me.tablecapa.vigenciaColumn)
        End Function

        Public Sub SetvigenciaNull()
            Me(Me.tablecapa.vigenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsprodutorNull() As Boolean
            Return Me.IsNull(Me.tablecapa.produtorColumn)
        End Function

        Public Sub SetprodutorNull()
            Me(Me.tablecapa.produtorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablecapa.seguradoraColumn)
        End Function

        Public Sub SetseguradoraNull()
            Me(Me.tablecapa.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnpropostaNull() As Boolean
            Return Me.IsNull(Me.tablecapa.npropostaColumn)
        End Function

        Public Sub SetnpropostaNull()
            Me(Me.tablecapa.npropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tablecapa.napoliceColumn)
        End Function

        Public Sub SetnapoliceNull()
            Me(Me.tablecapa.napoliceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tablecapa.nendossoColumn)
        End Function

        Public Sub SetnendossoNull()
            Me(Me.tablecapa.nendossoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscpfcnpjNull() As Boolean
            Return Me.IsNull(Me.tablecapa.cpfcnpjColumn)
        End Function

        Public Sub SetcpfcnpjNull()
            Me(Me.tablecapa.cpfcnpjColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class capaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As capaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As capaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As capaRow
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

    Partial Public Class clientepfDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientepfRow)

        Private columnrenda As Global.System.Data.DataColumn

        Private columnprofissao As Global.System.Data.DataColumn

        Private columntipodoc As Global.System.Data.DataColumn

        Private columnnascimento As Global.System.Data.DataColumn

        Private columndocumento As Global.System.Data.DataColumn

        Private columnemissao As Global.System.Data.DataColumn

        Private columnorgao As Global.System.Data.DataColumn

        Private columnsexo As Global.System.Data.DataColumn

        Private columnecivil As Global.System.Data.DataColumn

        Private columncnh As Global.System.Data.DataColumn

        Private columnvalidade As Global.System.Data.DataColumn

        Private columncategoria As Global.System.Data.DataColumn

        Private columnprimeiracnh As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "clientepf"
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

        Public ReadOnly Property rendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenda
            End Get
        End Property

        Public ReadOnly Property profissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofissao
            End Get
        End Property

        Public ReadOnly Property tipodocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipodoc
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property

        Public ReadOnly Property emissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemissao
            End Get
        End Property

        Public ReadOnly Property orgaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgao
            End Get
        End Property

        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property

        Public ReadOnly Property ecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecivil
            End Get
        End Property

        Public ReadOnly Property cnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnh
            End Get
        End Property

        Public ReadOnly Property validadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidade
            End Get
        End Property

        Public ReadOnly Property categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoria
            End Get
        End Property

        Public ReadOnly Property primeiracnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprimeiracnh
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As clientepfRow
            Get
                Return CType(Me.Rows(index),clientepfRow)
            End Get
        End Property

        Public Event clientepfRowChanging As clientepfRowChangeEventHandler

        Public Event clientepfRowChanged As clientepfRowChangeEventHandler

        Public Event clientepfRowDeleting As clientepfRowChangeEventHandler

        Public Event clientepfRowDeleted As clientepfRowChangeEventHandler

        Public Overloads Sub AddclientepfRow(ByVal row As clientepfRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clientepfDataTable = CType(MyBase.Clone,clientepfDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clientepfDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnrenda = MyBase.Columns("renda")
            Me.columnprofissao = MyBase.Columns("profissao")
            Me.columntipodoc = MyBase.Columns("tipodoc")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columnemissao = MyBase.Columns("emissao")
            Me.columnorgao = MyBase.Columns("orgao")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columnecivil = MyBase.Columns("ecivil")
            Me.columncnh = MyBase.Columns("cnh")
            Me.columnvalidade = MyBase.Columns("validade")
            Me.columncategoria = MyBase.Columns("categoria")
            Me.columnprimeiracnh = MyBase.Columns("primeiracnh")
        End Sub

        Private Sub InitClass()
            Me.columnrenda = New Global.System.Data.DataColumn("renda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrenda)
            Me.columnprofissao = New Global.System.Data.DataColumn("profissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofissao)
            Me.columntipodoc = New Global.System.Data.DataColumn("tipodoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipodoc)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columnemissao = New Global.System.Data.DataColumn("emissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemissao)
            Me.columnorgao = New Global.System.Data.DataColumn("orgao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgao)
            Me.columnsexo = New Global.System.Data.DataColumn("sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexo)
            Me.columnecivil = New Global.System.Data.DataColumn("ecivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecivil)
            Me.columncnh = New Global.System.Data.DataColumn("cnh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnh)
            Me.columnvalidade = New Global.System.Data.DataColumn("validade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalidade)
            Me.columncategoria = New Global.System.Data.DataColumn("categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoria)
            Me.columnprimeiracnh = New Global.System.Data.DataColumn("primeiracnh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprimeiracnh)
        End Sub

        Public Function NewclientepfRow() As clientepfRow
            Return CType(Me.NewRow,clientepfRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientepfRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientepfRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientepfRowChanged(Me, New clientepfRowChangeEvent(CType(e.Row,clientepfRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientepfRowChanging(Me, New clientepfRowChangeEvent(CType(e.Row,clientepfRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientepfRowDeleted(Me, New clientepfRowChangeEvent(CType(e.Row,clientepfRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientepfRowDeleting(Me, New clientepfRowChangeEvent(CType(e.Row,clientepfRow), e.Action))
        End Sub

    End Class

    Partial Public Class clientepfRow
        Inherits Global.System.Data.DataRow

        Private tableclientepf As clientepfDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclientepf = CType(Me.Table,clientepfDataTable)
        End Sub

        Public Property renda() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.rendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'renda' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.rendaColumn) = value
            End Set
        End Property

        Public Property profissao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.profissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'profissao' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.profissaoColumn) = value
            End Set
        End Property

        Public Property tipodoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.tipodocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipodoc' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.tipodocColumn) = value
            End Set
        End Property

        Public Property nascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.nascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.nascimentoColumn) = value
            End Set
        End Property

        Public Property documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'documento' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.documentoColumn) = value
            End Set
        End Property

        Public Property emissao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.emissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emissao' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.emissaoColumn) = value
            End Set
        End Property

        Public Property orgao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.orgaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'orgao' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.orgaoColumn) = value
            End Set
        End Property

        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'sexo' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.sexoColumn) = value
            End Set
        End Property

        Public Property ecivil() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.ecivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ecivil' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.ecivilColumn) = value
            End Set
        End Property

        Public Property cnh() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.cnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnh' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.cnhColumn) = value
            End Set
        End Property

        Public Property validade() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.validadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'validade' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.validadeColumn) = value
            End Set
        End Property

        Public Property categoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.categoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'categoria' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.categoriaColumn) = value
            End Set
        End Property

        Public Property primeiracnh() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepf.primeiracnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'primeiracnh' na tabela 'clientepf' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepf.primeiracnhColumn) = value
            End Set
        End Property

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tableclientepf.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.documentoColumn)
        End Function

        Public Sub SetdocumentoNull()
            Me(Me.tableclientepf.documentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvalidadeNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.validadeColumn)
        End Function

        Public Sub SetvalidadeNull()
            Me(Me.tableclientepf.validadeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class clientepfRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientepfRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientepfRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientepfRow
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

    Partial Public Class clientepjDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientepjRow)

        Private columncontato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "clientepj"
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

        Public ReadOnly Property contatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontato
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As clientepjRow
            Get
                Return CType(Me.Rows(index),clientepjRow)
            End Get
        End Property

        Public Event clientepjRowChanging As clientepjRowChangeEventHandler

        Public Event clientepjRowChanged As clientepjRowChangeEventHandler

        Public Event clientepjRowDeleting As clientepjRowChangeEventHandler

        Public Event clientepjRowDeleted As clientepjRowChangeEventHandler

        Public Overloads Sub AddclientepjRow(ByVal row As clientepjRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clientepjDataTable = CType(MyBase.Clone,clientepjDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clientepjDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncontato = MyBase.Columns("contato")
        End Sub

        Private Sub InitClass()
            Me.columncontato = New Global.System.Data.DataColumn("contato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontato)
        End Sub

        Public Function NewclientepjRow() As clientepjRow
            Return CType(Me.NewRow,clientepjRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientepjRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientepjRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientepjRowChanged(Me, New clientepjRowChangeEvent(CType(e.Row,clientepjRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientepjRowChanging(Me, New clientepjRowChangeEvent(CType(e.Row,clientepjRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientepjRowDeleted(Me, New clientepjRowChangeEvent(CType(e.Row,clientepjRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientepjRowDeleting(Me, New clientepjRowChangeEvent(CType(e.Row,clientepjRow), e.Action))
        End Sub

    End Class

    Partial Public Class clientepjRow
        Inherits Global.System.Data.DataRow

        Private tableclientepj As clientepjDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclientepj = CType(Me.Table,clientepjDataTable)
        End Sub

        Public Property contato() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientepj.contatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contato' na tabela 'clientepj' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientepj.contatoColumn) = value
            End Set
        End Property

        Public Function IscontatoNull() As Boolean
            Return Me.IsNull(Me.tableclientepj.contatoColumn)
        End Function

        Public Sub SetcontatoNull()
            Me(Me.tableclientepj.contatoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class clientepjRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientepjRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientepjRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientepjRow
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

    Partial Public Class contatosDataTable
        Inherits Global.System.Data.TypedTableBase(Of contatosRow)

        Private columnliteral As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "contatos"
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

        Public ReadOnly Property literalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnliteral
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As contatosRow
            Get
                Return CType(Me.Rows(index),contatosRow)
            End Get
        End Property

        Public Event contatosRowChanging As contatosRowChangeEventHandler

        Public Event contatosRowChanged As contatosRowChangeEventHandler

        Public Event contatosRowDeleting As contatosRowChangeEventHandler

        Public Event contatosRowDeleted As contatosRowChangeEventHandler

        Public Overloads Sub AddcontatosRow(ByVal row As contatosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As contatosDataTable = CType(MyBase.Clone,contatosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New contatosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnliteral = MyBase.Columns("literal")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columnliteral = New Global.System.Data.DataColumn("literal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliteral)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function NewcontatosRow() As contatosRow
            Return CType(Me.NewRow,contatosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New contatosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(contatosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent contatosRowChanged(Me, New contatosRowChangeEvent(CType(e.Row,contatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent contatosRowChanging(Me, New contatosRowChangeEvent(CType(e.Row,contatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent contatosRowDeleted(Me, New contatosRowChangeEvent(CType(e.Row,contatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent contatosRowDeleting(Me, New contatosRowChangeEvent(CType(e.Row,contatosRow), e.Action))
        End Sub

    End Class

    Partial Public Class contatosRow
        Inherits Global.System.Data.DataRow

        Private tablecontatos As contatosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecontatos = CType(Me.Table,contatosDataTable)
        End Sub

        Public Property literal() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontatos.literalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'literal' na tabela 'contatos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontatos.literalColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontatos.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'contatos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontatos.descricaoColumn) = value
            End Set
        End Property

        Public Function IsliteralNull() As Boolean
            Return Me.IsNull(Me.tablecontatos.literalColumn)
        End Function

        Public Sub SetliteralNull()
            Me(Me.tablecontatos.literalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecontatos.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecontatos.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class contatosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As contatosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As contatosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As contatosRow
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

    Partial Public Class parcelasDataTable
        Inherits Global.System.Data.TypedTableBase(Of parcelasRow)

        Private columnparcela As Global.System.Data.DataColumn

        Private columnvencimento As Global.System.Data.DataColumn

        Private columnvalor As Global.System.Data.DataColumn

        Private columnforma As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "parcelas"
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

        Public ReadOnly Property parcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcela
            End Get
        End Property

        Public ReadOnly Property vencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencimento
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property

        Public ReadOnly Property formaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforma
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As parcelasRow
            Get
                Return CType(Me.Rows(index),parcelasRow)
            End Get
        End Property

        Public Event parcelasRowChanging As parcelasRowChangeEventHandler

        Public Event parcelasRowChanged As parcelasRowChangeEventHandler

        Public Event parcelasRowDeleting As parcelasRowChangeEventHandler

        Public Event parcelasRowDeleted As parcelasRowChangeEventHandler

        Public Overloads Sub AddparcelasRow(ByVal row As parcelasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As parcelasDataTable = CType(MyBase.Clone,parcelasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parcelasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnparcela = MyBase.Columns("parcela")
            Me.columnvencimento = MyBase.Columns("vencimento")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columnforma = MyBase.Columns("forma")
        End Sub

        Private Sub InitClass()
            Me.columnparcela = New Global.System.Data.DataColumn("parcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcela)
            Me.columnvencimento = New Global.System.Data.DataColumn("vencimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvencimento)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columnforma = New Global.System.Data.DataColumn("forma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforma)
        End Sub

        Public Function NewparcelasRow() As parcelasRow
            Return CType(Me.NewRow,parcelasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New parcelasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(parcelasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent parcelasRowChanged(Me, New parcelasRowChangeEvent(CType(e.Row,parcelasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent parcelasRowChanging(Me, New parcelasRowChangeEvent(CType(e.Row,parcelasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent parcelasRowDeleted(Me, New parcelasRowChangeEvent(CType(e.Row,parcelasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent parcelasRowDeleting(Me, New parcelasRowChangeEvent(CType(e.Row,parcelasRow), e.Action))
        End Sub

    End Class

    Partial Public Class parcelasRow
        Inherits Global.System.Data.DataRow

        Private tableparcelas As parcelasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparcelas = CType(Me.Table,parcelasDataTable)
        End Sub

        Public Property parcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparcelas.parcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'parcela' na tabela 'parcelas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelas.parcelaColumn) = value
            End Set
        End Property

        Public Property vencimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableparcelas.vencimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vencimento' na tabela 'parcelas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelas.vencimentoColumn) = value
            End Set
        End Property

        Public Property valor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparcelas.valorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'parcelas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelas.valorColumn) = value
            End Set
        End Property

        Public Property forma() As String
            Get
                Try 
                    Return CType(Me(Me.tableparcelas.formaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'forma' na tabela 'parcelas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelas.formaColumn) = value
            End Set
        End Property

        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.parcelaColumn)
        End Function

        Public Sub SetparcelaNull()
            Me(Me.tableparcelas.parcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.vencimentoColumn)
        End Function

        Public Sub SetvencimentoNull()
            Me(Me.tableparcelas.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tableparcelas.valorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsformaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.formaColumn)
        End Function

        Public Sub SetformaNull()
            Me(Me.tableparcelas.formaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class parcelasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As parcelasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As parcelasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As parcelasRow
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

    Partial Public Class premiosDataTable
        Inherits Global.System.Data.TypedTableBase(Of premiosRow)

        Private columnpremioliquido As Global.System.Data.DataColumn

        Private columnca As Global.System.Data.DataColumn

        Private columnadicional As Global.System.Data.DataColumn

        Private columniof As Global.System.Data.DataColumn

        Private columnfga As Global.System.Data.DataColumn

        Private columnpremiototal As Global.System.Data.DataColumn

        Private columndesconto As Global.System.Data.DataColumn

        Private columncomissaotrab As Global.System.Data.DataColumn

        Private columnimposto As Global.System.Data.DataColumn

        Private columnparcelas As Global.System.Data.DataColumn

        Private columncomissaototal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "premios"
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

        Public ReadOnly Property premioliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremioliquido
            End Get
        End Property

        Public ReadOnly Property caColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnca
            End Get
        End Property

        Public ReadOnly Property adicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadicional
            End Get
        End Property

        Public ReadOnly Property iofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniof
            End Get
        End Property

        Public ReadOnly Property fgaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfga
            End Get
        End Property

        Public ReadOnly Property premiototalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremiototal
            End Get
        End Property

        Public ReadOnly Property descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesconto
            End Get
        End Property

        Public ReadOnly Property comissaotrabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissaotrab
            End Get
        End Property

        Public ReadOnly Property impostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimposto
            End Get
        End Property

        Public ReadOnly Property parcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelas
            End Get
        End Property

        Public ReadOnly Property comissaototalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissaototal
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As premiosRow
            Get
                Return CType(Me.Rows(index),premiosRow)
            End Get
        End Property

        Public Event premiosRowChanging As premiosRowChangeEventHandler

        Public Event premiosRowChanged As premiosRowChangeEventHandler

        Public Event premiosRowDeleting As premiosRowChangeEventHandler

        Public Event premiosRowDeleted As premiosRowChangeEventHandler

        Public Overloads Sub AddpremiosRow(ByVal row As premiosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As premiosDataTable = CType(MyBase.Clone,premiosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New premiosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnpremioliquido = MyBase.Columns("premioliquido")
            Me.columnca = MyBase.Columns("ca")
            Me.columnadicional = MyBase.Columns("adicional")
            Me.columniof = MyBase.Columns("iof")
            Me.columnfga = MyBase.Columns("fga")
            Me.columnpremiototal = MyBase.Columns("premiototal")
            Me.columndesconto = MyBase.Columns("desconto")
            Me.columncomissaotrab = MyBase.Columns("comissaotrab")
            Me.columnimposto = MyBase.Columns("imposto")
            Me.columnparcelas = MyBase.Columns("parcelas")
            Me.columncomissaototal = MyBase.Columns("comissaototal")
        End Sub

        Private Sub InitClass()
            Me.columnpremioliquido = New Global.System.Data.DataColumn("premioliquido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremioliquido)
            Me.columnca = New Global.System.Data.DataColumn("ca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnca)
            Me.columnadicional = New Global.System.Data.DataColumn("adicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadicional)
            Me.columniof = New Global.System.Data.DataColumn("iof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniof)
            Me.columnfga = New Global.System.Data.DataColumn("fga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfga)
            Me.columnpremiototal = New Global.System.Data.DataColumn("premiototal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremiototal)
            Me.columndesconto = New Global.System.Data.DataColumn("desconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesconto)
            Me.columncomissaotrab = New Global.System.Data.DataColumn("comissaotrab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissaotrab)
            Me.columnimposto = New Global.System.Data.DataColumn("imposto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimposto)
            Me.columnparcelas = New Global.System.Data.DataColumn("parcelas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcelas)
            Me.columncomissaototal = New Global.System.Data.DataColumn("comissaototal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissaototal)
        End Sub

        Public Function NewpremiosRow() As premiosRow
            Return CType(Me.NewRow,premiosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New premiosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(premiosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent premiosRowChanged(Me, New premiosRowChangeEvent(CType(e.Row,premiosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent premiosRowChanging(Me, New premiosRowChangeEvent(CType(e.Row,premiosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent premiosRowDeleted(Me, New premiosRowChangeEvent(CType(e.Row,premiosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent premiosRowDeleting(Me, New premiosRowChangeEvent(CType(e.Row,premiosRow), e.Action))
        End Sub

    End Class

    Partial Public Class premiosRow
        Inherits Global.System.Data.DataRow

        Private tablepremios As premiosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepremios = CType(Me.Table,premiosDataTable)
        End Sub

        Public Property premioliquido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepremios.premioliquidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premioliquido' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.premioliquidoColumn) = value
            End Set
        End Property

        Public Property ca() As String
            Get
                Try 
                    Return CType(Me(Me.tablepremios.caColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ca' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.caColumn) = value
            End Set
        End Property

        Public Property adicional() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepremios.adicionalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'adicional' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.adicionalColumn) = value
            End Set
        End Property

        Public Property iof() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepremios.iofColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'iof' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.iofColumn) = value
            End Set
        End Property

        Public Property fga() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepremios.fgaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fga' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.fgaColumn) = value
            End Set
        End Property

        Public Property premiototal() As String
            Get
                Try 
                    Return CType(Me(Me.tablepremios.premiototalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premiototal' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.premiototalColumn) = value
            End Set
        End Property

        Public Property desconto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepremios.descontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'desconto' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.descontoColumn) = value
            End Set
        End Property

        Public Property comissaotrab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepremios.comissaotrabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'comissaotrab' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.comissaotrabColumn) = value
            End Set
        End Property

        Public Property imposto() As String
            Get
                Try 
                    Return CType(Me(Me.tablepremios.impostoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'imposto' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.impostoColumn) = value
            End Set
        End Property

        Public Property parcelas() As String
            Get
                Try 
                    Return CType(Me(Me.tablepremios.parcelasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'parcelas' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.parcelasColumn) = value
            End Set
        End Property

        Public Property comissaototal() As String
            Get
                Try 
                    Return CType(Me(Me.tablepremios.comissaototalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'comissaototal' na tabela 'premios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepremios.comissaototalColumn) = value
            End Set
        End Property

        Public Function IspremioliquidoNull() As Boolean
            Return Me.IsNull(Me.tablepremios.premioliquidoColumn)
        End Function

        Public Sub SetpremioliquidoNull()
            Me(Me.tablepremios.premioliquidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsadicionalNull() As Boolean
            Return Me.IsNull(Me.tablepremios.adicionalColumn)
        End Function

        Public Sub SetadicionalNull()
            Me(Me.tablepremios.adicionalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsiofNull() As Boolean
            Return Me.IsNull(Me.tablepremios.iofColumn)
        End Function

        Public Sub SetiofNull()
            Me(Me.tablepremios.iofColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescontoNull() As Boolean
            Return Me.IsNull(Me.tablepremios.descontoColumn)
        End Function

        Public Sub SetdescontoNull()
            Me(Me.tablepremios.descontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscomissaotrabNull() As Boolean
            Return Me.IsNull(Me.tablepremios.comissaotrabColumn)
        End Function

        Public Sub SetcomissaotrabNull()
            Me(Me.tablepremios.comissaotrabColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class premiosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As premiosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As premiosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As premiosRow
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

    Partial Public Class comissoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of comissoesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "comissoes"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As comissoesRow
            Get
                Return CType(Me.Rows(index),comissoesRow)
            End Get
        End Property

        Public Event comissoesRowChanging As comissoesRowChangeEventHandler

        Public Event comissoesRowChanged As comissoesRowChangeEventHandler

        Public Event comissoesRowDeleting As comissoesRowChangeEventHandler

        Public Event comissoesRowDeleted As comissoesRowChangeEventHandler

        Public Overloads Sub AddcomissoesRow(ByVal row As comissoesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As comissoesDataTable = CType(MyBase.Clone,comissoesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New comissoesDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewcomissoesRow() As comissoesRow
            Return CType(Me.NewRow,comissoesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New comissoesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(comissoesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent comissoesRowChanged(Me, New comissoesRowChangeEvent(CType(e.Row,comissoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent comissoesRowChanging(Me, New comissoesRowChangeEvent(CType(e.Row,comissoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent comissoesRowDeleted(Me, New comissoesRowChangeEvent(CType(e.Row,comissoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent comissoesRowDeleting(Me, New comissoesRowChangeEvent(CType(e.Row,comissoesRow), e.Action))
        End Sub

    End Class

    Partial Public Class comissoesRow
        Inherits Global.System.Data.DataRow

        Private tablecomissoes As comissoesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecomissoes = CType(Me.Table,comissoesDataTable)
        End Sub

    End Class

    Partial Public Class comissoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As comissoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As comissoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As comissoesRow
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

    Partial Public Class extrapropostaDataTable
        Inherits Global.System.Data.TypedTableBase(Of extrapropostaRow)

        Private columndescricao As Global.System.Data.DataColumn

        Private columnliteral As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "extraproposta"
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

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property literalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnliteral
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As extrapropostaRow
            Get
                Return CType(Me.Rows(index),extrapropostaRow)
            End Get
        End Property

        Public Event extrapropostaRowChanging As extrapropostaRowChangeEventHandler

        Public Event extrapropostaRowChanged As extrapropostaRowChangeEventHandler

        Public Event extrapropostaRowDeleting As extrapropostaRowChangeEventHandler

        Public Event extrapropostaRowDeleted As extrapropostaRowChangeEventHandler

        Public Overloads Sub AddextrapropostaRow(ByVal row As extrapropostaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As extrapropostaDataTable = CType(MyBase.Clone,extrapropostaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New extrapropostaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnliteral = MyBase.Columns("literal")
        End Sub

        Private Sub InitClass()
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnliteral = New Global.System.Data.DataColumn("literal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliteral)
        End Sub

        Public Function NewextrapropostaRow() As extrapropostaRow
            Return CType(Me.NewRow,extrapropostaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New extrapropostaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(extrapropostaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent extrapropostaRowChanged(Me, New extrapropostaRowChangeEvent(CType(e.Row,extrapropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent extrapropostaRowChanging(Me, New extrapropostaRowChangeEvent(CType(e.Row,extrapropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent extrapropostaRowDeleted(Me, New extrapropostaRowChangeEvent(CType(e.Row,extrapropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent extrapropostaRowDeleting(Me, New extrapropostaRowChangeEvent(CType(e.Row,extrapropostaRow), e.Action))
        End Sub

    End Class

    Partial Public Class extrapropostaRow
        Inherits Global.System.Data.DataRow

        Private tableextraproposta As extrapropostaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableextraproposta = CType(Me.Table,extrapropostaDataTable)
        End Sub

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableextraproposta.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'extraproposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableextraproposta.descricaoColumn) = value
            End Set
        End Property

        Public Property literal() As String
            Get
                Try 
                    Return CType(Me(Me.tableextraproposta.literalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'literal' na tabela 'extraproposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableextraproposta.literalColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableextraproposta.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableextraproposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsliteralNull() As Boolean
            Return Me.IsNull(Me.tableextraproposta.literalColumn)
        End Function

        Public Sub SetliteralNull()
            Me(Me.tableextraproposta.literalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class extrapropostaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As extrapropostaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As extrapropostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As extrapropostaRow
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

    Partial Public Class obspropostaDataTable
        Inherits Global.System.Data.TypedTableBase(Of obspropostaRow)

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "obsproposta"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As obspropostaRow
            Get
                Return CType(Me.Rows(index),obspropostaRow)
            End Get
        End Property

        Public Event obspropostaRowChanging As obspropostaRowChangeEventHandler

        Public Event obspropostaRowChanged As obspropostaRowChangeEventHandler

        Public Event obspropostaRowDeleting As obspropostaRowChangeEventHandler

        Public Event obspropostaRowDeleted As obspropostaRowChangeEventHandler

        Public Overloads Sub AddobspropostaRow(ByVal row As obspropostaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As obspropostaDataTable = CType(MyBase.Clone,obspropostaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New obspropostaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function NewobspropostaRow() As obspropostaRow
            Return CType(Me.NewRow,obspropostaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New obspropostaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(obspropostaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent obspropostaRowChanged(Me, New obspropostaRowChangeEvent(CType(e.Row,obspropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent obspropostaRowChanging(Me, New obspropostaRowChangeEvent(CType(e.Row,obspropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent obspropostaRowDeleted(Me, New obspropostaRowChangeEvent(CType(e.Row,obspropostaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent obspropostaRowDeleting(Me, New obspropostaRowChangeEvent(CType(e.Row,obspropostaRow), e.Action))
        End Sub

    End Class

    Partial Public Class obspropostaRow
        Inherits Global.System.Data.DataRow

        Private tableobsproposta As obspropostaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableobsproposta = CType(Me.Table,obspropostaDataTable)
        End Sub

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableobsproposta.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'obsproposta' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobsproposta.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableobsproposta.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableobsproposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class obspropostaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As obspropostaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As obspropostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As obspropostaRow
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

    Partial Public Class itensDataTable

        Private columnnitem As Global.System.Data.DataColumn

        Private columnanofab As Global.System.Data.DataColumn

        Private columnanomod As Global.System.Data.DataColumn

        Private columndescr As Global.System.Data.DataColumn

        Private columnplaca As Global.System.Data.DataColumn

        Private columnchassi As Global.System.Data.DataColumn

        Private columnrenavam As Global.System.Data.DataColumn

        Private columnci As Global.System.Data.DataColumn

        Private columnbonus As Global.System.Data.DataColumn

        Private columncombustivel As Global.System.Data.DataColumn

        Private columncor As Global.System.Data.DataColumn

        Private columnpassageiros As Global.System.Data.DataColumn

        Private columnuso As Global.System.Data.DataColumn

        Private columntipofranquia As Global.System.Data.DataColumn

        Private columnvlfranquia As Global.System.Data.DataColumn

        Private columnkitgas As Global.System.Data.DataColumn

        Private columnrastreador As Global.System.Data.DataColumn

        Private columnlicenciamento As Global.System.Data.DataColumn

        Private columnblindado As Global.System.Data.DataColumn

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columncodigofipe As Global.System.Data.DataColumn

        Private columntitular As Global.System.Data.DataColumn

        Private columnsexo As Global.System.Data.DataColumn

        Private columnnascimento As Global.System.Data.DataColumn

        Private columnecivil As Global.System.Data.DataColumn

        Private columndtinclusao As Global.System.Data.DataColumn

        Private columndtinicio As Global.System.Data.DataColumn

        Private columnmae As Global.System.Data.DataColumn

        Private columnstring1 As Global.System.Data.DataColumn

        Private columndtfinal As Global.System.Data.DataColumn

        Private columncpf As Global.System.Data.DataColumn

        Private columnrg As Global.System.Data.DataColumn

        Private columnrgemissao As Global.System.Data.DataColumn

        Private columnrgorgao As Global.System.Data.DataColumn

        Private columntipoconsorcio As Global.System.Data.DataColumn

        Private columngrupo As Global.System.Data.DataColumn

        Private columncota As Global.System.Data.DataColumn

        Private columnprazo As Global.System.Data.DataColumn

        Private columnindice As Global.System.Data.DataColumn

        Private columnvalor As Global.System.Data.DataColumn

        Private columnbem As Global.System.Data.DataColumn

        Private columnproduto As Global.System.Data.DataColumn

        Private columncartao As Global.System.Data.DataColumn

        Private columnvalormensal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "itens"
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

        Public ReadOnly Property nitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnitem
            End Get
        End Property

        Public ReadOnly Property anofabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanofab
            End Get
        End Property

        Public ReadOnly Property anomodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanomod
            End Get
        End Property

        Public ReadOnly Property descrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescr
            End Get
        End Property

        Public ReadOnly Property placaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplaca
            End Get
        End Property

        Public ReadOnly Property chassiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchassi
            End Get
        End Property

        Public ReadOnly Property renavamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenavam
            End Get
        End Property

        Public ReadOnly Property ciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnci
            End Get
        End Property

        Public ReadOnly Property bonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonus
            End Get
        End Property

        Public ReadOnly Property combustivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombustivel
            End Get
        End Property

        Public ReadOnly Property corColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor
            End Get
        End Property

        Public ReadOnly Property passageirosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassageiros
            End Get
        End Property

        Public ReadOnly Property usoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuso
            End Get
        End Property

        Public ReadOnly Property tipofranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipofranquia
            End Get
        End Property

        Public ReadOnly Property vlfranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfranquia
            End Get
        End Property

        Public ReadOnly Property kitgasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkitgas
            End Get
        End Property

        Public ReadOnly Property rastreadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrastreador
            End Get
        End Property

        Public ReadOnly Property licenciamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlicenciamento
            End Get
        End Property

        Public ReadOnly Property blindadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblindado
            End Get
        End Property

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property codigofipeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigofipe
            End Get
        End Property

        Public ReadOnly Property titularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitular
            End Get
        End Property

        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property ecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecivil
            End Get
        End Property

    End Class

    Partial Public Class itensRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableitens = CType(Me.Table,itensDataTable)
        End Sub

        Public Property nitem() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.nitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nitem' na tabela 'itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.nitemColumn) = value
            End Set
        End Property

        Public Property anofab() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.anofabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'anofab' na tabela 'itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.anofabColumn) = value
            End Set
        End Property

        Public Property anomod() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.anomodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'anomod' na tabela 'itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.anomodColumn) = value
            End Set
        End Property

        Public Property valormensal() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.valormensalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valormensal' na tabela 'itens' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.valormensalColumn) = value
            End Set
        End Property

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableitens.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tableitens.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tableitens.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tableitens.cpfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsrgNull() As Boolean
            Return Me.IsNull(Me.tableitens.rgColumn)
        End Function

        Public Sub SetrgNull()
            Me(Me.tableitens.rgColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableitens.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tableitens.valorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class itensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As itensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As itensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As itensRow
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

    Partial Public Class condutoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of condutoresRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "condutores"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As condutoresRow
            Get
                Return CType(Me.Rows(index),condutoresRow)
            End Get
        End Property

        Public Event condutoresRowChanging As condutoresRowChangeEventHandler

        Public Event condutoresRowChanged As condutoresRowChangeEventHandler

        Public Event condutoresRowDeleting As condutoresRowChangeEventHandler

        Public Event condutoresRowDeleted As condutoresRowChangeEventHandler

        Public Overloads Sub AddcondutoresRow(ByVal row As condutoresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As condutoresDataTable = CType(MyBase.Clone,condutoresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New condutoresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"cnh1", "cpf", "ecivil", "nascimento", "nome", "profissao", "relacao", "rg", "sexo"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewcondutoresRow() As condutoresRow
            Return CType(Me.NewRow,condutoresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New condutoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(condutoresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent condutoresRowChanged(Me, New condutoresRowChangeEvent(CType(e.Row,condutoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent condutoresRowChanging(Me, New condutoresRowChangeEvent(CType(e.Row,condutoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent condutoresRowDeleted(Me, New condutoresRowChangeEvent(CType(e.Row,condutoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent condutoresRowDeleting(Me, New condutoresRowChangeEvent(CType(e.Row,condutoresRow), e.Action))
        End Sub

    End Class

    Partial Public Class condutoresRow
        Inherits Global.System.Data.DataRow

        Private tablecondutores As condutoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecondutores = CType(Me.Table,condutoresDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'condutores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_condutores")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_condutores"))
            End Set
        End Property

    End Class

    Partial Public Class condutoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As condutoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As condutoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As condutoresRow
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

    Partial Public Class perfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of perfilRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "perfil"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As perfilRow
            Get
                Return CType(Me.Rows(index),perfilRow)
            End Get
        End Property

        Public Event perfilRowChanging As perfilRowChangeEventHandler

        Public Event perfilRowChanged As perfilRowChangeEventHandler

        Public Event perfilRowDeleting As perfilRowChangeEventHandler

        Public Event perfilRowDeleted As perfilRowChangeEventHandler

        Public Overloads Sub AddperfilRow(ByVal row As perfilRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As perfilDataTable = CType(MyBase.Clone,perfilDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfilDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"pergunta", "resposta"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewperfilRow() As perfilRow
            Return CType(Me.NewRow,perfilRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New perfilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(perfilRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent perfilRowChanged(Me, New perfilRowChangeEvent(CType(e.Row,perfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent perfilRowChanging(Me, New perfilRowChangeEvent(CType(e.Row,perfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent perfilRowDeleted(Me, New perfilRowChangeEvent(CType(e.Row,perfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent perfilRowDeleting(Me, New perfilRowChangeEvent(CType(e.Row,perfilRow), e.Action))
        End Sub

    End Class

    Partial Public Class perfilRow
        Inherits Global.System.Data.DataRow

        Private tableperfil As perfilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableperfil = CType(Me.Table,perfilDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableperfil.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'perfil' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperfil.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_perfil")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_perfil"))
            End Set
        End Property

    End Class

    Partial Public Class perfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As perfilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As perfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As perfilRow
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

    Partial Public Class acessoriosDataTable
        Inherits Global.System.Data.TypedTableBase(Of acessoriosRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columnchave As Global.System.Data.DataColumn

        Private columnchavetipo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "acessorios"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property chavetipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavetipo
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As acessoriosRow
            Get
                Return CType(Me.Rows(index),acessoriosRow)
            End Get
        End Property

        Public Event acessoriosRowChanging As acessoriosRowChangeEventHandler

        Public Event acessoriosRowChanged As acessoriosRowChangeEventHandler

        Public Event acessoriosRowDeleting As acessoriosRowChangeEventHandler

        Public Event acessoriosRowDeleted As acessoriosRowChangeEventHandler

        Public Overloads Sub AddacessoriosRow(ByVal row As acessoriosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As acessoriosDataTable = CType(MyBase.Clone,acessoriosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New acessoriosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columnchave = MyBase.Columns("chave")
            Me.columnchavetipo = MyBase.Columns("chavetipo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnchavetipo = New Global.System.Data.DataColumn("chavetipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavetipo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            For Each nome In New String() {"acessorio", "grupo", "valorsegurado"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewacessoriosRow() As acessoriosRow
            Return CType(Me.NewRow,acessoriosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acessoriosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acessoriosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent acessoriosRowChanged(Me, New acessoriosRowChangeEvent(CType(e.Row,acessoriosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent acessoriosRowChanging(Me, New acessoriosRowChangeEvent(CType(e.Row,acessoriosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent acessoriosRowDeleted(Me, New acessoriosRowChangeEvent(CType(e.Row,acessoriosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent acessoriosRowDeleting(Me, New acessoriosRowChangeEvent(CType(e.Row,acessoriosRow), e.Action))
        End Sub

    End Class

    Partial Public Class acessoriosRow
        Inherits Global.System.Data.DataRow

        Private tableacessorios As acessoriosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacessorios = CType(Me.Table,acessoriosDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacessorios.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'acessorios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacessorios.chaveitemColumn) = value
            End Set
        End Property

        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacessorios.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'acessorios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacessorios.chaveColumn) = value
            End Set
        End Property

        Public Property chavetipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacessorios.chavetipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chavetipo' na tabela 'acessorios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacessorios.chavetipoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableacessorios.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'acessorios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacessorios.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableacessorios.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableacessorios.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_acessorios")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_acessorios"))
            End Set
        End Property

    End Class

    Partial Public Class acessoriosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As acessoriosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As acessoriosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As acessoriosRow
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

    Partial Public Class extraitemDataTable
        Inherits Global.System.Data.TypedTableBase(Of extraitemRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "extraitem"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As extraitemRow
            Get
                Return CType(Me.Rows(index),extraitemRow)
            End Get
        End Property

        Public Event extraitemRowChanging As extraitemRowChangeEventHandler

        Public Event extraitemRowChanged As extraitemRowChangeEventHandler

        Public Event extraitemRowDeleting As extraitemRowChangeEventHandler

        Public Event extraitemRowDeleted As extraitemRowChangeEventHandler

        Public Overloads Sub AddextraitemRow(ByVal row As extraitemRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As extraitemDataTable = CType(MyBase.Clone,extraitemDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New extraitemDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"descricao", "literal"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewextraitemRow() As extraitemRow
            Return CType(Me.NewRow,extraitemRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New extraitemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(extraitemRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent extraitemRowChanged(Me, New extraitemRowChangeEvent(CType(e.Row,extraitemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent extraitemRowChanging(Me, New extraitemRowChangeEvent(CType(e.Row,extraitemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent extraitemRowDeleted(Me, New extraitemRowChangeEvent(CType(e.Row,extraitemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent extraitemRowDeleting(Me, New extraitemRowChangeEvent(CType(e.Row,extraitemRow), e.Action))
        End Sub

    End Class

    Partial Public Class extraitemRow
        Inherits Global.System.Data.DataRow

        Private tableextraitem As extraitemDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableextraitem = CType(Me.Table,extraitemDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableextraitem.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'extraitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableextraitem.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_extraitem")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_extraitem"))
            End Set
        End Property

    End Class

    Partial Public Class extraitemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As extraitemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As extraitemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As extraitemRow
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

    Partial Public Class obsitemDataTable
        Inherits Global.System.Data.TypedTableBase(Of obsitemRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "obsitem"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As obsitemRow
            Get
                Return CType(Me.Rows(index),obsitemRow)
            End Get
        End Property

        Public Event obsitemRowChanging As obsitemRowChangeEventHandler

        Public Event obsitemRowChanged As obsitemRowChangeEventHandler

        Public Event obsitemRowDeleting As obsitemRowChangeEventHandler

        Public Event obsitemRowDeleted As obsitemRowChangeEventHandler

        Public Overloads Sub AddobsitemRow(ByVal row As obsitemRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As obsitemDataTable = CType(MyBase.Clone,obsitemDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New obsitemDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"descricao"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewobsitemRow() As obsitemRow
            Return CType(Me.NewRow,obsitemRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New obsitemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(obsitemRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent obsitemRowChanged(Me, New obsitemRowChangeEvent(CType(e.Row,obsitemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent obsitemRowChanging(Me, New obsitemRowChangeEvent(CType(e.Row,obsitemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent obsitemRowDeleted(Me, New obsitemRowChangeEvent(CType(e.Row,obsitemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent obsitemRowDeleting(Me, New obsitemRowChangeEvent(CType(e.Row,obsitemRow), e.Action))
        End Sub

    End Class

    Partial Public Class obsitemRow
        Inherits Global.System.Data.DataRow

        Private tableobsitem As obsitemDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableobsitem = CType(Me.Table,obsitemDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableobsitem.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'obsitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobsitem.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_obsitem")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_obsitem"))
            End Set
        End Property

    End Class

    Partial Public Class obsitemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As obsitemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As obsitemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As obsitemRow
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

    Partial Public Class assinaDataTable
        Inherits Global.System.Data.TypedTableBase(Of assinaRow)

        Private columnlocal As Global.System.Data.DataColumn

        Private columndata As Global.System.Data.DataColumn

        Private columncliente As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "assina"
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

        Public ReadOnly Property localColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocal
            End Get
        End Property

        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property

        Public ReadOnly Property clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliente
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As assinaRow
            Get
                Return CType(Me.Rows(index),assinaRow)
            End Get
        End Property

        Public Event assinaRowChanging As assinaRowChangeEventHandler

        Public Event assinaRowChanged As assinaRowChangeEventHandler

        Public Event assinaRowDeleting As assinaRowChangeEventHandler

        Public Event assinaRowDeleted As assinaRowChangeEventHandler

        Public Overloads Sub AddassinaRow(ByVal row As assinaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As assinaDataTable = CType(MyBase.Clone,assinaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New assinaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnlocal = MyBase.Columns("local")
            Me.columndata = MyBase.Columns("data")
            Me.columncliente = MyBase.Columns("cliente")
        End Sub

        Private Sub InitClass()
            Me.columnlocal = New Global.System.Data.DataColumn("local", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
        End Sub

        Public Function NewassinaRow() As assinaRow
            Return CType(Me.NewRow,assinaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New assinaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(assinaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent assinaRowChanged(Me, New assinaRowChangeEvent(CType(e.Row,assinaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent assinaRowChanging(Me, New assinaRowChangeEvent(CType(e.Row,assinaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent assinaRowDeleted(Me, New assinaRowChangeEvent(CType(e.Row,assinaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent assinaRowDeleting(Me, New assinaRowChangeEvent(CType(e.Row,assinaRow), e.Action))
        End Sub

    End Class

    Partial Public Class assinaRow
        Inherits Global.System.Data.DataRow

        Private tableassina As assinaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableassina = CType(Me.Table,assinaDataTable)
        End Sub

        Public Property local() As String
            Get
                Try 
                    Return CType(Me(Me.tableassina.localColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'local' na tabela 'assina' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassina.localColumn) = value
            End Set
        End Property

        Public Property data() As String
            Get
                Try 
                    Return CType(Me(Me.tableassina.dataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'assina' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassina.dataColumn) = value
            End Set
        End Property

        Public Property cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableassina.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cliente' na tabela 'assina' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableassina.clienteColumn) = value
            End Set
        End Property

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableassina.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tableassina.dataColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class assinaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As assinaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As assinaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As assinaRow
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

    Partial Public Class comissoespessoasDataTable
        Inherits Global.System.Data.TypedTableBase(Of comissoespessoasRow)

        Private columnparcela As Global.System.Data.DataColumn

        Private columnvencimento As Global.System.Data.DataColumn

        Private columnvalor As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "comissoespessoas"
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

        Public ReadOnly Property parcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcela
            End Get
        End Property

        Public ReadOnly Property vencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencimento
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As comissoespessoasRow
            Get
                Return CType(Me.Rows(index),comissoespessoasRow)
            End Get
        End Property

        Public Event comissoespessoasRowChanging As comissoespessoasRowChangeEventHandler

        Public Event comissoespessoasRowChanged As comissoespessoasRowChangeEventHandler

        Public Event comissoespessoasRowDeleting As comissoespessoasRowChangeEventHandler

        Public Event comissoespessoasRowDeleted As comissoespessoasRowChangeEventHandler

        Public Overloads Sub AddcomissoespessoasRow(ByVal row As comissoespessoasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As comissoespessoasDataTable = CType(MyBase.Clone,comissoespessoasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New comissoespessoasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnparcela = MyBase.Columns("parcela")
            Me.columnvencimento = MyBase.Columns("vencimento")
            Me.columnvalor = MyBase.Columns("valor")
        End Sub

        Private Sub InitClass()
            Me.columnparcela = New Global.System.Data.DataColumn("parcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcela)
            Me.columnvencimento = New Global.System.Data.DataColumn("vencimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvencimento)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
        End Sub

        Public Function NewcomissoespessoasRow() As comissoespessoasRow
            Return CType(Me.NewRow,comissoespessoasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New comissoespessoasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(comissoespessoasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent comissoespessoasRowChanged(Me, New comissoespessoasRowChangeEvent(CType(e.Row,comissoespessoasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent comissoespessoasRowChanging(Me, New comissoespessoasRowChangeEvent(CType(e.Row,comissoespessoasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent comissoespessoasRowDeleted(Me, New comissoespessoasRowChangeEvent(CType(e.Row,comissoespessoasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent comissoespessoasRowDeleting(Me, New comissoespessoasRowChangeEvent(CType(e.Row,comissoespessoasRow), e.Action))
        End Sub

    End Class

    Partial Public Class comissoespessoasRow
        Inherits Global.System.Data.DataRow

        Private tablecomissoespessoas As comissoespessoasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecomissoespessoas = CType(Me.Table,comissoespessoasDataTable)
        End Sub

        Public Property parcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecomissoespessoas.parcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'parcela' na tabela 'comissoespessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomissoespessoas.parcelaColumn) = value
            End Set
        End Property

        Public Property vencimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablecomissoespessoas.vencimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vencimento' na tabela 'comissoespessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomissoespessoas.vencimentoColumn) = value
            End Set
        End Property

        Public Property valor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecomissoespessoas.valorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'comissoespessoas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomissoespessoas.valorColumn) = value
            End Set
        End Property

        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecomissoespessoas.parcelaColumn)
        End Function

        Public Sub SetparcelaNull()
            Me(Me.tablecomissoespessoas.parcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tablecomissoespessoas.vencimentoColumn)
        End Function

        Public Sub SetvencimentoNull()
            Me(Me.tablecomissoespessoas.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablecomissoespessoas.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tablecomissoespessoas.valorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class comissoespessoasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As comissoespessoasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As comissoespessoasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As comissoespessoasRow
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

    Partial Public Class dependentesDataTable
        Inherits Global.System.Data.TypedTableBase(Of dependentesRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "dependentes"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As dependentesRow
            Get
                Return CType(Me.Rows(index),dependentesRow)
            End Get
        End Property

        Public Event dependentesRowChanging As dependentesRowChangeEventHandler

        Public Event dependentesRowChanged As dependentesRowChangeEventHandler

        Public Event dependentesRowDeleting As dependentesRowChangeEventHandler

        Public Event dependentesRowDeleted As dependentesRowChangeEventHandler

        Public Overloads Sub AdddependentesRow(ByVal row As dependentesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dependentesDataTable = CType(MyBase.Clone,dependentesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dependentesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"cartao", "dependente", "dtinclusao", "dtiniciovig", "ecivil", "nascimento", "relacao", "sexo", "valormensal"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewdependentesRow() As dependentesRow
            Return CType(Me.NewRow,dependentesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dependentesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dependentesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dependentesRowChanged(Me, New dependentesRowChangeEvent(CType(e.Row,dependentesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dependentesRowChanging(Me, New dependentesRowChangeEvent(CType(e.Row,dependentesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dependentesRowDeleted(Me, New dependentesRowChangeEvent(CType(e.Row,dependentesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dependentesRowDeleting(Me, New dependentesRowChangeEvent(CType(e.Row,dependentesRow), e.Action))
        End Sub

    End Class

    Partial Public Class dependentesRow
        Inherits Global.System.Data.DataRow

        Private tabledependentes As dependentesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledependentes = CType(Me.Table,dependentesDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'dependentes' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("dependentes_itens")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("dependentes_itens"))
            End Set
        End Property

    End Class

    Partial Public Class dependentesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dependentesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dependentesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As dependentesRow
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

    Partial Public Class alteracoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of alteracoesRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "alteracoes"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As alteracoesRow
            Get
                Return CType(Me.Rows(index),alteracoesRow)
            End Get
        End Property

        Public Event alteracoesRowChanging As alteracoesRowChangeEventHandler

        Public Event alteracoesRowChanged As alteracoesRowChangeEventHandler

        Public Event alteracoesRowDeleting As alteracoesRowChangeEventHandler

        Public Event alteracoesRowDeleted As alteracoesRowChangeEventHandler

        Public Overloads Sub AddalteracoesRow(ByVal row As alteracoesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As alteracoesDataTable = CType(MyBase.Clone,alteracoesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New alteracoesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"datamovimento", "descricaomovimento"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewalteracoesRow() As alteracoesRow
            Return CType(Me.NewRow,alteracoesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New alteracoesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(alteracoesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent alteracoesRowChanged(Me, New alteracoesRowChangeEvent(CType(e.Row,alteracoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent alteracoesRowChanging(Me, New alteracoesRowChangeEvent(CType(e.Row,alteracoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent alteracoesRowDeleted(Me, New alteracoesRowChangeEvent(CType(e.Row,alteracoesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent alteracoesRowDeleting(Me, New alteracoesRowChangeEvent(CType(e.Row,alteracoesRow), e.Action))
        End Sub

    End Class

    Partial Public Class alteracoesRow
        Inherits Global.System.Data.DataRow

        Private tablealteracoes As alteracoesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablealteracoes = CType(Me.Table,alteracoesDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablealteracoes.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'alteracoes' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealteracoes.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("alteracoes_itens")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("alteracoes_itens"))
            End Set
        End Property

    End Class

    Partial Public Class alteracoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As alteracoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As alteracoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As alteracoesRow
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

    Partial Public Class beneficiariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of beneficiariosRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "beneficiarios"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As beneficiariosRow
            Get
                Return CType(Me.Rows(index),beneficiariosRow)
            End Get
        End Property

        Public Event beneficiariosRowChanging As beneficiariosRowChangeEventHandler

        Public Event beneficiariosRowChanged As beneficiariosRowChangeEventHandler

        Public Event beneficiariosRowDeleting As beneficiariosRowChangeEventHandler

        Public Event beneficiariosRowDeleted As beneficiariosRowChangeEventHandler

        Public Overloads Sub AddbeneficiariosRow(ByVal row As beneficiariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As beneficiariosDataTable = CType(MyBase.Clone,beneficiariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New beneficiariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"beneficiario", "nascimento", "percentual", "relacao"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewbeneficiariosRow() As beneficiariosRow
            Return CType(Me.NewRow,beneficiariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New beneficiariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(beneficiariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent beneficiariosRowChanged(Me, New beneficiariosRowChangeEvent(CType(e.Row,beneficiariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent beneficiariosRowChanging(Me, New beneficiariosRowChangeEvent(CType(e.Row,beneficiariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent beneficiariosRowDeleted(Me, New beneficiariosRowChangeEvent(CType(e.Row,beneficiariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent beneficiariosRowDeleting(Me, New beneficiariosRowChangeEvent(CType(e.Row,beneficiariosRow), e.Action))
        End Sub

    End Class

    Partial Public Class beneficiariosRow
        Inherits Global.System.Data.DataRow

        Private tablebeneficiarios As beneficiariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebeneficiarios = CType(Me.Table,beneficiariosDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebeneficiarios.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'beneficiarios' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebeneficiarios.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("beneficiarios_itens")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("beneficiarios_itens"))
            End Set
        End Property

    End Class

    Partial Public Class beneficiariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As beneficiariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As beneficiariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As beneficiariosRow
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

    Partial Public Class locadorDataTable
        Inherits Global.System.Data.TypedTableBase(Of locadorRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "locador"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As locadorRow
            Get
                Return CType(Me.Rows(index),locadorRow)
            End Get
        End Property

        Public Event locadorRowChanging As locadorRowChangeEventHandler

        Public Event locadorRowChanged As locadorRowChangeEventHandler

        Public Event locadorRowDeleting As locadorRowChangeEventHandler

        Public Event locadorRowDeleted As locadorRowChangeEventHandler

        Public Overloads Sub AddlocadorRow(ByVal row As locadorRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As locadorDataTable = CType(MyBase.Clone,locadorDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New locadorDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"cpfcnpj", "nome"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewlocadorRow() As locadorRow
            Return CType(Me.NewRow,locadorRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New locadorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(locadorRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent locadorRowChanged(Me, New locadorRowChangeEvent(CType(e.Row,locadorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent locadorRowChanging(Me, New locadorRowChangeEvent(CType(e.Row,locadorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent locadorRowDeleted(Me, New locadorRowChangeEvent(CType(e.Row,locadorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent locadorRowDeleting(Me, New locadorRowChangeEvent(CType(e.Row,locadorRow), e.Action))
        End Sub

    End Class

    Partial Public Class locadorRow
        Inherits Global.System.Data.DataRow

        Private tablelocador As locadorDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelocador = CType(Me.Table,locadorDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelocador.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'locador' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelocador.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_locador")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_locador"))
            End Set
        End Property

    End Class

    Partial Public Class locadorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As locadorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As locadorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As locadorRow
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

    Partial Public Class imobiliariaDataTable
        Inherits Global.System.Data.TypedTableBase(Of imobiliariaRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "imobiliaria"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As imobiliariaRow
            Get
                Return CType(Me.Rows(index),imobiliariaRow)
            End Get
        End Property

        Public Event imobiliariaRowChanging As imobiliariaRowChangeEventHandler

        Public Event imobiliariaRowChanged As imobiliariaRowChangeEventHandler

        Public Event imobiliariaRowDeleting As imobiliariaRowChangeEventHandler

        Public Event imobiliariaRowDeleted As imobiliariaRowChangeEventHandler

        Public Overloads Sub AddimobiliariaRow(ByVal row As imobiliariaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As imobiliariaDataTable = CType(MyBase.Clone,imobiliariaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New imobiliariaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"cpfcnpj", "nome"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewimobiliariaRow() As imobiliariaRow
            Return CType(Me.NewRow,imobiliariaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New imobiliariaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(imobiliariaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent imobiliariaRowChanged(Me, New imobiliariaRowChangeEvent(CType(e.Row,imobiliariaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent imobiliariaRowChanging(Me, New imobiliariaRowChangeEvent(CType(e.Row,imobiliariaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent imobiliariaRowDeleted(Me, New imobiliariaRowChangeEvent(CType(e.Row,imobiliariaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent imobiliariaRowDeleting(Me, New imobiliariaRowChangeEvent(CType(e.Row,imobiliariaRow), e.Action))
        End Sub

    End Class

    Partial Public Class imobiliariaRow
        Inherits Global.System.Data.DataRow

        Private tableimobiliaria As imobiliariaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableimobiliaria = CType(Me.Table,imobiliariaDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableimobiliaria.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'imobiliaria' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimobiliaria.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_imobiliaria")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_imobiliaria"))
            End Set
        End Property

    End Class

    Partial Public Class imobiliariaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As imobiliariaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As imobiliariaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As imobiliariaRow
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

    Partial Public Class locatarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of locatarioRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "locatario"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As locatarioRow
            Get
                Return CType(Me.Rows(index),locatarioRow)
            End Get
        End Property

        Public Event locatarioRowChanging As locatarioRowChangeEventHandler

        Public Event locatarioRowChanged As locatarioRowChangeEventHandler

        Public Event locatarioRowDeleting As locatarioRowChangeEventHandler

        Public Event locatarioRowDeleted As locatarioRowChangeEventHandler

        Public Overloads Sub AddlocatarioRow(ByVal row As locatarioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As locatarioDataTable = CType(MyBase.Clone,locatarioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New locatarioDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"cpfcnpj", "nome"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewlocatarioRow() As locatarioRow
            Return CType(Me.NewRow,locatarioRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New locatarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(locatarioRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent locatarioRowChanged(Me, New locatarioRowChangeEvent(CType(e.Row,locatarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent locatarioRowChanging(Me, New locatarioRowChangeEvent(CType(e.Row,locatarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent locatarioRowDeleted(Me, New locatarioRowChangeEvent(CType(e.Row,locatarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent locatarioRowDeleting(Me, New locatarioRowChangeEvent(CType(e.Row,locatarioRow), e.Action))
        End Sub

    End Class

    Partial Public Class locatarioRow
        Inherits Global.System.Data.DataRow

        Private tablelocatario As locatarioDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelocatario = CType(Me.Table,locatarioDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelocatario.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'locatario' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelocatario.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_locatario")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_locatario"))
            End Set
        End Property

    End Class

    Partial Public Class locatarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As locatarioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As locatarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As locatarioRow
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

    Partial Public Class acompanhanteDataTable
        Inherits Global.System.Data.TypedTableBase(Of acompanhanteRow)

        Private columnchaveitem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "acompanhante"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As acompanhanteRow
            Get
                Return CType(Me.Rows(index),acompanhanteRow)
            End Get
        End Property

        Public Event acompanhanteRowChanging As acompanhanteRowChangeEventHandler

        Public Event acompanhanteRowChanged As acompanhanteRowChangeEventHandler

        Public Event acompanhanteRowDeleting As acompanhanteRowChangeEventHandler

        Public Event acompanhanteRowDeleted As acompanhanteRowChangeEventHandler

        Public Overloads Sub AddacompanhanteRow(ByVal row As acompanhanteRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As acompanhanteDataTable = CType(MyBase.Clone,acompanhanteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New acompanhanteDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
        End Sub

        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            For Each nome In New String() {"cpf", "ecivil", "mae", "nascimento", "nome", "relacao", "rg", "rgemissao", "rgorgao", "sexo"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(nome, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub

        Public Function NewacompanhanteRow() As acompanhanteRow
            Return CType(Me.NewRow,acompanhanteRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acompanhanteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acompanhanteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent acompanhanteRowChanged(Me, New acompanhanteRowChangeEvent(CType(e.Row,acompanhanteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent acompanhanteRowChanging(Me, New acompanhanteRowChangeEvent(CType(e.Row,acompanhanteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent acompanhanteRowDeleted(Me, New acompanhanteRowChangeEvent(CType(e.Row,acompanhanteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent acompanhanteRowDeleting(Me, New acompanhanteRowChangeEvent(CType(e.Row,acompanhanteRow), e.Action))
        End Sub

    End Class

    Partial Public Class acompanhanteRow
        Inherits Global.System.Data.DataRow

        Private tableacompanhante As acompanhanteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacompanhante = CType(Me.Table,acompanhanteDataTable)
        End Sub

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacompanhante.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'acompanhante' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacompanhante.chaveitemColumn) = value
            End Set
        End Property

        Public Property itensRow() As itensRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itens_acompanhante")),itensRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itens_acompanhante"))
            End Set
        End Property

    End Class

    Partial Public Class acompanhanteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As acompanhanteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As acompanhanteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As acompanhanteRow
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
