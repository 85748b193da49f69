Option Strict Off
Option Explicit On

Partial Public Class dsConfiguraComissao
    Inherits Global.System.Data.DataSet

    Private tablecom_calculocabec As com_calculocabecDataTable

    Private tablecom_calculoitem As com_calculoitemDataTable

    Private tablecom_calculotipo As com_calculotipoDataTable

    Private tablecom_calculotipofluxo As com_calculotipofluxoDataTable

    Private tablegrade As gradeDataTable

    Private tablegrade_comissao As grade_comissaoDataTable

    Private tableparcelasdif As parcelasdifDataTable

    Private tableqtd_parcelas As qtd_parcelasDataTable

    Private tableseguradora_ramo As seguradora_ramoDataTable

    Private tablesim_nao As sim_naoDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_calculocabec() As com_calculocabecDataTable
        Get
            Return Me.tablecom_calculocabec
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_calculoitem() As com_calculoitemDataTable
        Get
            Return Me.tablecom_calculoitem
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_calculotipo() As com_calculotipoDataTable
        Get
            Return Me.tablecom_calculotipo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_calculotipofluxo() As com_calculotipofluxoDataTable
        Get
            Return Me.tablecom_calculotipofluxo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grade() As gradeDataTable
        Get
            Return Me.tablegrade
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grade_comissao() As grade_comissaoDataTable
        Get
            Return Me.tablegrade_comissao
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parcelasdif() As parcelasdifDataTable
        Get
            Return Me.tableparcelasdif
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qtd_parcelas() As qtd_parcelasDataTable
        Get
            Return Me.tableqtd_parcelas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seguradora_ramo() As seguradora_ramoDataTable
        Get
            Return Me.tableseguradora_ramo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sim_nao() As sim_naoDataTable
        Get
            Return Me.tablesim_nao
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsConfiguraComissao = CType(MyBase.Clone, dsConfiguraComissao)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablecom_calculocabec = CType(MyBase.Tables("com_calculocabec"), com_calculocabecDataTable)
        If (Not (Me.tablecom_calculocabec) Is Nothing) Then
            Me.tablecom_calculocabec.InitVars
        End If
        Me.tablecom_calculoitem = CType(MyBase.Tables("com_calculoitem"), com_calculoitemDataTable)
        If (Not (Me.tablecom_calculoitem) Is Nothing) Then
            Me.tablecom_calculoitem.InitVars
        End If
        Me.tablecom_calculotipo = CType(MyBase.Tables("com_calculotipo"), com_calculotipoDataTable)
        If (Not (Me.tablecom_calculotipo) Is Nothing) Then
            Me.tablecom_calculotipo.InitVars
        End If
        Me.tablecom_calculotipofluxo = CType(MyBase.Tables("com_calculotipofluxo"), com_calculotipofluxoDataTable)
        If (Not (Me.tablecom_calculotipofluxo) Is Nothing) Then
            Me.tablecom_calculotipofluxo.InitVars
        End If
        Me.tablegrade = CType(MyBase.Tables("grade"), gradeDataTable)
        If (Not (Me.tablegrade) Is Nothing) Then
            Me.tablegrade.InitVars
        End If
        Me.tablegrade_comissao = CType(MyBase.Tables("grade_comissao"), grade_comissaoDataTable)
        If (Not (Me.tablegrade_comissao) Is Nothing) Then
            Me.tablegrade_comissao.InitVars
        End If
        Me.tableparcelasdif = CType(MyBase.Tables("parcelasdif"), parcelasdifDataTable)
        If (Not (Me.tableparcelasdif) Is Nothing) Then
            Me.tableparcelasdif.InitVars
        End If
        Me.tableqtd_parcelas = CType(MyBase.Tables("qtd_parcelas"), qtd_parcelasDataTable)
        If (Not (Me.tableqtd_parcelas) Is Nothing) Then
            Me.tableqtd_parcelas.InitVars
        End If
        Me.tableseguradora_ramo = CType(MyBase.Tables("seguradora_ramo"), seguradora_ramoDataTable)
        If (Not (Me.tableseguradora_ramo) Is Nothing) Then
            Me.tableseguradora_ramo.InitVars
        End If
        Me.tablesim_nao = CType(MyBase.Tables("sim_nao"), sim_naoDataTable)
        If (Not (Me.tablesim_nao) Is Nothing) Then
            Me.tablesim_nao.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsConfiguraComissao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsConfiguraComissao.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecom_calculocabec = New com_calculocabecDataTable()
        MyBase.Tables.Add(Me.tablecom_calculocabec)
        Me.tablecom_calculoitem = New com_calculoitemDataTable()
        MyBase.Tables.Add(Me.tablecom_calculoitem)
        Me.tablecom_calculotipo = New com_calculotipoDataTable()
        MyBase.Tables.Add(Me.tablecom_calculotipo)
        Me.tablecom_calculotipofluxo = New com_calculotipofluxoDataTable()
        MyBase.Tables.Add(Me.tablecom_calculotipofluxo)
        Me.tablegrade = New gradeDataTable()
        MyBase.Tables.Add(Me.tablegrade)
        Me.tablegrade_comissao = New grade_comissaoDataTable()
        MyBase.Tables.Add(Me.tablegrade_comissao)
        Me.tableparcelasdif = New parcelasdifDataTable()
        MyBase.Tables.Add(Me.tableparcelasdif)
        Me.tableqtd_parcelas = New qtd_parcelasDataTable()
        MyBase.Tables.Add(Me.tableqtd_parcelas)
        Me.tableseguradora_ramo = New seguradora_ramoDataTable()
        MyBase.Tables.Add(Me.tableseguradora_ramo)
        Me.tablesim_nao = New sim_naoDataTable()
        MyBase.Tables.Add(Me.tablesim_nao)
    End Sub

    Partial Public Class com_calculocabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of com_calculocabecRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columncod_seguradora As Global.System.Data.DataColumn
        Private columncod_ramo As Global.System.Data.DataColumn
        Private columncod_produto As Global.System.Data.DataColumn
        Private columncod_tipo As Global.System.Data.DataColumn
        Private columncomissaobase As Global.System.Data.DataColumn
        Private columnconfigurado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "com_calculocabec"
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

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        Public ReadOnly Property cod_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produto
            End Get
        End Property

        Public ReadOnly Property cod_tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipo
            End Get
        End Property

        Public ReadOnly Property comissaobaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissaobase
            End Get
        End Property

        Public ReadOnly Property configuradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconfigurado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As com_calculocabecRow
            Get
                Return CType(Me.Rows(index), com_calculocabecRow)
            End Get
        End Property

        Public Event com_calculocabecRowChanged As com_calculocabecRowChangeEventHandler

        Public Event com_calculocabecRowDeleted As com_calculocabecRowChangeEventHandler

        Public Overloads Sub Addcom_calculocabecRow(ByVal row As com_calculocabecRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcom_calculocabecRow() As com_calculocabecRow
            Return CType(Me.NewRow, com_calculocabecRow)
        End Function

        Public Sub Removecom_calculocabecRow(ByVal row As com_calculocabecRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As com_calculocabecDataTable = CType(MyBase.Clone, com_calculocabecDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New com_calculocabecDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columncod_produto = MyBase.Columns("cod_produto")
            Me.columncod_tipo = MyBase.Columns("cod_tipo")
            Me.columncomissaobase = MyBase.Columns("comissaobase")
            Me.columnconfigurado = MyBase.Columns("configurado")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
            Me.columncod_produto = New Global.System.Data.DataColumn("cod_produto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produto)
            Me.columncod_tipo = New Global.System.Data.DataColumn("cod_tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tipo)
            Me.columncomissaobase = New Global.System.Data.DataColumn("comissaobase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissaobase)
            Me.columnconfigurado = New Global.System.Data.DataColumn("configurado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconfigurado)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New com_calculocabecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(com_calculocabecRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent com_calculocabecRowChanged(Me, New com_calculocabecRowChangeEvent(CType(e.Row, com_calculocabecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent com_calculocabecRowDeleted(Me, New com_calculocabecRowChangeEvent(CType(e.Row, com_calculocabecRow), e.Action))
        End Sub

    End Class

    Partial Public Class com_calculocabecRow
        Inherits Global.System.Data.DataRow

        Private tablecom_calculocabec As com_calculocabecDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_calculocabec = CType(Me.Table, com_calculocabecDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculocabec.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'com_calculocabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculocabec.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculocabec.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecom_calculocabec.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_seguradora() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculocabec.cod_seguradoraColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'com_calculocabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculocabec.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculocabec.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tablecom_calculocabec.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_ramo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculocabec.cod_ramoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'com_calculocabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculocabec.cod_ramoColumn) = value
            End Set
        End Property

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculocabec.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tablecom_calculocabec.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_produto() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculocabec.cod_produtoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produto' na tabela 'com_calculocabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculocabec.cod_produtoColumn) = value
            End Set
        End Property

        Public Function Iscod_produtoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculocabec.cod_produtoColumn)
        End Function

        Public Sub Setcod_produtoNull()
            Me(Me.tablecom_calculocabec.cod_produtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_tipo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculocabec.cod_tipoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipo' na tabela 'com_calculocabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculocabec.cod_tipoColumn) = value
            End Set
        End Property

        Public Function Iscod_tipoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculocabec.cod_tipoColumn)
        End Function

        Public Sub Setcod_tipoNull()
            Me(Me.tablecom_calculocabec.cod_tipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property comissaobase() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecom_calculocabec.comissaobaseColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'comissaobase' na tabela 'com_calculocabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculocabec.comissaobaseColumn) = value
            End Set
        End Property

        Public Function IscomissaobaseNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculocabec.comissaobaseColumn)
        End Function

        Public Sub SetcomissaobaseNull()
            Me(Me.tablecom_calculocabec.comissaobaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property configurado() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablecom_calculocabec.configuradoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'configurado' na tabela 'com_calculocabec' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculocabec.configuradoColumn) = value
            End Set
        End Property

        Public Function IsconfiguradoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculocabec.configuradoColumn)
        End Function

        Public Sub SetconfiguradoNull()
            Me(Me.tablecom_calculocabec.configuradoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class com_calculocabecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As com_calculocabecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As com_calculocabecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As com_calculocabecRow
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

    Public Delegate Sub com_calculocabecRowChangeEventHandler(ByVal sender As Object, ByVal e As com_calculocabecRowChangeEvent)

    Partial Public Class com_calculoitemDataTable
        Inherits Global.System.Data.TypedTableBase(Of com_calculoitemRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columncod_cabec As Global.System.Data.DataColumn
        Private columnparcela As Global.System.Data.DataColumn
        Private columnpercentual As Global.System.Data.DataColumn
        Private columnparcelaliquida As Global.System.Data.DataColumn
        Private columnqtdpcliente As Global.System.Data.DataColumn
        Private columnqtdpcomissao As Global.System.Data.DataColumn
        Private columntipofluxo As Global.System.Data.DataColumn
        Private columndivisaosimples As Global.System.Data.DataColumn
        Private columnpagaadicional As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "com_calculoitem"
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

        Public ReadOnly Property cod_cabecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cabec
            End Get
        End Property

        Public ReadOnly Property parcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcela
            End Get
        End Property

        Public ReadOnly Property percentualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercentual
            End Get
        End Property

        Public ReadOnly Property parcelaliquidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelaliquida
            End Get
        End Property

        Public ReadOnly Property qtdpclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdpcliente
            End Get
        End Property

        Public ReadOnly Property qtdpcomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdpcomissao
            End Get
        End Property

        Public ReadOnly Property tipofluxoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipofluxo
            End Get
        End Property

        Public ReadOnly Property divisaosimplesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndivisaosimples
            End Get
        End Property

        Public ReadOnly Property pagaadicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagaadicional
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As com_calculoitemRow
            Get
                Return CType(Me.Rows(index), com_calculoitemRow)
            End Get
        End Property

        Public Event com_calculoitemRowChanged As com_calculoitemRowChangeEventHandler

        Public Event com_calculoitemRowDeleted As com_calculoitemRowChangeEventHandler

        Public Overloads Sub Addcom_calculoitemRow(ByVal row As com_calculoitemRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcom_calculoitemRow() As com_calculoitemRow
            Return CType(Me.NewRow, com_calculoitemRow)
        End Function

        Public Sub Removecom_calculoitemRow(ByVal row As com_calculoitemRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As com_calculoitemDataTable = CType(MyBase.Clone, com_calculoitemDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New com_calculoitemDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_cabec = MyBase.Columns("cod_cabec")
            Me.columnparcela = MyBase.Columns("parcela")
            Me.columnpercentual = MyBase.Columns("percentual")
            Me.columnparcelaliquida = MyBase.Columns("parcelaliquida")
            Me.columnqtdpcliente = MyBase.Columns("qtdpcliente")
            Me.columnqtdpcomissao = MyBase.Columns("qtdpcomissao")
            Me.columntipofluxo = MyBase.Columns("tipofluxo")
            Me.columndivisaosimples = MyBase.Columns("divisaosimples")
            Me.columnpagaadicional = MyBase.Columns("pagaadicional")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_cabec = New Global.System.Data.DataColumn("cod_cabec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cabec)
            Me.columnparcela = New Global.System.Data.DataColumn("parcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcela)
            Me.columnpercentual = New Global.System.Data.DataColumn("percentual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercentual)
            Me.columnparcelaliquida = New Global.System.Data.DataColumn("parcelaliquida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcelaliquida)
            Me.columnqtdpcliente = New Global.System.Data.DataColumn("qtdpcliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdpcliente)
            Me.columnqtdpcomissao = New Global.System.Data.DataColumn("qtdpcomissao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdpcomissao)
            Me.columntipofluxo = New Global.System.Data.DataColumn("tipofluxo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipofluxo)
            Me.columndivisaosimples = New Global.System.Data.DataColumn("divisaosimples", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndivisaosimples)
            Me.columnpagaadicional = New Global.System.Data.DataColumn("pagaadicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagaadicional)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New com_calculoitemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(com_calculoitemRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent com_calculoitemRowChanged(Me, New com_calculoitemRowChangeEvent(CType(e.Row, com_calculoitemRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent com_calculoitemRowDeleted(Me, New com_calculoitemRowChangeEvent(CType(e.Row, com_calculoitemRow), e.Action))
        End Sub

    End Class

    Partial Public Class com_calculoitemRow
        Inherits Global.System.Data.DataRow

        Private tablecom_calculoitem As com_calculoitemDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_calculoitem = CType(Me.Table, com_calculoitemDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecom_calculoitem.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_cabec() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.cod_cabecColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cabec' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.cod_cabecColumn) = value
            End Set
        End Property

        Public Function Iscod_cabecNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.cod_cabecColumn)
        End Function

        Public Sub Setcod_cabecNull()
            Me(Me.tablecom_calculoitem.cod_cabecColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property parcela() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.parcelaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'parcela' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.parcelaColumn) = value
            End Set
        End Property

        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.parcelaColumn)
        End Function

        Public Sub SetparcelaNull()
            Me(Me.tablecom_calculoitem.parcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property percentual() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.percentualColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'percentual' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.percentualColumn) = value
            End Set
        End Property

        Public Function IspercentualNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.percentualColumn)
        End Function

        Public Sub SetpercentualNull()
            Me(Me.tablecom_calculoitem.percentualColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property parcelaliquida() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.parcelaliquidaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'parcelaliquida' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.parcelaliquidaColumn) = value
            End Set
        End Property

        Public Function IsparcelaliquidaNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.parcelaliquidaColumn)
        End Function

        Public Sub SetparcelaliquidaNull()
            Me(Me.tablecom_calculoitem.parcelaliquidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property qtdpcliente() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.qtdpclienteColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdpcliente' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.qtdpclienteColumn) = value
            End Set
        End Property

        Public Function IsqtdpclienteNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.qtdpclienteColumn)
        End Function

        Public Sub SetqtdpclienteNull()
            Me(Me.tablecom_calculoitem.qtdpclienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property qtdpcomissao() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.qtdpcomissaoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdpcomissao' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.qtdpcomissaoColumn) = value
            End Set
        End Property

        Public Function IsqtdpcomissaoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.qtdpcomissaoColumn)
        End Function

        Public Sub SetqtdpcomissaoNull()
            Me(Me.tablecom_calculoitem.qtdpcomissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tipofluxo() As String
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.tipofluxoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipofluxo' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.tipofluxoColumn) = value
            End Set
        End Property

        Public Function IstipofluxoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.tipofluxoColumn)
        End Function

        Public Sub SettipofluxoNull()
            Me(Me.tablecom_calculoitem.tipofluxoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property divisaosimples() As String
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.divisaosimplesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'divisaosimples' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.divisaosimplesColumn) = value
            End Set
        End Property

        Public Function IsdivisaosimplesNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.divisaosimplesColumn)
        End Function

        Public Sub SetdivisaosimplesNull()
            Me(Me.tablecom_calculoitem.divisaosimplesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property pagaadicional() As String
            Get
                Try
                    Return CType(Me(Me.tablecom_calculoitem.pagaadicionalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pagaadicional' na tabela 'com_calculoitem' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculoitem.pagaadicionalColumn) = value
            End Set
        End Property

        Public Function IspagaadicionalNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculoitem.pagaadicionalColumn)
        End Function

        Public Sub SetpagaadicionalNull()
            Me(Me.tablecom_calculoitem.pagaadicionalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class com_calculoitemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As com_calculoitemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As com_calculoitemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As com_calculoitemRow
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

    Public Delegate Sub com_calculoitemRowChangeEventHandler(ByVal sender As Object, ByVal e As com_calculoitemRowChangeEvent)

    Partial Public Class com_calculotipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of com_calculotipoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "com_calculotipo"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As com_calculotipoRow
            Get
                Return CType(Me.Rows(index), com_calculotipoRow)
            End Get
        End Property

        Public Event com_calculotipoRowChanged As com_calculotipoRowChangeEventHandler

        Public Event com_calculotipoRowDeleted As com_calculotipoRowChangeEventHandler

        Public Overloads Sub Addcom_calculotipoRow(ByVal row As com_calculotipoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcom_calculotipoRow() As com_calculotipoRow
            Return CType(Me.NewRow, com_calculotipoRow)
        End Function

        Public Sub Removecom_calculotipoRow(ByVal row As com_calculotipoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As com_calculotipoDataTable = CType(MyBase.Clone, com_calculotipoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New com_calculotipoDataTable()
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
            Return New com_calculotipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(com_calculotipoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent com_calculotipoRowChanged(Me, New com_calculotipoRowChangeEvent(CType(e.Row, com_calculotipoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent com_calculotipoRowDeleted(Me, New com_calculotipoRowChangeEvent(CType(e.Row, com_calculotipoRow), e.Action))
        End Sub

    End Class

    Partial Public Class com_calculotipoRow
        Inherits Global.System.Data.DataRow

        Private tablecom_calculotipo As com_calculotipoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_calculotipo = CType(Me.Table, com_calculotipoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecom_calculotipo.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'com_calculotipo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculotipo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculotipo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecom_calculotipo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecom_calculotipo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'com_calculotipo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculotipo.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculotipo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecom_calculotipo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class com_calculotipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As com_calculotipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As com_calculotipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As com_calculotipoRow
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

    Public Delegate Sub com_calculotipoRowChangeEventHandler(ByVal sender As Object, ByVal e As com_calculotipoRowChangeEvent)

    Partial Public Class com_calculotipofluxoDataTable
        Inherits Global.System.Data.TypedTableBase(Of com_calculotipofluxoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "com_calculotipofluxo"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As com_calculotipofluxoRow
            Get
                Return CType(Me.Rows(index), com_calculotipofluxoRow)
            End Get
        End Property

        Public Event com_calculotipofluxoRowChanged As com_calculotipofluxoRowChangeEventHandler

        Public Event com_calculotipofluxoRowDeleted As com_calculotipofluxoRowChangeEventHandler

        Public Overloads Sub Addcom_calculotipofluxoRow(ByVal row As com_calculotipofluxoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcom_calculotipofluxoRow() As com_calculotipofluxoRow
            Return CType(Me.NewRow, com_calculotipofluxoRow)
        End Function

        Public Sub Removecom_calculotipofluxoRow(ByVal row As com_calculotipofluxoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As com_calculotipofluxoDataTable = CType(MyBase.Clone, com_calculotipofluxoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New com_calculotipofluxoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New com_calculotipofluxoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(com_calculotipofluxoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent com_calculotipofluxoRowChanged(Me, New com_calculotipofluxoRowChangeEvent(CType(e.Row, com_calculotipofluxoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent com_calculotipofluxoRowDeleted(Me, New com_calculotipofluxoRowChangeEvent(CType(e.Row, com_calculotipofluxoRow), e.Action))
        End Sub

    End Class

    Partial Public Class com_calculotipofluxoRow
        Inherits Global.System.Data.DataRow

        Private tablecom_calculotipofluxo As com_calculotipofluxoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_calculotipofluxo = CType(Me.Table, com_calculotipofluxoDataTable)
        End Sub

        Public Property codigo() As String
            Get
                Try
                    Return CType(Me(Me.tablecom_calculotipofluxo.codigoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'com_calculotipofluxo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculotipofluxo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculotipofluxo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecom_calculotipofluxo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecom_calculotipofluxo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'com_calculotipofluxo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_calculotipofluxo.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecom_calculotipofluxo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecom_calculotipofluxo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class com_calculotipofluxoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As com_calculotipofluxoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As com_calculotipofluxoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As com_calculotipofluxoRow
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

    Public Delegate Sub com_calculotipofluxoRowChangeEventHandler(ByVal sender As Object, ByVal e As com_calculotipofluxoRowChangeEvent)

    Partial Public Class gradeDataTable
        Inherits Global.System.Data.TypedTableBase(Of gradeRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn
        Private columncod_seguradora As Global.System.Data.DataColumn
        Private columncod_ramo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "grade"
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

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As gradeRow
            Get
                Return CType(Me.Rows(index), gradeRow)
            End Get
        End Property

        Public Event gradeRowChanged As gradeRowChangeEventHandler

        Public Event gradeRowDeleted As gradeRowChangeEventHandler

        Public Overloads Sub AddgradeRow(ByVal row As gradeRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewgradeRow() As gradeRow
            Return CType(Me.NewRow, gradeRow)
        End Function

        Public Sub RemovegradeRow(ByVal row As gradeRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gradeDataTable = CType(MyBase.Clone, gradeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gradeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gradeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gradeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent gradeRowChanged(Me, New gradeRowChangeEvent(CType(e.Row, gradeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent gradeRowDeleted(Me, New gradeRowChangeEvent(CType(e.Row, gradeRow), e.Action))
        End Sub

    End Class

    Partial Public Class gradeRow
        Inherits Global.System.Data.DataRow

        Private tablegrade As gradeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegrade = CType(Me.Table, gradeDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablegrade.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'grade' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrade.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablegrade.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablegrade.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablegrade.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'grade' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrade.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablegrade.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablegrade.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_seguradora() As Integer
            Get
                Try
                    Return CType(Me(Me.tablegrade.cod_seguradoraColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'grade' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrade.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tablegrade.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tablegrade.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_ramo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablegrade.cod_ramoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'grade' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrade.cod_ramoColumn) = value
            End Set
        End Property

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tablegrade.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tablegrade.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class gradeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As gradeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As gradeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As gradeRow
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

    Public Delegate Sub gradeRowChangeEventHandler(ByVal sender As Object, ByVal e As gradeRowChangeEvent)

    Partial Public Class grade_comissaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of grade_comissaoRow)

        Private columnnparcela As Global.System.Data.DataColumn
        Private columncomissao As Global.System.Data.DataColumn
        Private columnvalorcomissao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "grade_comissao"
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

        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property

        Public ReadOnly Property comissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissao
            End Get
        End Property

        Public ReadOnly Property valorcomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorcomissao
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As grade_comissaoRow
            Get
                Return CType(Me.Rows(index), grade_comissaoRow)
            End Get
        End Property

        Public Event grade_comissaoRowChanged As grade_comissaoRowChangeEventHandler

        Public Event grade_comissaoRowDeleted As grade_comissaoRowChangeEventHandler

        Public Overloads Sub Addgrade_comissaoRow(ByVal row As grade_comissaoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newgrade_comissaoRow() As grade_comissaoRow
            Return CType(Me.NewRow, grade_comissaoRow)
        End Function

        Public Sub Removegrade_comissaoRow(ByVal row As grade_comissaoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As grade_comissaoDataTable = CType(MyBase.Clone, grade_comissaoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New grade_comissaoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columncomissao = MyBase.Columns("comissao")
            Me.columnvalorcomissao = MyBase.Columns("valorcomissao")
        End Sub

        Private Sub InitClass()
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columncomissao = New Global.System.Data.DataColumn("comissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissao)
            Me.columnvalorcomissao = New Global.System.Data.DataColumn("valorcomissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorcomissao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New grade_comissaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(grade_comissaoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent grade_comissaoRowChanged(Me, New grade_comissaoRowChangeEvent(CType(e.Row, grade_comissaoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent grade_comissaoRowDeleted(Me, New grade_comissaoRowChangeEvent(CType(e.Row, grade_comissaoRow), e.Action))
        End Sub

    End Class

    Partial Public Class grade_comissaoRow
        Inherits Global.System.Data.DataRow

        Private tablegrade_comissao As grade_comissaoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegrade_comissao = CType(Me.Table, grade_comissaoDataTable)
        End Sub

        Public Property nparcela() As Integer
            Get
                Try
                    Return CType(Me(Me.tablegrade_comissao.nparcelaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nparcela' na tabela 'grade_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrade_comissao.nparcelaColumn) = value
            End Set
        End Property

        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tablegrade_comissao.nparcelaColumn)
        End Function

        Public Sub SetnparcelaNull()
            Me(Me.tablegrade_comissao.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property comissao() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablegrade_comissao.comissaoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'comissao' na tabela 'grade_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrade_comissao.comissaoColumn) = value
            End Set
        End Property

        Public Function IscomissaoNull() As Boolean
            Return Me.IsNull(Me.tablegrade_comissao.comissaoColumn)
        End Function

        Public Sub SetcomissaoNull()
            Me(Me.tablegrade_comissao.comissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property valorcomissao() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablegrade_comissao.valorcomissaoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorcomissao' na tabela 'grade_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrade_comissao.valorcomissaoColumn) = value
            End Set
        End Property

        Public Function IsvalorcomissaoNull() As Boolean
            Return Me.IsNull(Me.tablegrade_comissao.valorcomissaoColumn)
        End Function

        Public Sub SetvalorcomissaoNull()
            Me(Me.tablegrade_comissao.valorcomissaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class grade_comissaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As grade_comissaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As grade_comissaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As grade_comissaoRow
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

    Public Delegate Sub grade_comissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As grade_comissaoRowChangeEvent)

    Partial Public Class parcelasdifDataTable
        Inherits Global.System.Data.TypedTableBase(Of parcelasdifRow)

        Private columnparcela As Global.System.Data.DataColumn
        Private columnpercentual As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "parcelasdif"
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

        Public ReadOnly Property parcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcela
            End Get
        End Property

        Public ReadOnly Property percentualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercentual
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As parcelasdifRow
            Get
                Return CType(Me.Rows(index), parcelasdifRow)
            End Get
        End Property

        Public Event parcelasdifRowChanged As parcelasdifRowChangeEventHandler

        Public Event parcelasdifRowDeleted As parcelasdifRowChangeEventHandler

        Public Overloads Sub AddparcelasdifRow(ByVal row As parcelasdifRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewparcelasdifRow() As parcelasdifRow
            Return CType(Me.NewRow, parcelasdifRow)
        End Function

        Public Sub RemoveparcelasdifRow(ByVal row As parcelasdifRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As parcelasdifDataTable = CType(MyBase.Clone, parcelasdifDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parcelasdifDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnparcela = MyBase.Columns("parcela")
            Me.columnpercentual = MyBase.Columns("percentual")
        End Sub

        Private Sub InitClass()
            Me.columnparcela = New Global.System.Data.DataColumn("parcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcela)
            Me.columnpercentual = New Global.System.Data.DataColumn("percentual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercentual)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New parcelasdifRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(parcelasdifRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent parcelasdifRowChanged(Me, New parcelasdifRowChangeEvent(CType(e.Row, parcelasdifRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent parcelasdifRowDeleted(Me, New parcelasdifRowChangeEvent(CType(e.Row, parcelasdifRow), e.Action))
        End Sub

    End Class

    Partial Public Class parcelasdifRow
        Inherits Global.System.Data.DataRow

        Private tableparcelasdif As parcelasdifDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparcelasdif = CType(Me.Table, parcelasdifDataTable)
        End Sub

        Public Property parcela() As Integer
            Get
                Try
                    Return CType(Me(Me.tableparcelasdif.parcelaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'parcela' na tabela 'parcelasdif' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelasdif.parcelaColumn) = value
            End Set
        End Property

        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tableparcelasdif.parcelaColumn)
        End Function

        Public Sub SetparcelaNull()
            Me(Me.tableparcelasdif.parcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property percentual() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableparcelasdif.percentualColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'percentual' na tabela 'parcelasdif' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelasdif.percentualColumn) = value
            End Set
        End Property

        Public Function IspercentualNull() As Boolean
            Return Me.IsNull(Me.tableparcelasdif.percentualColumn)
        End Function

        Public Sub SetpercentualNull()
            Me(Me.tableparcelasdif.percentualColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class parcelasdifRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As parcelasdifRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As parcelasdifRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As parcelasdifRow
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

    Public Delegate Sub parcelasdifRowChangeEventHandler(ByVal sender As Object, ByVal e As parcelasdifRowChangeEvent)

    Partial Public Class qtd_parcelasDataTable
        Inherits Global.System.Data.TypedTableBase(Of qtd_parcelasRow)

        Private columnqtd As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "qtd_parcelas"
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

        Public ReadOnly Property qtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As qtd_parcelasRow
            Get
                Return CType(Me.Rows(index), qtd_parcelasRow)
            End Get
        End Property

        Public Event qtd_parcelasRowChanged As qtd_parcelasRowChangeEventHandler

        Public Event qtd_parcelasRowDeleted As qtd_parcelasRowChangeEventHandler

        Public Overloads Sub Addqtd_parcelasRow(ByVal row As qtd_parcelasRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newqtd_parcelasRow() As qtd_parcelasRow
            Return CType(Me.NewRow, qtd_parcelasRow)
        End Function

        Public Sub Removeqtd_parcelasRow(ByVal row As qtd_parcelasRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qtd_parcelasDataTable = CType(MyBase.Clone, qtd_parcelasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qtd_parcelasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnqtd = MyBase.Columns("qtd")
        End Sub

        Private Sub InitClass()
            Me.columnqtd = New Global.System.Data.DataColumn("qtd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qtd_parcelasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qtd_parcelasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qtd_parcelasRowChanged(Me, New qtd_parcelasRowChangeEvent(CType(e.Row, qtd_parcelasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qtd_parcelasRowDeleted(Me, New qtd_parcelasRowChangeEvent(CType(e.Row, qtd_parcelasRow), e.Action))
        End Sub

    End Class

    Partial Public Class qtd_parcelasRow
        Inherits Global.System.Data.DataRow

        Private tableqtd_parcelas As qtd_parcelasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqtd_parcelas = CType(Me.Table, qtd_parcelasDataTable)
        End Sub

        Public Property qtd() As Integer
            Get
                Try
                    Return CType(Me(Me.tableqtd_parcelas.qtdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtd' na tabela 'qtd_parcelas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqtd_parcelas.qtdColumn) = value
            End Set
        End Property

        Public Function IsqtdNull() As Boolean
            Return Me.IsNull(Me.tableqtd_parcelas.qtdColumn)
        End Function

        Public Sub SetqtdNull()
            Me(Me.tableqtd_parcelas.qtdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class qtd_parcelasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As qtd_parcelasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qtd_parcelasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qtd_parcelasRow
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

    Public Delegate Sub qtd_parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As qtd_parcelasRowChangeEvent)

    Partial Public Class seguradora_ramoDataTable
        Inherits Global.System.Data.TypedTableBase(Of seguradora_ramoRow)

        Private columncod_seguradora As Global.System.Data.DataColumn
        Private columncod_ramo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seguradora_ramo"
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

        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property

        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seguradora_ramoRow
            Get
                Return CType(Me.Rows(index), seguradora_ramoRow)
            End Get
        End Property

        Public Event seguradora_ramoRowChanged As seguradora_ramoRowChangeEventHandler

        Public Event seguradora_ramoRowDeleted As seguradora_ramoRowChangeEventHandler

        Public Overloads Sub Addseguradora_ramoRow(ByVal row As seguradora_ramoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newseguradora_ramoRow() As seguradora_ramoRow
            Return CType(Me.NewRow, seguradora_ramoRow)
        End Function

        Public Sub Removeseguradora_ramoRow(ByVal row As seguradora_ramoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seguradora_ramoDataTable = CType(MyBase.Clone, seguradora_ramoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seguradora_ramoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
        End Sub

        Private Sub InitClass()
            Me.columncod_seguradora = New Global.System.Data.DataColumn("cod_seguradora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_seguradora)
            Me.columncod_ramo = New Global.System.Data.DataColumn("cod_ramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_ramo)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seguradora_ramoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seguradora_ramoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seguradora_ramoRowChanged(Me, New seguradora_ramoRowChangeEvent(CType(e.Row, seguradora_ramoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seguradora_ramoRowDeleted(Me, New seguradora_ramoRowChangeEvent(CType(e.Row, seguradora_ramoRow), e.Action))
        End Sub

    End Class

    Partial Public Class seguradora_ramoRow
        Inherits Global.System.Data.DataRow

        Private tableseguradora_ramo As seguradora_ramoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradora_ramo = CType(Me.Table, seguradora_ramoDataTable)
        End Sub

        Public Property cod_seguradora() As Integer
            Get
                Try
                    Return CType(Me(Me.tableseguradora_ramo.cod_seguradoraColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'seguradora_ramo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradora_ramo.cod_seguradoraColumn) = value
            End Set
        End Property

        Public Function Iscod_seguradoraNull() As Boolean
            Return Me.IsNull(Me.tableseguradora_ramo.cod_seguradoraColumn)
        End Function

        Public Sub Setcod_seguradoraNull()
            Me(Me.tableseguradora_ramo.cod_seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_ramo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableseguradora_ramo.cod_ramoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'seguradora_ramo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradora_ramo.cod_ramoColumn) = value
            End Set
        End Property

        Public Function Iscod_ramoNull() As Boolean
            Return Me.IsNull(Me.tableseguradora_ramo.cod_ramoColumn)
        End Function

        Public Sub Setcod_ramoNull()
            Me(Me.tableseguradora_ramo.cod_ramoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class seguradora_ramoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seguradora_ramoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seguradora_ramoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seguradora_ramoRow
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

    Public Delegate Sub seguradora_ramoRowChangeEventHandler(ByVal sender As Object, ByVal e As seguradora_ramoRowChangeEvent)

    Partial Public Class sim_naoDataTable
        Inherits Global.System.Data.TypedTableBase(Of sim_naoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sim_nao"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As sim_naoRow
            Get
                Return CType(Me.Rows(index), sim_naoRow)
            End Get
        End Property

        Public Event sim_naoRowChanged As sim_naoRowChangeEventHandler

        Public Event sim_naoRowDeleted As sim_naoRowChangeEventHandler

        Public Overloads Sub Addsim_naoRow(ByVal row As sim_naoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newsim_naoRow() As sim_naoRow
            Return CType(Me.NewRow, sim_naoRow)
        End Function

        Public Sub Removesim_naoRow(ByVal row As sim_naoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sim_naoDataTable = CType(MyBase.Clone, sim_naoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sim_naoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sim_naoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sim_naoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sim_naoRowChanged(Me, New sim_naoRowChangeEvent(CType(e.Row, sim_naoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sim_naoRowDeleted(Me, New sim_naoRowChangeEvent(CType(e.Row, sim_naoRow), e.Action))
        End Sub

    End Class

    Partial Public Class sim_naoRow
        Inherits Global.System.Data.DataRow

        Private tablesim_nao As sim_naoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesim_nao = CType(Me.Table, sim_naoDataTable)
        End Sub

        Public Property codigo() As String
            Get
                Try
                    Return CType(Me(Me.tablesim_nao.codigoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'sim_nao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesim_nao.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablesim_nao.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablesim_nao.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablesim_nao.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sim_nao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesim_nao.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesim_nao.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablesim_nao.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class sim_naoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sim_naoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sim_naoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sim_naoRow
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

    Public Delegate Sub sim_naoRowChangeEventHandler(ByVal sender As Object, ByVal e As sim_naoRowChangeEvent)

End Class
