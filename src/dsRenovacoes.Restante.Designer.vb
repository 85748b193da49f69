Option Strict Off
Option Explicit On

''' <summary>
''' The members the pieces of dsRenovacoes lack: renewals and policies due, the receipts (recibos) and
''' the other tables the renewal and receipt screens bind to.
''' </summary>
Partial Public Class dsRenovacoes

    Public Delegate Sub clientesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientesRowChangeEvent)

    Public Delegate Sub enderecoRowChangeEventHandler(ByVal sender As Object, ByVal e As enderecoRowChangeEvent)

    Public Delegate Sub foneRowChangeEventHandler(ByVal sender As Object, ByVal e As foneRowChangeEvent)

    Public Delegate Sub emailRowChangeEventHandler(ByVal sender As Object, ByVal e As emailRowChangeEvent)

    Public Delegate Sub relacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As relacaoRowChangeEvent)

    Public Delegate Sub extraRowChangeEventHandler(ByVal sender As Object, ByVal e As extraRowChangeEvent)

    Public Delegate Sub contasRowChangeEventHandler(ByVal sender As Object, ByVal e As contasRowChangeEvent)

    Public Delegate Sub cartoesRowChangeEventHandler(ByVal sender As Object, ByVal e As cartoesRowChangeEvent)

    Public Delegate Sub reciboapoliceRowChangeEventHandler(ByVal sender As Object, ByVal e As reciboapoliceRowChangeEvent)

    Public Delegate Sub resumo_segurosRowChangeEventHandler(ByVal sender As Object, ByVal e As resumo_segurosRowChangeEvent)

    Public Delegate Sub recibocomissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As recibocomissaoRowChangeEvent)

    Partial Public Class clientesRow

        Public Function Islinha2Null() As Boolean
            Return Me.IsNull(Me.tableclientes.linha2Column)
        End Function

        Public Sub Setlinha2Null()
            Me(Me.tableclientes.linha2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableclientes.codcliColumn)
        End Function

        Public Sub SetcodcliNull()
            Me(Me.tableclientes.codcliColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspessoaNull() As Boolean
            Return Me.IsNull(Me.tableclientes.pessoaColumn)
        End Function

        Public Sub SetpessoaNull()
            Me(Me.tableclientes.pessoaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdatacadastroNull() As Boolean
            Return Me.IsNull(Me.tableclientes.datacadastroColumn)
        End Function

        Public Sub SetdatacadastroNull()
            Me(Me.tableclientes.datacadastroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableclientes.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tableclientes.obsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class clientesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientesRow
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

    Partial Public Class enderecoRow
        Inherits Global.System.Data.DataRow

        Private tableendereco As enderecoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableendereco = CType(Me.Table,enderecoDataTable)
        End Sub

        Public Property linha1() As String
            Get
                Try 
                    Return CType(Me(Me.tableendereco.linha1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'linha1' na tabela 'endereco' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableendereco.linha1Column) = value
            End Set
        End Property

        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableendereco.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipo' na tabela 'endereco' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableendereco.tipoColumn) = value
            End Set
        End Property

        Public Sub Setlinha1Null()
            Me(Me.tableendereco.linha1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tableendereco.tipoColumn)
        End Function

        Public Sub SettipoNull()
            Me(Me.tableendereco.tipoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class enderecoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As enderecoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As enderecoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As enderecoRow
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

    Partial Public Class foneDataTable

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent foneRowDeleted(Me, New foneRowChangeEvent(CType(e.Row,foneRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent foneRowDeleting(Me, New foneRowChangeEvent(CType(e.Row,foneRow), e.Action))
        End Sub

    End Class

    Partial Public Class foneRow
        Inherits Global.System.Data.DataRow

        Private tablefone As foneDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefone = CType(Me.Table,foneDataTable)
        End Sub

        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablefone.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipo' na tabela 'fone' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefone.tipoColumn) = value
            End Set
        End Property

        Public Property numero() As String
            Get
                Try 
                    Return CType(Me(Me.tablefone.numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numero' na tabela 'fone' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefone.numeroColumn) = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablefone.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'fone' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefone.obsColumn) = value
            End Set
        End Property

        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablefone.tipoColumn)
        End Function

        Public Sub SettipoNull()
            Me(Me.tablefone.tipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tablefone.numeroColumn)
        End Function

        Public Sub SetnumeroNull()
            Me(Me.tablefone.numeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablefone.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tablefone.obsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class foneRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As foneRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As foneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As foneRow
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

    Partial Public Class emailDataTable
        Inherits Global.System.Data.TypedTableBase(Of emailRow)

        Private columntipo As Global.System.Data.DataColumn

        Private columnemail As Global.System.Data.DataColumn

        Private columnobs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "email"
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

        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property

        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As emailRow
            Get
                Return CType(Me.Rows(index),emailRow)
            End Get
        End Property

        Public Event emailRowChanging As emailRowChangeEventHandler

        Public Event emailRowChanged As emailRowChangeEventHandler

        Public Event emailRowDeleting As emailRowChangeEventHandler

        Public Event emailRowDeleted As emailRowChangeEventHandler

        Public Overloads Sub AddemailRow(ByVal row As emailRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As emailDataTable = CType(MyBase.Clone,emailDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New emailDataTable()
        End Function

        Friend Sub InitVars()
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnemail = MyBase.Columns("email")
            Me.columnobs = MyBase.Columns("obs")
        End Sub

        Private Sub InitClass()
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
        End Sub

        Public Function NewemailRow() As emailRow
            Return CType(Me.NewRow,emailRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New emailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(emailRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent emailRowChanged(Me, New emailRowChangeEvent(CType(e.Row,emailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent emailRowChanging(Me, New emailRowChangeEvent(CType(e.Row,emailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent emailRowDeleted(Me, New emailRowChangeEvent(CType(e.Row,emailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent emailRowDeleting(Me, New emailRowChangeEvent(CType(e.Row,emailRow), e.Action))
        End Sub

    End Class

    Partial Public Class emailRow
        Inherits Global.System.Data.DataRow

        Private tableemail As emailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableemail = CType(Me.Table,emailDataTable)
        End Sub

        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableemail.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipo' na tabela 'email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemail.tipoColumn) = value
            End Set
        End Property

        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableemail.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'email' na tabela 'email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemail.emailColumn) = value
            End Set
        End Property

        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableemail.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'email' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemail.obsColumn) = value
            End Set
        End Property

        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tableemail.tipoColumn)
        End Function

        Public Sub SettipoNull()
            Me(Me.tableemail.tipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableemail.emailColumn)
        End Function

        Public Sub SetemailNull()
            Me(Me.tableemail.emailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableemail.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tableemail.obsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class emailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As emailRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As emailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As emailRow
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

    Partial Public Class relacaoDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "relacao"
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

        Public ReadOnly Property grauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrau
            End Get
        End Property

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property

        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property

        Public ReadOnly Property linha1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinha1
            End Get
        End Property

        Public ReadOnly Property linha2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlinha2
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As relacaoRow
            Get
                Return CType(Me.Rows(index),relacaoRow)
            End Get
        End Property

    End Class

    Partial Public Class relacaoRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelacao = CType(Me.Table,relacaoDataTable)
        End Sub

        Public Property grau() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacao.grauColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'grau' na tabela 'relacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacao.grauColumn) = value
            End Set
        End Property

        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacao.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'relacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacao.nomeColumn) = value
            End Set
        End Property

        Public Property nascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacao.nascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nascimento' na tabela 'relacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacao.nascimentoColumn) = value
            End Set
        End Property

        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacao.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'sexo' na tabela 'relacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacao.sexoColumn) = value
            End Set
        End Property

        Public Property linha1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacao.linha1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'linha1' na tabela 'relacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacao.linha1Column) = value
            End Set
        End Property

        Public Property linha2() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacao.linha2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'linha2' na tabela 'relacao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacao.linha2Column) = value
            End Set
        End Property

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablerelacao.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tablerelacao.nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tablerelacao.nascimentoColumn)
        End Function

        Public Sub SetnascimentoNull()
            Me(Me.tablerelacao.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class relacaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As relacaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As relacaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relacaoRow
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

    Partial Public Class extraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As extraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As extraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As extraRow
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

    Partial Public Class contasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As contasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As contasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As contasRow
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

    Partial Public Class cartoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cartoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cartoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cartoesRow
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

    Partial Public Class reciboapoliceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As reciboapoliceRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As reciboapoliceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As reciboapoliceRow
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

    Partial Public Class resumo_segurosRow

        Public Function Istipoproposta_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableresumo_seguros.tipoproposta_descricaoColumn)
        End Function

        Public Sub Settipoproposta_descricaoNull()
            Me(Me.tableresumo_seguros.tipoproposta_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstatus_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableresumo_seguros.status_descricaoColumn)
        End Function

        Public Sub Setstatus_descricaoNull()
            Me(Me.tableresumo_seguros.status_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class resumo_segurosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As resumo_segurosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As resumo_segurosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As resumo_segurosRow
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

    Partial Public Class recibocomissaoRow
        Inherits Global.System.Data.DataRow

        Private tablerecibocomissao As recibocomissaoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecibocomissao = CType(Me.Table,recibocomissaoDataTable)
        End Sub

        Public Property valor() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.valorColumn) = value
            End Set
        End Property

        Public Property texto() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.textoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'texto' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.textoColumn) = value
            End Set
        End Property

        Public Property data() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.dataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.dataColumn) = value
            End Set
        End Property

        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'produtor' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.produtorColumn) = value
            End Set
        End Property

        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.cpfColumn) = value
            End Set
        End Property

        Public Property recibo() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.reciboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'recibo' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.reciboColumn) = value
            End Set
        End Property

        Public Property tBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.tBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tBanco' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.tBancoColumn) = value
            End Set
        End Property

        Public Property tAgencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.tAgenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tAgencia' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.tAgenciaColumn) = value
            End Set
        End Property

        Public Property tConta() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.tContaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tConta' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.tContaColumn) = value
            End Set
        End Property

        Public Property tFavorecido() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.tFavorecidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tFavorecido' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.tFavorecidoColumn) = value
            End Set
        End Property

        Public Property tCPF() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.tCPFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tCPF' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.tCPFColumn) = value
            End Set
        End Property

        Public Property tTipoPix() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.tTipoPixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tTipoPix' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.tTipoPixColumn) = value
            End Set
        End Property

        Public Property tChavePix() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibocomissao.tChavePixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tChavePix' na tabela 'recibocomissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibocomissao.tChavePixColumn) = value
            End Set
        End Property

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tablerecibocomissao.valorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstextoNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.textoColumn)
        End Function

        Public Sub SettextoNull()
            Me(Me.tablerecibocomissao.textoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tablerecibocomissao.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsprodutorNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.produtorColumn)
        End Function

        Public Sub SetprodutorNull()
            Me(Me.tablerecibocomissao.produtorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tablerecibocomissao.cpfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsreciboNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.reciboColumn)
        End Function

        Public Sub SetreciboNull()
            Me(Me.tablerecibocomissao.reciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstBancoNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.tBancoColumn)
        End Function

        Public Sub SettBancoNull()
            Me(Me.tablerecibocomissao.tBancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstAgenciaNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.tAgenciaColumn)
        End Function

        Public Sub SettAgenciaNull()
            Me(Me.tablerecibocomissao.tAgenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstContaNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.tContaColumn)
        End Function

        Public Sub SettContaNull()
            Me(Me.tablerecibocomissao.tContaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstFavorecidoNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.tFavorecidoColumn)
        End Function

        Public Sub SettFavorecidoNull()
            Me(Me.tablerecibocomissao.tFavorecidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstCPFNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.tCPFColumn)
        End Function

        Public Sub SettCPFNull()
            Me(Me.tablerecibocomissao.tCPFColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstTipoPixNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.tTipoPixColumn)
        End Function

        Public Sub SettTipoPixNull()
            Me(Me.tablerecibocomissao.tTipoPixColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstChavePixNull() As Boolean
            Return Me.IsNull(Me.tablerecibocomissao.tChavePixColumn)
        End Function

        Public Sub SettChavePixNull()
            Me(Me.tablerecibocomissao.tChavePixColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class recibocomissaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As recibocomissaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As recibocomissaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As recibocomissaoRow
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
