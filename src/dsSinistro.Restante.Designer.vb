Option Strict Off
Option Explicit On

''' <summary>
''' The members the pieces of dsSinistro lack: claims, their catalogues (nature, status, tow, fault,
''' workshop type), losses per coverage, third parties, history notes and the printed notice (cabec).
''' </summary>
Partial Public Class dsSinistro

    Private Function ShouldSerializesinistro_culpa() As Boolean
        Return false
    End Function

    Private Function ShouldSerializesinistro_prejuizo() As Boolean
        Return false
    End Function

    Private Function ShouldSerializecoberturas() As Boolean
        Return false
    End Function

    Private Function ShouldSerializesinistro_oficinatipo() As Boolean
        Return false
    End Function

    Private Function ShouldSerializesinistro_terceiro() As Boolean
        Return false
    End Function

    Private Function ShouldSerializesinistro_historico() As Boolean
        Return false
    End Function

    Private Function ShouldSerializecabec() As Boolean
        Return false
    End Function

    Private Function ShouldSerializesinistro_coberturas() As Boolean
        Return false
    End Function

    Private Function ShouldSerializesinistro_terceiros() As Boolean
        Return false
    End Function

    Private Function ShouldSerializehistorico_segurado() As Boolean
        Return false
    End Function

    Private Function ShouldSerializehistorico_terceiro() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeescolhe_terceiro() As Boolean
        Return false
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSinistro = New dsSinistro()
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

    Public Delegate Sub sinistrosRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistrosRowChangeEvent)

    Public Delegate Sub sinistro_naturezaRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_naturezaRowChangeEvent)

    Public Delegate Sub sinistro_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_statusRowChangeEvent)

    Public Delegate Sub sinistro_guinchoRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_guinchoRowChangeEvent)

    Public Delegate Sub sinistro_culpaRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_culpaRowChangeEvent)

    Public Delegate Sub sinistro_prejuizoRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_prejuizoRowChangeEvent)

    Public Delegate Sub coberturasRowChangeEventHandler(ByVal sender As Object, ByVal e As coberturasRowChangeEvent)

    Public Delegate Sub sinistro_oficinatipoRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_oficinatipoRowChangeEvent)

    Public Delegate Sub sinistro_terceiroRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_terceiroRowChangeEvent)

    Public Delegate Sub sinistro_historicoRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_historicoRowChangeEvent)

    Public Delegate Sub cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As cabecRowChangeEvent)

    Public Delegate Sub sinistro_coberturasRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_coberturasRowChangeEvent)

    Public Delegate Sub sinistro_terceirosRowChangeEventHandler(ByVal sender As Object, ByVal e As sinistro_terceirosRowChangeEvent)

    Public Delegate Sub historico_seguradoRowChangeEventHandler(ByVal sender As Object, ByVal e As historico_seguradoRowChangeEvent)

    Public Delegate Sub historico_terceiroRowChangeEventHandler(ByVal sender As Object, ByVal e As historico_terceiroRowChangeEvent)

    Public Delegate Sub escolhe_terceiroRowChangeEventHandler(ByVal sender As Object, ByVal e As escolhe_terceiroRowChangeEvent)

    Partial Public Class sinistrosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistros"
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

        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property

        Public ReadOnly Property cod_naturezaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_natureza
            End Get
        End Property

        Public ReadOnly Property cod_guinchoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_guincho
            End Get
        End Property

        Public ReadOnly Property cod_culpaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_culpa
            End Get
        End Property

        Public ReadOnly Property cod_relcondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_relcondutor
            End Get
        End Property

        Public ReadOnly Property cod_clicondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_clicondutor
            End Get
        End Property

        Public ReadOnly Property cod_tipooficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipooficina
            End Get
        End Property

        Public ReadOnly Property cod_clioficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_clioficina
            End Get
        End Property

        Public ReadOnly Property dtcadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtcadastro
            End Get
        End Property

        Public ReadOnly Property dtavisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtaviso
            End Get
        End Property

        Public ReadOnly Property dtsinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtsinistro
            End Get
        End Property

        Public ReadOnly Property hrsinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhrsinistro
            End Get
        End Property

        Public ReadOnly Property nboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbo
            End Get
        End Property

        Public ReadOnly Property localboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalbo
            End Get
        End Property

        Public ReadOnly Property navisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaviso
            End Get
        End Property

        Public ReadOnly Property nvistoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnvistoria
            End Get
        End Property

        Public ReadOnly Property localsinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalsinistro
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property danosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndanos
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        Public ReadOnly Property vltotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvltotal
            End Get
        End Property

        Public ReadOnly Property vlcobertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlcoberto
            End Get
        End Property

        Public ReadOnly Property vlfranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfranquia
            End Get
        End Property

        Public ReadOnly Property vlindenizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlindenizado
            End Get
        End Property

        Public ReadOnly Property vlparticularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlparticular
            End Get
        End Property

        Public ReadOnly Property vlterceirosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlterceiros
            End Get
        End Property

        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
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

        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property

        Public ReadOnly Property ramo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnramo_descricao
            End Get
        End Property

        Public ReadOnly Property seguradora_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseguradora_descricao
            End Get
        End Property

        Public ReadOnly Property produtor_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprodutor_descricao
            End Get
        End Property

        Public ReadOnly Property natureza_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnatureza_descricao
            End Get
        End Property

        Public ReadOnly Property status_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_descricao
            End Get
        End Property

        Public ReadOnly Property informacondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninformacondutor
            End Get
        End Property

        Public ReadOnly Property informaoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninformaoficina
            End Get
        End Property

        Public ReadOnly Property cliente_nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliente_nome
            End Get
        End Property

        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property

        Public ReadOnly Property cliente_codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliente_codcli
            End Get
        End Property

        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
            End Get
        End Property

        Public ReadOnly Property advogadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadvogado
            End Get
        End Property

        Public ReadOnly Property reclamanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreclamante
            End Get
        End Property

        Public ReadOnly Property valoracaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaloracao
            End Get
        End Property

        Public ReadOnly Property motivorecusaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmotivorecusa
            End Get
        End Property

        Public ReadOnly Property codpessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodpessoa
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistrosRow
            Get
                Return CType(Me.Rows(index),sinistrosRow)
            End Get
        End Property

        Public Event sinistrosRowChanging As sinistrosRowChangeEventHandler

        Public Event sinistrosRowChanged As sinistrosRowChangeEventHandler

        Public Event sinistrosRowDeleting As sinistrosRowChangeEventHandler

    End Class

    Partial Public Class sinistrosRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistros = CType(Me.Table,sinistrosDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablesinistros.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablesinistros.codigoColumn) = value
            End Set
        End Property

        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveitem' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.chaveitemColumn) = value
            End Set
        End Property

        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_statusColumn) = value
            End Set
        End Property

        Public Property cod_natureza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_naturezaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_natureza' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_naturezaColumn) = value
            End Set
        End Property

        Public Property cod_guincho() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_guinchoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_guincho' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_guinchoColumn) = value
            End Set
        End Property

        Public Property cod_culpa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_culpaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_culpa' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_culpaColumn) = value
            End Set
        End Property

        Public Property cod_relcondutor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_relcondutorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_relcondutor' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_relcondutorColumn) = value
            End Set
        End Property

        Public Property cod_clicondutor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_clicondutorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_clicondutor' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_clicondutorColumn) = value
            End Set
        End Property

        Public Property motivorecusa() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.motivorecusaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'motivorecusa' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.motivorecusaColumn) = value
            End Set
        End Property

        Public Property codpessoa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.codpessoaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codpessoa' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.codpessoaColumn) = value
            End Set
        End Property

        Public Function Iscod_statusNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.cod_statusColumn)
        End Function

        Public Sub Setcod_statusNull()
            Me(Me.tablesinistros.cod_statusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtcadastroNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.dtcadastroColumn)
        End Function

        Public Sub SetdtcadastroNull()
            Me(Me.tablesinistros.dtcadastroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistros.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tablesinistros.obsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoseguroNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.descricaoseguroColumn)
        End Function

        Public Sub SetdescricaoseguroNull()
            Me(Me.tablesinistros.descricaoseguroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.dtiniciovigColumn)
        End Function

        Public Sub SetdtiniciovigNull()
            Me(Me.tablesinistros.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.dtfinalvigColumn)
        End Function

        Public Sub SetdtfinalvigNull()
            Me(Me.tablesinistros.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.napoliceColumn)
        End Function

        Public Sub SetnapoliceNull()
            Me(Me.tablesinistros.napoliceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isramo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.ramo_descricaoColumn)
        End Function

        Public Sub Setramo_descricaoNull()
            Me(Me.tablesinistros.ramo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstatus_descricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.status_descricaoColumn)
        End Function

        Public Sub Setstatus_descricaoNull()
            Me(Me.tablesinistros.status_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscliente_nomeNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.cliente_nomeColumn)
        End Function

        Public Sub Setcliente_nomeNull()
            Me(Me.tablesinistros.cliente_nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IschavepropostaNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.chavepropostaColumn)
        End Function

        Public Sub SetchavepropostaNull()
            Me(Me.tablesinistros.chavepropostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_grupoNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.cod_grupoColumn)
        End Function

        Public Sub Setcod_grupoNull()
            Me(Me.tablesinistros.cod_grupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodpessoaNull() As Boolean
            Return Me.IsNull(Me.tablesinistros.codpessoaColumn)
        End Function

        Public Sub SetcodpessoaNull()
            Me(Me.tablesinistros.codpessoaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistrosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistrosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistrosRow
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

    Partial Public Class sinistro_naturezaDataTable

        Public Event sinistro_naturezaRowChanging As sinistro_naturezaRowChangeEventHandler

        Public Event sinistro_naturezaRowChanged As sinistro_naturezaRowChangeEventHandler

        Public Event sinistro_naturezaRowDeleting As sinistro_naturezaRowChangeEventHandler

        Public Event sinistro_naturezaRowDeleted As sinistro_naturezaRowChangeEventHandler

        Public Overloads Sub Addsinistro_naturezaRow(ByVal row As sinistro_naturezaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_naturezaDataTable = CType(MyBase.Clone,sinistro_naturezaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_naturezaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columncodigo_tipo = MyBase.Columns("codigo_tipo")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columncodigo_tipo = New Global.System.Data.DataColumn("codigo_tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_tipo)
        End Sub

        Public Function Newsinistro_naturezaRow() As sinistro_naturezaRow
            Return CType(Me.NewRow,sinistro_naturezaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_naturezaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_naturezaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_naturezaRowChanged(Me, New sinistro_naturezaRowChangeEvent(CType(e.Row,sinistro_naturezaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_naturezaRowChanging(Me, New sinistro_naturezaRowChangeEvent(CType(e.Row,sinistro_naturezaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_naturezaRowDeleted(Me, New sinistro_naturezaRowChangeEvent(CType(e.Row,sinistro_naturezaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_naturezaRowDeleting(Me, New sinistro_naturezaRowChangeEvent(CType(e.Row,sinistro_naturezaRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_naturezaRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_natureza As sinistro_naturezaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_natureza = CType(Me.Table,sinistro_naturezaDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_natureza.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_natureza' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_natureza.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_natureza.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_natureza' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_natureza.descricaoColumn) = value
            End Set
        End Property

        Public Property codigo_tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_natureza.codigo_tipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo_tipo' na tabela 'sinistro_natureza' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_natureza.codigo_tipoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_natureza.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_natureza.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_natureza.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_natureza.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_naturezaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_naturezaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_naturezaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_naturezaRow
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

    Partial Public Class sinistro_statusDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_statusRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_status"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_statusRow
            Get
                Return CType(Me.Rows(index),sinistro_statusRow)
            End Get
        End Property

        Public Event sinistro_statusRowChanging As sinistro_statusRowChangeEventHandler

        Public Event sinistro_statusRowChanged As sinistro_statusRowChangeEventHandler

        Public Event sinistro_statusRowDeleting As sinistro_statusRowChangeEventHandler

        Public Event sinistro_statusRowDeleted As sinistro_statusRowChangeEventHandler

        Public Overloads Sub Addsinistro_statusRow(ByVal row As sinistro_statusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_statusDataTable = CType(MyBase.Clone,sinistro_statusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_statusDataTable()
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

        Public Function Newsinistro_statusRow() As sinistro_statusRow
            Return CType(Me.NewRow,sinistro_statusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_statusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_statusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_statusRowChanged(Me, New sinistro_statusRowChangeEvent(CType(e.Row,sinistro_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_statusRowChanging(Me, New sinistro_statusRowChangeEvent(CType(e.Row,sinistro_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_statusRowDeleted(Me, New sinistro_statusRowChangeEvent(CType(e.Row,sinistro_statusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_statusRowDeleting(Me, New sinistro_statusRowChangeEvent(CType(e.Row,sinistro_statusRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_statusRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_status As sinistro_statusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_status = CType(Me.Table,sinistro_statusDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_status.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_status' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_status.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_status.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_status' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_status.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_status.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_status.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_status.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_status.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_statusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_statusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_statusRow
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

    Partial Public Class sinistro_guinchoDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_guinchoRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_guincho"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_guinchoRow
            Get
                Return CType(Me.Rows(index),sinistro_guinchoRow)
            End Get
        End Property

        Public Event sinistro_guinchoRowChanging As sinistro_guinchoRowChangeEventHandler

        Public Event sinistro_guinchoRowChanged As sinistro_guinchoRowChangeEventHandler

        Public Event sinistro_guinchoRowDeleting As sinistro_guinchoRowChangeEventHandler

        Public Event sinistro_guinchoRowDeleted As sinistro_guinchoRowChangeEventHandler

        Public Overloads Sub Addsinistro_guinchoRow(ByVal row As sinistro_guinchoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_guinchoDataTable = CType(MyBase.Clone,sinistro_guinchoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_guinchoDataTable()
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

        Public Function Newsinistro_guinchoRow() As sinistro_guinchoRow
            Return CType(Me.NewRow,sinistro_guinchoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_guinchoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_guinchoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_guinchoRowChanged(Me, New sinistro_guinchoRowChangeEvent(CType(e.Row,sinistro_guinchoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_guinchoRowChanging(Me, New sinistro_guinchoRowChangeEvent(CType(e.Row,sinistro_guinchoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_guinchoRowDeleted(Me, New sinistro_guinchoRowChangeEvent(CType(e.Row,sinistro_guinchoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_guinchoRowDeleting(Me, New sinistro_guinchoRowChangeEvent(CType(e.Row,sinistro_guinchoRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_guinchoRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_guincho As sinistro_guinchoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_guincho = CType(Me.Table,sinistro_guinchoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_guincho.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_guincho' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_guincho.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_guincho.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_guincho' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_guincho.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_guincho.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_guincho.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_guincho.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_guincho.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_guinchoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_guinchoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_guinchoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_guinchoRow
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

    Partial Public Class sinistro_culpaDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_culpaRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_culpa"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_culpaRow
            Get
                Return CType(Me.Rows(index),sinistro_culpaRow)
            End Get
        End Property

        Public Event sinistro_culpaRowChanging As sinistro_culpaRowChangeEventHandler

        Public Event sinistro_culpaRowChanged As sinistro_culpaRowChangeEventHandler

        Public Event sinistro_culpaRowDeleting As sinistro_culpaRowChangeEventHandler

        Public Event sinistro_culpaRowDeleted As sinistro_culpaRowChangeEventHandler

        Public Overloads Sub Addsinistro_culpaRow(ByVal row As sinistro_culpaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_culpaDataTable = CType(MyBase.Clone,sinistro_culpaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_culpaDataTable()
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

        Public Function Newsinistro_culpaRow() As sinistro_culpaRow
            Return CType(Me.NewRow,sinistro_culpaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_culpaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_culpaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_culpaRowChanged(Me, New sinistro_culpaRowChangeEvent(CType(e.Row,sinistro_culpaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_culpaRowChanging(Me, New sinistro_culpaRowChangeEvent(CType(e.Row,sinistro_culpaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_culpaRowDeleted(Me, New sinistro_culpaRowChangeEvent(CType(e.Row,sinistro_culpaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_culpaRowDeleting(Me, New sinistro_culpaRowChangeEvent(CType(e.Row,sinistro_culpaRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_culpaRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_culpa As sinistro_culpaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_culpa = CType(Me.Table,sinistro_culpaDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_culpa.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_culpa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_culpa.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_culpa.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_culpa' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_culpa.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_culpa.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_culpa.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_culpa.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_culpa.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_culpaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_culpaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_culpaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_culpaRow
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

    Partial Public Class sinistro_prejuizoDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_prejuizoRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columncod_cobertura As Global.System.Data.DataColumn

        Private columncod_processo As Global.System.Data.DataColumn

        Private columnvlcoberto As Global.System.Data.DataColumn

        Private columnvlfranquia As Global.System.Data.DataColumn

        Private columnvlindenizado As Global.System.Data.DataColumn

        Private columnvlparticular As Global.System.Data.DataColumn

        Private columnvlterceiros As Global.System.Data.DataColumn

        Private columnvltotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_prejuizo"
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

        Public ReadOnly Property cod_coberturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cobertura
            End Get
        End Property

        Public ReadOnly Property cod_processoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_processo
            End Get
        End Property

        Public ReadOnly Property vlcobertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlcoberto
            End Get
        End Property

        Public ReadOnly Property vlfranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfranquia
            End Get
        End Property

        Public ReadOnly Property vlindenizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlindenizado
            End Get
        End Property

        Public ReadOnly Property vlparticularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlparticular
            End Get
        End Property

        Public ReadOnly Property vlterceirosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlterceiros
            End Get
        End Property

        Public ReadOnly Property vltotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvltotal
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_prejuizoRow
            Get
                Return CType(Me.Rows(index),sinistro_prejuizoRow)
            End Get
        End Property

        Public Event sinistro_prejuizoRowChanging As sinistro_prejuizoRowChangeEventHandler

        Public Event sinistro_prejuizoRowChanged As sinistro_prejuizoRowChangeEventHandler

        Public Event sinistro_prejuizoRowDeleting As sinistro_prejuizoRowChangeEventHandler

        Public Event sinistro_prejuizoRowDeleted As sinistro_prejuizoRowChangeEventHandler

        Public Overloads Sub Addsinistro_prejuizoRow(ByVal row As sinistro_prejuizoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_prejuizoDataTable = CType(MyBase.Clone,sinistro_prejuizoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_prejuizoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_cobertura = MyBase.Columns("cod_cobertura")
            Me.columncod_processo = MyBase.Columns("cod_processo")
            Me.columnvlcoberto = MyBase.Columns("vlcoberto")
            Me.columnvlfranquia = MyBase.Columns("vlfranquia")
            Me.columnvlindenizado = MyBase.Columns("vlindenizado")
            Me.columnvlparticular = MyBase.Columns("vlparticular")
            Me.columnvlterceiros = MyBase.Columns("vlterceiros")
            Me.columnvltotal = MyBase.Columns("vltotal")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_cobertura = New Global.System.Data.DataColumn("cod_cobertura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cobertura)
            Me.columncod_processo = New Global.System.Data.DataColumn("cod_processo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_processo)
            Me.columnvlcoberto = New Global.System.Data.DataColumn("vlcoberto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlcoberto)
            Me.columnvlfranquia = New Global.System.Data.DataColumn("vlfranquia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfranquia)
            Me.columnvlindenizado = New Global.System.Data.DataColumn("vlindenizado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlindenizado)
            Me.columnvlparticular = New Global.System.Data.DataColumn("vlparticular", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlparticular)
            Me.columnvlterceiros = New Global.System.Data.DataColumn("vlterceiros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlterceiros)
            Me.columnvltotal = New Global.System.Data.DataColumn("vltotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvltotal)
        End Sub

        Public Function Newsinistro_prejuizoRow() As sinistro_prejuizoRow
            Return CType(Me.NewRow,sinistro_prejuizoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_prejuizoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_prejuizoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_prejuizoRowChanged(Me, New sinistro_prejuizoRowChangeEvent(CType(e.Row,sinistro_prejuizoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_prejuizoRowChanging(Me, New sinistro_prejuizoRowChangeEvent(CType(e.Row,sinistro_prejuizoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_prejuizoRowDeleted(Me, New sinistro_prejuizoRowChangeEvent(CType(e.Row,sinistro_prejuizoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_prejuizoRowDeleting(Me, New sinistro_prejuizoRowChangeEvent(CType(e.Row,sinistro_prejuizoRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_prejuizoRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_prejuizo As sinistro_prejuizoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_prejuizo = CType(Me.Table,sinistro_prejuizoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.codigoColumn) = value
            End Set
        End Property

        Public Property cod_cobertura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.cod_coberturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cobertura' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.cod_coberturaColumn) = value
            End Set
        End Property

        Public Property cod_processo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.cod_processoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_processo' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.cod_processoColumn) = value
            End Set
        End Property

        Public Property vlcoberto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.vlcobertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlcoberto' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.vlcobertoColumn) = value
            End Set
        End Property

        Public Property vlfranquia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.vlfranquiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlfranquia' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.vlfranquiaColumn) = value
            End Set
        End Property

        Public Property vlindenizado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.vlindenizadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlindenizado' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.vlindenizadoColumn) = value
            End Set
        End Property

        Public Property vlparticular() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.vlparticularColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlparticular' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.vlparticularColumn) = value
            End Set
        End Property

        Public Property vlterceiros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.vlterceirosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlterceiros' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.vlterceirosColumn) = value
            End Set
        End Property

        Public Property vltotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_prejuizo.vltotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vltotal' na tabela 'sinistro_prejuizo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_prejuizo.vltotalColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_prejuizo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_prejuizo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_prejuizoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_prejuizoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_prejuizoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_prejuizoRow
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

    Partial Public Class sinistro_oficinatipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_oficinatipoRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_oficinatipo"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_oficinatipoRow
            Get
                Return CType(Me.Rows(index),sinistro_oficinatipoRow)
            End Get
        End Property

        Public Event sinistro_oficinatipoRowChanging As sinistro_oficinatipoRowChangeEventHandler

        Public Event sinistro_oficinatipoRowChanged As sinistro_oficinatipoRowChangeEventHandler

        Public Event sinistro_oficinatipoRowDeleting As sinistro_oficinatipoRowChangeEventHandler

        Public Event sinistro_oficinatipoRowDeleted As sinistro_oficinatipoRowChangeEventHandler

        Public Overloads Sub Addsinistro_oficinatipoRow(ByVal row As sinistro_oficinatipoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_oficinatipoDataTable = CType(MyBase.Clone,sinistro_oficinatipoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_oficinatipoDataTable()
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

        Public Function Newsinistro_oficinatipoRow() As sinistro_oficinatipoRow
            Return CType(Me.NewRow,sinistro_oficinatipoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_oficinatipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_oficinatipoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_oficinatipoRowChanged(Me, New sinistro_oficinatipoRowChangeEvent(CType(e.Row,sinistro_oficinatipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_oficinatipoRowChanging(Me, New sinistro_oficinatipoRowChangeEvent(CType(e.Row,sinistro_oficinatipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_oficinatipoRowDeleted(Me, New sinistro_oficinatipoRowChangeEvent(CType(e.Row,sinistro_oficinatipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_oficinatipoRowDeleting(Me, New sinistro_oficinatipoRowChangeEvent(CType(e.Row,sinistro_oficinatipoRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_oficinatipoRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_oficinatipo As sinistro_oficinatipoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_oficinatipo = CType(Me.Table,sinistro_oficinatipoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_oficinatipo.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_oficinatipo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_oficinatipo.codigoColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_oficinatipo.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_oficinatipo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_oficinatipo.descricaoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_oficinatipo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_oficinatipo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_oficinatipo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_oficinatipo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_oficinatipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_oficinatipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_oficinatipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_oficinatipoRow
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

    Partial Public Class sinistro_terceiroDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_terceiroRow)

        Private columncod_status As Global.System.Data.DataColumn

        Private columncod_tipooficina As Global.System.Data.DataColumn

        Private columncodigo As Global.System.Data.DataColumn

        Private columncnpj As Global.System.Data.DataColumn

        Private columncod_clioficina As Global.System.Data.DataColumn

        Private columncod_cor As Global.System.Data.DataColumn

        Private columncod_processo As Global.System.Data.DataColumn

        Private columncod_seguradora As Global.System.Data.DataColumn

        Private columncodpessoa As Global.System.Data.DataColumn

        Private columncpf As Global.System.Data.DataColumn

        Private columndanos As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Private columnfones As Global.System.Data.DataColumn

        Private columninformaoficina As Global.System.Data.DataColumn

        Private columninfoseguradora As Global.System.Data.DataColumn

        Private columnnaviso As Global.System.Data.DataColumn

        Private columnnome As Global.System.Data.DataColumn

        Private columnplaca As Global.System.Data.DataColumn

        Private columnveiculo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_terceiro"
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

        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property

        Public ReadOnly Property cod_tipooficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipooficina
            End Get
        End Property

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property

        Public ReadOnly Property cod_clioficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_clioficina
            End Get
        End Property

        Public ReadOnly Property cod_corColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cor
            End Get
        End Property

        Public ReadOnly Property cod_processoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_processo
            End Get
        End Property

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property codpessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodpessoa
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        Public ReadOnly Property danosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndanos
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property fonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfones
            End Get
        End Property

        Public ReadOnly Property informaoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninformaoficina
            End Get
        End Property

        Public ReadOnly Property infoseguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninfoseguradora
            End Get
        End Property

        Public ReadOnly Property navisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaviso
            End Get
        End Property

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property placaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplaca
            End Get
        End Property

        Public ReadOnly Property veiculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnveiculo
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_terceiroRow
            Get
                Return CType(Me.Rows(index),sinistro_terceiroRow)
            End Get
        End Property

        Public Event sinistro_terceiroRowChanging As sinistro_terceiroRowChangeEventHandler

        Public Event sinistro_terceiroRowChanged As sinistro_terceiroRowChangeEventHandler

        Public Event sinistro_terceiroRowDeleting As sinistro_terceiroRowChangeEventHandler

        Public Event sinistro_terceiroRowDeleted As sinistro_terceiroRowChangeEventHandler

        Public Overloads Sub Addsinistro_terceiroRow(ByVal row As sinistro_terceiroRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_terceiroDataTable = CType(MyBase.Clone,sinistro_terceiroDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_terceiroDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columncod_tipooficina = MyBase.Columns("cod_tipooficina")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncod_clioficina = MyBase.Columns("cod_clioficina")
            Me.columncod_cor = MyBase.Columns("cod_cor")
            Me.columncod_processo = MyBase.Columns("cod_processo")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columncodpessoa = MyBase.Columns("codpessoa")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columndanos = MyBase.Columns("danos")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnfones = MyBase.Columns("fones")
            Me.columninformaoficina = MyBase.Columns("informaoficina")
            Me.columninfoseguradora = MyBase.Columns("infoseguradora")
            Me.columnnaviso = MyBase.Columns("naviso")
            Me.columnnome = MyBase.Columns("nome")
            Me.columnplaca = MyBase.Columns("placa")
            Me.columnveiculo = MyBase.Columns("veiculo")
        End Sub

        Private Sub InitClass()
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columncod_tipooficina = New Global.System.Data.DataColumn("cod_tipooficina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tipooficina)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columncod_clioficina = New Global.System.Data.DataColumn("cod_clioficina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_clioficina)
            Me.columncod_cor = New Global.System.Data.DataColumn("cod_cor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cor)
            Me.columncod_processo = New Global.System.Data.DataColumn("cod_processo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_processo)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columncodpessoa = New Global.System.Data.DataColumn("codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpessoa)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columndanos = New Global.System.Data.DataColumn("danos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndanos)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnfones = New Global.System.Data.DataColumn("fones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfones)
            Me.columninformaoficina = New Global.System.Data.DataColumn("informaoficina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninformaoficina)
            Me.columninfoseguradora = New Global.System.Data.DataColumn("infoseguradora", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninfoseguradora)
            Me.columnnaviso = New Global.System.Data.DataColumn("naviso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaviso)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columnplaca = New Global.System.Data.DataColumn("placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplaca)
            Me.columnveiculo = New Global.System.Data.DataColumn("veiculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnveiculo)
        End Sub

        Public Function Newsinistro_terceiroRow() As sinistro_terceiroRow
            Return CType(Me.NewRow,sinistro_terceiroRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_terceiroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_terceiroRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_terceiroRowChanged(Me, New sinistro_terceiroRowChangeEvent(CType(e.Row,sinistro_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_terceiroRowChanging(Me, New sinistro_terceiroRowChangeEvent(CType(e.Row,sinistro_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_terceiroRowDeleted(Me, New sinistro_terceiroRowChangeEvent(CType(e.Row,sinistro_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_terceiroRowDeleting(Me, New sinistro_terceiroRowChangeEvent(CType(e.Row,sinistro_terceiroRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_terceiroRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_terceiro As sinistro_terceiroDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_terceiro = CType(Me.Table,sinistro_terceiroDataTable)
        End Sub

        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cod_statusColumn) = value
            End Set
        End Property

        Public Property cod_tipooficina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cod_tipooficinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipooficina' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cod_tipooficinaColumn) = value
            End Set
        End Property

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.codigoColumn) = value
            End Set
        End Property

        Public Property cnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnpj' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cnpjColumn) = value
            End Set
        End Property

        Public Property cod_clioficina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cod_clioficinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_clioficina' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cod_clioficinaColumn) = value
            End Set
        End Property

        Public Property cod_cor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cod_corColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cor' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cod_corColumn) = value
            End Set
        End Property

        Public Property cod_processo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cod_processoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_processo' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cod_processoColumn) = value
            End Set
        End Property

        Public Property cod_seguradora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cod_seguradoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Property codpessoa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.codpessoaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codpessoa' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.codpessoaColumn) = value
            End Set
        End Property

        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.cpfColumn) = value
            End Set
        End Property

        Public Property danos() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.danosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'danos' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.danosColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.descricaoColumn) = value
            End Set
        End Property

        Public Property fones() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fones' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.fonesColumn) = value
            End Set
        End Property

        Public Property informaoficina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.informaoficinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'informaoficina' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.informaoficinaColumn) = value
            End Set
        End Property

        Public Property infoseguradora() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.infoseguradoraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'infoseguradora' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.infoseguradoraColumn) = value
            End Set
        End Property

        Public Property naviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.navisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'naviso' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.navisoColumn) = value
            End Set
        End Property

        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.nomeColumn) = value
            End Set
        End Property

        Public Property placa() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'placa' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.placaColumn) = value
            End Set
        End Property

        Public Property veiculo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiro.veiculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'veiculo' na tabela 'sinistro_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiro.veiculoColumn) = value
            End Set
        End Property

        Public Function Iscod_statusNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.cod_statusColumn)
        End Function

        Public Sub Setcod_statusNull()
            Me(Me.tablesinistro_terceiro.cod_statusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_terceiro.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.cnpjColumn)
        End Function

        Public Sub SetcnpjNull()
            Me(Me.tablesinistro_terceiro.cnpjColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tablesinistro_terceiro.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodpessoaNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.codpessoaColumn)
        End Function

        Public Sub SetcodpessoaNull()
            Me(Me.tablesinistro_terceiro.codpessoaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tablesinistro_terceiro.cpfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_terceiro.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsfonesNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.fonesColumn)
        End Function

        Public Sub SetfonesNull()
            Me(Me.tablesinistro_terceiro.fonesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiro.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tablesinistro_terceiro.nomeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_terceiroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_terceiroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_terceiroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_terceiroRow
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

    Partial Public Class sinistro_historicoDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_historicoRow)

        Private columncodigo As Global.System.Data.DataColumn

        Private columncod_processo As Global.System.Data.DataColumn

        Private columncod_usuario As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Private columndtmovimento As Global.System.Data.DataColumn

        Private columnhrmovimento As Global.System.Data.DataColumn

        Private columncodterceiro As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_historico"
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

        Public ReadOnly Property cod_processoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_processo
            End Get
        End Property

        Public ReadOnly Property cod_usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_usuario
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property dtmovimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmovimento
            End Get
        End Property

        Public ReadOnly Property hrmovimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhrmovimento
            End Get
        End Property

        Public ReadOnly Property codterceiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodterceiro
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_historicoRow
            Get
                Return CType(Me.Rows(index),sinistro_historicoRow)
            End Get
        End Property

        Public Event sinistro_historicoRowChanging As sinistro_historicoRowChangeEventHandler

        Public Event sinistro_historicoRowChanged As sinistro_historicoRowChangeEventHandler

        Public Event sinistro_historicoRowDeleting As sinistro_historicoRowChangeEventHandler

        Public Event sinistro_historicoRowDeleted As sinistro_historicoRowChangeEventHandler

        Public Overloads Sub Addsinistro_historicoRow(ByVal row As sinistro_historicoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_historicoDataTable = CType(MyBase.Clone,sinistro_historicoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_historicoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_processo = MyBase.Columns("cod_processo")
            Me.columncod_usuario = MyBase.Columns("cod_usuario")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columndtmovimento = MyBase.Columns("dtmovimento")
            Me.columnhrmovimento = MyBase.Columns("hrmovimento")
            Me.columncodterceiro = MyBase.Columns("codterceiro")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_processo = New Global.System.Data.DataColumn("cod_processo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_processo)
            Me.columncod_usuario = New Global.System.Data.DataColumn("cod_usuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_usuario)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columndtmovimento = New Global.System.Data.DataColumn("dtmovimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmovimento)
            Me.columnhrmovimento = New Global.System.Data.DataColumn("hrmovimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhrmovimento)
            Me.columncodterceiro = New Global.System.Data.DataColumn("codterceiro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodterceiro)
        End Sub

        Public Function Newsinistro_historicoRow() As sinistro_historicoRow
            Return CType(Me.NewRow,sinistro_historicoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_historicoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_historicoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_historicoRowChanged(Me, New sinistro_historicoRowChangeEvent(CType(e.Row,sinistro_historicoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_historicoRowChanging(Me, New sinistro_historicoRowChangeEvent(CType(e.Row,sinistro_historicoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_historicoRowDeleted(Me, New sinistro_historicoRowChangeEvent(CType(e.Row,sinistro_historicoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_historicoRowDeleting(Me, New sinistro_historicoRowChangeEvent(CType(e.Row,sinistro_historicoRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_historicoRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_historico As sinistro_historicoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_historico = CType(Me.Table,sinistro_historicoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sinistro_historico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico.codigoColumn) = value
            End Set
        End Property

        Public Property cod_processo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico.cod_processoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_processo' na tabela 'sinistro_historico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico.cod_processoColumn) = value
            End Set
        End Property

        Public Property cod_usuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico.cod_usuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_usuario' na tabela 'sinistro_historico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico.cod_usuarioColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_historico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico.descricaoColumn) = value
            End Set
        End Property

        Public Property dtmovimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico.dtmovimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtmovimento' na tabela 'sinistro_historico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico.dtmovimentoColumn) = value
            End Set
        End Property

        Public Property hrmovimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico.hrmovimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'hrmovimento' na tabela 'sinistro_historico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico.hrmovimentoColumn) = value
            End Set
        End Property

        Public Property codterceiro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico.codterceiroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codterceiro' na tabela 'sinistro_historico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico.codterceiroColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesinistro_historico.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscod_usuarioNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico.cod_usuarioColumn)
        End Function

        Public Sub Setcod_usuarioNull()
            Me(Me.tablesinistro_historico.cod_usuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_historico.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdtmovimentoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico.dtmovimentoColumn)
        End Function

        Public Sub SetdtmovimentoNull()
            Me(Me.tablesinistro_historico.dtmovimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IshrmovimentoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico.hrmovimentoColumn)
        End Function

        Public Sub SethrmovimentoNull()
            Me(Me.tablesinistro_historico.hrmovimentoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_historicoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_historicoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_historicoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_historicoRow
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

    Partial Public Class cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of cabecRow)

        Private columnnomecliente As Global.System.Data.DataColumn

        Private columnvigencia As Global.System.Data.DataColumn

        Private columnproposta As Global.System.Data.DataColumn

        Private columnapolice As Global.System.Data.DataColumn

        Private columnendosso As Global.System.Data.DataColumn

        Private columnitem As Global.System.Data.DataColumn

        Private columnbonus As Global.System.Data.DataColumn

        Private columnseguradora As Global.System.Data.DataColumn

        Private columnfranquia As Global.System.Data.DataColumn

        Private columnveiculo As Global.System.Data.DataColumn

        Private columnplaca As Global.System.Data.DataColumn

        Private columnchassi As Global.System.Data.DataColumn

        Private columnobs As Global.System.Data.DataColumn

        Private columnnomeoficina As Global.System.Data.DataColumn

        Private columncontatooficina As Global.System.Data.DataColumn

        Private columnenderecooficina As Global.System.Data.DataColumn

        Private columnfonesoficina As Global.System.Data.DataColumn

        Private columnemailoficina As Global.System.Data.DataColumn

        Private columnnomecondutor As Global.System.Data.DataColumn

        Private columnrelacaosegurado As Global.System.Data.DataColumn

        Private columnnumerocnh As Global.System.Data.DataColumn

        Private columnvalidadecnh As Global.System.Data.DataColumn

        Private columncategoriacnh As Global.System.Data.DataColumn

        Private columnnascimento As Global.System.Data.DataColumn

        Private columnestadocivil As Global.System.Data.DataColumn

        Private columnsexo As Global.System.Data.DataColumn

        Private columnmskcpf As Global.System.Data.DataColumn

        Private columnnumdoc As Global.System.Data.DataColumn

        Private columnemissaorg As Global.System.Data.DataColumn

        Private columnorgaorg As Global.System.Data.DataColumn

        Private columnfonescondutor As Global.System.Data.DataColumn

        Private columnendcondutor As Global.System.Data.DataColumn

        Private columndataaviso As Global.System.Data.DataColumn

        Private columnnumeroaviso As Global.System.Data.DataColumn

        Private columnnumerovistoria As Global.System.Data.DataColumn

        Private columnnaturezasinistro As Global.System.Data.DataColumn

        Private columnstatusprocesso As Global.System.Data.DataColumn

        Private columndatasinistro As Global.System.Data.DataColumn

        Private columnhorasinistro As Global.System.Data.DataColumn

        Private columnnumerobo As Global.System.Data.DataColumn

        Private columnlocalbo As Global.System.Data.DataColumn

        Private columnculpado As Global.System.Data.DataColumn

        Private columnguincho As Global.System.Data.DataColumn

        Private columnlocalsinistro As Global.System.Data.DataColumn

        Private columndescricaosinistro As Global.System.Data.DataColumn

        Private columndanoscausados As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cabec"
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

        Public ReadOnly Property nomeclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecliente
            End Get
        End Property

        Public ReadOnly Property vigenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvigencia
            End Get
        End Property

        Public ReadOnly Property propostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproposta
            End Get
        End Property

        Public ReadOnly Property apoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapolice
            End Get
        End Property

        Public ReadOnly Property endossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendosso
            End Get
        End Property

        Public ReadOnly Property itemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem
            End Get
        End Property

        Public ReadOnly Property bonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonus
            End Get
        End Property

        Public ReadOnly Property seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseguradora
            End Get
        End Property

        Public ReadOnly Property franquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfranquia
            End Get
        End Property

        Public ReadOnly Property veiculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnveiculo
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

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        Public ReadOnly Property nomeoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeoficina
            End Get
        End Property

        Public ReadOnly Property contatooficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontatooficina
            End Get
        End Property

        Public ReadOnly Property enderecooficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenderecooficina
            End Get
        End Property

        Public ReadOnly Property fonesoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfonesoficina
            End Get
        End Property

        Public ReadOnly Property emailoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailoficina
            End Get
        End Property

        Public ReadOnly Property nomecondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecondutor
            End Get
        End Property

        Public ReadOnly Property relacaoseguradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelacaosegurado
            End Get
        End Property

        Public ReadOnly Property numerocnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerocnh
            End Get
        End Property

        Public ReadOnly Property validadecnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidadecnh
            End Get
        End Property

        Public ReadOnly Property categoriacnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoriacnh
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property estadocivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestadocivil
            End Get
        End Property

        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property

        Public ReadOnly Property mskcpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmskcpf
            End Get
        End Property

        Public ReadOnly Property numdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumdoc
            End Get
        End Property

        Public ReadOnly Property emissaorgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemissaorg
            End Get
        End Property

        Public ReadOnly Property orgaorgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgaorg
            End Get
        End Property

        Public ReadOnly Property fonescondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfonescondutor
            End Get
        End Property

        Public ReadOnly Property endcondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendcondutor
            End Get
        End Property

        Public ReadOnly Property dataavisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataaviso
            End Get
        End Property

        Public ReadOnly Property numeroavisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroaviso
            End Get
        End Property

        Public ReadOnly Property numerovistoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerovistoria
            End Get
        End Property

        Public ReadOnly Property naturezasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaturezasinistro
            End Get
        End Property

        Public ReadOnly Property statusprocessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusprocesso
            End Get
        End Property

        Public ReadOnly Property datasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatasinistro
            End Get
        End Property

        Public ReadOnly Property horasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhorasinistro
            End Get
        End Property

        Public ReadOnly Property numeroboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerobo
            End Get
        End Property

        Public ReadOnly Property localboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalbo
            End Get
        End Property

        Public ReadOnly Property culpadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnculpado
            End Get
        End Property

        Public ReadOnly Property guinchoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnguincho
            End Get
        End Property

        Public ReadOnly Property localsinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalsinistro
            End Get
        End Property

        Public ReadOnly Property descricaosinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaosinistro
            End Get
        End Property

        Public ReadOnly Property danoscausadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndanoscausados
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As cabecRow
            Get
                Return CType(Me.Rows(index),cabecRow)
            End Get
        End Property

        Public Event cabecRowChanging As cabecRowChangeEventHandler

        Public Event cabecRowChanged As cabecRowChangeEventHandler

        Public Event cabecRowDeleting As cabecRowChangeEventHandler

        Public Event cabecRowDeleted As cabecRowChangeEventHandler

        Public Overloads Sub AddcabecRow(ByVal row As cabecRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cabecDataTable = CType(MyBase.Clone,cabecDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cabecDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnomecliente = MyBase.Columns("nomecliente")
            Me.columnvigencia = MyBase.Columns("vigencia")
            Me.columnproposta = MyBase.Columns("proposta")
            Me.columnapolice = MyBase.Columns("apolice")
            Me.columnendosso = MyBase.Columns("endosso")
            Me.columnitem = MyBase.Columns("item")
            Me.columnbonus = MyBase.Columns("bonus")
            Me.columnseguradora = MyBase.Columns("seguradora")
            Me.columnfranquia = MyBase.Columns("franquia")
            Me.columnveiculo = MyBase.Columns("veiculo")
            Me.columnplaca = MyBase.Columns("placa")
            Me.columnchassi = MyBase.Columns("chassi")
            Me.columnobs = MyBase.Columns("obs")
            Me.columnnomeoficina = MyBase.Columns("nomeoficina")
            Me.columncontatooficina = MyBase.Columns("contatooficina")
            Me.columnenderecooficina = MyBase.Columns("enderecooficina")
            Me.columnfonesoficina = MyBase.Columns("fonesoficina")
            Me.columnemailoficina = MyBase.Columns("emailoficina")
            Me.columnnomecondutor = MyBase.Columns("nomecondutor")
            Me.columnrelacaosegurado = MyBase.Columns("relacaosegurado")
            Me.columnnumerocnh = MyBase.Columns("numerocnh")
            Me.columnvalidadecnh = MyBase.Columns("validadecnh")
            Me.columncategoriacnh = MyBase.Columns("categoriacnh")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnestadocivil = MyBase.Columns("estadocivil")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columnmskcpf = MyBase.Columns("mskcpf")
            Me.columnnumdoc = MyBase.Columns("numdoc")
            Me.columnemissaorg = MyBase.Columns("emissaorg")
            Me.columnorgaorg = MyBase.Columns("orgaorg")
            Me.columnfonescondutor = MyBase.Columns("fonescondutor")
            Me.columnendcondutor = MyBase.Columns("endcondutor")
            Me.columndataaviso = MyBase.Columns("dataaviso")
            Me.columnnumeroaviso = MyBase.Columns("numeroaviso")
            Me.columnnumerovistoria = MyBase.Columns("numerovistoria")
            Me.columnnaturezasinistro = MyBase.Columns("naturezasinistro")
            Me.columnstatusprocesso = MyBase.Columns("statusprocesso")
            Me.columndatasinistro = MyBase.Columns("datasinistro")
            Me.columnhorasinistro = MyBase.Columns("horasinistro")
            Me.columnnumerobo = MyBase.Columns("numerobo")
            Me.columnlocalbo = MyBase.Columns("localbo")
            Me.columnculpado = MyBase.Columns("culpado")
            Me.columnguincho = MyBase.Columns("guincho")
            Me.columnlocalsinistro = MyBase.Columns("localsinistro")
            Me.columndescricaosinistro = MyBase.Columns("descricaosinistro")
            Me.columndanoscausados = MyBase.Columns("danoscausados")
        End Sub

        Private Sub InitClass()
            Me.columnnomecliente = New Global.System.Data.DataColumn("nomecliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomecliente)
            Me.columnvigencia = New Global.System.Data.DataColumn("vigencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvigencia)
            Me.columnproposta = New Global.System.Data.DataColumn("proposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproposta)
            Me.columnapolice = New Global.System.Data.DataColumn("apolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapolice)
            Me.columnendosso = New Global.System.Data.DataColumn("endosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendosso)
            Me.columnitem = New Global.System.Data.DataColumn("item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem)
            Me.columnbonus = New Global.System.Data.DataColumn("bonus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbonus)
            Me.columnseguradora = New Global.System.Data.DataColumn("seguradora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseguradora)
            Me.columnfranquia = New Global.System.Data.DataColumn("franquia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfranquia)
            Me.columnveiculo = New Global.System.Data.DataColumn("veiculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnveiculo)
            Me.columnplaca = New Global.System.Data.DataColumn("placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplaca)
            Me.columnchassi = New Global.System.Data.DataColumn("chassi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchassi)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columnnomeoficina = New Global.System.Data.DataColumn("nomeoficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeoficina)
            Me.columncontatooficina = New Global.System.Data.DataColumn("contatooficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontatooficina)
            Me.columnenderecooficina = New Global.System.Data.DataColumn("enderecooficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenderecooficina)
            Me.columnfonesoficina = New Global.System.Data.DataColumn("fonesoficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfonesoficina)
            Me.columnemailoficina = New Global.System.Data.DataColumn("emailoficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailoficina)
            Me.columnnomecondutor = New Global.System.Data.DataColumn("nomecondutor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomecondutor)
            Me.columnrelacaosegurado = New Global.System.Data.DataColumn("relacaosegurado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelacaosegurado)
            Me.columnnumerocnh = New Global.System.Data.DataColumn("numerocnh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumerocnh)
            Me.columnvalidadecnh = New Global.System.Data.DataColumn("validadecnh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalidadecnh)
            Me.columncategoriacnh = New Global.System.Data.DataColumn("categoriacnh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoriacnh)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnestadocivil = New Global.System.Data.DataColumn("estadocivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestadocivil)
            Me.columnsexo = New Global.System.Data.DataColumn("sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexo)
            Me.columnmskcpf = New Global.System.Data.DataColumn("mskcpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmskcpf)
            Me.columnnumdoc = New Global.System.Data.DataColumn("numdoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumdoc)
            Me.columnemissaorg = New Global.System.Data.DataColumn("emissaorg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemissaorg)
            Me.columnorgaorg = New Global.System.Data.DataColumn("orgaorg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgaorg)
            Me.columnfonescondutor = New Global.System.Data.DataColumn("fonescondutor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfonescondutor)
            Me.columnendcondutor = New Global.System.Data.DataColumn("endcondutor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendcondutor)
            Me.columndataaviso = New Global.System.Data.DataColumn("dataaviso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataaviso)
            Me.columnnumeroaviso = New Global.System.Data.DataColumn("numeroaviso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroaviso)
            Me.columnnumerovistoria = New Global.System.Data.DataColumn("numerovistoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumerovistoria)
            Me.columnnaturezasinistro = New Global.System.Data.DataColumn("naturezasinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaturezasinistro)
            Me.columnstatusprocesso = New Global.System.Data.DataColumn("statusprocesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusprocesso)
            Me.columndatasinistro = New Global.System.Data.DataColumn("datasinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatasinistro)
            Me.columnhorasinistro = New Global.System.Data.DataColumn("horasinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhorasinistro)
            Me.columnnumerobo = New Global.System.Data.DataColumn("numerobo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumerobo)
            Me.columnlocalbo = New Global.System.Data.DataColumn("localbo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalbo)
            Me.columnculpado = New Global.System.Data.DataColumn("culpado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnculpado)
            Me.columnguincho = New Global.System.Data.DataColumn("guincho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnguincho)
            Me.columnlocalsinistro = New Global.System.Data.DataColumn("localsinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalsinistro)
            Me.columndescricaosinistro = New Global.System.Data.DataColumn("descricaosinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaosinistro)
            Me.columndanoscausados = New Global.System.Data.DataColumn("danoscausados", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndanoscausados)
        End Sub

        Public Function NewcabecRow() As cabecRow
            Return CType(Me.NewRow,cabecRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cabecRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cabecRowChanged(Me, New cabecRowChangeEvent(CType(e.Row,cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cabecRowChanging(Me, New cabecRowChangeEvent(CType(e.Row,cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cabecRowDeleted(Me, New cabecRowChangeEvent(CType(e.Row,cabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cabecRowDeleting(Me, New cabecRowChangeEvent(CType(e.Row,cabecRow), e.Action))
        End Sub

    End Class

    Partial Public Class cabecRow
        Inherits Global.System.Data.DataRow

        Private tablecabec As cabecDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecabec = CType(Me.Table,cabecDataTable)
        End Sub

        Public Property nomecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nomeclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomecliente' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nomeclienteColumn) = value
            End Set
        End Property

        Public Property vigencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.vigenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vigencia' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.vigenciaColumn) = value
            End Set
        End Property

        Public Property proposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.propostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'proposta' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.propostaColumn) = value
            End Set
        End Property

        Public Property apolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.apoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'apolice' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.apoliceColumn) = value
            End Set
        End Property

        Public Property endosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.endossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'endosso' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.endossoColumn) = value
            End Set
        End Property

        Public Property item() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'item' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.itemColumn) = value
            End Set
        End Property

        Public Property bonus() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.bonusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bonus' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.bonusColumn) = value
            End Set
        End Property

        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'seguradora' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.seguradoraColumn) = value
            End Set
        End Property

        Public Property franquia() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.franquiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'franquia' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.franquiaColumn) = value
            End Set
        End Property

        Public Property veiculo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.veiculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'veiculo' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.veiculoColumn) = value
            End Set
        End Property

        Public Property placa() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'placa' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.placaColumn) = value
            End Set
        End Property

        Public Property chassi() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.chassiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chassi' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.chassiColumn) = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.obsColumn) = value
            End Set
        End Property

        Public Property nomeoficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nomeoficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomeoficina' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nomeoficinaColumn) = value
            End Set
        End Property

        Public Property contatooficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.contatooficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contatooficina' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.contatooficinaColumn) = value
            End Set
        End Property

        Public Property enderecooficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.enderecooficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'enderecooficina' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.enderecooficinaColumn) = value
            End Set
        End Property

        Public Property fonesoficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.fonesoficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fonesoficina' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.fonesoficinaColumn) = value
            End Set
        End Property

        Public Property emailoficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.emailoficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emailoficina' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.emailoficinaColumn) = value
            End Set
        End Property

        Public Property nomecondutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nomecondutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomecondutor' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nomecondutorColumn) = value
            End Set
        End Property

        Public Property relacaosegurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.relacaoseguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'relacaosegurado' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.relacaoseguradoColumn) = value
            End Set
        End Property

        Public Property numerocnh() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numerocnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numerocnh' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numerocnhColumn) = value
            End Set
        End Property

        Public Property validadecnh() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.validadecnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'validadecnh' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.validadecnhColumn) = value
            End Set
        End Property

        Public Property categoriacnh() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.categoriacnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'categoriacnh' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.categoriacnhColumn) = value
            End Set
        End Property

        Public Property nascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nascimentoColumn) = value
            End Set
        End Property

        Public Property estadocivil() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.estadocivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estadocivil' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.estadocivilColumn) = value
            End Set
        End Property

        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'sexo' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.sexoColumn) = value
            End Set
        End Property

        Public Property mskcpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.mskcpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'mskcpf' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.mskcpfColumn) = value
            End Set
        End Property

        Public Property numdoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numdocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numdoc' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numdocColumn) = value
            End Set
        End Property

        Public Property emissaorg() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.emissaorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emissaorg' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.emissaorgColumn) = value
            End Set
        End Property

        Public Property orgaorg() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.orgaorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'orgaorg' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.orgaorgColumn) = value
            End Set
        End Property

        Public Property fonescondutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.fonescondutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fonescondutor' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.fonescondutorColumn) = value
            End Set
        End Property

        Public Property endcondutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.endcondutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'endcondutor' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.endcondutorColumn) = value
            End Set
        End Property

        Public Property dataaviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.dataavisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dataaviso' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.dataavisoColumn) = value
            End Set
        End Property

        Public Property numeroaviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numeroavisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numeroaviso' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numeroavisoColumn) = value
            End Set
        End Property

        Public Property numerovistoria() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numerovistoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numerovistoria' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numerovistoriaColumn) = value
            End Set
        End Property

        Public Property naturezasinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.naturezasinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'naturezasinistro' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.naturezasinistroColumn) = value
            End Set
        End Property

        Public Property statusprocesso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.statusprocessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'statusprocesso' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.statusprocessoColumn) = value
            End Set
        End Property

        Public Property datasinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.datasinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'datasinistro' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.datasinistroColumn) = value
            End Set
        End Property

        Public Property horasinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.horasinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'horasinistro' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.horasinistroColumn) = value
            End Set
        End Property

        Public Property numerobo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numeroboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numerobo' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numeroboColumn) = value
            End Set
        End Property

        Public Property localbo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.localboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'localbo' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.localboColumn) = value
            End Set
        End Property

        Public Property culpado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.culpadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'culpado' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.culpadoColumn) = value
            End Set
        End Property

        Public Property guincho() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.guinchoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'guincho' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.guinchoColumn) = value
            End Set
        End Property

        Public Property localsinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.localsinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'localsinistro' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.localsinistroColumn) = value
            End Set
        End Property

        Public Property descricaosinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.descricaosinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaosinistro' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.descricaosinistroColumn) = value
            End Set
        End Property

        Public Property danoscausados() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.danoscausadosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'danoscausados' na tabela 'cabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.danoscausadosColumn) = value
            End Set
        End Property

        Public Function IsvigenciaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.vigenciaColumn)
        End Function

        Public Sub SetvigenciaNull()
            Me(Me.tablecabec.vigenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspropostaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.propostaColumn)
        End Function

        Public Sub SetpropostaNull()
            Me(Me.tablecabec.propostaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsapoliceNull() As Boolean
            Return Me.IsNull(Me.tablecabec.apoliceColumn)
        End Function

        Public Sub SetapoliceNull()
            Me(Me.tablecabec.apoliceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablecabec.seguradoraColumn)
        End Function

        Public Sub SetseguradoraNull()
            Me(Me.tablecabec.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablecabec.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tablecabec.obsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tablecabec.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class cabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cabecRow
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

    Partial Public Class sinistro_coberturasDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_coberturasRow)

        Private columnnomecobertura As Global.System.Data.DataColumn

        Private columnvalorsegurado As Global.System.Data.DataColumn

        Private columnfranquia As Global.System.Data.DataColumn

        Private columnprejuizo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_coberturas"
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

        Public ReadOnly Property nomecoberturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecobertura
            End Get
        End Property

        Public ReadOnly Property valorseguradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorsegurado
            End Get
        End Property

        Public ReadOnly Property franquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfranquia
            End Get
        End Property

        Public ReadOnly Property prejuizoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprejuizo
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_coberturasRow
            Get
                Return CType(Me.Rows(index),sinistro_coberturasRow)
            End Get
        End Property

        Public Event sinistro_coberturasRowChanging As sinistro_coberturasRowChangeEventHandler

        Public Event sinistro_coberturasRowChanged As sinistro_coberturasRowChangeEventHandler

        Public Event sinistro_coberturasRowDeleting As sinistro_coberturasRowChangeEventHandler

        Public Event sinistro_coberturasRowDeleted As sinistro_coberturasRowChangeEventHandler

        Public Overloads Sub Addsinistro_coberturasRow(ByVal row As sinistro_coberturasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_coberturasDataTable = CType(MyBase.Clone,sinistro_coberturasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_coberturasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnomecobertura = MyBase.Columns("nomecobertura")
            Me.columnvalorsegurado = MyBase.Columns("valorsegurado")
            Me.columnfranquia = MyBase.Columns("franquia")
            Me.columnprejuizo = MyBase.Columns("prejuizo")
        End Sub

        Private Sub InitClass()
            Me.columnnomecobertura = New Global.System.Data.DataColumn("nomecobertura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomecobertura)
            Me.columnvalorsegurado = New Global.System.Data.DataColumn("valorsegurado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorsegurado)
            Me.columnfranquia = New Global.System.Data.DataColumn("franquia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfranquia)
            Me.columnprejuizo = New Global.System.Data.DataColumn("prejuizo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprejuizo)
        End Sub

        Public Function Newsinistro_coberturasRow() As sinistro_coberturasRow
            Return CType(Me.NewRow,sinistro_coberturasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_coberturasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_coberturasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_coberturasRowChanged(Me, New sinistro_coberturasRowChangeEvent(CType(e.Row,sinistro_coberturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_coberturasRowChanging(Me, New sinistro_coberturasRowChangeEvent(CType(e.Row,sinistro_coberturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_coberturasRowDeleted(Me, New sinistro_coberturasRowChangeEvent(CType(e.Row,sinistro_coberturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_coberturasRowDeleting(Me, New sinistro_coberturasRowChangeEvent(CType(e.Row,sinistro_coberturasRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_coberturasRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_coberturas As sinistro_coberturasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_coberturas = CType(Me.Table,sinistro_coberturasDataTable)
        End Sub

        Public Property nomecobertura() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_coberturas.nomecoberturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomecobertura' na tabela 'sinistro_coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_coberturas.nomecoberturaColumn) = value
            End Set
        End Property

        Public Property valorsegurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_coberturas.valorseguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorsegurado' na tabela 'sinistro_coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_coberturas.valorseguradoColumn) = value
            End Set
        End Property

        Public Property franquia() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_coberturas.franquiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'franquia' na tabela 'sinistro_coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_coberturas.franquiaColumn) = value
            End Set
        End Property

        Public Property prejuizo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_coberturas.prejuizoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'prejuizo' na tabela 'sinistro_coberturas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_coberturas.prejuizoColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class sinistro_coberturasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_coberturasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_coberturasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_coberturasRow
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

    Partial Public Class sinistro_terceirosDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_terceirosRow)

        Private columnnome As Global.System.Data.DataColumn

        Private columnveiculo As Global.System.Data.DataColumn

        Private columnfones As Global.System.Data.DataColumn

        Private columnseguradora As Global.System.Data.DataColumn

        Private columnaviso As Global.System.Data.DataColumn

        Private columnstatus As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Private columndanos As Global.System.Data.DataColumn

        Private columnoficina As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_terceiros"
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

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property veiculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnveiculo
            End Get
        End Property

        Public ReadOnly Property fonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfones
            End Get
        End Property

        Public ReadOnly Property seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseguradora
            End Get
        End Property

        Public ReadOnly Property avisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaviso
            End Get
        End Property

        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        Public ReadOnly Property danosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndanos
            End Get
        End Property

        Public ReadOnly Property oficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoficina
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_terceirosRow
            Get
                Return CType(Me.Rows(index),sinistro_terceirosRow)
            End Get
        End Property

        Public Event sinistro_terceirosRowChanging As sinistro_terceirosRowChangeEventHandler

        Public Event sinistro_terceirosRowChanged As sinistro_terceirosRowChangeEventHandler

        Public Event sinistro_terceirosRowDeleting As sinistro_terceirosRowChangeEventHandler

        Public Event sinistro_terceirosRowDeleted As sinistro_terceirosRowChangeEventHandler

        Public Overloads Sub Addsinistro_terceirosRow(ByVal row As sinistro_terceirosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_terceirosDataTable = CType(MyBase.Clone,sinistro_terceirosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_terceirosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnome = MyBase.Columns("nome")
            Me.columnveiculo = MyBase.Columns("veiculo")
            Me.columnfones = MyBase.Columns("fones")
            Me.columnseguradora = MyBase.Columns("seguradora")
            Me.columnaviso = MyBase.Columns("aviso")
            Me.columnstatus = MyBase.Columns("status")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columndanos = MyBase.Columns("danos")
            Me.columnoficina = MyBase.Columns("oficina")
        End Sub

        Private Sub InitClass()
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columnveiculo = New Global.System.Data.DataColumn("veiculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnveiculo)
            Me.columnfones = New Global.System.Data.DataColumn("fones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfones)
            Me.columnseguradora = New Global.System.Data.DataColumn("seguradora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseguradora)
            Me.columnaviso = New Global.System.Data.DataColumn("aviso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaviso)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columndanos = New Global.System.Data.DataColumn("danos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndanos)
            Me.columnoficina = New Global.System.Data.DataColumn("oficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoficina)
        End Sub

        Public Function Newsinistro_terceirosRow() As sinistro_terceirosRow
            Return CType(Me.NewRow,sinistro_terceirosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_terceirosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_terceirosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistro_terceirosRowChanged(Me, New sinistro_terceirosRowChangeEvent(CType(e.Row,sinistro_terceirosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistro_terceirosRowChanging(Me, New sinistro_terceirosRowChangeEvent(CType(e.Row,sinistro_terceirosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistro_terceirosRowDeleted(Me, New sinistro_terceirosRowChangeEvent(CType(e.Row,sinistro_terceirosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistro_terceirosRowDeleting(Me, New sinistro_terceirosRowChangeEvent(CType(e.Row,sinistro_terceirosRow), e.Action))
        End Sub

    End Class

    Partial Public Class sinistro_terceirosRow
        Inherits Global.System.Data.DataRow

        Private tablesinistro_terceiros As sinistro_terceirosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_terceiros = CType(Me.Table,sinistro_terceirosDataTable)
        End Sub

        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.nomeColumn) = value
            End Set
        End Property

        Public Property veiculo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.veiculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'veiculo' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.veiculoColumn) = value
            End Set
        End Property

        Public Property fones() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fones' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.fonesColumn) = value
            End Set
        End Property

        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'seguradora' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.seguradoraColumn) = value
            End Set
        End Property

        Public Property aviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.avisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'aviso' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.avisoColumn) = value
            End Set
        End Property

        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'status' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.statusColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.descricaoColumn) = value
            End Set
        End Property

        Public Property danos() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.danosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'danos' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.danosColumn) = value
            End Set
        End Property

        Public Property oficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros.oficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'oficina' na tabela 'sinistro_terceiros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros.oficinaColumn) = value
            End Set
        End Property

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tablesinistro_terceiros.nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsfonesNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros.fonesColumn)
        End Function

        Public Sub SetfonesNull()
            Me(Me.tablesinistro_terceiros.fonesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros.seguradoraColumn)
        End Function

        Public Sub SetseguradoraNull()
            Me(Me.tablesinistro_terceiros.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros.statusColumn)
        End Function

        Public Sub SetstatusNull()
            Me(Me.tablesinistro_terceiros.statusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_terceiros.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sinistro_terceirosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sinistro_terceirosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sinistro_terceirosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sinistro_terceirosRow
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

    Partial Public Class historico_seguradoDataTable
        Inherits Global.System.Data.TypedTableBase(Of historico_seguradoRow)

        Private columndata As Global.System.Data.DataColumn

        Private columnhora As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "historico_segurado"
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

        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property

        Public ReadOnly Property horaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhora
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As historico_seguradoRow
            Get
                Return CType(Me.Rows(index),historico_seguradoRow)
            End Get
        End Property

        Public Event historico_seguradoRowChanging As historico_seguradoRowChangeEventHandler

        Public Event historico_seguradoRowChanged As historico_seguradoRowChangeEventHandler

        Public Event historico_seguradoRowDeleting As historico_seguradoRowChangeEventHandler

        Public Event historico_seguradoRowDeleted As historico_seguradoRowChangeEventHandler

        Public Overloads Sub Addhistorico_seguradoRow(ByVal row As historico_seguradoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As historico_seguradoDataTable = CType(MyBase.Clone,historico_seguradoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New historico_seguradoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndata = MyBase.Columns("data")
            Me.columnhora = MyBase.Columns("hora")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnhora = New Global.System.Data.DataColumn("hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhora)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function Newhistorico_seguradoRow() As historico_seguradoRow
            Return CType(Me.NewRow,historico_seguradoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New historico_seguradoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(historico_seguradoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent historico_seguradoRowChanged(Me, New historico_seguradoRowChangeEvent(CType(e.Row,historico_seguradoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent historico_seguradoRowChanging(Me, New historico_seguradoRowChangeEvent(CType(e.Row,historico_seguradoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent historico_seguradoRowDeleted(Me, New historico_seguradoRowChangeEvent(CType(e.Row,historico_seguradoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent historico_seguradoRowDeleting(Me, New historico_seguradoRowChangeEvent(CType(e.Row,historico_seguradoRow), e.Action))
        End Sub

    End Class

    Partial Public Class historico_seguradoRow
        Inherits Global.System.Data.DataRow

        Private tablehistorico_segurado As historico_seguradoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehistorico_segurado = CType(Me.Table,historico_seguradoDataTable)
        End Sub

        Public Property data() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistorico_segurado.dataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'historico_segurado' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistorico_segurado.dataColumn) = value
            End Set
        End Property

        Public Property hora() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistorico_segurado.horaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'hora' na tabela 'historico_segurado' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistorico_segurado.horaColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistorico_segurado.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'historico_segurado' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistorico_segurado.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablehistorico_segurado.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tablehistorico_segurado.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IshoraNull() As Boolean
            Return Me.IsNull(Me.tablehistorico_segurado.horaColumn)
        End Function

        Public Sub SethoraNull()
            Me(Me.tablehistorico_segurado.horaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablehistorico_segurado.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablehistorico_segurado.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class historico_seguradoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As historico_seguradoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As historico_seguradoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As historico_seguradoRow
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

    Partial Public Class historico_terceiroDataTable
        Inherits Global.System.Data.TypedTableBase(Of historico_terceiroRow)

        Private columndata As Global.System.Data.DataColumn

        Private columnhora As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "historico_terceiro"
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

        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property

        Public ReadOnly Property horaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhora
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As historico_terceiroRow
            Get
                Return CType(Me.Rows(index),historico_terceiroRow)
            End Get
        End Property

        Public Event historico_terceiroRowChanging As historico_terceiroRowChangeEventHandler

        Public Event historico_terceiroRowChanged As historico_terceiroRowChangeEventHandler

        Public Event historico_terceiroRowDeleting As historico_terceiroRowChangeEventHandler

        Public Event historico_terceiroRowDeleted As historico_terceiroRowChangeEventHandler

        Public Overloads Sub Addhistorico_terceiroRow(ByVal row As historico_terceiroRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As historico_terceiroDataTable = CType(MyBase.Clone,historico_terceiroDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New historico_terceiroDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndata = MyBase.Columns("data")
            Me.columnhora = MyBase.Columns("hora")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnhora = New Global.System.Data.DataColumn("hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhora)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Public Function Newhistorico_terceiroRow() As historico_terceiroRow
            Return CType(Me.NewRow,historico_terceiroRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New historico_terceiroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(historico_terceiroRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent historico_terceiroRowChanged(Me, New historico_terceiroRowChangeEvent(CType(e.Row,historico_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent historico_terceiroRowChanging(Me, New historico_terceiroRowChangeEvent(CType(e.Row,historico_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent historico_terceiroRowDeleted(Me, New historico_terceiroRowChangeEvent(CType(e.Row,historico_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent historico_terceiroRowDeleting(Me, New historico_terceiroRowChangeEvent(CType(e.Row,historico_terceiroRow), e.Action))
        End Sub

    End Class

    Partial Public Class historico_terceiroRow
        Inherits Global.System.Data.DataRow

        Private tablehistorico_terceiro As historico_terceiroDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehistorico_terceiro = CType(Me.Table,historico_terceiroDataTable)
        End Sub

        Public Property data() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistorico_terceiro.dataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'historico_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistorico_terceiro.dataColumn) = value
            End Set
        End Property

        Public Property hora() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistorico_terceiro.horaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'hora' na tabela 'historico_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistorico_terceiro.horaColumn) = value
            End Set
        End Property

        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistorico_terceiro.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'historico_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistorico_terceiro.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablehistorico_terceiro.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tablehistorico_terceiro.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IshoraNull() As Boolean
            Return Me.IsNull(Me.tablehistorico_terceiro.horaColumn)
        End Function

        Public Sub SethoraNull()
            Me(Me.tablehistorico_terceiro.horaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablehistorico_terceiro.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablehistorico_terceiro.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class historico_terceiroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As historico_terceiroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As historico_terceiroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As historico_terceiroRow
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

    Partial Public Class escolhe_terceiroDataTable
        Inherits Global.System.Data.TypedTableBase(Of escolhe_terceiroRow)

        Private columnnome As Global.System.Data.DataColumn

        Private columncodigo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "escolhe_terceiro"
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

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As escolhe_terceiroRow
            Get
                Return CType(Me.Rows(index),escolhe_terceiroRow)
            End Get
        End Property

        Public Event escolhe_terceiroRowChanging As escolhe_terceiroRowChangeEventHandler

        Public Event escolhe_terceiroRowChanged As escolhe_terceiroRowChangeEventHandler

        Public Event escolhe_terceiroRowDeleting As escolhe_terceiroRowChangeEventHandler

        Public Event escolhe_terceiroRowDeleted As escolhe_terceiroRowChangeEventHandler

        Public Overloads Sub Addescolhe_terceiroRow(ByVal row As escolhe_terceiroRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As escolhe_terceiroDataTable = CType(MyBase.Clone,escolhe_terceiroDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New escolhe_terceiroDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnome = MyBase.Columns("nome")
            Me.columncodigo = MyBase.Columns("codigo")
        End Sub

        Private Sub InitClass()
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
        End Sub

        Public Function Newescolhe_terceiroRow() As escolhe_terceiroRow
            Return CType(Me.NewRow,escolhe_terceiroRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New escolhe_terceiroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(escolhe_terceiroRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent escolhe_terceiroRowChanged(Me, New escolhe_terceiroRowChangeEvent(CType(e.Row,escolhe_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent escolhe_terceiroRowChanging(Me, New escolhe_terceiroRowChangeEvent(CType(e.Row,escolhe_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent escolhe_terceiroRowDeleted(Me, New escolhe_terceiroRowChangeEvent(CType(e.Row,escolhe_terceiroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent escolhe_terceiroRowDeleting(Me, New escolhe_terceiroRowChangeEvent(CType(e.Row,escolhe_terceiroRow), e.Action))
        End Sub

    End Class

    Partial Public Class escolhe_terceiroRow
        Inherits Global.System.Data.DataRow

        Private tableescolhe_terceiro As escolhe_terceiroDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableescolhe_terceiro = CType(Me.Table,escolhe_terceiroDataTable)
        End Sub

        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableescolhe_terceiro.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'escolhe_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableescolhe_terceiro.nomeColumn) = value
            End Set
        End Property

        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableescolhe_terceiro.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'escolhe_terceiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableescolhe_terceiro.codigoColumn) = value
            End Set
        End Property

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableescolhe_terceiro.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tableescolhe_terceiro.nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableescolhe_terceiro.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableescolhe_terceiro.codigoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class escolhe_terceiroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As escolhe_terceiroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As escolhe_terceiroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As escolhe_terceiroRow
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
