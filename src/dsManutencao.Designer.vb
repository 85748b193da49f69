Option Strict Off
Option Explicit On

Partial Public Class dsManutencao
    Inherits Global.System.Data.DataSet

    Private tablecontrole As controleDataTable

    Private tablemigrar As migrarDataTable

    Private tableparametros As parametrosDataTable

    Private tableparametros_email As parametros_emailDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property controle() As controleDataTable
        Get
            Return Me.tablecontrole
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property migrar() As migrarDataTable
        Get
            Return Me.tablemigrar
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametros() As parametrosDataTable
        Get
            Return Me.tableparametros
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametros_email() As parametros_emailDataTable
        Get
            Return Me.tableparametros_email
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsManutencao = CType(MyBase.Clone, dsManutencao)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablecontrole = CType(MyBase.Tables("controle"), controleDataTable)
        If (Not (Me.tablecontrole) Is Nothing) Then
            Me.tablecontrole.InitVars
        End If
        Me.tablemigrar = CType(MyBase.Tables("migrar"), migrarDataTable)
        If (Not (Me.tablemigrar) Is Nothing) Then
            Me.tablemigrar.InitVars
        End If
        Me.tableparametros = CType(MyBase.Tables("parametros"), parametrosDataTable)
        If (Not (Me.tableparametros) Is Nothing) Then
            Me.tableparametros.InitVars
        End If
        Me.tableparametros_email = CType(MyBase.Tables("parametros_email"), parametros_emailDataTable)
        If (Not (Me.tableparametros_email) Is Nothing) Then
            Me.tableparametros_email.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsManutencao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsManutencao.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecontrole = New controleDataTable()
        MyBase.Tables.Add(Me.tablecontrole)
        Me.tablemigrar = New migrarDataTable()
        MyBase.Tables.Add(Me.tablemigrar)
        Me.tableparametros = New parametrosDataTable()
        MyBase.Tables.Add(Me.tableparametros)
        Me.tableparametros_email = New parametros_emailDataTable()
        MyBase.Tables.Add(Me.tableparametros_email)
    End Sub

    Partial Public Class controleDataTable
        Inherits Global.System.Data.TypedTableBase(Of controleRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columnregistro As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "controle"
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
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        Public ReadOnly Property registroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregistro
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As controleRow
            Get
                Return CType(Me.Rows(index), controleRow)
            End Get
        End Property

        Public Event controleRowChanged As controleRowChangeEventHandler

        Public Event controleRowDeleted As controleRowChangeEventHandler

        Public Overloads Sub AddcontroleRow(ByVal row As controleRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewcontroleRow() As controleRow
            Return CType(Me.NewRow, controleRow)
        End Function

        Public Sub RemovecontroleRow(ByVal row As controleRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As controleDataTable = CType(MyBase.Clone, controleDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New controleDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnregistro = MyBase.Columns("registro")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnregistro = New Global.System.Data.DataColumn("registro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregistro)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New controleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(controleRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent controleRowChanged(Me, New controleRowChangeEvent(CType(e.Row, controleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent controleRowDeleted(Me, New controleRowChangeEvent(CType(e.Row, controleRow), e.Action))
        End Sub

    End Class

    Partial Public Class controleRow
        Inherits Global.System.Data.DataRow

        Private tablecontrole As controleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecontrole = CType(Me.Table, controleDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecontrole.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'controle' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontrole.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecontrole.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecontrole.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property registro() As String
            Get
                Try
                    Return CType(Me(Me.tablecontrole.registroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'registro' na tabela 'controle' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontrole.registroColumn) = value
            End Set
        End Property

        Public Function IsregistroNull() As Boolean
            Return Me.IsNull(Me.tablecontrole.registroColumn)
        End Function

        Public Sub SetregistroNull()
            Me(Me.tablecontrole.registroColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class controleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As controleRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As controleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As controleRow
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

    Public Delegate Sub controleRowChangeEventHandler(ByVal sender As Object, ByVal e As controleRowChangeEvent)

    Partial Public Class migrarDataTable
        Inherits Global.System.Data.TypedTableBase(Of migrarRow)

        Private columntabela As Global.System.Data.DataColumn
        Private columnordem As Global.System.Data.DataColumn
        Private columnqtd As Global.System.Data.DataColumn
        Private columnmigrado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "migrar"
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
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property tabelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntabela
            End Get
        End Property

        Public ReadOnly Property ordemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordem
            End Get
        End Property

        Public ReadOnly Property qtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd
            End Get
        End Property

        Public ReadOnly Property migradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmigrado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As migrarRow
            Get
                Return CType(Me.Rows(index), migrarRow)
            End Get
        End Property

        Public Event migrarRowChanged As migrarRowChangeEventHandler

        Public Event migrarRowDeleted As migrarRowChangeEventHandler

        Public Overloads Sub AddmigrarRow(ByVal row As migrarRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewmigrarRow() As migrarRow
            Return CType(Me.NewRow, migrarRow)
        End Function

        Public Sub RemovemigrarRow(ByVal row As migrarRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As migrarDataTable = CType(MyBase.Clone, migrarDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New migrarDataTable()
        End Function

        Friend Sub InitVars()
            Me.columntabela = MyBase.Columns("tabela")
            Me.columnordem = MyBase.Columns("ordem")
            Me.columnqtd = MyBase.Columns("qtd")
            Me.columnmigrado = MyBase.Columns("migrado")
        End Sub

        Private Sub InitClass()
            Me.columntabela = New Global.System.Data.DataColumn("tabela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntabela)
            Me.columnordem = New Global.System.Data.DataColumn("ordem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnordem)
            Me.columnqtd = New Global.System.Data.DataColumn("qtd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd)
            Me.columnmigrado = New Global.System.Data.DataColumn("migrado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmigrado)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New migrarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(migrarRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent migrarRowChanged(Me, New migrarRowChangeEvent(CType(e.Row, migrarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent migrarRowDeleted(Me, New migrarRowChangeEvent(CType(e.Row, migrarRow), e.Action))
        End Sub

    End Class

    Partial Public Class migrarRow
        Inherits Global.System.Data.DataRow

        Private tablemigrar As migrarDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemigrar = CType(Me.Table, migrarDataTable)
        End Sub

        Public Property tabela() As String
            Get
                Try
                    Return CType(Me(Me.tablemigrar.tabelaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tabela' na tabela 'migrar' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemigrar.tabelaColumn) = value
            End Set
        End Property

        Public Function IstabelaNull() As Boolean
            Return Me.IsNull(Me.tablemigrar.tabelaColumn)
        End Function

        Public Sub SettabelaNull()
            Me(Me.tablemigrar.tabelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ordem() As Integer
            Get
                Try
                    Return CType(Me(Me.tablemigrar.ordemColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ordem' na tabela 'migrar' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemigrar.ordemColumn) = value
            End Set
        End Property

        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tablemigrar.ordemColumn)
        End Function

        Public Sub SetordemNull()
            Me(Me.tablemigrar.ordemColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property qtd() As Integer
            Get
                Try
                    Return CType(Me(Me.tablemigrar.qtdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtd' na tabela 'migrar' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemigrar.qtdColumn) = value
            End Set
        End Property

        Public Function IsqtdNull() As Boolean
            Return Me.IsNull(Me.tablemigrar.qtdColumn)
        End Function

        Public Sub SetqtdNull()
            Me(Me.tablemigrar.qtdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property migrado() As Integer
            Get
                Try
                    Return CType(Me(Me.tablemigrar.migradoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'migrado' na tabela 'migrar' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemigrar.migradoColumn) = value
            End Set
        End Property

        Public Function IsmigradoNull() As Boolean
            Return Me.IsNull(Me.tablemigrar.migradoColumn)
        End Function

        Public Sub SetmigradoNull()
            Me(Me.tablemigrar.migradoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class migrarRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As migrarRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As migrarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As migrarRow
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

    Public Delegate Sub migrarRowChangeEventHandler(ByVal sender As Object, ByVal e As migrarRowChangeEvent)

    Partial Public Class parametrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of parametrosRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columnnome As Global.System.Data.DataColumn
        Private columnrazao As Global.System.Data.DataColumn
        Private columnfantasia As Global.System.Data.DataColumn
        Private columntipologradouro As Global.System.Data.DataColumn
        Private columnlogradouro As Global.System.Data.DataColumn
        Private columnnumero As Global.System.Data.DataColumn
        Private columncomplemento As Global.System.Data.DataColumn
        Private columnbairro As Global.System.Data.DataColumn
        Private columncidade As Global.System.Data.DataColumn
        Private columnestado As Global.System.Data.DataColumn
        Private columncep As Global.System.Data.DataColumn
        Private columnfones As Global.System.Data.DataColumn
        Private columnemail As Global.System.Data.DataColumn
        Private columnwebsite As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "parametros"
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
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property razaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrazao
            End Get
        End Property

        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfantasia
            End Get
        End Property

        Public ReadOnly Property tipologradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipologradouro
            End Get
        End Property

        Public ReadOnly Property logradouroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogradouro
            End Get
        End Property

        Public ReadOnly Property numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero
            End Get
        End Property

        Public ReadOnly Property complementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplemento
            End Get
        End Property

        Public ReadOnly Property bairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbairro
            End Get
        End Property

        Public ReadOnly Property cidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncidade
            End Get
        End Property

        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property

        Public ReadOnly Property cepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncep
            End Get
        End Property

        Public ReadOnly Property fonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfones
            End Get
        End Property

        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property

        Public ReadOnly Property websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwebsite
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As parametrosRow
            Get
                Return CType(Me.Rows(index), parametrosRow)
            End Get
        End Property

        Public Event parametrosRowChanged As parametrosRowChangeEventHandler

        Public Event parametrosRowDeleted As parametrosRowChangeEventHandler

        Public Overloads Sub AddparametrosRow(ByVal row As parametrosRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewparametrosRow() As parametrosRow
            Return CType(Me.NewRow, parametrosRow)
        End Function

        Public Sub RemoveparametrosRow(ByVal row As parametrosRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As parametrosDataTable = CType(MyBase.Clone, parametrosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parametrosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnnome = MyBase.Columns("nome")
            Me.columnrazao = MyBase.Columns("razao")
            Me.columnfantasia = MyBase.Columns("fantasia")
            Me.columntipologradouro = MyBase.Columns("tipologradouro")
            Me.columnlogradouro = MyBase.Columns("logradouro")
            Me.columnnumero = MyBase.Columns("numero")
            Me.columncomplemento = MyBase.Columns("complemento")
            Me.columnbairro = MyBase.Columns("bairro")
            Me.columncidade = MyBase.Columns("cidade")
            Me.columnestado = MyBase.Columns("estado")
            Me.columncep = MyBase.Columns("cep")
            Me.columnfones = MyBase.Columns("fones")
            Me.columnemail = MyBase.Columns("email")
            Me.columnwebsite = MyBase.Columns("website")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columnrazao = New Global.System.Data.DataColumn("razao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazao)
            Me.columnfantasia = New Global.System.Data.DataColumn("fantasia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfantasia)
            Me.columntipologradouro = New Global.System.Data.DataColumn("tipologradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipologradouro)
            Me.columnlogradouro = New Global.System.Data.DataColumn("logradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogradouro)
            Me.columnnumero = New Global.System.Data.DataColumn("numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero)
            Me.columncomplemento = New Global.System.Data.DataColumn("complemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplemento)
            Me.columnbairro = New Global.System.Data.DataColumn("bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairro)
            Me.columncidade = New Global.System.Data.DataColumn("cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidade)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columncep = New Global.System.Data.DataColumn("cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncep)
            Me.columnfones = New Global.System.Data.DataColumn("fones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfones)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnwebsite = New Global.System.Data.DataColumn("website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwebsite)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New parametrosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(parametrosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent parametrosRowChanged(Me, New parametrosRowChangeEvent(CType(e.Row, parametrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent parametrosRowDeleted(Me, New parametrosRowChangeEvent(CType(e.Row, parametrosRow), e.Action))
        End Sub

    End Class

    Partial Public Class parametrosRow
        Inherits Global.System.Data.DataRow

        Private tableparametros As parametrosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparametros = CType(Me.Table, parametrosDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tableparametros.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableparametros.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tableparametros.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nome() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.nomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.nomeColumn) = value
            End Set
        End Property

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableparametros.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tableparametros.nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property razao() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.razaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'razao' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.razaoColumn) = value
            End Set
        End Property

        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tableparametros.razaoColumn)
        End Function

        Public Sub SetrazaoNull()
            Me(Me.tableparametros.razaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fantasia() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.fantasiaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fantasia' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.fantasiaColumn) = value
            End Set
        End Property

        Public Function IsfantasiaNull() As Boolean
            Return Me.IsNull(Me.tableparametros.fantasiaColumn)
        End Function

        Public Sub SetfantasiaNull()
            Me(Me.tableparametros.fantasiaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tipologradouro() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.tipologradouroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipologradouro' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.tipologradouroColumn) = value
            End Set
        End Property

        Public Function IstipologradouroNull() As Boolean
            Return Me.IsNull(Me.tableparametros.tipologradouroColumn)
        End Function

        Public Sub SettipologradouroNull()
            Me(Me.tableparametros.tipologradouroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property logradouro() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.logradouroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'logradouro' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.logradouroColumn) = value
            End Set
        End Property

        Public Function IslogradouroNull() As Boolean
            Return Me.IsNull(Me.tableparametros.logradouroColumn)
        End Function

        Public Sub SetlogradouroNull()
            Me(Me.tableparametros.logradouroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property numero() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.numeroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numero' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.numeroColumn) = value
            End Set
        End Property

        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tableparametros.numeroColumn)
        End Function

        Public Sub SetnumeroNull()
            Me(Me.tableparametros.numeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property complemento() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.complementoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'complemento' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.complementoColumn) = value
            End Set
        End Property

        Public Function IscomplementoNull() As Boolean
            Return Me.IsNull(Me.tableparametros.complementoColumn)
        End Function

        Public Sub SetcomplementoNull()
            Me(Me.tableparametros.complementoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property bairro() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.bairroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bairro' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.bairroColumn) = value
            End Set
        End Property

        Public Function IsbairroNull() As Boolean
            Return Me.IsNull(Me.tableparametros.bairroColumn)
        End Function

        Public Sub SetbairroNull()
            Me(Me.tableparametros.bairroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cidade() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.cidadeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cidade' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.cidadeColumn) = value
            End Set
        End Property

        Public Function IscidadeNull() As Boolean
            Return Me.IsNull(Me.tableparametros.cidadeColumn)
        End Function

        Public Sub SetcidadeNull()
            Me(Me.tableparametros.cidadeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property estado() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.estadoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estado' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.estadoColumn) = value
            End Set
        End Property

        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tableparametros.estadoColumn)
        End Function

        Public Sub SetestadoNull()
            Me(Me.tableparametros.estadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cep() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.cepColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cep' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.cepColumn) = value
            End Set
        End Property

        Public Function IscepNull() As Boolean
            Return Me.IsNull(Me.tableparametros.cepColumn)
        End Function

        Public Sub SetcepNull()
            Me(Me.tableparametros.cepColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fones() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.fonesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fones' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.fonesColumn) = value
            End Set
        End Property

        Public Function IsfonesNull() As Boolean
            Return Me.IsNull(Me.tableparametros.fonesColumn)
        End Function

        Public Sub SetfonesNull()
            Me(Me.tableparametros.fonesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property email() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.emailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'email' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.emailColumn) = value
            End Set
        End Property

        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableparametros.emailColumn)
        End Function

        Public Sub SetemailNull()
            Me(Me.tableparametros.emailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property website() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros.websiteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'website' na tabela 'parametros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros.websiteColumn) = value
            End Set
        End Property

        Public Function IswebsiteNull() As Boolean
            Return Me.IsNull(Me.tableparametros.websiteColumn)
        End Function

        Public Sub SetwebsiteNull()
            Me(Me.tableparametros.websiteColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class parametrosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As parametrosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As parametrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As parametrosRow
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

    Public Delegate Sub parametrosRowChangeEventHandler(ByVal sender As Object, ByVal e As parametrosRowChangeEvent)

    Partial Public Class parametros_emailDataTable
        Inherits Global.System.Data.TypedTableBase(Of parametros_emailRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columnsmtp As Global.System.Data.DataColumn
        Private columnporta As Global.System.Data.DataColumn
        Private columnusuario As Global.System.Data.DataColumn
        Private columnsenha As Global.System.Data.DataColumn
        Private columnchkssl As Global.System.Data.DataColumn
        Private columnchkconfirmacao As Global.System.Data.DataColumn
        Private columnchkcopia As Global.System.Data.DataColumn
        Private columncontacopia As Global.System.Data.DataColumn
        Private columnusuarioalternativo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "parametros_email"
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
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property

        Public ReadOnly Property smtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtp
            End Get
        End Property

        Public ReadOnly Property portaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporta
            End Get
        End Property

        Public ReadOnly Property usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusuario
            End Get
        End Property

        Public ReadOnly Property senhaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsenha
            End Get
        End Property

        Public ReadOnly Property chksslColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkssl
            End Get
        End Property

        Public ReadOnly Property chkconfirmacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkconfirmacao
            End Get
        End Property

        Public ReadOnly Property chkcopiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkcopia
            End Get
        End Property

        Public ReadOnly Property contacopiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontacopia
            End Get
        End Property

        Public ReadOnly Property usuarioalternativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusuarioalternativo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As parametros_emailRow
            Get
                Return CType(Me.Rows(index), parametros_emailRow)
            End Get
        End Property

        Public Event parametros_emailRowChanged As parametros_emailRowChangeEventHandler

        Public Event parametros_emailRowDeleted As parametros_emailRowChangeEventHandler

        Public Overloads Sub Addparametros_emailRow(ByVal row As parametros_emailRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newparametros_emailRow() As parametros_emailRow
            Return CType(Me.NewRow, parametros_emailRow)
        End Function

        Public Sub Removeparametros_emailRow(ByVal row As parametros_emailRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As parametros_emailDataTable = CType(MyBase.Clone, parametros_emailDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parametros_emailDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnsmtp = MyBase.Columns("smtp")
            Me.columnporta = MyBase.Columns("porta")
            Me.columnusuario = MyBase.Columns("usuario")
            Me.columnsenha = MyBase.Columns("senha")
            Me.columnchkssl = MyBase.Columns("chkssl")
            Me.columnchkconfirmacao = MyBase.Columns("chkconfirmacao")
            Me.columnchkcopia = MyBase.Columns("chkcopia")
            Me.columncontacopia = MyBase.Columns("contacopia")
            Me.columnusuarioalternativo = MyBase.Columns("usuarioalternativo")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnsmtp = New Global.System.Data.DataColumn("smtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtp)
            Me.columnporta = New Global.System.Data.DataColumn("porta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporta)
            Me.columnusuario = New Global.System.Data.DataColumn("usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario)
            Me.columnsenha = New Global.System.Data.DataColumn("senha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsenha)
            Me.columnchkssl = New Global.System.Data.DataColumn("chkssl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkssl)
            Me.columnchkconfirmacao = New Global.System.Data.DataColumn("chkconfirmacao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkconfirmacao)
            Me.columnchkcopia = New Global.System.Data.DataColumn("chkcopia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkcopia)
            Me.columncontacopia = New Global.System.Data.DataColumn("contacopia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontacopia)
            Me.columnusuarioalternativo = New Global.System.Data.DataColumn("usuarioalternativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuarioalternativo)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New parametros_emailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(parametros_emailRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent parametros_emailRowChanged(Me, New parametros_emailRowChangeEvent(CType(e.Row, parametros_emailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent parametros_emailRowDeleted(Me, New parametros_emailRowChangeEvent(CType(e.Row, parametros_emailRow), e.Action))
        End Sub

    End Class

    Partial Public Class parametros_emailRow
        Inherits Global.System.Data.DataRow

        Private tableparametros_email As parametros_emailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparametros_email = CType(Me.Table, parametros_emailDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tableparametros_email.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property smtp() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.smtpColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'smtp' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.smtpColumn) = value
            End Set
        End Property

        Public Function IssmtpNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.smtpColumn)
        End Function

        Public Sub SetsmtpNull()
            Me(Me.tableparametros_email.smtpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property porta() As Integer
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.portaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'porta' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.portaColumn) = value
            End Set
        End Property

        Public Function IsportaNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.portaColumn)
        End Function

        Public Sub SetportaNull()
            Me(Me.tableparametros_email.portaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property usuario() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.usuarioColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'usuario' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.usuarioColumn) = value
            End Set
        End Property

        Public Function IsusuarioNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.usuarioColumn)
        End Function

        Public Sub SetusuarioNull()
            Me(Me.tableparametros_email.usuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property senha() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.senhaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'senha' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.senhaColumn) = value
            End Set
        End Property

        Public Function IssenhaNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.senhaColumn)
        End Function

        Public Sub SetsenhaNull()
            Me(Me.tableparametros_email.senhaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property chkssl() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.chksslColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chkssl' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.chksslColumn) = value
            End Set
        End Property

        Public Function IschksslNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.chksslColumn)
        End Function

        Public Sub SetchksslNull()
            Me(Me.tableparametros_email.chksslColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property chkconfirmacao() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.chkconfirmacaoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chkconfirmacao' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.chkconfirmacaoColumn) = value
            End Set
        End Property

        Public Function IschkconfirmacaoNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.chkconfirmacaoColumn)
        End Function

        Public Sub SetchkconfirmacaoNull()
            Me(Me.tableparametros_email.chkconfirmacaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property chkcopia() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.chkcopiaColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chkcopia' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.chkcopiaColumn) = value
            End Set
        End Property

        Public Function IschkcopiaNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.chkcopiaColumn)
        End Function

        Public Sub SetchkcopiaNull()
            Me(Me.tableparametros_email.chkcopiaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property contacopia() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.contacopiaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contacopia' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.contacopiaColumn) = value
            End Set
        End Property

        Public Function IscontacopiaNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.contacopiaColumn)
        End Function

        Public Sub SetcontacopiaNull()
            Me(Me.tableparametros_email.contacopiaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property usuarioalternativo() As String
            Get
                Try
                    Return CType(Me(Me.tableparametros_email.usuarioalternativoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'usuarioalternativo' na tabela 'parametros_email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_email.usuarioalternativoColumn) = value
            End Set
        End Property

        Public Function IsusuarioalternativoNull() As Boolean
            Return Me.IsNull(Me.tableparametros_email.usuarioalternativoColumn)
        End Function

        Public Sub SetusuarioalternativoNull()
            Me(Me.tableparametros_email.usuarioalternativoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class parametros_emailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As parametros_emailRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As parametros_emailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As parametros_emailRow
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

    Public Delegate Sub parametros_emailRowChangeEventHandler(ByVal sender As Object, ByVal e As parametros_emailRowChangeEvent)

End Class
