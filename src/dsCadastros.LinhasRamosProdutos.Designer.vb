Option Strict Off
Option Explicit On

Partial Public Class dsCadastros
    Inherits Global.System.Data.DataSet

    Partial Public Class produtoresRow

        Public Function IscodprodNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.codprodColumn)
        End Function

        Public Sub SetcodprodNull()
            Me(Me.tableprodutores.codprodColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class ramosRow

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableramos.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableramos.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableramos.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableramos.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscodigo_tipoNull() As Boolean
            Return Me.IsNull(Me.tableramos.codigo_tipoColumn)
        End Function

        Public Sub Setcodigo_tipoNull()
            Me(Me.tableramos.codigo_tipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property iofpadrao() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableramos.iofpadraoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'iofpadrao' na tabela 'ramos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableramos.iofpadraoColumn) = value
            End Set
        End Property

        Public Function IsiofpadraoNull() As Boolean
            Return Me.IsNull(Me.tableramos.iofpadraoColumn)
        End Function

        Public Sub SetiofpadraoNull()
            Me(Me.tableramos.iofpadraoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property renovar() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableramos.renovarColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'renovar' na tabela 'ramos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableramos.renovarColumn) = value
            End Set
        End Property

        Public Function IsrenovarNull() As Boolean
            Return Me.IsNull(Me.tableramos.renovarColumn)
        End Function

        Public Sub SetrenovarNull()
            Me(Me.tableramos.renovarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property isspadrao() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableramos.isspadraoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'isspadrao' na tabela 'ramos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableramos.isspadraoColumn) = value
            End Set
        End Property

        Public Function IsisspadraoNull() As Boolean
            Return Me.IsNull(Me.tableramos.isspadraoColumn)
        End Function

        Public Sub SetisspadraoNull()
            Me(Me.tableramos.isspadraoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class seguradorasDataTable
        Public Sub RemoveseguradorasRow(ByVal row As seguradorasRow)
            Me.Rows.Remove(row)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seguradorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seguradorasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seguradorasRowChanged(Me, New seguradorasRowChangeEvent(CType(e.Row, seguradorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seguradorasRowDeleted(Me, New seguradorasRowChangeEvent(CType(e.Row, seguradorasRow), e.Action))
        End Sub

    End Class

    Partial Public Class seguradorasRow
        Inherits Global.System.Data.DataRow

        Private tableseguradoras As seguradorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradoras = CType(Me.Table, seguradorasDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableseguradoras.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'seguradoras' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableseguradoras.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codigosusep() As String
            Get
                Try
                    Return CType(Me(Me.tableseguradoras.codigosusepColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigosusep' na tabela 'seguradoras' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.codigosusepColumn) = value
            End Set
        End Property

        Public Function IscodigosusepNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.codigosusepColumn)
        End Function

        Public Sub SetcodigosusepNull()
            Me(Me.tableseguradoras.codigosusepColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableseguradoras.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'seguradoras' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableseguradoras.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fone24horas() As String
            Get
                Try
                    Return CType(Me(Me.tableseguradoras.fone24horasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fone24horas' na tabela 'seguradoras' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.fone24horasColumn) = value
            End Set
        End Property

        Public Function Isfone24horasNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.fone24horasColumn)
        End Function

        Public Sub Setfone24horasNull()
            Me(Me.tableseguradoras.fone24horasColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub seguradorasRowChangeEventHandler(ByVal sender As Object, ByVal e As seguradorasRowChangeEvent)

    Partial Public Class produtosDataTable
        Inherits Global.System.Data.TypedTableBase(Of produtosRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columncod_ramo As Global.System.Data.DataColumn
        Private columncod_seguradora As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "produtos"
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

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As produtosRow
            Get
                Return CType(Me.Rows(index), produtosRow)
            End Get
        End Property

        Public Event produtosRowChanged As produtosRowChangeEventHandler

        Public Event produtosRowDeleted As produtosRowChangeEventHandler

        Public Overloads Sub AddprodutosRow(ByVal row As produtosRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewprodutosRow() As produtosRow
            Return CType(Me.NewRow, produtosRow)
        End Function

        Public Sub RemoveprodutosRow(ByVal row As produtosRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As produtosDataTable = CType(MyBase.Clone, produtosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New produtosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New produtosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(produtosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent produtosRowChanged(Me, New produtosRowChangeEvent(CType(e.Row, produtosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent produtosRowDeleted(Me, New produtosRowChangeEvent(CType(e.Row, produtosRow), e.Action))
        End Sub

    End Class

    Partial Public Class produtosRow
        Inherits Global.System.Data.DataRow

        Private tableprodutos As produtosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprodutos = CType(Me.Table, produtosDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableprodutos.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'produtos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutos.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableprodutos.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableprodutos.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_ramo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableprodutos.cod_ramoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'produtos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutos.cod_ramoColumn) = value
            End Set
        End Property

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tableprodutos.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tableprodutos.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_seguradora() As Integer
            Get
                Try
                    Return CType(Me(Me.tableprodutos.cod_seguradoraColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'produtos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutos.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tableprodutos.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tableprodutos.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableprodutos.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'produtos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutos.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableprodutos.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableprodutos.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class ramos_tipoDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "ramos_tipo"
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

    End Class

    Partial Public Class ramos_tipoRow
        Inherits Global.System.Data.DataRow

        Private tableramos_tipo As ramos_tipoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableramos_tipo = CType(Me.Table, ramos_tipoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableramos_tipo.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'ramos_tipo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableramos_tipo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableramos_tipo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableramos_tipo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableramos_tipo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'ramos_tipo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableramos_tipo.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableramos_tipo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tableramos_tipo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class status_geralRow
        Inherits Global.System.Data.DataRow

        Private tablestatus_geral As status_geralDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestatus_geral = CType(Me.Table, status_geralDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablestatus_geral.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'status_geral' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus_geral.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablestatus_geral.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablestatus_geral.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablestatus_geral.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'status_geral' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus_geral.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablestatus_geral.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablestatus_geral.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property sim_nao() As String
            Get
                Try
                    Return CType(Me(Me.tablestatus_geral.sim_naoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'sim_nao' na tabela 'status_geral' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus_geral.sim_naoColumn) = value
            End Set
        End Property

        Public Function Issim_naoNull() As Boolean
            Return Me.IsNull(Me.tablestatus_geral.sim_naoColumn)
        End Function

        Public Sub Setsim_naoNull()
            Me(Me.tablestatus_geral.sim_naoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub status_geralRowChangeEventHandler(ByVal sender As Object, ByVal e As status_geralRowChangeEvent)

    Partial Public Class recibosRow
        Inherits Global.System.Data.DataRow

        Private tablerecibos As recibosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecibos = CType(Me.Table, recibosDataTable)
        End Sub

        Public Property chaverecibo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablerecibos.chavereciboColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaverecibo' na tabela 'recibos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos.chavereciboColumn) = value
            End Set
        End Property

        Public Function IschavereciboNull() As Boolean
            Return Me.IsNull(Me.tablerecibos.chavereciboColumn)
        End Function

        Public Sub SetchavereciboNull()
            Me(Me.tablerecibos.chavereciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nomerecibo() As String
            Get
                Try
                    Return CType(Me(Me.tablerecibos.nomereciboColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nomerecibo' na tabela 'recibos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos.nomereciboColumn) = value
            End Set
        End Property

        Public Function IsnomereciboNull() As Boolean
            Return Me.IsNull(Me.tablerecibos.nomereciboColumn)
        End Function

        Public Sub SetnomereciboNull()
            Me(Me.tablerecibos.nomereciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property titulorecibo() As String
            Get
                Try
                    Return CType(Me(Me.tablerecibos.tituloreciboColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'titulorecibo' na tabela 'recibos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos.tituloreciboColumn) = value
            End Set
        End Property

        Public Function IstituloreciboNull() As Boolean
            Return Me.IsNull(Me.tablerecibos.tituloreciboColumn)
        End Function

        Public Sub SettituloreciboNull()
            Me(Me.tablerecibos.tituloreciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property obsrecibo() As String
            Get
                Try
                    Return CType(Me(Me.tablerecibos.obsreciboColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obsrecibo' na tabela 'recibos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos.obsreciboColumn) = value
            End Set
        End Property

        Public Function IsobsreciboNull() As Boolean
            Return Me.IsNull(Me.tablerecibos.obsreciboColumn)
        End Function

        Public Sub SetobsreciboNull()
            Me(Me.tablerecibos.obsreciboColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub recibosRowChangeEventHandler(ByVal sender As Object, ByVal e As recibosRowChangeEvent)

    Partial Public Class seguradoras_contatosRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradoras_contatos = CType(Me.Table, seguradoras_contatosDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tableseguradoras_contatos.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'seguradoras_contatos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras_contatos.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras_contatos.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tableseguradoras_contatos.chaveColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub seguradoras_contatosRowChangeEventHandler(ByVal sender As Object, ByVal e As seguradoras_contatosRowChangeEvent)

    Partial Public Class seg_formapagRow

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableseg_formapag.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableseg_formapag.codigoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub seg_formapagRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_formapagRowChangeEvent)

End Class
