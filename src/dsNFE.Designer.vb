Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet

    Private tableimpostos As impostosDataTable

    Private tableimpressao As impressaoDataTable

    Private tablemeses As mesesDataTable

    Private tablenfe_codigoservico As nfe_codigoservicoDataTable

    Private tablenfe_prestadores As nfe_prestadoresDataTable

    Private tablenfe_rps As nfe_rpsDataTable

    Private tablenfe_tomadores As nfe_tomadoresDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property impostos() As impostosDataTable
        Get
            Return Me.tableimpostos
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property impressao() As impressaoDataTable
        Get
            Return Me.tableimpressao
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property meses() As mesesDataTable
        Get
            Return Me.tablemeses
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nfe_codigoservico() As nfe_codigoservicoDataTable
        Get
            Return Me.tablenfe_codigoservico
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nfe_prestadores() As nfe_prestadoresDataTable
        Get
            Return Me.tablenfe_prestadores
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nfe_rps() As nfe_rpsDataTable
        Get
            Return Me.tablenfe_rps
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nfe_tomadores() As nfe_tomadoresDataTable
        Get
            Return Me.tablenfe_tomadores
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsNFE = CType(MyBase.Clone, dsNFE)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableimpostos = CType(MyBase.Tables("impostos"), impostosDataTable)
        If (Not (Me.tableimpostos) Is Nothing) Then
            Me.tableimpostos.InitVars
        End If
        Me.tableimpressao = CType(MyBase.Tables("impressao"), impressaoDataTable)
        If (Not (Me.tableimpressao) Is Nothing) Then
            Me.tableimpressao.InitVars
        End If
        Me.tablemeses = CType(MyBase.Tables("meses"), mesesDataTable)
        If (Not (Me.tablemeses) Is Nothing) Then
            Me.tablemeses.InitVars
        End If
        Me.tablenfe_codigoservico = CType(MyBase.Tables("nfe_codigoservico"), nfe_codigoservicoDataTable)
        If (Not (Me.tablenfe_codigoservico) Is Nothing) Then
            Me.tablenfe_codigoservico.InitVars
        End If
        Me.tablenfe_prestadores = CType(MyBase.Tables("nfe_prestadores"), nfe_prestadoresDataTable)
        If (Not (Me.tablenfe_prestadores) Is Nothing) Then
            Me.tablenfe_prestadores.InitVars
        End If
        Me.tablenfe_rps = CType(MyBase.Tables("nfe_rps"), nfe_rpsDataTable)
        If (Not (Me.tablenfe_rps) Is Nothing) Then
            Me.tablenfe_rps.InitVars
        End If
        Me.tablenfe_tomadores = CType(MyBase.Tables("nfe_tomadores"), nfe_tomadoresDataTable)
        If (Not (Me.tablenfe_tomadores) Is Nothing) Then
            Me.tablenfe_tomadores.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsNFE"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNFE.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableimpostos = New impostosDataTable()
        MyBase.Tables.Add(Me.tableimpostos)
        Me.tableimpressao = New impressaoDataTable()
        MyBase.Tables.Add(Me.tableimpressao)
        Me.tablemeses = New mesesDataTable()
        MyBase.Tables.Add(Me.tablemeses)
        Me.tablenfe_codigoservico = New nfe_codigoservicoDataTable()
        MyBase.Tables.Add(Me.tablenfe_codigoservico)
        Me.tablenfe_prestadores = New nfe_prestadoresDataTable()
        MyBase.Tables.Add(Me.tablenfe_prestadores)
        Me.tablenfe_rps = New nfe_rpsDataTable()
        MyBase.Tables.Add(Me.tablenfe_rps)
        Me.tablenfe_tomadores = New nfe_tomadoresDataTable()
        MyBase.Tables.Add(Me.tablenfe_tomadores)
    End Sub

    Partial Public Class impostosDataTable
        Inherits Global.System.Data.TypedTableBase(Of impostosRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndata As Global.System.Data.DataColumn
        Private columncod_seguradora As Global.System.Data.DataColumn
        Private columnbruto As Global.System.Data.DataColumn
        Private columnir As Global.System.Data.DataColumn
        Private columniss As Global.System.Data.DataColumn
        Private columninss As Global.System.Data.DataColumn
        Private columndebito As Global.System.Data.DataColumn
        Private columncredito As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "impostos"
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

        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property brutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbruto
            End Get
        End Property

        Public ReadOnly Property irColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnir
            End Get
        End Property

        Public ReadOnly Property issColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniss
            End Get
        End Property

        Public ReadOnly Property inssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninss
            End Get
        End Property

        Public ReadOnly Property debitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndebito
            End Get
        End Property

        Public ReadOnly Property creditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncredito
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As impostosRow
            Get
                Return CType(Me.Rows(index), impostosRow)
            End Get
        End Property

        Public Event impostosRowChanged As impostosRowChangeEventHandler

        Public Event impostosRowDeleted As impostosRowChangeEventHandler

        Public Overloads Sub AddimpostosRow(ByVal row As impostosRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewimpostosRow() As impostosRow
            Return CType(Me.NewRow, impostosRow)
        End Function

        Public Sub RemoveimpostosRow(ByVal row As impostosRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As impostosDataTable = CType(MyBase.Clone, impostosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New impostosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndata = MyBase.Columns("data")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columnbruto = MyBase.Columns("bruto")
            Me.columnir = MyBase.Columns("ir")
            Me.columniss = MyBase.Columns("iss")
            Me.columninss = MyBase.Columns("inss")
            Me.columndebito = MyBase.Columns("debito")
            Me.columncredito = MyBase.Columns("credito")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columnbruto = New Global.System.Data.DataColumn("bruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbruto)
            Me.columnir = New Global.System.Data.DataColumn("ir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnir)
            Me.columniss = New Global.System.Data.DataColumn("iss", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniss)
            Me.columninss = New Global.System.Data.DataColumn("inss", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninss)
            Me.columndebito = New Global.System.Data.DataColumn("debito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndebito)
            Me.columncredito = New Global.System.Data.DataColumn("credito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncredito)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New impostosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(impostosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent impostosRowChanged(Me, New impostosRowChangeEvent(CType(e.Row, impostosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent impostosRowDeleted(Me, New impostosRowChangeEvent(CType(e.Row, impostosRow), e.Action))
        End Sub

    End Class

    Partial Public Class impostosRow
        Inherits Global.System.Data.DataRow

        Private tableimpostos As impostosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableimpostos = CType(Me.Table, impostosDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableimpostos.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableimpostos.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property data() As Date
            Get
                Try
                    Return CType(Me(Me.tableimpostos.dataColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.dataColumn) = value
            End Set
        End Property

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tableimpostos.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_seguradora() As Integer
            Get
                Try
                    Return CType(Me(Me.tableimpostos.cod_seguradoraColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tableimpostos.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property bruto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableimpostos.brutoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bruto' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.brutoColumn) = value
            End Set
        End Property

        Public Function IsbrutoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.brutoColumn)
        End Function

        Public Sub SetbrutoNull()
            Me(Me.tableimpostos.brutoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ir() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableimpostos.irColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ir' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.irColumn) = value
            End Set
        End Property

        Public Function IsirNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.irColumn)
        End Function

        Public Sub SetirNull()
            Me(Me.tableimpostos.irColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property iss() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableimpostos.issColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'iss' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.issColumn) = value
            End Set
        End Property

        Public Function IsissNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.issColumn)
        End Function

        Public Sub SetissNull()
            Me(Me.tableimpostos.issColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property inss() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableimpostos.inssColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'inss' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.inssColumn) = value
            End Set
        End Property

        Public Function IsinssNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.inssColumn)
        End Function

        Public Sub SetinssNull()
            Me(Me.tableimpostos.inssColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property debito() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableimpostos.debitoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'debito' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.debitoColumn) = value
            End Set
        End Property

        Public Function IsdebitoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.debitoColumn)
        End Function

        Public Sub SetdebitoNull()
            Me(Me.tableimpostos.debitoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property credito() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableimpostos.creditoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'credito' na tabela 'impostos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.creditoColumn) = value
            End Set
        End Property

        Public Function IscreditoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.creditoColumn)
        End Function

        Public Sub SetcreditoNull()
            Me(Me.tableimpostos.creditoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class impostosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As impostosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As impostosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As impostosRow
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

    Public Delegate Sub impostosRowChangeEventHandler(ByVal sender As Object, ByVal e As impostosRowChangeEvent)

    Partial Public Class impressaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of impressaoRow)

        Private columnnrps As Global.System.Data.DataColumn
        Private columnserie As Global.System.Data.DataColumn
        Private columntopo As Global.System.Data.DataColumn
        Private columnrodape As Global.System.Data.DataColumn
        Private columndiscriminacao As Global.System.Data.DataColumn
        Private columnservico As Global.System.Data.DataColumn
        Private columnvalor As Global.System.Data.DataColumn
        Private columnlocal As Global.System.Data.DataColumn
        Private columnpcnpj As Global.System.Data.DataColumn
        Private columnprazao As Global.System.Data.DataColumn
        Private columnpendereco As Global.System.Data.DataColumn
        Private columnpmunicipio As Global.System.Data.DataColumn
        Private columnpuf As Global.System.Data.DataColumn
        Private columnpcep As Global.System.Data.DataColumn
        Private columntcnpj As Global.System.Data.DataColumn
        Private columntrazao As Global.System.Data.DataColumn
        Private columntendereco As Global.System.Data.DataColumn
        Private columntmunicipio As Global.System.Data.DataColumn
        Private columntuf As Global.System.Data.DataColumn
        Private columntcep As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "impressao"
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

        Public ReadOnly Property nrpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnrps
            End Get
        End Property

        Public ReadOnly Property serieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserie
            End Get
        End Property

        Public ReadOnly Property topoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntopo
            End Get
        End Property

        Public ReadOnly Property rodapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrodape
            End Get
        End Property

        Public ReadOnly Property discriminacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscriminacao
            End Get
        End Property

        Public ReadOnly Property servicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservico
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property

        Public ReadOnly Property localColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocal
            End Get
        End Property

        Public ReadOnly Property pcnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcnpj
            End Get
        End Property

        Public ReadOnly Property prazaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprazao
            End Get
        End Property

        Public ReadOnly Property penderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpendereco
            End Get
        End Property

        Public ReadOnly Property pmunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpmunicipio
            End Get
        End Property

        Public ReadOnly Property pufColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpuf
            End Get
        End Property

        Public ReadOnly Property pcepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcep
            End Get
        End Property

        Public ReadOnly Property tcnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntcnpj
            End Get
        End Property

        Public ReadOnly Property trazaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrazao
            End Get
        End Property

        Public ReadOnly Property tenderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntendereco
            End Get
        End Property

        Public ReadOnly Property tmunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmunicipio
            End Get
        End Property

        Public ReadOnly Property tufColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntuf
            End Get
        End Property

        Public ReadOnly Property tcepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntcep
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As impressaoRow
            Get
                Return CType(Me.Rows(index), impressaoRow)
            End Get
        End Property

        Public Event impressaoRowChanged As impressaoRowChangeEventHandler

        Public Event impressaoRowDeleted As impressaoRowChangeEventHandler

        Public Overloads Sub AddimpressaoRow(ByVal row As impressaoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewimpressaoRow() As impressaoRow
            Return CType(Me.NewRow, impressaoRow)
        End Function

        Public Sub RemoveimpressaoRow(ByVal row As impressaoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As impressaoDataTable = CType(MyBase.Clone, impressaoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New impressaoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnrps = MyBase.Columns("nrps")
            Me.columnserie = MyBase.Columns("serie")
            Me.columntopo = MyBase.Columns("topo")
            Me.columnrodape = MyBase.Columns("rodape")
            Me.columndiscriminacao = MyBase.Columns("discriminacao")
            Me.columnservico = MyBase.Columns("servico")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columnlocal = MyBase.Columns("local")
            Me.columnpcnpj = MyBase.Columns("pcnpj")
            Me.columnprazao = MyBase.Columns("prazao")
            Me.columnpendereco = MyBase.Columns("pendereco")
            Me.columnpmunicipio = MyBase.Columns("pmunicipio")
            Me.columnpuf = MyBase.Columns("puf")
            Me.columnpcep = MyBase.Columns("pcep")
            Me.columntcnpj = MyBase.Columns("tcnpj")
            Me.columntrazao = MyBase.Columns("trazao")
            Me.columntendereco = MyBase.Columns("tendereco")
            Me.columntmunicipio = MyBase.Columns("tmunicipio")
            Me.columntuf = MyBase.Columns("tuf")
            Me.columntcep = MyBase.Columns("tcep")
        End Sub

        Private Sub InitClass()
            Me.columnnrps = New Global.System.Data.DataColumn("nrps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnrps)
            Me.columnserie = New Global.System.Data.DataColumn("serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie)
            Me.columntopo = New Global.System.Data.DataColumn("topo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntopo)
            Me.columnrodape = New Global.System.Data.DataColumn("rodape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrodape)
            Me.columndiscriminacao = New Global.System.Data.DataColumn("discriminacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscriminacao)
            Me.columnservico = New Global.System.Data.DataColumn("servico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservico)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columnlocal = New Global.System.Data.DataColumn("local", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal)
            Me.columnpcnpj = New Global.System.Data.DataColumn("pcnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcnpj)
            Me.columnprazao = New Global.System.Data.DataColumn("prazao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprazao)
            Me.columnpendereco = New Global.System.Data.DataColumn("pendereco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpendereco)
            Me.columnpmunicipio = New Global.System.Data.DataColumn("pmunicipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmunicipio)
            Me.columnpuf = New Global.System.Data.DataColumn("puf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpuf)
            Me.columnpcep = New Global.System.Data.DataColumn("pcep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcep)
            Me.columntcnpj = New Global.System.Data.DataColumn("tcnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntcnpj)
            Me.columntrazao = New Global.System.Data.DataColumn("trazao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrazao)
            Me.columntendereco = New Global.System.Data.DataColumn("tendereco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntendereco)
            Me.columntmunicipio = New Global.System.Data.DataColumn("tmunicipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmunicipio)
            Me.columntuf = New Global.System.Data.DataColumn("tuf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntuf)
            Me.columntcep = New Global.System.Data.DataColumn("tcep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntcep)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New impressaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(impressaoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent impressaoRowChanged(Me, New impressaoRowChangeEvent(CType(e.Row, impressaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent impressaoRowDeleted(Me, New impressaoRowChangeEvent(CType(e.Row, impressaoRow), e.Action))
        End Sub

    End Class

    Partial Public Class impressaoRow
        Inherits Global.System.Data.DataRow

        Private tableimpressao As impressaoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableimpressao = CType(Me.Table, impressaoDataTable)
        End Sub

        Public Property nrps() As Integer
            Get
                Try
                    Return CType(Me(Me.tableimpressao.nrpsColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nrps' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.nrpsColumn) = value
            End Set
        End Property

        Public Function IsnrpsNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.nrpsColumn)
        End Function

        Public Sub SetnrpsNull()
            Me(Me.tableimpressao.nrpsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property serie() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.serieColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'serie' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.serieColumn) = value
            End Set
        End Property

        Public Function IsserieNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.serieColumn)
        End Function

        Public Sub SetserieNull()
            Me(Me.tableimpressao.serieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property topo() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.topoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'topo' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.topoColumn) = value
            End Set
        End Property

        Public Function IstopoNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.topoColumn)
        End Function

        Public Sub SettopoNull()
            Me(Me.tableimpressao.topoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property rodape() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.rodapeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'rodape' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.rodapeColumn) = value
            End Set
        End Property

        Public Function IsrodapeNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.rodapeColumn)
        End Function

        Public Sub SetrodapeNull()
            Me(Me.tableimpressao.rodapeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property discriminacao() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.discriminacaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'discriminacao' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.discriminacaoColumn) = value
            End Set
        End Property

        Public Function IsdiscriminacaoNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.discriminacaoColumn)
        End Function

        Public Sub SetdiscriminacaoNull()
            Me(Me.tableimpressao.discriminacaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property servico() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.servicoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'servico' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.servicoColumn) = value
            End Set
        End Property

        Public Function IsservicoNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.servicoColumn)
        End Function

        Public Sub SetservicoNull()
            Me(Me.tableimpressao.servicoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property valor() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.valorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.valorColumn) = value
            End Set
        End Property

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tableimpressao.valorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property local() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.localColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'local' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.localColumn) = value
            End Set
        End Property

        Public Function IslocalNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.localColumn)
        End Function

        Public Sub SetlocalNull()
            Me(Me.tableimpressao.localColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property pcnpj() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.pcnpjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pcnpj' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.pcnpjColumn) = value
            End Set
        End Property

        Public Function IspcnpjNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.pcnpjColumn)
        End Function

        Public Sub SetpcnpjNull()
            Me(Me.tableimpressao.pcnpjColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property prazao() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.prazaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'prazao' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.prazaoColumn) = value
            End Set
        End Property

        Public Function IsprazaoNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.prazaoColumn)
        End Function

        Public Sub SetprazaoNull()
            Me(Me.tableimpressao.prazaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property pendereco() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.penderecoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pendereco' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.penderecoColumn) = value
            End Set
        End Property

        Public Function IspenderecoNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.penderecoColumn)
        End Function

        Public Sub SetpenderecoNull()
            Me(Me.tableimpressao.penderecoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property pmunicipio() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.pmunicipioColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pmunicipio' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.pmunicipioColumn) = value
            End Set
        End Property

        Public Function IspmunicipioNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.pmunicipioColumn)
        End Function

        Public Sub SetpmunicipioNull()
            Me(Me.tableimpressao.pmunicipioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property puf() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.pufColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'puf' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.pufColumn) = value
            End Set
        End Property

        Public Function IspufNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.pufColumn)
        End Function

        Public Sub SetpufNull()
            Me(Me.tableimpressao.pufColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property pcep() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.pcepColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pcep' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.pcepColumn) = value
            End Set
        End Property

        Public Function IspcepNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.pcepColumn)
        End Function

        Public Sub SetpcepNull()
            Me(Me.tableimpressao.pcepColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tcnpj() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.tcnpjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tcnpj' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.tcnpjColumn) = value
            End Set
        End Property

        Public Function IstcnpjNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.tcnpjColumn)
        End Function

        Public Sub SettcnpjNull()
            Me(Me.tableimpressao.tcnpjColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property trazao() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.trazaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'trazao' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.trazaoColumn) = value
            End Set
        End Property

        Public Function IstrazaoNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.trazaoColumn)
        End Function

        Public Sub SettrazaoNull()
            Me(Me.tableimpressao.trazaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tendereco() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.tenderecoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tendereco' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.tenderecoColumn) = value
            End Set
        End Property

        Public Function IstenderecoNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.tenderecoColumn)
        End Function

        Public Sub SettenderecoNull()
            Me(Me.tableimpressao.tenderecoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tmunicipio() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.tmunicipioColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tmunicipio' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.tmunicipioColumn) = value
            End Set
        End Property

        Public Function IstmunicipioNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.tmunicipioColumn)
        End Function

        Public Sub SettmunicipioNull()
            Me(Me.tableimpressao.tmunicipioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tuf() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.tufColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tuf' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.tufColumn) = value
            End Set
        End Property

        Public Function IstufNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.tufColumn)
        End Function

        Public Sub SettufNull()
            Me(Me.tableimpressao.tufColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tcep() As String
            Get
                Try
                    Return CType(Me(Me.tableimpressao.tcepColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tcep' na tabela 'impressao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpressao.tcepColumn) = value
            End Set
        End Property

        Public Function IstcepNull() As Boolean
            Return Me.IsNull(Me.tableimpressao.tcepColumn)
        End Function

        Public Sub SettcepNull()
            Me(Me.tableimpressao.tcepColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class impressaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As impressaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As impressaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As impressaoRow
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

    Public Delegate Sub impressaoRowChangeEventHandler(ByVal sender As Object, ByVal e As impressaoRowChangeEvent)

    Partial Public Class mesesDataTable
        Inherits Global.System.Data.TypedTableBase(Of mesesRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "meses"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As mesesRow
            Get
                Return CType(Me.Rows(index), mesesRow)
            End Get
        End Property

        Public Event mesesRowChanged As mesesRowChangeEventHandler

        Public Event mesesRowDeleted As mesesRowChangeEventHandler

        Public Overloads Sub AddmesesRow(ByVal row As mesesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewmesesRow() As mesesRow
            Return CType(Me.NewRow, mesesRow)
        End Function

        Public Sub RemovemesesRow(ByVal row As mesesRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As mesesDataTable = CType(MyBase.Clone, mesesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mesesDataTable()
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

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New mesesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mesesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent mesesRowChanged(Me, New mesesRowChangeEvent(CType(e.Row, mesesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent mesesRowDeleted(Me, New mesesRowChangeEvent(CType(e.Row, mesesRow), e.Action))
        End Sub

    End Class

    Partial Public Class mesesRow
        Inherits Global.System.Data.DataRow

        Private tablemeses As mesesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemeses = CType(Me.Table, mesesDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablemeses.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'meses' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeses.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablemeses.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablemeses.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablemeses.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'meses' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeses.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablemeses.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablemeses.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class mesesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mesesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mesesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mesesRow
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

    Public Delegate Sub mesesRowChangeEventHandler(ByVal sender As Object, ByVal e As mesesRowChangeEvent)

    Partial Public Class nfe_codigoservicoDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_codigoservicoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "nfe_codigoservico"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_codigoservicoRow
            Get
                Return CType(Me.Rows(index), nfe_codigoservicoRow)
            End Get
        End Property

        Public Event nfe_codigoservicoRowChanged As nfe_codigoservicoRowChangeEventHandler

        Public Event nfe_codigoservicoRowDeleted As nfe_codigoservicoRowChangeEventHandler

        Public Overloads Sub Addnfe_codigoservicoRow(ByVal row As nfe_codigoservicoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newnfe_codigoservicoRow() As nfe_codigoservicoRow
            Return CType(Me.NewRow, nfe_codigoservicoRow)
        End Function

        Public Sub Removenfe_codigoservicoRow(ByVal row As nfe_codigoservicoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_codigoservicoDataTable = CType(MyBase.Clone, nfe_codigoservicoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_codigoservicoDataTable()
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

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New nfe_codigoservicoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(nfe_codigoservicoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent nfe_codigoservicoRowChanged(Me, New nfe_codigoservicoRowChangeEvent(CType(e.Row, nfe_codigoservicoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent nfe_codigoservicoRowDeleted(Me, New nfe_codigoservicoRowChangeEvent(CType(e.Row, nfe_codigoservicoRow), e.Action))
        End Sub

    End Class

    Partial Public Class nfe_codigoservicoRow
        Inherits Global.System.Data.DataRow

        Private tablenfe_codigoservico As nfe_codigoservicoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_codigoservico = CType(Me.Table, nfe_codigoservicoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_codigoservico.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'nfe_codigoservico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_codigoservico.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_codigoservico.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablenfe_codigoservico.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_codigoservico.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'nfe_codigoservico' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_codigoservico.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_codigoservico.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablenfe_codigoservico.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class nfe_codigoservicoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_codigoservicoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_codigoservicoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_codigoservicoRow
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

    Public Delegate Sub nfe_codigoservicoRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_codigoservicoRowChangeEvent)

    Partial Public Class nfe_prestadoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_prestadoresRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columnrazao As Global.System.Data.DataColumn
        Private columncnpj As Global.System.Data.DataColumn
        Private columncpf As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "nfe_prestadores"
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

        Public ReadOnly Property razaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrazao
            End Get
        End Property

        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_prestadoresRow
            Get
                Return CType(Me.Rows(index), nfe_prestadoresRow)
            End Get
        End Property

        Public Event nfe_prestadoresRowChanged As nfe_prestadoresRowChangeEventHandler

        Public Event nfe_prestadoresRowDeleted As nfe_prestadoresRowChangeEventHandler

        Public Overloads Sub Addnfe_prestadoresRow(ByVal row As nfe_prestadoresRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newnfe_prestadoresRow() As nfe_prestadoresRow
            Return CType(Me.NewRow, nfe_prestadoresRow)
        End Function

        Public Sub Removenfe_prestadoresRow(ByVal row As nfe_prestadoresRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_prestadoresDataTable = CType(MyBase.Clone, nfe_prestadoresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_prestadoresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnrazao = MyBase.Columns("razao")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncpf = MyBase.Columns("cpf")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnrazao = New Global.System.Data.DataColumn("razao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazao)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New nfe_prestadoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(nfe_prestadoresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent nfe_prestadoresRowChanged(Me, New nfe_prestadoresRowChangeEvent(CType(e.Row, nfe_prestadoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent nfe_prestadoresRowDeleted(Me, New nfe_prestadoresRowChangeEvent(CType(e.Row, nfe_prestadoresRow), e.Action))
        End Sub

    End Class

    Partial Public Class nfe_prestadoresRow
        Inherits Global.System.Data.DataRow

        Private tablenfe_prestadores As nfe_prestadoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_prestadores = CType(Me.Table, nfe_prestadoresDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_prestadores.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'nfe_prestadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tablenfe_prestadores.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property razao() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_prestadores.razaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'razao' na tabela 'nfe_prestadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.razaoColumn) = value
            End Set
        End Property

        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.razaoColumn)
        End Function

        Public Sub SetrazaoNull()
            Me(Me.tablenfe_prestadores.razaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cnpj() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_prestadores.cnpjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnpj' na tabela 'nfe_prestadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.cnpjColumn) = value
            End Set
        End Property

        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.cnpjColumn)
        End Function

        Public Sub SetcnpjNull()
            Me(Me.tablenfe_prestadores.cnpjColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cpf() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_prestadores.cpfColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'nfe_prestadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.cpfColumn) = value
            End Set
        End Property

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tablenfe_prestadores.cpfColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class nfe_prestadoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_prestadoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_prestadoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_prestadoresRow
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

    Public Delegate Sub nfe_prestadoresRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_prestadoresRowChangeEvent)

    Partial Public Class nfe_rpsDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_rpsRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columnnrps As Global.System.Data.DataColumn
        Private columnserie As Global.System.Data.DataColumn
        Private columndtemissao As Global.System.Data.DataColumn
        Private columnmesref As Global.System.Data.DataColumn
        Private columnanoref As Global.System.Data.DataColumn
        Private columncod_prestador As Global.System.Data.DataColumn
        Private columncod_tomador As Global.System.Data.DataColumn
        Private columncod_servico As Global.System.Data.DataColumn
        Private columnvalor As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "nfe_rps"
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

        Public ReadOnly Property nrpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnrps
            End Get
        End Property

        Public ReadOnly Property serieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserie
            End Get
        End Property

        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property

        Public ReadOnly Property mesrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesref
            End Get
        End Property

        Public ReadOnly Property anorefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanoref
            End Get
        End Property

        Public ReadOnly Property cod_prestadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_prestador
            End Get
        End Property

        Public ReadOnly Property cod_tomadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tomador
            End Get
        End Property

        Public ReadOnly Property cod_servicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_servico
            End Get
        End Property

        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_rpsRow
            Get
                Return CType(Me.Rows(index), nfe_rpsRow)
            End Get
        End Property

        Public Event nfe_rpsRowChanged As nfe_rpsRowChangeEventHandler

        Public Event nfe_rpsRowDeleted As nfe_rpsRowChangeEventHandler

        Public Overloads Sub Addnfe_rpsRow(ByVal row As nfe_rpsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newnfe_rpsRow() As nfe_rpsRow
            Return CType(Me.NewRow, nfe_rpsRow)
        End Function

        Public Sub Removenfe_rpsRow(ByVal row As nfe_rpsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_rpsDataTable = CType(MyBase.Clone, nfe_rpsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_rpsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnnrps = MyBase.Columns("nrps")
            Me.columnserie = MyBase.Columns("serie")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columnmesref = MyBase.Columns("mesref")
            Me.columnanoref = MyBase.Columns("anoref")
            Me.columncod_prestador = MyBase.Columns("cod_prestador")
            Me.columncod_tomador = MyBase.Columns("cod_tomador")
            Me.columncod_servico = MyBase.Columns("cod_servico")
            Me.columnvalor = MyBase.Columns("valor")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnnrps = New Global.System.Data.DataColumn("nrps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnrps)
            Me.columnserie = New Global.System.Data.DataColumn("serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columnmesref = New Global.System.Data.DataColumn("mesref", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesref)
            Me.columnanoref = New Global.System.Data.DataColumn("anoref", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanoref)
            Me.columncod_prestador = New Global.System.Data.DataColumn("cod_prestador", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_prestador)
            Me.columncod_tomador = New Global.System.Data.DataColumn("cod_tomador", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tomador)
            Me.columncod_servico = New Global.System.Data.DataColumn("cod_servico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_servico)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New nfe_rpsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(nfe_rpsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent nfe_rpsRowChanged(Me, New nfe_rpsRowChangeEvent(CType(e.Row, nfe_rpsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent nfe_rpsRowDeleted(Me, New nfe_rpsRowChangeEvent(CType(e.Row, nfe_rpsRow), e.Action))
        End Sub

    End Class

    Partial Public Class nfe_rpsRow
        Inherits Global.System.Data.DataRow

        Private tablenfe_rps As nfe_rpsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_rps = CType(Me.Table, nfe_rpsDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tablenfe_rps.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nrps() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.nrpsColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nrps' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.nrpsColumn) = value
            End Set
        End Property

        Public Function IsnrpsNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.nrpsColumn)
        End Function

        Public Sub SetnrpsNull()
            Me(Me.tablenfe_rps.nrpsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property serie() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.serieColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'serie' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.serieColumn) = value
            End Set
        End Property

        Public Function IsserieNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.serieColumn)
        End Function

        Public Sub SetserieNull()
            Me(Me.tablenfe_rps.serieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtemissao() As Date
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.dtemissaoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.dtemissaoColumn) = value
            End Set
        End Property

        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.dtemissaoColumn)
        End Function

        Public Sub SetdtemissaoNull()
            Me(Me.tablenfe_rps.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property mesref() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.mesrefColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'mesref' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.mesrefColumn) = value
            End Set
        End Property

        Public Function IsmesrefNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.mesrefColumn)
        End Function

        Public Sub SetmesrefNull()
            Me(Me.tablenfe_rps.mesrefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property anoref() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.anorefColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'anoref' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.anorefColumn) = value
            End Set
        End Property

        Public Function IsanorefNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.anorefColumn)
        End Function

        Public Sub SetanorefNull()
            Me(Me.tablenfe_rps.anorefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_prestador() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.cod_prestadorColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_prestador' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.cod_prestadorColumn) = value
            End Set
        End Property

        Public Function Iscod_prestadorNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.cod_prestadorColumn)
        End Function

        Public Sub Setcod_prestadorNull()
            Me(Me.tablenfe_rps.cod_prestadorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_tomador() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.cod_tomadorColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tomador' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.cod_tomadorColumn) = value
            End Set
        End Property

        Public Function Iscod_tomadorNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.cod_tomadorColumn)
        End Function

        Public Sub Setcod_tomadorNull()
            Me(Me.tablenfe_rps.cod_tomadorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_servico() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.cod_servicoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_servico' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.cod_servicoColumn) = value
            End Set
        End Property

        Public Function Iscod_servicoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.cod_servicoColumn)
        End Function

        Public Sub Setcod_servicoNull()
            Me(Me.tablenfe_rps.cod_servicoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property valor() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablenfe_rps.valorColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'nfe_rps' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.valorColumn) = value
            End Set
        End Property

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tablenfe_rps.valorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class nfe_rpsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_rpsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_rpsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_rpsRow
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

    Public Delegate Sub nfe_rpsRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_rpsRowChangeEvent)

    Partial Public Class nfe_tomadoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of nfe_tomadoresRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columnrazao As Global.System.Data.DataColumn
        Private columncnpj As Global.System.Data.DataColumn
        Private columncpf As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "nfe_tomadores"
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

        Public ReadOnly Property razaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrazao
            End Get
        End Property

        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property

        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As nfe_tomadoresRow
            Get
                Return CType(Me.Rows(index), nfe_tomadoresRow)
            End Get
        End Property

        Public Event nfe_tomadoresRowChanged As nfe_tomadoresRowChangeEventHandler

        Public Event nfe_tomadoresRowDeleted As nfe_tomadoresRowChangeEventHandler

        Public Overloads Sub Addnfe_tomadoresRow(ByVal row As nfe_tomadoresRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newnfe_tomadoresRow() As nfe_tomadoresRow
            Return CType(Me.NewRow, nfe_tomadoresRow)
        End Function

        Public Sub Removenfe_tomadoresRow(ByVal row As nfe_tomadoresRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As nfe_tomadoresDataTable = CType(MyBase.Clone, nfe_tomadoresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New nfe_tomadoresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columnrazao = MyBase.Columns("razao")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncpf = MyBase.Columns("cpf")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columnrazao = New Global.System.Data.DataColumn("razao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazao)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New nfe_tomadoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(nfe_tomadoresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent nfe_tomadoresRowChanged(Me, New nfe_tomadoresRowChangeEvent(CType(e.Row, nfe_tomadoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent nfe_tomadoresRowDeleted(Me, New nfe_tomadoresRowChangeEvent(CType(e.Row, nfe_tomadoresRow), e.Action))
        End Sub

    End Class

    Partial Public Class nfe_tomadoresRow
        Inherits Global.System.Data.DataRow

        Private tablenfe_tomadores As nfe_tomadoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_tomadores = CType(Me.Table, nfe_tomadoresDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tablenfe_tomadores.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'nfe_tomadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tablenfe_tomadores.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property razao() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_tomadores.razaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'razao' na tabela 'nfe_tomadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.razaoColumn) = value
            End Set
        End Property

        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.razaoColumn)
        End Function

        Public Sub SetrazaoNull()
            Me(Me.tablenfe_tomadores.razaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cnpj() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_tomadores.cnpjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnpj' na tabela 'nfe_tomadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.cnpjColumn) = value
            End Set
        End Property

        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.cnpjColumn)
        End Function

        Public Sub SetcnpjNull()
            Me(Me.tablenfe_tomadores.cnpjColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cpf() As String
            Get
                Try
                    Return CType(Me(Me.tablenfe_tomadores.cpfColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'nfe_tomadores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.cpfColumn) = value
            End Set
        End Property

        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.cpfColumn)
        End Function

        Public Sub SetcpfNull()
            Me(Me.tablenfe_tomadores.cpfColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class nfe_tomadoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_tomadoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_tomadoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_tomadoresRow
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

    Public Delegate Sub nfe_tomadoresRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_tomadoresRowChangeEvent)

End Class
