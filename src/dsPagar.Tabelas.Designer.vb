Option Strict Off
Option Explicit On

Partial Public Class dsPagar
    Inherits Global.System.Data.DataSet

    Private tableconsulta_anual As consulta_anualDataTable

    Private tableconsulta_cnota As consulta_cnotaDataTable

    Private tableconsulta_pago As consulta_pagoDataTable

    Private tablecp_ccusto As cp_ccustoDataTable

    Private tablecp_contacorrente As cp_contacorrenteDataTable

    Private tablecp_extratover As cp_extratoverDataTable

    Private tablecp_formapagto As cp_formapagtoDataTable

    Private tablecp_grupo As cp_grupoDataTable

    Private tablecp_localtitulo As cp_localtituloDataTable

    Private tablecp_subgrupo As cp_subgrupoDataTable

    Private tablecp_titulo As cp_tituloDataTable

    Private tablefornecedor As fornecedorDataTable

    Private tablefornecedor_contas As fornecedor_contasDataTable

    Private tablefornecedor_enderecos As fornecedor_enderecosDataTable

    Private tablefornecedor_fones As fornecedor_fonesDataTable

    Private tablefornecedor_internet As fornecedor_internetDataTable

    Private tablegrafico_grupo As grafico_grupoDataTable

    Private tablepagar_receber As pagar_receberDataTable

    Private tableseleciona_grupo As seleciona_grupoDataTable

    Private tabletitulos_aberto As titulos_abertoDataTable

    Private tableacumulado_dia As acumulado_diaDataTable

    Private tabletitulos_pagos As titulos_pagosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property consulta_anual() As consulta_anualDataTable
        Get
            Return Me.tableconsulta_anual
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property consulta_cnota() As consulta_cnotaDataTable
        Get
            Return Me.tableconsulta_cnota
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property consulta_pago() As consulta_pagoDataTable
        Get
            Return Me.tableconsulta_pago
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_ccusto() As cp_ccustoDataTable
        Get
            Return Me.tablecp_ccusto
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_contacorrente() As cp_contacorrenteDataTable
        Get
            Return Me.tablecp_contacorrente
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_extratover() As cp_extratoverDataTable
        Get
            Return Me.tablecp_extratover
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_formapagto() As cp_formapagtoDataTable
        Get
            Return Me.tablecp_formapagto
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_grupo() As cp_grupoDataTable
        Get
            Return Me.tablecp_grupo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_localtitulo() As cp_localtituloDataTable
        Get
            Return Me.tablecp_localtitulo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_subgrupo() As cp_subgrupoDataTable
        Get
            Return Me.tablecp_subgrupo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cp_titulo() As cp_tituloDataTable
        Get
            Return Me.tablecp_titulo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fornecedor() As fornecedorDataTable
        Get
            Return Me.tablefornecedor
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fornecedor_contas() As fornecedor_contasDataTable
        Get
            Return Me.tablefornecedor_contas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fornecedor_enderecos() As fornecedor_enderecosDataTable
        Get
            Return Me.tablefornecedor_enderecos
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fornecedor_fones() As fornecedor_fonesDataTable
        Get
            Return Me.tablefornecedor_fones
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fornecedor_internet() As fornecedor_internetDataTable
        Get
            Return Me.tablefornecedor_internet
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grafico_grupo() As grafico_grupoDataTable
        Get
            Return Me.tablegrafico_grupo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pagar_receber() As pagar_receberDataTable
        Get
            Return Me.tablepagar_receber
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seleciona_grupo() As seleciona_grupoDataTable
        Get
            Return Me.tableseleciona_grupo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property titulos_aberto() As titulos_abertoDataTable
        Get
            Return Me.tabletitulos_aberto
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acumulado_dia() As acumulado_diaDataTable
        Get
            Return Me.tableacumulado_dia
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property titulos_pagos() As titulos_pagosDataTable
        Get
            Return Me.tabletitulos_pagos
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPagar = CType(MyBase.Clone, dsPagar)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableconsulta_anual = CType(MyBase.Tables("consulta_anual"), consulta_anualDataTable)
        If (Not (Me.tableconsulta_anual) Is Nothing) Then
            Me.tableconsulta_anual.InitVars
        End If
        Me.tableconsulta_cnota = CType(MyBase.Tables("consulta_cnota"), consulta_cnotaDataTable)
        If (Not (Me.tableconsulta_cnota) Is Nothing) Then
            Me.tableconsulta_cnota.InitVars
        End If
        Me.tableconsulta_pago = CType(MyBase.Tables("consulta_pago"), consulta_pagoDataTable)
        If (Not (Me.tableconsulta_pago) Is Nothing) Then
            Me.tableconsulta_pago.InitVars
        End If
        Me.tablecp_ccusto = CType(MyBase.Tables("cp_ccusto"), cp_ccustoDataTable)
        If (Not (Me.tablecp_ccusto) Is Nothing) Then
            Me.tablecp_ccusto.InitVars
        End If
        Me.tablecp_contacorrente = CType(MyBase.Tables("cp_contacorrente"), cp_contacorrenteDataTable)
        If (Not (Me.tablecp_contacorrente) Is Nothing) Then
            Me.tablecp_contacorrente.InitVars
        End If
        Me.tablecp_extratover = CType(MyBase.Tables("cp_extratover"), cp_extratoverDataTable)
        If (Not (Me.tablecp_extratover) Is Nothing) Then
            Me.tablecp_extratover.InitVars
        End If
        Me.tablecp_formapagto = CType(MyBase.Tables("cp_formapagto"), cp_formapagtoDataTable)
        If (Not (Me.tablecp_formapagto) Is Nothing) Then
            Me.tablecp_formapagto.InitVars
        End If
        Me.tablecp_grupo = CType(MyBase.Tables("cp_grupo"), cp_grupoDataTable)
        If (Not (Me.tablecp_grupo) Is Nothing) Then
            Me.tablecp_grupo.InitVars
        End If
        Me.tablecp_localtitulo = CType(MyBase.Tables("cp_localtitulo"), cp_localtituloDataTable)
        If (Not (Me.tablecp_localtitulo) Is Nothing) Then
            Me.tablecp_localtitulo.InitVars
        End If
        Me.tablecp_subgrupo = CType(MyBase.Tables("cp_subgrupo"), cp_subgrupoDataTable)
        If (Not (Me.tablecp_subgrupo) Is Nothing) Then
            Me.tablecp_subgrupo.InitVars
        End If
        Me.tablecp_titulo = CType(MyBase.Tables("cp_titulo"), cp_tituloDataTable)
        If (Not (Me.tablecp_titulo) Is Nothing) Then
            Me.tablecp_titulo.InitVars
        End If
        Me.tablefornecedor = CType(MyBase.Tables("fornecedor"), fornecedorDataTable)
        If (Not (Me.tablefornecedor) Is Nothing) Then
            Me.tablefornecedor.InitVars
        End If
        Me.tablefornecedor_contas = CType(MyBase.Tables("fornecedor_contas"), fornecedor_contasDataTable)
        If (Not (Me.tablefornecedor_contas) Is Nothing) Then
            Me.tablefornecedor_contas.InitVars
        End If
        Me.tablefornecedor_enderecos = CType(MyBase.Tables("fornecedor_enderecos"), fornecedor_enderecosDataTable)
        If (Not (Me.tablefornecedor_enderecos) Is Nothing) Then
            Me.tablefornecedor_enderecos.InitVars
        End If
        Me.tablefornecedor_fones = CType(MyBase.Tables("fornecedor_fones"), fornecedor_fonesDataTable)
        If (Not (Me.tablefornecedor_fones) Is Nothing) Then
            Me.tablefornecedor_fones.InitVars
        End If
        Me.tablefornecedor_internet = CType(MyBase.Tables("fornecedor_internet"), fornecedor_internetDataTable)
        If (Not (Me.tablefornecedor_internet) Is Nothing) Then
            Me.tablefornecedor_internet.InitVars
        End If
        Me.tablegrafico_grupo = CType(MyBase.Tables("grafico_grupo"), grafico_grupoDataTable)
        If (Not (Me.tablegrafico_grupo) Is Nothing) Then
            Me.tablegrafico_grupo.InitVars
        End If
        Me.tablepagar_receber = CType(MyBase.Tables("pagar_receber"), pagar_receberDataTable)
        If (Not (Me.tablepagar_receber) Is Nothing) Then
            Me.tablepagar_receber.InitVars
        End If
        Me.tableseleciona_grupo = CType(MyBase.Tables("seleciona_grupo"), seleciona_grupoDataTable)
        If (Not (Me.tableseleciona_grupo) Is Nothing) Then
            Me.tableseleciona_grupo.InitVars
        End If
        Me.tabletitulos_aberto = CType(MyBase.Tables("titulos_aberto"), titulos_abertoDataTable)
        If (Not (Me.tabletitulos_aberto) Is Nothing) Then
            Me.tabletitulos_aberto.InitVars
        End If
        Me.tableacumulado_dia = CType(MyBase.Tables("acumulado_dia"), acumulado_diaDataTable)
        If (Not (Me.tableacumulado_dia) Is Nothing) Then
            Me.tableacumulado_dia.InitVars
        End If
        Me.tabletitulos_pagos = CType(MyBase.Tables("titulos_pagos"), titulos_pagosDataTable)
        If (Not (Me.tabletitulos_pagos) Is Nothing) Then
            Me.tabletitulos_pagos.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsPagar"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPagar.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableconsulta_anual = New consulta_anualDataTable()
        MyBase.Tables.Add(Me.tableconsulta_anual)
        Me.tableconsulta_cnota = New consulta_cnotaDataTable()
        MyBase.Tables.Add(Me.tableconsulta_cnota)
        Me.tableconsulta_pago = New consulta_pagoDataTable()
        MyBase.Tables.Add(Me.tableconsulta_pago)
        Me.tablecp_ccusto = New cp_ccustoDataTable()
        MyBase.Tables.Add(Me.tablecp_ccusto)
        Me.tablecp_contacorrente = New cp_contacorrenteDataTable()
        MyBase.Tables.Add(Me.tablecp_contacorrente)
        Me.tablecp_extratover = New cp_extratoverDataTable()
        MyBase.Tables.Add(Me.tablecp_extratover)
        Me.tablecp_formapagto = New cp_formapagtoDataTable()
        MyBase.Tables.Add(Me.tablecp_formapagto)
        Me.tablecp_grupo = New cp_grupoDataTable()
        MyBase.Tables.Add(Me.tablecp_grupo)
        Me.tablecp_localtitulo = New cp_localtituloDataTable()
        MyBase.Tables.Add(Me.tablecp_localtitulo)
        Me.tablecp_subgrupo = New cp_subgrupoDataTable()
        MyBase.Tables.Add(Me.tablecp_subgrupo)
        Me.tablecp_titulo = New cp_tituloDataTable()
        MyBase.Tables.Add(Me.tablecp_titulo)
        Me.tablefornecedor = New fornecedorDataTable()
        MyBase.Tables.Add(Me.tablefornecedor)
        Me.tablefornecedor_contas = New fornecedor_contasDataTable()
        MyBase.Tables.Add(Me.tablefornecedor_contas)
        Me.tablefornecedor_enderecos = New fornecedor_enderecosDataTable()
        MyBase.Tables.Add(Me.tablefornecedor_enderecos)
        Me.tablefornecedor_fones = New fornecedor_fonesDataTable()
        MyBase.Tables.Add(Me.tablefornecedor_fones)
        Me.tablefornecedor_internet = New fornecedor_internetDataTable()
        MyBase.Tables.Add(Me.tablefornecedor_internet)
        Me.tablegrafico_grupo = New grafico_grupoDataTable()
        MyBase.Tables.Add(Me.tablegrafico_grupo)
        Me.tablepagar_receber = New pagar_receberDataTable()
        MyBase.Tables.Add(Me.tablepagar_receber)
        Me.tableseleciona_grupo = New seleciona_grupoDataTable()
        MyBase.Tables.Add(Me.tableseleciona_grupo)
        Me.tabletitulos_aberto = New titulos_abertoDataTable()
        MyBase.Tables.Add(Me.tabletitulos_aberto)
        Me.tableacumulado_dia = New acumulado_diaDataTable()
        MyBase.Tables.Add(Me.tableacumulado_dia)
        Me.tabletitulos_pagos = New titulos_pagosDataTable()
        MyBase.Tables.Add(Me.tabletitulos_pagos)
    End Sub

    Partial Public Class consulta_anualDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_anualRow)

        Private columngrupo As Global.System.Data.DataColumn
        Private columnJAN As Global.System.Data.DataColumn
        Private columnFEV As Global.System.Data.DataColumn
        Private columnMAR As Global.System.Data.DataColumn
        Private columnABR As Global.System.Data.DataColumn
        Private columnMAI As Global.System.Data.DataColumn
        Private columnJUN As Global.System.Data.DataColumn
        Private columnJUL As Global.System.Data.DataColumn
        Private columnAGO As Global.System.Data.DataColumn
        Private columnSET As Global.System.Data.DataColumn
        Private columnOUT As Global.System.Data.DataColumn
        Private columnNOV As Global.System.Data.DataColumn
        Private columnDEZ As Global.System.Data.DataColumn
        Private columnTOTAL As Global.System.Data.DataColumn
        Private columncodgrupo As Global.System.Data.DataColumn
        Private columncodsubgrupo As Global.System.Data.DataColumn
        Private columntipo As Global.System.Data.DataColumn
        Private columnJANC As Global.System.Data.DataColumn
        Private columnFEVC As Global.System.Data.DataColumn
        Private columnMARC As Global.System.Data.DataColumn
        Private columnABRC As Global.System.Data.DataColumn
        Private columnMAIC As Global.System.Data.DataColumn
        Private columnJUNC As Global.System.Data.DataColumn
        Private columnJULC As Global.System.Data.DataColumn
        Private columnAGOC As Global.System.Data.DataColumn
        Private columnSETC As Global.System.Data.DataColumn
        Private columnOUTC As Global.System.Data.DataColumn
        Private columnNOVC As Global.System.Data.DataColumn
        Private columnDEZC As Global.System.Data.DataColumn
        Private columnTOTALC As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_anual"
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

        Public ReadOnly Property grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo
            End Get
        End Property

        Public ReadOnly Property JANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAN
            End Get
        End Property

        Public ReadOnly Property FEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEV
            End Get
        End Property

        Public ReadOnly Property MARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAR
            End Get
        End Property

        Public ReadOnly Property ABRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABR
            End Get
        End Property

        Public ReadOnly Property MAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAI
            End Get
        End Property

        Public ReadOnly Property JUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUN
            End Get
        End Property

        Public ReadOnly Property JULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUL
            End Get
        End Property

        Public ReadOnly Property AGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGO
            End Get
        End Property

        Public ReadOnly Property SETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSET
            End Get
        End Property

        Public ReadOnly Property OUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUT
            End Get
        End Property

        Public ReadOnly Property NOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOV
            End Get
        End Property

        Public ReadOnly Property DEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEZ
            End Get
        End Property

        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property

        Public ReadOnly Property codgrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodgrupo
            End Get
        End Property

        Public ReadOnly Property codsubgrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodsubgrupo
            End Get
        End Property

        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property

        Public ReadOnly Property JANCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJANC
            End Get
        End Property

        Public ReadOnly Property FEVCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEVC
            End Get
        End Property

        Public ReadOnly Property MARCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARC
            End Get
        End Property

        Public ReadOnly Property ABRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABRC
            End Get
        End Property

        Public ReadOnly Property MAICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAIC
            End Get
        End Property

        Public ReadOnly Property JUNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUNC
            End Get
        End Property

        Public ReadOnly Property JULCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJULC
            End Get
        End Property

        Public ReadOnly Property AGOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGOC
            End Get
        End Property

        Public ReadOnly Property SETCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSETC
            End Get
        End Property

        Public ReadOnly Property OUTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUTC
            End Get
        End Property

        Public ReadOnly Property NOVCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOVC
            End Get
        End Property

        Public ReadOnly Property DEZCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEZC
            End Get
        End Property

        Public ReadOnly Property TOTALCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALC
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As consulta_anualRow
            Get
                Return CType(Me.Rows(index), consulta_anualRow)
            End Get
        End Property

        Public Event consulta_anualRowChanged As consulta_anualRowChangeEventHandler

        Public Event consulta_anualRowDeleted As consulta_anualRowChangeEventHandler

        Public Overloads Sub Addconsulta_anualRow(ByVal row As consulta_anualRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newconsulta_anualRow() As consulta_anualRow
            Return CType(Me.NewRow, consulta_anualRow)
        End Function

        Public Sub Removeconsulta_anualRow(ByVal row As consulta_anualRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As consulta_anualDataTable = CType(MyBase.Clone, consulta_anualDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New consulta_anualDataTable()
        End Function

        Friend Sub InitVars()
            Me.columngrupo = MyBase.Columns("grupo")
            Me.columnJAN = MyBase.Columns("JAN")
            Me.columnFEV = MyBase.Columns("FEV")
            Me.columnMAR = MyBase.Columns("MAR")
            Me.columnABR = MyBase.Columns("ABR")
            Me.columnMAI = MyBase.Columns("MAI")
            Me.columnJUN = MyBase.Columns("JUN")
            Me.columnJUL = MyBase.Columns("JUL")
            Me.columnAGO = MyBase.Columns("AGO")
            Me.columnSET = MyBase.Columns("SET")
            Me.columnOUT = MyBase.Columns("OUT")
            Me.columnNOV = MyBase.Columns("NOV")
            Me.columnDEZ = MyBase.Columns("DEZ")
            Me.columnTOTAL = MyBase.Columns("TOTAL")
            Me.columncodgrupo = MyBase.Columns("codgrupo")
            Me.columncodsubgrupo = MyBase.Columns("codsubgrupo")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnJANC = MyBase.Columns("JANC")
            Me.columnFEVC = MyBase.Columns("FEVC")
            Me.columnMARC = MyBase.Columns("MARC")
            Me.columnABRC = MyBase.Columns("ABRC")
            Me.columnMAIC = MyBase.Columns("MAIC")
            Me.columnJUNC = MyBase.Columns("JUNC")
            Me.columnJULC = MyBase.Columns("JULC")
            Me.columnAGOC = MyBase.Columns("AGOC")
            Me.columnSETC = MyBase.Columns("SETC")
            Me.columnOUTC = MyBase.Columns("OUTC")
            Me.columnNOVC = MyBase.Columns("NOVC")
            Me.columnDEZC = MyBase.Columns("DEZC")
            Me.columnTOTALC = MyBase.Columns("TOTALC")
        End Sub

        Private Sub InitClass()
            Me.columngrupo = New Global.System.Data.DataColumn("grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo)
            Me.columnJAN = New Global.System.Data.DataColumn("JAN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAN)
            Me.columnFEV = New Global.System.Data.DataColumn("FEV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEV)
            Me.columnMAR = New Global.System.Data.DataColumn("MAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAR)
            Me.columnABR = New Global.System.Data.DataColumn("ABR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABR)
            Me.columnMAI = New Global.System.Data.DataColumn("MAI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAI)
            Me.columnJUN = New Global.System.Data.DataColumn("JUN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUN)
            Me.columnJUL = New Global.System.Data.DataColumn("JUL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUL)
            Me.columnAGO = New Global.System.Data.DataColumn("AGO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGO)
            Me.columnSET = New Global.System.Data.DataColumn("SET", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET)
            Me.columnOUT = New Global.System.Data.DataColumn("OUT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUT)
            Me.columnNOV = New Global.System.Data.DataColumn("NOV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOV)
            Me.columnDEZ = New Global.System.Data.DataColumn("DEZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEZ)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columncodgrupo = New Global.System.Data.DataColumn("codgrupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodgrupo)
            Me.columncodsubgrupo = New Global.System.Data.DataColumn("codsubgrupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodsubgrupo)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columnJANC = New Global.System.Data.DataColumn("JANC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJANC)
            Me.columnFEVC = New Global.System.Data.DataColumn("FEVC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEVC)
            Me.columnMARC = New Global.System.Data.DataColumn("MARC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARC)
            Me.columnABRC = New Global.System.Data.DataColumn("ABRC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABRC)
            Me.columnMAIC = New Global.System.Data.DataColumn("MAIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAIC)
            Me.columnJUNC = New Global.System.Data.DataColumn("JUNC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUNC)
            Me.columnJULC = New Global.System.Data.DataColumn("JULC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJULC)
            Me.columnAGOC = New Global.System.Data.DataColumn("AGOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGOC)
            Me.columnSETC = New Global.System.Data.DataColumn("SETC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETC)
            Me.columnOUTC = New Global.System.Data.DataColumn("OUTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTC)
            Me.columnNOVC = New Global.System.Data.DataColumn("NOVC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOVC)
            Me.columnDEZC = New Global.System.Data.DataColumn("DEZC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEZC)
            Me.columnTOTALC = New Global.System.Data.DataColumn("TOTALC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALC)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_anualRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_anualRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_anualRowChanged(Me, New consulta_anualRowChangeEvent(CType(e.Row, consulta_anualRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_anualRowDeleted(Me, New consulta_anualRowChangeEvent(CType(e.Row, consulta_anualRow), e.Action))
        End Sub

    End Class

    Partial Public Class consulta_anualRow
        Inherits Global.System.Data.DataRow

        Private tableconsulta_anual As consulta_anualDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconsulta_anual = CType(Me.Table, consulta_anualDataTable)
        End Sub

        Public Property grupo() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.grupoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'grupo' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.grupoColumn) = value
            End Set
        End Property

        Public Function IsgrupoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.grupoColumn)
        End Function

        Public Sub SetgrupoNull()
            Me(Me.tableconsulta_anual.grupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property JAN() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.JANColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JAN' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.JANColumn) = value
            End Set
        End Property

        Public Function IsJANNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.JANColumn)
        End Function

        Public Sub SetJANNull()
            Me(Me.tableconsulta_anual.JANColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FEV() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.FEVColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FEV' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.FEVColumn) = value
            End Set
        End Property

        Public Function IsFEVNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.FEVColumn)
        End Function

        Public Sub SetFEVNull()
            Me(Me.tableconsulta_anual.FEVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property MAR() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.MARColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MAR' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.MARColumn) = value
            End Set
        End Property

        Public Function IsMARNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.MARColumn)
        End Function

        Public Sub SetMARNull()
            Me(Me.tableconsulta_anual.MARColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ABR() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.ABRColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ABR' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.ABRColumn) = value
            End Set
        End Property

        Public Function IsABRNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.ABRColumn)
        End Function

        Public Sub SetABRNull()
            Me(Me.tableconsulta_anual.ABRColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property MAI() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.MAIColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MAI' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.MAIColumn) = value
            End Set
        End Property

        Public Function IsMAINull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.MAIColumn)
        End Function

        Public Sub SetMAINull()
            Me(Me.tableconsulta_anual.MAIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property JUN() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.JUNColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JUN' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.JUNColumn) = value
            End Set
        End Property

        Public Function IsJUNNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.JUNColumn)
        End Function

        Public Sub SetJUNNull()
            Me(Me.tableconsulta_anual.JUNColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property JUL() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.JULColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JUL' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.JULColumn) = value
            End Set
        End Property

        Public Function IsJULNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.JULColumn)
        End Function

        Public Sub SetJULNull()
            Me(Me.tableconsulta_anual.JULColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AGO() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.AGOColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AGO' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.AGOColumn) = value
            End Set
        End Property

        Public Function IsAGONull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.AGOColumn)
        End Function

        Public Sub SetAGONull()
            Me(Me.tableconsulta_anual.AGOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [SET]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.SETColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SET' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.SETColumn) = value
            End Set
        End Property

        Public Function IsSETNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.SETColumn)
        End Function

        Public Sub SetSETNull()
            Me(Me.tableconsulta_anual.SETColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property OUT() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.OUTColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OUT' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.OUTColumn) = value
            End Set
        End Property

        Public Function IsOUTNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.OUTColumn)
        End Function

        Public Sub SetOUTNull()
            Me(Me.tableconsulta_anual.OUTColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NOV() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.NOVColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NOV' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.NOVColumn) = value
            End Set
        End Property

        Public Function IsNOVNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.NOVColumn)
        End Function

        Public Sub SetNOVNull()
            Me(Me.tableconsulta_anual.NOVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property DEZ() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.DEZColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DEZ' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.DEZColumn) = value
            End Set
        End Property

        Public Function IsDEZNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.DEZColumn)
        End Function

        Public Sub SetDEZNull()
            Me(Me.tableconsulta_anual.DEZColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property TOTAL() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.TOTALColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TOTAL' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.TOTALColumn) = value
            End Set
        End Property

        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.TOTALColumn)
        End Function

        Public Sub SetTOTALNull()
            Me(Me.tableconsulta_anual.TOTALColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codgrupo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.codgrupoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codgrupo' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.codgrupoColumn) = value
            End Set
        End Property

        Public Function IscodgrupoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.codgrupoColumn)
        End Function

        Public Sub SetcodgrupoNull()
            Me(Me.tableconsulta_anual.codgrupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codsubgrupo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.codsubgrupoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codsubgrupo' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.codsubgrupoColumn) = value
            End Set
        End Property

        Public Function IscodsubgrupoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.codsubgrupoColumn)
        End Function

        Public Sub SetcodsubgrupoNull()
            Me(Me.tableconsulta_anual.codsubgrupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tipo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.tipoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipo' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.tipoColumn) = value
            End Set
        End Property

        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.tipoColumn)
        End Function

        Public Sub SettipoNull()
            Me(Me.tableconsulta_anual.tipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property JANC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.JANCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JANC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.JANCColumn) = value
            End Set
        End Property

        Public Function IsJANCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.JANCColumn)
        End Function

        Public Sub SetJANCNull()
            Me(Me.tableconsulta_anual.JANCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FEVC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.FEVCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FEVC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.FEVCColumn) = value
            End Set
        End Property

        Public Function IsFEVCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.FEVCColumn)
        End Function

        Public Sub SetFEVCNull()
            Me(Me.tableconsulta_anual.FEVCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property MARC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.MARCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MARC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.MARCColumn) = value
            End Set
        End Property

        Public Function IsMARCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.MARCColumn)
        End Function

        Public Sub SetMARCNull()
            Me(Me.tableconsulta_anual.MARCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ABRC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.ABRCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ABRC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.ABRCColumn) = value
            End Set
        End Property

        Public Function IsABRCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.ABRCColumn)
        End Function

        Public Sub SetABRCNull()
            Me(Me.tableconsulta_anual.ABRCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property MAIC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.MAICColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MAIC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.MAICColumn) = value
            End Set
        End Property

        Public Function IsMAICNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.MAICColumn)
        End Function

        Public Sub SetMAICNull()
            Me(Me.tableconsulta_anual.MAICColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property JUNC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.JUNCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JUNC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.JUNCColumn) = value
            End Set
        End Property

        Public Function IsJUNCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.JUNCColumn)
        End Function

        Public Sub SetJUNCNull()
            Me(Me.tableconsulta_anual.JUNCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property JULC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.JULCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JULC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.JULCColumn) = value
            End Set
        End Property

        Public Function IsJULCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.JULCColumn)
        End Function

        Public Sub SetJULCNull()
            Me(Me.tableconsulta_anual.JULCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AGOC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.AGOCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AGOC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.AGOCColumn) = value
            End Set
        End Property

        Public Function IsAGOCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.AGOCColumn)
        End Function

        Public Sub SetAGOCNull()
            Me(Me.tableconsulta_anual.AGOCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property SETC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.SETCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SETC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.SETCColumn) = value
            End Set
        End Property

        Public Function IsSETCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.SETCColumn)
        End Function

        Public Sub SetSETCNull()
            Me(Me.tableconsulta_anual.SETCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property OUTC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.OUTCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OUTC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.OUTCColumn) = value
            End Set
        End Property

        Public Function IsOUTCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.OUTCColumn)
        End Function

        Public Sub SetOUTCNull()
            Me(Me.tableconsulta_anual.OUTCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NOVC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.NOVCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NOVC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.NOVCColumn) = value
            End Set
        End Property

        Public Function IsNOVCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.NOVCColumn)
        End Function

        Public Sub SetNOVCNull()
            Me(Me.tableconsulta_anual.NOVCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property DEZC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.DEZCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DEZC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.DEZCColumn) = value
            End Set
        End Property

        Public Function IsDEZCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.DEZCColumn)
        End Function

        Public Sub SetDEZCNull()
            Me(Me.tableconsulta_anual.DEZCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property TOTALC() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_anual.TOTALCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TOTALC' na tabela 'consulta_anual' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_anual.TOTALCColumn) = value
            End Set
        End Property

        Public Function IsTOTALCNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_anual.TOTALCColumn)
        End Function

        Public Sub SetTOTALCNull()
            Me(Me.tableconsulta_anual.TOTALCColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class consulta_anualRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_anualRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_anualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_anualRow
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

    Public Delegate Sub consulta_anualRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_anualRowChangeEvent)

    Partial Public Class consulta_cnotaDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_cnotaRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columnnota As Global.System.Data.DataColumn
        Private columndtemissao As Global.System.Data.DataColumn
        Private columndtlanca As Global.System.Data.DataColumn
        Private columnccusto_descricao As Global.System.Data.DataColumn
        Private columnfornecedor_descricao As Global.System.Data.DataColumn
        Private columngrupo_descricao As Global.System.Data.DataColumn
        Private columnsubgrupo_descricao As Global.System.Data.DataColumn
        Private columnusuario_descricao As Global.System.Data.DataColumn
        Private columnvlbruto As Global.System.Data.DataColumn
        Private columnvldesconto As Global.System.Data.DataColumn
        Private columnvlliquido As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_cnota"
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

        Public ReadOnly Property notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota
            End Get
        End Property

        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property

        Public ReadOnly Property dtlancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtlanca
            End Get
        End Property

        Public ReadOnly Property ccusto_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccusto_descricao
            End Get
        End Property

        Public ReadOnly Property fornecedor_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfornecedor_descricao
            End Get
        End Property

        Public ReadOnly Property grupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_descricao
            End Get
        End Property

        Public ReadOnly Property subgrupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubgrupo_descricao
            End Get
        End Property

        Public ReadOnly Property usuario_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusuario_descricao
            End Get
        End Property

        Public ReadOnly Property vlbrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlbruto
            End Get
        End Property

        Public ReadOnly Property vldescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto
            End Get
        End Property

        Public ReadOnly Property vlliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlliquido
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As consulta_cnotaRow
            Get
                Return CType(Me.Rows(index), consulta_cnotaRow)
            End Get
        End Property

        Public Event consulta_cnotaRowChanged As consulta_cnotaRowChangeEventHandler

        Public Event consulta_cnotaRowDeleted As consulta_cnotaRowChangeEventHandler

        Public Overloads Sub Addconsulta_cnotaRow(ByVal row As consulta_cnotaRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newconsulta_cnotaRow() As consulta_cnotaRow
            Return CType(Me.NewRow, consulta_cnotaRow)
        End Function

        Public Sub Removeconsulta_cnotaRow(ByVal row As consulta_cnotaRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As consulta_cnotaDataTable = CType(MyBase.Clone, consulta_cnotaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New consulta_cnotaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnnota = MyBase.Columns("nota")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columndtlanca = MyBase.Columns("dtlanca")
            Me.columnccusto_descricao = MyBase.Columns("ccusto_descricao")
            Me.columnfornecedor_descricao = MyBase.Columns("fornecedor_descricao")
            Me.columngrupo_descricao = MyBase.Columns("grupo_descricao")
            Me.columnsubgrupo_descricao = MyBase.Columns("subgrupo_descricao")
            Me.columnusuario_descricao = MyBase.Columns("usuario_descricao")
            Me.columnvlbruto = MyBase.Columns("vlbruto")
            Me.columnvldesconto = MyBase.Columns("vldesconto")
            Me.columnvlliquido = MyBase.Columns("vlliquido")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnnota = New Global.System.Data.DataColumn("nota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columndtlanca = New Global.System.Data.DataColumn("dtlanca", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtlanca)
            Me.columnccusto_descricao = New Global.System.Data.DataColumn("ccusto_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccusto_descricao)
            Me.columnfornecedor_descricao = New Global.System.Data.DataColumn("fornecedor_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfornecedor_descricao)
            Me.columngrupo_descricao = New Global.System.Data.DataColumn("grupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_descricao)
            Me.columnsubgrupo_descricao = New Global.System.Data.DataColumn("subgrupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubgrupo_descricao)
            Me.columnusuario_descricao = New Global.System.Data.DataColumn("usuario_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario_descricao)
            Me.columnvlbruto = New Global.System.Data.DataColumn("vlbruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlbruto)
            Me.columnvldesconto = New Global.System.Data.DataColumn("vldesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto)
            Me.columnvlliquido = New Global.System.Data.DataColumn("vlliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlliquido)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_cnotaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_cnotaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_cnotaRowChanged(Me, New consulta_cnotaRowChangeEvent(CType(e.Row, consulta_cnotaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_cnotaRowDeleted(Me, New consulta_cnotaRowChangeEvent(CType(e.Row, consulta_cnotaRow), e.Action))
        End Sub

    End Class

    Partial Public Class consulta_cnotaRow
        Inherits Global.System.Data.DataRow

        Private tableconsulta_cnota As consulta_cnotaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconsulta_cnota = CType(Me.Table, consulta_cnotaDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableconsulta_cnota.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nota() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.notaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nota' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.notaColumn) = value
            End Set
        End Property

        Public Function IsnotaNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.notaColumn)
        End Function

        Public Sub SetnotaNull()
            Me(Me.tableconsulta_cnota.notaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtemissao() As Date
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.dtemissaoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.dtemissaoColumn) = value
            End Set
        End Property

        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.dtemissaoColumn)
        End Function

        Public Sub SetdtemissaoNull()
            Me(Me.tableconsulta_cnota.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtlanca() As Date
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.dtlancaColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtlanca' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.dtlancaColumn) = value
            End Set
        End Property

        Public Function IsdtlancaNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.dtlancaColumn)
        End Function

        Public Sub SetdtlancaNull()
            Me(Me.tableconsulta_cnota.dtlancaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ccusto_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.ccusto_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ccusto_descricao' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.ccusto_descricaoColumn) = value
            End Set
        End Property

        Public Function Isccusto_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.ccusto_descricaoColumn)
        End Function

        Public Sub Setccusto_descricaoNull()
            Me(Me.tableconsulta_cnota.ccusto_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fornecedor_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.fornecedor_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fornecedor_descricao' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.fornecedor_descricaoColumn) = value
            End Set
        End Property

        Public Function Isfornecedor_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.fornecedor_descricaoColumn)
        End Function

        Public Sub Setfornecedor_descricaoNull()
            Me(Me.tableconsulta_cnota.fornecedor_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property grupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.grupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'grupo_descricao' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.grupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Isgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.grupo_descricaoColumn)
        End Function

        Public Sub Setgrupo_descricaoNull()
            Me(Me.tableconsulta_cnota.grupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property subgrupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.subgrupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'subgrupo_descricao' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.subgrupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Issubgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.subgrupo_descricaoColumn)
        End Function

        Public Sub Setsubgrupo_descricaoNull()
            Me(Me.tableconsulta_cnota.subgrupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property usuario_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.usuario_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'usuario_descricao' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.usuario_descricaoColumn) = value
            End Set
        End Property

        Public Function Isusuario_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.usuario_descricaoColumn)
        End Function

        Public Sub Setusuario_descricaoNull()
            Me(Me.tableconsulta_cnota.usuario_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vlbruto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.vlbrutoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlbruto' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.vlbrutoColumn) = value
            End Set
        End Property

        Public Function IsvlbrutoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.vlbrutoColumn)
        End Function

        Public Sub SetvlbrutoNull()
            Me(Me.tableconsulta_cnota.vlbrutoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vldesconto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.vldescontoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vldesconto' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.vldescontoColumn) = value
            End Set
        End Property

        Public Function IsvldescontoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.vldescontoColumn)
        End Function

        Public Sub SetvldescontoNull()
            Me(Me.tableconsulta_cnota.vldescontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vlliquido() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_cnota.vlliquidoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlliquido' na tabela 'consulta_cnota' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_cnota.vlliquidoColumn) = value
            End Set
        End Property

        Public Function IsvlliquidoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_cnota.vlliquidoColumn)
        End Function

        Public Sub SetvlliquidoNull()
            Me(Me.tableconsulta_cnota.vlliquidoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class consulta_cnotaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_cnotaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_cnotaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_cnotaRow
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

    Public Delegate Sub consulta_cnotaRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_cnotaRowChangeEvent)

    Partial Public Class consulta_pagoDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_pagoRow)

        Private columnfantasia As Global.System.Data.DataColumn
        Private columnccusto_descricao As Global.System.Data.DataColumn
        Private columngrupo_descricao As Global.System.Data.DataColumn
        Private columnsubgrupo_descricao As Global.System.Data.DataColumn
        Private columnlocal_descricao As Global.System.Data.DataColumn
        Private columncontacorrente_descricao As Global.System.Data.DataColumn
        Private columnformapagto_descricao As Global.System.Data.DataColumn
        Private columndocumento As Global.System.Data.DataColumn
        Private columndtvencimento As Global.System.Data.DataColumn
        Private columndtpagamento As Global.System.Data.DataColumn
        Private columnvloriginal As Global.System.Data.DataColumn
        Private columnvldesconto As Global.System.Data.DataColumn
        Private columnvljuros As Global.System.Data.DataColumn
        Private columnvlpago As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_pago"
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

        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfantasia
            End Get
        End Property

        Public ReadOnly Property ccusto_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccusto_descricao
            End Get
        End Property

        Public ReadOnly Property grupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_descricao
            End Get
        End Property

        Public ReadOnly Property subgrupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubgrupo_descricao
            End Get
        End Property

        Public ReadOnly Property local_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocal_descricao
            End Get
        End Property

        Public ReadOnly Property contacorrente_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontacorrente_descricao
            End Get
        End Property

        Public ReadOnly Property formapagto_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformapagto_descricao
            End Get
        End Property

        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property

        Public ReadOnly Property dtvencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtvencimento
            End Get
        End Property

        Public ReadOnly Property dtpagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpagamento
            End Get
        End Property

        Public ReadOnly Property vloriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvloriginal
            End Get
        End Property

        Public ReadOnly Property vldescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto
            End Get
        End Property

        Public ReadOnly Property vljurosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvljuros
            End Get
        End Property

        Public ReadOnly Property vlpagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlpago
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As consulta_pagoRow
            Get
                Return CType(Me.Rows(index), consulta_pagoRow)
            End Get
        End Property

        Public Event consulta_pagoRowChanged As consulta_pagoRowChangeEventHandler

        Public Event consulta_pagoRowDeleted As consulta_pagoRowChangeEventHandler

        Public Overloads Sub Addconsulta_pagoRow(ByVal row As consulta_pagoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newconsulta_pagoRow() As consulta_pagoRow
            Return CType(Me.NewRow, consulta_pagoRow)
        End Function

        Public Sub Removeconsulta_pagoRow(ByVal row As consulta_pagoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As consulta_pagoDataTable = CType(MyBase.Clone, consulta_pagoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New consulta_pagoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnfantasia = MyBase.Columns("fantasia")
            Me.columnccusto_descricao = MyBase.Columns("ccusto_descricao")
            Me.columngrupo_descricao = MyBase.Columns("grupo_descricao")
            Me.columnsubgrupo_descricao = MyBase.Columns("subgrupo_descricao")
            Me.columnlocal_descricao = MyBase.Columns("local_descricao")
            Me.columncontacorrente_descricao = MyBase.Columns("contacorrente_descricao")
            Me.columnformapagto_descricao = MyBase.Columns("formapagto_descricao")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columndtvencimento = MyBase.Columns("dtvencimento")
            Me.columndtpagamento = MyBase.Columns("dtpagamento")
            Me.columnvloriginal = MyBase.Columns("vloriginal")
            Me.columnvldesconto = MyBase.Columns("vldesconto")
            Me.columnvljuros = MyBase.Columns("vljuros")
            Me.columnvlpago = MyBase.Columns("vlpago")
        End Sub

        Private Sub InitClass()
            Me.columnfantasia = New Global.System.Data.DataColumn("fantasia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfantasia)
            Me.columnccusto_descricao = New Global.System.Data.DataColumn("ccusto_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccusto_descricao)
            Me.columngrupo_descricao = New Global.System.Data.DataColumn("grupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_descricao)
            Me.columnsubgrupo_descricao = New Global.System.Data.DataColumn("subgrupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubgrupo_descricao)
            Me.columnlocal_descricao = New Global.System.Data.DataColumn("local_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal_descricao)
            Me.columncontacorrente_descricao = New Global.System.Data.DataColumn("contacorrente_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontacorrente_descricao)
            Me.columnformapagto_descricao = New Global.System.Data.DataColumn("formapagto_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformapagto_descricao)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columndtvencimento = New Global.System.Data.DataColumn("dtvencimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvencimento)
            Me.columndtpagamento = New Global.System.Data.DataColumn("dtpagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpagamento)
            Me.columnvloriginal = New Global.System.Data.DataColumn("vloriginal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvloriginal)
            Me.columnvldesconto = New Global.System.Data.DataColumn("vldesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto)
            Me.columnvljuros = New Global.System.Data.DataColumn("vljuros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvljuros)
            Me.columnvlpago = New Global.System.Data.DataColumn("vlpago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlpago)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New consulta_pagoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(consulta_pagoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent consulta_pagoRowChanged(Me, New consulta_pagoRowChangeEvent(CType(e.Row, consulta_pagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent consulta_pagoRowDeleted(Me, New consulta_pagoRowChangeEvent(CType(e.Row, consulta_pagoRow), e.Action))
        End Sub

    End Class

    Partial Public Class consulta_pagoRow
        Inherits Global.System.Data.DataRow

        Private tableconsulta_pago As consulta_pagoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconsulta_pago = CType(Me.Table, consulta_pagoDataTable)
        End Sub

        Public Property fantasia() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.fantasiaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fantasia' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.fantasiaColumn) = value
            End Set
        End Property

        Public Function IsfantasiaNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.fantasiaColumn)
        End Function

        Public Sub SetfantasiaNull()
            Me(Me.tableconsulta_pago.fantasiaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ccusto_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.ccusto_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ccusto_descricao' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.ccusto_descricaoColumn) = value
            End Set
        End Property

        Public Function Isccusto_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.ccusto_descricaoColumn)
        End Function

        Public Sub Setccusto_descricaoNull()
            Me(Me.tableconsulta_pago.ccusto_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property grupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.grupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'grupo_descricao' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.grupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Isgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.grupo_descricaoColumn)
        End Function

        Public Sub Setgrupo_descricaoNull()
            Me(Me.tableconsulta_pago.grupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property subgrupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.subgrupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'subgrupo_descricao' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.subgrupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Issubgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.subgrupo_descricaoColumn)
        End Function

        Public Sub Setsubgrupo_descricaoNull()
            Me(Me.tableconsulta_pago.subgrupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property local_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.local_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'local_descricao' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.local_descricaoColumn) = value
            End Set
        End Property

        Public Function Islocal_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.local_descricaoColumn)
        End Function

        Public Sub Setlocal_descricaoNull()
            Me(Me.tableconsulta_pago.local_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property contacorrente_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.contacorrente_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contacorrente_descricao' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.contacorrente_descricaoColumn) = value
            End Set
        End Property

        Public Function Iscontacorrente_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.contacorrente_descricaoColumn)
        End Function

        Public Sub Setcontacorrente_descricaoNull()
            Me(Me.tableconsulta_pago.contacorrente_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property formapagto_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.formapagto_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'formapagto_descricao' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.formapagto_descricaoColumn) = value
            End Set
        End Property

        Public Function Isformapagto_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.formapagto_descricaoColumn)
        End Function

        Public Sub Setformapagto_descricaoNull()
            Me(Me.tableconsulta_pago.formapagto_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property documento() As String
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.documentoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'documento' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.documentoColumn) = value
            End Set
        End Property

        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.documentoColumn)
        End Function

        Public Sub SetdocumentoNull()
            Me(Me.tableconsulta_pago.documentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtvencimento() As Date
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.dtvencimentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvencimento' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.dtvencimentoColumn) = value
            End Set
        End Property

        Public Function IsdtvencimentoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.dtvencimentoColumn)
        End Function

        Public Sub SetdtvencimentoNull()
            Me(Me.tableconsulta_pago.dtvencimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtpagamento() As Date
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.dtpagamentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtpagamento' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.dtpagamentoColumn) = value
            End Set
        End Property

        Public Function IsdtpagamentoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.dtpagamentoColumn)
        End Function

        Public Sub SetdtpagamentoNull()
            Me(Me.tableconsulta_pago.dtpagamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vloriginal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.vloriginalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vloriginal' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.vloriginalColumn) = value
            End Set
        End Property

        Public Function IsvloriginalNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.vloriginalColumn)
        End Function

        Public Sub SetvloriginalNull()
            Me(Me.tableconsulta_pago.vloriginalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vldesconto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.vldescontoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vldesconto' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.vldescontoColumn) = value
            End Set
        End Property

        Public Function IsvldescontoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.vldescontoColumn)
        End Function

        Public Sub SetvldescontoNull()
            Me(Me.tableconsulta_pago.vldescontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vljuros() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.vljurosColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vljuros' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.vljurosColumn) = value
            End Set
        End Property

        Public Function IsvljurosNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.vljurosColumn)
        End Function

        Public Sub SetvljurosNull()
            Me(Me.tableconsulta_pago.vljurosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vlpago() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableconsulta_pago.vlpagoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlpago' na tabela 'consulta_pago' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsulta_pago.vlpagoColumn) = value
            End Set
        End Property

        Public Function IsvlpagoNull() As Boolean
            Return Me.IsNull(Me.tableconsulta_pago.vlpagoColumn)
        End Function

        Public Sub SetvlpagoNull()
            Me(Me.tableconsulta_pago.vlpagoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class consulta_pagoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As consulta_pagoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As consulta_pagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As consulta_pagoRow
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

    Public Delegate Sub consulta_pagoRowChangeEventHandler(ByVal sender As Object, ByVal e As consulta_pagoRowChangeEvent)

    Partial Public Class cp_ccustoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_ccustoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn
        Private columnpadrao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_ccusto"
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

        Public ReadOnly Property padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadrao
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_ccustoRow
            Get
                Return CType(Me.Rows(index), cp_ccustoRow)
            End Get
        End Property

        Public Event cp_ccustoRowChanged As cp_ccustoRowChangeEventHandler

        Public Event cp_ccustoRowDeleted As cp_ccustoRowChangeEventHandler

        Public Overloads Sub Addcp_ccustoRow(ByVal row As cp_ccustoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_ccustoRow() As cp_ccustoRow
            Return CType(Me.NewRow, cp_ccustoRow)
        End Function

        Public Sub Removecp_ccustoRow(ByVal row As cp_ccustoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_ccustoDataTable = CType(MyBase.Clone, cp_ccustoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_ccustoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnpadrao = MyBase.Columns("padrao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnpadrao = New Global.System.Data.DataColumn("padrao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadrao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_ccustoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_ccustoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_ccustoRowChanged(Me, New cp_ccustoRowChangeEvent(CType(e.Row, cp_ccustoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_ccustoRowDeleted(Me, New cp_ccustoRowChangeEvent(CType(e.Row, cp_ccustoRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_ccustoRow
        Inherits Global.System.Data.DataRow

        Private tablecp_ccusto As cp_ccustoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_ccusto = CType(Me.Table, cp_ccustoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_ccusto.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_ccusto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_ccusto.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_ccusto.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_ccusto.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_ccusto.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'cp_ccusto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_ccusto.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecp_ccusto.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecp_ccusto.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property padrao() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablecp_ccusto.padraoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'padrao' na tabela 'cp_ccusto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_ccusto.padraoColumn) = value
            End Set
        End Property

        Public Function IspadraoNull() As Boolean
            Return Me.IsNull(Me.tablecp_ccusto.padraoColumn)
        End Function

        Public Sub SetpadraoNull()
            Me(Me.tablecp_ccusto.padraoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_ccustoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_ccustoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_ccustoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_ccustoRow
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

    Public Delegate Sub cp_ccustoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_ccustoRowChangeEvent)

    Partial Public Class cp_contacorrenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_contacorrenteRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_contacorrente"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_contacorrenteRow
            Get
                Return CType(Me.Rows(index), cp_contacorrenteRow)
            End Get
        End Property

        Public Event cp_contacorrenteRowChanged As cp_contacorrenteRowChangeEventHandler

        Public Event cp_contacorrenteRowDeleted As cp_contacorrenteRowChangeEventHandler

        Public Overloads Sub Addcp_contacorrenteRow(ByVal row As cp_contacorrenteRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_contacorrenteRow() As cp_contacorrenteRow
            Return CType(Me.NewRow, cp_contacorrenteRow)
        End Function

        Public Sub Removecp_contacorrenteRow(ByVal row As cp_contacorrenteRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_contacorrenteDataTable = CType(MyBase.Clone, cp_contacorrenteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_contacorrenteDataTable()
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
            Return New cp_contacorrenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_contacorrenteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_contacorrenteRowChanged(Me, New cp_contacorrenteRowChangeEvent(CType(e.Row, cp_contacorrenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_contacorrenteRowDeleted(Me, New cp_contacorrenteRowChangeEvent(CType(e.Row, cp_contacorrenteRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_contacorrenteRow
        Inherits Global.System.Data.DataRow

        Private tablecp_contacorrente As cp_contacorrenteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_contacorrente = CType(Me.Table, cp_contacorrenteDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_contacorrente.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_contacorrente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_contacorrente.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_contacorrente.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_contacorrente.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_contacorrente.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'cp_contacorrente' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_contacorrente.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecp_contacorrente.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecp_contacorrente.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_contacorrenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_contacorrenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_contacorrenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_contacorrenteRow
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

    Public Delegate Sub cp_contacorrenteRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_contacorrenteRowChangeEvent)

    Partial Public Class cp_extratoverDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_extratoverRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columncod_cc As Global.System.Data.DataColumn
        Private columncod_titulo As Global.System.Data.DataColumn
        Private columndata As Global.System.Data.DataColumn
        Private columnhora As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn
        Private columnnome As Global.System.Data.DataColumn
        Private columndtpagamento As Global.System.Data.DataColumn
        Private columntipodc As Global.System.Data.DataColumn
        Private columnvalorc As Global.System.Data.DataColumn
        Private columnvalord As Global.System.Data.DataColumn
        Private columnsaldo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_extratover"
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

        Public ReadOnly Property cod_ccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cc
            End Get
        End Property

        Public ReadOnly Property cod_tituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_titulo
            End Get
        End Property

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

        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property

        Public ReadOnly Property dtpagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpagamento
            End Get
        End Property

        Public ReadOnly Property tipodcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipodc
            End Get
        End Property

        Public ReadOnly Property valorcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorc
            End Get
        End Property

        Public ReadOnly Property valordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalord
            End Get
        End Property

        Public ReadOnly Property saldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaldo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_extratoverRow
            Get
                Return CType(Me.Rows(index), cp_extratoverRow)
            End Get
        End Property

        Public Event cp_extratoverRowChanged As cp_extratoverRowChangeEventHandler

        Public Event cp_extratoverRowDeleted As cp_extratoverRowChangeEventHandler

        Public Overloads Sub Addcp_extratoverRow(ByVal row As cp_extratoverRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_extratoverRow() As cp_extratoverRow
            Return CType(Me.NewRow, cp_extratoverRow)
        End Function

        Public Sub Removecp_extratoverRow(ByVal row As cp_extratoverRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_extratoverDataTable = CType(MyBase.Clone, cp_extratoverDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_extratoverDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_cc = MyBase.Columns("cod_cc")
            Me.columncod_titulo = MyBase.Columns("cod_titulo")
            Me.columndata = MyBase.Columns("data")
            Me.columnhora = MyBase.Columns("hora")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnnome = MyBase.Columns("nome")
            Me.columndtpagamento = MyBase.Columns("dtpagamento")
            Me.columntipodc = MyBase.Columns("tipodc")
            Me.columnvalorc = MyBase.Columns("valorc")
            Me.columnvalord = MyBase.Columns("valord")
            Me.columnsaldo = MyBase.Columns("saldo")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_cc = New Global.System.Data.DataColumn("cod_cc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cc)
            Me.columncod_titulo = New Global.System.Data.DataColumn("cod_titulo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_titulo)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnhora = New Global.System.Data.DataColumn("hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhora)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columndtpagamento = New Global.System.Data.DataColumn("dtpagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpagamento)
            Me.columntipodc = New Global.System.Data.DataColumn("tipodc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipodc)
            Me.columnvalorc = New Global.System.Data.DataColumn("valorc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorc)
            Me.columnvalord = New Global.System.Data.DataColumn("valord", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalord)
            Me.columnsaldo = New Global.System.Data.DataColumn("saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldo)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_extratoverRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_extratoverRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_extratoverRowChanged(Me, New cp_extratoverRowChangeEvent(CType(e.Row, cp_extratoverRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_extratoverRowDeleted(Me, New cp_extratoverRowChangeEvent(CType(e.Row, cp_extratoverRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_extratoverRow
        Inherits Global.System.Data.DataRow

        Private tablecp_extratover As cp_extratoverDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_extratover = CType(Me.Table, cp_extratoverDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_extratover.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_cc() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.cod_ccColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cc' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.cod_ccColumn) = value
            End Set
        End Property

        Public Function Iscod_ccNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.cod_ccColumn)
        End Function

        Public Sub Setcod_ccNull()
            Me(Me.tablecp_extratover.cod_ccColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_titulo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.cod_tituloColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_titulo' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.cod_tituloColumn) = value
            End Set
        End Property

        Public Function Iscod_tituloNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.cod_tituloColumn)
        End Function

        Public Sub Setcod_tituloNull()
            Me(Me.tablecp_extratover.cod_tituloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property data() As Date
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.dataColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.dataColumn) = value
            End Set
        End Property

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tablecp_extratover.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property hora() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.horaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'hora' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.horaColumn) = value
            End Set
        End Property

        Public Function IshoraNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.horaColumn)
        End Function

        Public Sub SethoraNull()
            Me(Me.tablecp_extratover.horaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecp_extratover.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nome() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.nomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.nomeColumn) = value
            End Set
        End Property

        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.nomeColumn)
        End Function

        Public Sub SetnomeNull()
            Me(Me.tablecp_extratover.nomeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtpagamento() As Date
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.dtpagamentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtpagamento' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.dtpagamentoColumn) = value
            End Set
        End Property

        Public Function IsdtpagamentoNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.dtpagamentoColumn)
        End Function

        Public Sub SetdtpagamentoNull()
            Me(Me.tablecp_extratover.dtpagamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property tipodc() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.tipodcColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipodc' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.tipodcColumn) = value
            End Set
        End Property

        Public Function IstipodcNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.tipodcColumn)
        End Function

        Public Sub SettipodcNull()
            Me(Me.tablecp_extratover.tipodcColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property valorc() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.valorcColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorc' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.valorcColumn) = value
            End Set
        End Property

        Public Function IsvalorcNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.valorcColumn)
        End Function

        Public Sub SetvalorcNull()
            Me(Me.tablecp_extratover.valorcColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property valord() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.valordColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valord' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.valordColumn) = value
            End Set
        End Property

        Public Function IsvalordNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.valordColumn)
        End Function

        Public Sub SetvalordNull()
            Me(Me.tablecp_extratover.valordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property saldo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecp_extratover.saldoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'saldo' na tabela 'cp_extratover' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_extratover.saldoColumn) = value
            End Set
        End Property

        Public Function IssaldoNull() As Boolean
            Return Me.IsNull(Me.tablecp_extratover.saldoColumn)
        End Function

        Public Sub SetsaldoNull()
            Me(Me.tablecp_extratover.saldoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_extratoverRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_extratoverRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_extratoverRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_extratoverRow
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

    Public Delegate Sub cp_extratoverRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_extratoverRowChangeEvent)

    Partial Public Class cp_formapagtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_formapagtoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_formapagto"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_formapagtoRow
            Get
                Return CType(Me.Rows(index), cp_formapagtoRow)
            End Get
        End Property

        Public Event cp_formapagtoRowChanged As cp_formapagtoRowChangeEventHandler

        Public Event cp_formapagtoRowDeleted As cp_formapagtoRowChangeEventHandler

        Public Overloads Sub Addcp_formapagtoRow(ByVal row As cp_formapagtoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_formapagtoRow() As cp_formapagtoRow
            Return CType(Me.NewRow, cp_formapagtoRow)
        End Function

        Public Sub Removecp_formapagtoRow(ByVal row As cp_formapagtoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_formapagtoDataTable = CType(MyBase.Clone, cp_formapagtoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_formapagtoDataTable()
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
            Return New cp_formapagtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_formapagtoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_formapagtoRowChanged(Me, New cp_formapagtoRowChangeEvent(CType(e.Row, cp_formapagtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_formapagtoRowDeleted(Me, New cp_formapagtoRowChangeEvent(CType(e.Row, cp_formapagtoRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_formapagtoRow
        Inherits Global.System.Data.DataRow

        Private tablecp_formapagto As cp_formapagtoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_formapagto = CType(Me.Table, cp_formapagtoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_formapagto.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_formapagto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_formapagto.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_formapagto.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_formapagto.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_formapagto.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'cp_formapagto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_formapagto.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecp_formapagto.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecp_formapagto.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_formapagtoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_formapagtoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_formapagtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_formapagtoRow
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

    Public Delegate Sub cp_formapagtoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_formapagtoRowChangeEvent)

    Partial Public Class cp_grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_grupoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_grupo"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_grupoRow
            Get
                Return CType(Me.Rows(index), cp_grupoRow)
            End Get
        End Property

        Public Event cp_grupoRowChanged As cp_grupoRowChangeEventHandler

        Public Event cp_grupoRowDeleted As cp_grupoRowChangeEventHandler

        Public Overloads Sub Addcp_grupoRow(ByVal row As cp_grupoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_grupoRow() As cp_grupoRow
            Return CType(Me.NewRow, cp_grupoRow)
        End Function

        Public Sub Removecp_grupoRow(ByVal row As cp_grupoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_grupoDataTable = CType(MyBase.Clone, cp_grupoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_grupoDataTable()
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
            Return New cp_grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_grupoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_grupoRowChanged(Me, New cp_grupoRowChangeEvent(CType(e.Row, cp_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_grupoRowDeleted(Me, New cp_grupoRowChangeEvent(CType(e.Row, cp_grupoRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_grupoRow
        Inherits Global.System.Data.DataRow

        Private tablecp_grupo As cp_grupoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_grupo = CType(Me.Table, cp_grupoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_grupo.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_grupo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_grupo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_grupo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_grupo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'cp_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_grupo.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecp_grupo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecp_grupo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_grupoRow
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

    Public Delegate Sub cp_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_grupoRowChangeEvent)

    Partial Public Class cp_localtituloDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_localtituloRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn
        Private columnpadrao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_localtitulo"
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

        Public ReadOnly Property padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadrao
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_localtituloRow
            Get
                Return CType(Me.Rows(index), cp_localtituloRow)
            End Get
        End Property

        Public Event cp_localtituloRowChanged As cp_localtituloRowChangeEventHandler

        Public Event cp_localtituloRowDeleted As cp_localtituloRowChangeEventHandler

        Public Overloads Sub Addcp_localtituloRow(ByVal row As cp_localtituloRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_localtituloRow() As cp_localtituloRow
            Return CType(Me.NewRow, cp_localtituloRow)
        End Function

        Public Sub Removecp_localtituloRow(ByVal row As cp_localtituloRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_localtituloDataTable = CType(MyBase.Clone, cp_localtituloDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_localtituloDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnpadrao = MyBase.Columns("padrao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnpadrao = New Global.System.Data.DataColumn("padrao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadrao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_localtituloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_localtituloRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_localtituloRowChanged(Me, New cp_localtituloRowChangeEvent(CType(e.Row, cp_localtituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_localtituloRowDeleted(Me, New cp_localtituloRowChangeEvent(CType(e.Row, cp_localtituloRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_localtituloRow
        Inherits Global.System.Data.DataRow

        Private tablecp_localtitulo As cp_localtituloDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_localtitulo = CType(Me.Table, cp_localtituloDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_localtitulo.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_localtitulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_localtitulo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_localtitulo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_localtitulo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_localtitulo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'cp_localtitulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_localtitulo.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecp_localtitulo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecp_localtitulo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property padrao() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablecp_localtitulo.padraoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'padrao' na tabela 'cp_localtitulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_localtitulo.padraoColumn) = value
            End Set
        End Property

        Public Function IspadraoNull() As Boolean
            Return Me.IsNull(Me.tablecp_localtitulo.padraoColumn)
        End Function

        Public Sub SetpadraoNull()
            Me(Me.tablecp_localtitulo.padraoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_localtituloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_localtituloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_localtituloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_localtituloRow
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

    Public Delegate Sub cp_localtituloRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_localtituloRowChangeEvent)

    Partial Public Class cp_subgrupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_subgrupoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columncod_grupo As Global.System.Data.DataColumn
        Private columndescricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_subgrupo"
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

        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_subgrupoRow
            Get
                Return CType(Me.Rows(index), cp_subgrupoRow)
            End Get
        End Property

        Public Event cp_subgrupoRowChanged As cp_subgrupoRowChangeEventHandler

        Public Event cp_subgrupoRowDeleted As cp_subgrupoRowChangeEventHandler

        Public Overloads Sub Addcp_subgrupoRow(ByVal row As cp_subgrupoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_subgrupoRow() As cp_subgrupoRow
            Return CType(Me.NewRow, cp_subgrupoRow)
        End Function

        Public Sub Removecp_subgrupoRow(ByVal row As cp_subgrupoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_subgrupoDataTable = CType(MyBase.Clone, cp_subgrupoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_subgrupoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_subgrupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_subgrupoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_subgrupoRowChanged(Me, New cp_subgrupoRowChangeEvent(CType(e.Row, cp_subgrupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_subgrupoRowDeleted(Me, New cp_subgrupoRowChangeEvent(CType(e.Row, cp_subgrupoRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_subgrupoRow
        Inherits Global.System.Data.DataRow

        Private tablecp_subgrupo As cp_subgrupoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_subgrupo = CType(Me.Table, cp_subgrupoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_subgrupo.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_subgrupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_subgrupo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_subgrupo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_subgrupo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_grupo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_subgrupo.cod_grupoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_grupo' na tabela 'cp_subgrupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_subgrupo.cod_grupoColumn) = value
            End Set
        End Property

        Public Function Iscod_grupoNull() As Boolean
            Return Me.IsNull(Me.tablecp_subgrupo.cod_grupoColumn)
        End Function

        Public Sub Setcod_grupoNull()
            Me(Me.tablecp_subgrupo.cod_grupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_subgrupo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'cp_subgrupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_subgrupo.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecp_subgrupo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablecp_subgrupo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_subgrupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_subgrupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_subgrupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_subgrupoRow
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

    Public Delegate Sub cp_subgrupoRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_subgrupoRowChangeEvent)

    Partial Public Class cp_tituloDataTable
        Inherits Global.System.Data.TypedTableBase(Of cp_tituloRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columntitulo As Global.System.Data.DataColumn
        Private columnnparcela As Global.System.Data.DataColumn
        Private columndtvencimento As Global.System.Data.DataColumn
        Private columnvloriginal As Global.System.Data.DataColumn
        Private columnvldesconto As Global.System.Data.DataColumn
        Private columndocumento As Global.System.Data.DataColumn
        Private columncod_local As Global.System.Data.DataColumn
        Private columncod_status As Global.System.Data.DataColumn
        Private columndtpagamento As Global.System.Data.DataColumn
        Private columnvlpago As Global.System.Data.DataColumn
        Private columncod_cc As Global.System.Data.DataColumn
        Private columncod_formapagto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cp_titulo"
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

        Public ReadOnly Property tituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitulo
            End Get
        End Property

        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property

        Public ReadOnly Property dtvencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtvencimento
            End Get
        End Property

        Public ReadOnly Property vloriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvloriginal
            End Get
        End Property

        Public ReadOnly Property vldescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto
            End Get
        End Property

        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property

        Public ReadOnly Property cod_localColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_local
            End Get
        End Property

        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property

        Public ReadOnly Property dtpagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpagamento
            End Get
        End Property

        Public ReadOnly Property vlpagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlpago
            End Get
        End Property

        Public ReadOnly Property cod_ccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cc
            End Get
        End Property

        Public ReadOnly Property cod_formapagtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_formapagto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As cp_tituloRow
            Get
                Return CType(Me.Rows(index), cp_tituloRow)
            End Get
        End Property

        Public Event cp_tituloRowChanged As cp_tituloRowChangeEventHandler

        Public Event cp_tituloRowDeleted As cp_tituloRowChangeEventHandler

        Public Overloads Sub Addcp_tituloRow(ByVal row As cp_tituloRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newcp_tituloRow() As cp_tituloRow
            Return CType(Me.NewRow, cp_tituloRow)
        End Function

        Public Sub Removecp_tituloRow(ByVal row As cp_tituloRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cp_tituloDataTable = CType(MyBase.Clone, cp_tituloDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cp_tituloDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columntitulo = MyBase.Columns("titulo")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columndtvencimento = MyBase.Columns("dtvencimento")
            Me.columnvloriginal = MyBase.Columns("vloriginal")
            Me.columnvldesconto = MyBase.Columns("vldesconto")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columncod_local = MyBase.Columns("cod_local")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columndtpagamento = MyBase.Columns("dtpagamento")
            Me.columnvlpago = MyBase.Columns("vlpago")
            Me.columncod_cc = MyBase.Columns("cod_cc")
            Me.columncod_formapagto = MyBase.Columns("cod_formapagto")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columntitulo = New Global.System.Data.DataColumn("titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitulo)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columndtvencimento = New Global.System.Data.DataColumn("dtvencimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvencimento)
            Me.columnvloriginal = New Global.System.Data.DataColumn("vloriginal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvloriginal)
            Me.columnvldesconto = New Global.System.Data.DataColumn("vldesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columncod_local = New Global.System.Data.DataColumn("cod_local", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_local)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columndtpagamento = New Global.System.Data.DataColumn("dtpagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpagamento)
            Me.columnvlpago = New Global.System.Data.DataColumn("vlpago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlpago)
            Me.columncod_cc = New Global.System.Data.DataColumn("cod_cc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cc)
            Me.columncod_formapagto = New Global.System.Data.DataColumn("cod_formapagto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_formapagto)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cp_tituloRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cp_tituloRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cp_tituloRowChanged(Me, New cp_tituloRowChangeEvent(CType(e.Row, cp_tituloRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cp_tituloRowDeleted(Me, New cp_tituloRowChangeEvent(CType(e.Row, cp_tituloRow), e.Action))
        End Sub

    End Class

    Partial Public Class cp_tituloRow
        Inherits Global.System.Data.DataRow

        Private tablecp_titulo As cp_tituloDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecp_titulo = CType(Me.Table, cp_tituloDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablecp_titulo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property titulo() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.tituloColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'titulo' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.tituloColumn) = value
            End Set
        End Property

        Public Function IstituloNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.tituloColumn)
        End Function

        Public Sub SettituloNull()
            Me(Me.tablecp_titulo.tituloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nparcela() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.nparcelaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nparcela' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.nparcelaColumn) = value
            End Set
        End Property

        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.nparcelaColumn)
        End Function

        Public Sub SetnparcelaNull()
            Me(Me.tablecp_titulo.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtvencimento() As Date
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.dtvencimentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvencimento' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.dtvencimentoColumn) = value
            End Set
        End Property

        Public Function IsdtvencimentoNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.dtvencimentoColumn)
        End Function

        Public Sub SetdtvencimentoNull()
            Me(Me.tablecp_titulo.dtvencimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vloriginal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.vloriginalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vloriginal' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.vloriginalColumn) = value
            End Set
        End Property

        Public Function IsvloriginalNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.vloriginalColumn)
        End Function

        Public Sub SetvloriginalNull()
            Me(Me.tablecp_titulo.vloriginalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vldesconto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.vldescontoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vldesconto' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.vldescontoColumn) = value
            End Set
        End Property

        Public Function IsvldescontoNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.vldescontoColumn)
        End Function

        Public Sub SetvldescontoNull()
            Me(Me.tablecp_titulo.vldescontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property documento() As String
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.documentoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'documento' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.documentoColumn) = value
            End Set
        End Property

        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.documentoColumn)
        End Function

        Public Sub SetdocumentoNull()
            Me(Me.tablecp_titulo.documentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_local() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.cod_localColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_local' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.cod_localColumn) = value
            End Set
        End Property

        Public Function Iscod_localNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.cod_localColumn)
        End Function

        Public Sub Setcod_localNull()
            Me(Me.tablecp_titulo.cod_localColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_status() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.cod_statusColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.cod_statusColumn) = value
            End Set
        End Property

        Public Function Iscod_statusNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.cod_statusColumn)
        End Function

        Public Sub Setcod_statusNull()
            Me(Me.tablecp_titulo.cod_statusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtpagamento() As Date
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.dtpagamentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtpagamento' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.dtpagamentoColumn) = value
            End Set
        End Property

        Public Function IsdtpagamentoNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.dtpagamentoColumn)
        End Function

        Public Sub SetdtpagamentoNull()
            Me(Me.tablecp_titulo.dtpagamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vlpago() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.vlpagoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlpago' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.vlpagoColumn) = value
            End Set
        End Property

        Public Function IsvlpagoNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.vlpagoColumn)
        End Function

        Public Sub SetvlpagoNull()
            Me(Me.tablecp_titulo.vlpagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_cc() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.cod_ccColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cc' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.cod_ccColumn) = value
            End Set
        End Property

        Public Function Iscod_ccNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.cod_ccColumn)
        End Function

        Public Sub Setcod_ccNull()
            Me(Me.tablecp_titulo.cod_ccColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_formapagto() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecp_titulo.cod_formapagtoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_formapagto' na tabela 'cp_titulo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecp_titulo.cod_formapagtoColumn) = value
            End Set
        End Property

        Public Function Iscod_formapagtoNull() As Boolean
            Return Me.IsNull(Me.tablecp_titulo.cod_formapagtoColumn)
        End Function

        Public Sub Setcod_formapagtoNull()
            Me(Me.tablecp_titulo.cod_formapagtoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class cp_tituloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cp_tituloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cp_tituloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cp_tituloRow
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

    Public Delegate Sub cp_tituloRowChangeEventHandler(ByVal sender As Object, ByVal e As cp_tituloRowChangeEvent)

    Partial Public Class fornecedorDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedorRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columnfantasia As Global.System.Data.DataColumn
        Private columnrazao As Global.System.Data.DataColumn
        Private columncontato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor"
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

        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfantasia
            End Get
        End Property

        Public ReadOnly Property razaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrazao
            End Get
        End Property

        Public ReadOnly Property contatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontato
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As fornecedorRow
            Get
                Return CType(Me.Rows(index), fornecedorRow)
            End Get
        End Property

        Public Event fornecedorRowChanged As fornecedorRowChangeEventHandler

        Public Event fornecedorRowDeleted As fornecedorRowChangeEventHandler

        Public Overloads Sub AddfornecedorRow(ByVal row As fornecedorRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewfornecedorRow() As fornecedorRow
            Return CType(Me.NewRow, fornecedorRow)
        End Function

        Public Sub RemovefornecedorRow(ByVal row As fornecedorRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fornecedorDataTable = CType(MyBase.Clone, fornecedorDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fornecedorDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnfantasia = MyBase.Columns("fantasia")
            Me.columnrazao = MyBase.Columns("razao")
            Me.columncontato = MyBase.Columns("contato")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnfantasia = New Global.System.Data.DataColumn("fantasia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfantasia)
            Me.columnrazao = New Global.System.Data.DataColumn("razao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazao)
            Me.columncontato = New Global.System.Data.DataColumn("contato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontato)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedorRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedorRowChanged(Me, New fornecedorRowChangeEvent(CType(e.Row, fornecedorRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedorRowDeleted(Me, New fornecedorRowChangeEvent(CType(e.Row, fornecedorRow), e.Action))
        End Sub

    End Class

    Partial Public Class fornecedorRow
        Inherits Global.System.Data.DataRow

        Private tablefornecedor As fornecedorDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefornecedor = CType(Me.Table, fornecedorDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'fornecedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tablefornecedor.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fantasia() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor.fantasiaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fantasia' na tabela 'fornecedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor.fantasiaColumn) = value
            End Set
        End Property

        Public Function IsfantasiaNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor.fantasiaColumn)
        End Function

        Public Sub SetfantasiaNull()
            Me(Me.tablefornecedor.fantasiaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property razao() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor.razaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'razao' na tabela 'fornecedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor.razaoColumn) = value
            End Set
        End Property

        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor.razaoColumn)
        End Function

        Public Sub SetrazaoNull()
            Me(Me.tablefornecedor.razaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property contato() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor.contatoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contato' na tabela 'fornecedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor.contatoColumn) = value
            End Set
        End Property

        Public Function IscontatoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor.contatoColumn)
        End Function

        Public Sub SetcontatoNull()
            Me(Me.tablefornecedor.contatoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class fornecedorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedorRow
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

    Public Delegate Sub fornecedorRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedorRowChangeEvent)

    Partial Public Class fornecedor_contasDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedor_contasRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columncodpessoa As Global.System.Data.DataColumn
        Private columncodbanco As Global.System.Data.DataColumn
        Private columnagencia As Global.System.Data.DataColumn
        Private columnconta As Global.System.Data.DataColumn
        Private columncpfcnpj As Global.System.Data.DataColumn
        Private columnobs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor_contas"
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

        Public ReadOnly Property codpessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodpessoa
            End Get
        End Property

        Public ReadOnly Property codbancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodbanco
            End Get
        End Property

        Public ReadOnly Property agenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagencia
            End Get
        End Property

        Public ReadOnly Property contaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconta
            End Get
        End Property

        Public ReadOnly Property cpfcnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpfcnpj
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As fornecedor_contasRow
            Get
                Return CType(Me.Rows(index), fornecedor_contasRow)
            End Get
        End Property

        Public Event fornecedor_contasRowChanged As fornecedor_contasRowChangeEventHandler

        Public Event fornecedor_contasRowDeleted As fornecedor_contasRowChangeEventHandler

        Public Overloads Sub Addfornecedor_contasRow(ByVal row As fornecedor_contasRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newfornecedor_contasRow() As fornecedor_contasRow
            Return CType(Me.NewRow, fornecedor_contasRow)
        End Function

        Public Sub Removefornecedor_contasRow(ByVal row As fornecedor_contasRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fornecedor_contasDataTable = CType(MyBase.Clone, fornecedor_contasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fornecedor_contasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columncodpessoa = MyBase.Columns("codpessoa")
            Me.columncodbanco = MyBase.Columns("codbanco")
            Me.columnagencia = MyBase.Columns("agencia")
            Me.columnconta = MyBase.Columns("conta")
            Me.columncpfcnpj = MyBase.Columns("cpfcnpj")
            Me.columnobs = MyBase.Columns("obs")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columncodpessoa = New Global.System.Data.DataColumn("codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpessoa)
            Me.columncodbanco = New Global.System.Data.DataColumn("codbanco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodbanco)
            Me.columnagencia = New Global.System.Data.DataColumn("agencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagencia)
            Me.columnconta = New Global.System.Data.DataColumn("conta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconta)
            Me.columncpfcnpj = New Global.System.Data.DataColumn("cpfcnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpfcnpj)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedor_contasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedor_contasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedor_contasRowChanged(Me, New fornecedor_contasRowChangeEvent(CType(e.Row, fornecedor_contasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedor_contasRowDeleted(Me, New fornecedor_contasRowChangeEvent(CType(e.Row, fornecedor_contasRow), e.Action))
        End Sub

    End Class

    Partial Public Class fornecedor_contasRow
        Inherits Global.System.Data.DataRow

        Private tablefornecedor_contas As fornecedor_contasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefornecedor_contas = CType(Me.Table, fornecedor_contasDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_contas.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'fornecedor_contas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_contas.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_contas.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tablefornecedor_contas.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codpessoa() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_contas.codpessoaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codpessoa' na tabela 'fornecedor_contas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_contas.codpessoaColumn) = value
            End Set
        End Property

        Public Function IscodpessoaNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_contas.codpessoaColumn)
        End Function

        Public Sub SetcodpessoaNull()
            Me(Me.tablefornecedor_contas.codpessoaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codbanco() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_contas.codbancoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codbanco' na tabela 'fornecedor_contas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_contas.codbancoColumn) = value
            End Set
        End Property

        Public Function IscodbancoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_contas.codbancoColumn)
        End Function

        Public Sub SetcodbancoNull()
            Me(Me.tablefornecedor_contas.codbancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property agencia() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_contas.agenciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'agencia' na tabela 'fornecedor_contas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_contas.agenciaColumn) = value
            End Set
        End Property

        Public Function IsagenciaNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_contas.agenciaColumn)
        End Function

        Public Sub SetagenciaNull()
            Me(Me.tablefornecedor_contas.agenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property conta() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_contas.contaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'conta' na tabela 'fornecedor_contas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_contas.contaColumn) = value
            End Set
        End Property

        Public Function IscontaNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_contas.contaColumn)
        End Function

        Public Sub SetcontaNull()
            Me(Me.tablefornecedor_contas.contaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cpfcnpj() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_contas.cpfcnpjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpfcnpj' na tabela 'fornecedor_contas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_contas.cpfcnpjColumn) = value
            End Set
        End Property

        Public Function IscpfcnpjNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_contas.cpfcnpjColumn)
        End Function

        Public Sub SetcpfcnpjNull()
            Me(Me.tablefornecedor_contas.cpfcnpjColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property obs() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_contas.obsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'fornecedor_contas' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_contas.obsColumn) = value
            End Set
        End Property

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_contas.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tablefornecedor_contas.obsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class fornecedor_contasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedor_contasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedor_contasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedor_contasRow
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

    Public Delegate Sub fornecedor_contasRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedor_contasRowChangeEvent)

    Partial Public Class fornecedor_enderecosDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedor_enderecosRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columncodtipoendereco As Global.System.Data.DataColumn
        Private columnendereco As Global.System.Data.DataColumn
        Private columnbairro As Global.System.Data.DataColumn
        Private columncidade As Global.System.Data.DataColumn
        Private columnestado As Global.System.Data.DataColumn
        Private columncep As Global.System.Data.DataColumn
        Private columnpadrao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor_enderecos"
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

        Public ReadOnly Property codtipoenderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtipoendereco
            End Get
        End Property

        Public ReadOnly Property enderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendereco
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

        Public ReadOnly Property padraoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadrao
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As fornecedor_enderecosRow
            Get
                Return CType(Me.Rows(index), fornecedor_enderecosRow)
            End Get
        End Property

        Public Event fornecedor_enderecosRowChanged As fornecedor_enderecosRowChangeEventHandler

        Public Event fornecedor_enderecosRowDeleted As fornecedor_enderecosRowChangeEventHandler

        Public Overloads Sub Addfornecedor_enderecosRow(ByVal row As fornecedor_enderecosRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newfornecedor_enderecosRow() As fornecedor_enderecosRow
            Return CType(Me.NewRow, fornecedor_enderecosRow)
        End Function

        Public Sub Removefornecedor_enderecosRow(ByVal row As fornecedor_enderecosRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fornecedor_enderecosDataTable = CType(MyBase.Clone, fornecedor_enderecosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fornecedor_enderecosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columncodtipoendereco = MyBase.Columns("codtipoendereco")
            Me.columnendereco = MyBase.Columns("endereco")
            Me.columnbairro = MyBase.Columns("bairro")
            Me.columncidade = MyBase.Columns("cidade")
            Me.columnestado = MyBase.Columns("estado")
            Me.columncep = MyBase.Columns("cep")
            Me.columnpadrao = MyBase.Columns("padrao")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columncodtipoendereco = New Global.System.Data.DataColumn("codtipoendereco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipoendereco)
            Me.columnendereco = New Global.System.Data.DataColumn("endereco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendereco)
            Me.columnbairro = New Global.System.Data.DataColumn("bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairro)
            Me.columncidade = New Global.System.Data.DataColumn("cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidade)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columncep = New Global.System.Data.DataColumn("cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncep)
            Me.columnpadrao = New Global.System.Data.DataColumn("padrao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadrao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedor_enderecosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedor_enderecosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedor_enderecosRowChanged(Me, New fornecedor_enderecosRowChangeEvent(CType(e.Row, fornecedor_enderecosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedor_enderecosRowDeleted(Me, New fornecedor_enderecosRowChangeEvent(CType(e.Row, fornecedor_enderecosRow), e.Action))
        End Sub

    End Class

    Partial Public Class fornecedor_enderecosRow
        Inherits Global.System.Data.DataRow

        Private tablefornecedor_enderecos As fornecedor_enderecosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefornecedor_enderecos = CType(Me.Table, fornecedor_enderecosDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tablefornecedor_enderecos.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codtipoendereco() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.codtipoenderecoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codtipoendereco' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.codtipoenderecoColumn) = value
            End Set
        End Property

        Public Function IscodtipoenderecoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.codtipoenderecoColumn)
        End Function

        Public Sub SetcodtipoenderecoNull()
            Me(Me.tablefornecedor_enderecos.codtipoenderecoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property endereco() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.enderecoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'endereco' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.enderecoColumn) = value
            End Set
        End Property

        Public Function IsenderecoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.enderecoColumn)
        End Function

        Public Sub SetenderecoNull()
            Me(Me.tablefornecedor_enderecos.enderecoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property bairro() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.bairroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bairro' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.bairroColumn) = value
            End Set
        End Property

        Public Function IsbairroNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.bairroColumn)
        End Function

        Public Sub SetbairroNull()
            Me(Me.tablefornecedor_enderecos.bairroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cidade() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.cidadeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cidade' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.cidadeColumn) = value
            End Set
        End Property

        Public Function IscidadeNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.cidadeColumn)
        End Function

        Public Sub SetcidadeNull()
            Me(Me.tablefornecedor_enderecos.cidadeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property estado() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.estadoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'estado' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.estadoColumn) = value
            End Set
        End Property

        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.estadoColumn)
        End Function

        Public Sub SetestadoNull()
            Me(Me.tablefornecedor_enderecos.estadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cep() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.cepColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cep' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.cepColumn) = value
            End Set
        End Property

        Public Function IscepNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.cepColumn)
        End Function

        Public Sub SetcepNull()
            Me(Me.tablefornecedor_enderecos.cepColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property padrao() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_enderecos.padraoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'padrao' na tabela 'fornecedor_enderecos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_enderecos.padraoColumn) = value
            End Set
        End Property

        Public Function IspadraoNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_enderecos.padraoColumn)
        End Function

        Public Sub SetpadraoNull()
            Me(Me.tablefornecedor_enderecos.padraoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class fornecedor_enderecosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedor_enderecosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedor_enderecosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedor_enderecosRow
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

    Public Delegate Sub fornecedor_enderecosRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedor_enderecosRowChangeEvent)

    Partial Public Class fornecedor_fonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedor_fonesRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columncodtipofone As Global.System.Data.DataColumn
        Private columnfone As Global.System.Data.DataColumn
        Private columnobs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor_fones"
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

        Public ReadOnly Property codtipofoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtipofone
            End Get
        End Property

        Public ReadOnly Property foneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfone
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As fornecedor_fonesRow
            Get
                Return CType(Me.Rows(index), fornecedor_fonesRow)
            End Get
        End Property

        Public Event fornecedor_fonesRowChanged As fornecedor_fonesRowChangeEventHandler

        Public Event fornecedor_fonesRowDeleted As fornecedor_fonesRowChangeEventHandler

        Public Overloads Sub Addfornecedor_fonesRow(ByVal row As fornecedor_fonesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newfornecedor_fonesRow() As fornecedor_fonesRow
            Return CType(Me.NewRow, fornecedor_fonesRow)
        End Function

        Public Sub Removefornecedor_fonesRow(ByVal row As fornecedor_fonesRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fornecedor_fonesDataTable = CType(MyBase.Clone, fornecedor_fonesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fornecedor_fonesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columncodtipofone = MyBase.Columns("codtipofone")
            Me.columnfone = MyBase.Columns("fone")
            Me.columnobs = MyBase.Columns("obs")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columncodtipofone = New Global.System.Data.DataColumn("codtipofone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipofone)
            Me.columnfone = New Global.System.Data.DataColumn("fone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfone)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedor_fonesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedor_fonesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedor_fonesRowChanged(Me, New fornecedor_fonesRowChangeEvent(CType(e.Row, fornecedor_fonesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedor_fonesRowDeleted(Me, New fornecedor_fonesRowChangeEvent(CType(e.Row, fornecedor_fonesRow), e.Action))
        End Sub

    End Class

    Partial Public Class fornecedor_fonesRow
        Inherits Global.System.Data.DataRow

        Private tablefornecedor_fones As fornecedor_fonesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefornecedor_fones = CType(Me.Table, fornecedor_fonesDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_fones.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'fornecedor_fones' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_fones.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_fones.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tablefornecedor_fones.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codtipofone() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_fones.codtipofoneColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codtipofone' na tabela 'fornecedor_fones' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_fones.codtipofoneColumn) = value
            End Set
        End Property

        Public Function IscodtipofoneNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_fones.codtipofoneColumn)
        End Function

        Public Sub SetcodtipofoneNull()
            Me(Me.tablefornecedor_fones.codtipofoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fone() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_fones.foneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fone' na tabela 'fornecedor_fones' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_fones.foneColumn) = value
            End Set
        End Property

        Public Function IsfoneNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_fones.foneColumn)
        End Function

        Public Sub SetfoneNull()
            Me(Me.tablefornecedor_fones.foneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property obs() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_fones.obsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'fornecedor_fones' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_fones.obsColumn) = value
            End Set
        End Property

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_fones.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tablefornecedor_fones.obsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class fornecedor_fonesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedor_fonesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedor_fonesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedor_fonesRow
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

    Public Delegate Sub fornecedor_fonesRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedor_fonesRowChangeEvent)

    Partial Public Class fornecedor_internetDataTable
        Inherits Global.System.Data.TypedTableBase(Of fornecedor_internetRow)

        Private columnchave As Global.System.Data.DataColumn
        Private columncodtipointernet As Global.System.Data.DataColumn
        Private columninternet As Global.System.Data.DataColumn
        Private columnobs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "fornecedor_internet"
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

        Public ReadOnly Property codtipointernetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtipointernet
            End Get
        End Property

        Public ReadOnly Property internetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninternet
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As fornecedor_internetRow
            Get
                Return CType(Me.Rows(index), fornecedor_internetRow)
            End Get
        End Property

        Public Event fornecedor_internetRowChanged As fornecedor_internetRowChangeEventHandler

        Public Event fornecedor_internetRowDeleted As fornecedor_internetRowChangeEventHandler

        Public Overloads Sub Addfornecedor_internetRow(ByVal row As fornecedor_internetRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newfornecedor_internetRow() As fornecedor_internetRow
            Return CType(Me.NewRow, fornecedor_internetRow)
        End Function

        Public Sub Removefornecedor_internetRow(ByVal row As fornecedor_internetRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fornecedor_internetDataTable = CType(MyBase.Clone, fornecedor_internetDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fornecedor_internetDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columncodtipointernet = MyBase.Columns("codtipointernet")
            Me.columninternet = MyBase.Columns("internet")
            Me.columnobs = MyBase.Columns("obs")
        End Sub

        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columncodtipointernet = New Global.System.Data.DataColumn("codtipointernet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipointernet)
            Me.columninternet = New Global.System.Data.DataColumn("internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninternet)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fornecedor_internetRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fornecedor_internetRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fornecedor_internetRowChanged(Me, New fornecedor_internetRowChangeEvent(CType(e.Row, fornecedor_internetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fornecedor_internetRowDeleted(Me, New fornecedor_internetRowChangeEvent(CType(e.Row, fornecedor_internetRow), e.Action))
        End Sub

    End Class

    Partial Public Class fornecedor_internetRow
        Inherits Global.System.Data.DataRow

        Private tablefornecedor_internet As fornecedor_internetDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefornecedor_internet = CType(Me.Table, fornecedor_internetDataTable)
        End Sub

        Public Property chave() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_internet.chaveColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chave' na tabela 'fornecedor_internet' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_internet.chaveColumn) = value
            End Set
        End Property

        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_internet.chaveColumn)
        End Function

        Public Sub SetchaveNull()
            Me(Me.tablefornecedor_internet.chaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property codtipointernet() As Integer
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_internet.codtipointernetColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codtipointernet' na tabela 'fornecedor_internet' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_internet.codtipointernetColumn) = value
            End Set
        End Property

        Public Function IscodtipointernetNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_internet.codtipointernetColumn)
        End Function

        Public Sub SetcodtipointernetNull()
            Me(Me.tablefornecedor_internet.codtipointernetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property internet() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_internet.internetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'internet' na tabela 'fornecedor_internet' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_internet.internetColumn) = value
            End Set
        End Property

        Public Function IsinternetNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_internet.internetColumn)
        End Function

        Public Sub SetinternetNull()
            Me(Me.tablefornecedor_internet.internetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property obs() As String
            Get
                Try
                    Return CType(Me(Me.tablefornecedor_internet.obsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'fornecedor_internet' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefornecedor_internet.obsColumn) = value
            End Set
        End Property

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablefornecedor_internet.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tablefornecedor_internet.obsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class fornecedor_internetRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As fornecedor_internetRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As fornecedor_internetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As fornecedor_internetRow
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

    Public Delegate Sub fornecedor_internetRowChangeEventHandler(ByVal sender As Object, ByVal e As fornecedor_internetRowChangeEvent)

    Partial Public Class grafico_grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of grafico_grupoRow)

        Private columndescricao As Global.System.Data.DataColumn
        Private columnvalor As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "grafico_grupo"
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

        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As grafico_grupoRow
            Get
                Return CType(Me.Rows(index), grafico_grupoRow)
            End Get
        End Property

        Public Event grafico_grupoRowChanged As grafico_grupoRowChangeEventHandler

        Public Event grafico_grupoRowDeleted As grafico_grupoRowChangeEventHandler

        Public Overloads Sub Addgrafico_grupoRow(ByVal row As grafico_grupoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newgrafico_grupoRow() As grafico_grupoRow
            Return CType(Me.NewRow, grafico_grupoRow)
        End Function

        Public Sub Removegrafico_grupoRow(ByVal row As grafico_grupoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As grafico_grupoDataTable = CType(MyBase.Clone, grafico_grupoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New grafico_grupoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columnvalor = MyBase.Columns("valor")
        End Sub

        Private Sub InitClass()
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New grafico_grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(grafico_grupoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent grafico_grupoRowChanged(Me, New grafico_grupoRowChangeEvent(CType(e.Row, grafico_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent grafico_grupoRowDeleted(Me, New grafico_grupoRowChangeEvent(CType(e.Row, grafico_grupoRow), e.Action))
        End Sub

    End Class

    Partial Public Class grafico_grupoRow
        Inherits Global.System.Data.DataRow

        Private tablegrafico_grupo As grafico_grupoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegrafico_grupo = CType(Me.Table, grafico_grupoDataTable)
        End Sub

        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablegrafico_grupo.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'grafico_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_grupo.descricaoColumn) = value
            End Set
        End Property

        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_grupo.descricaoColumn)
        End Function

        Public Sub SetdescricaoNull()
            Me(Me.tablegrafico_grupo.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property valor() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablegrafico_grupo.valorColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'grafico_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_grupo.valorColumn) = value
            End Set
        End Property

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_grupo.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tablegrafico_grupo.valorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class grafico_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As grafico_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As grafico_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As grafico_grupoRow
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

    Public Delegate Sub grafico_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As grafico_grupoRowChangeEvent)

    Partial Public Class pagar_receberDataTable
        Inherits Global.System.Data.TypedTableBase(Of pagar_receberRow)

        Private columndata As Global.System.Data.DataColumn
        Private columnpagar As Global.System.Data.DataColumn
        Private columnreceber As Global.System.Data.DataColumn
        Private columndiferenca As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "pagar_receber"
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

        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property

        Public ReadOnly Property pagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagar
            End Get
        End Property

        Public ReadOnly Property receberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreceber
            End Get
        End Property

        Public ReadOnly Property diferencaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiferenca
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As pagar_receberRow
            Get
                Return CType(Me.Rows(index), pagar_receberRow)
            End Get
        End Property

        Public Event pagar_receberRowChanged As pagar_receberRowChangeEventHandler

        Public Event pagar_receberRowDeleted As pagar_receberRowChangeEventHandler

        Public Overloads Sub Addpagar_receberRow(ByVal row As pagar_receberRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newpagar_receberRow() As pagar_receberRow
            Return CType(Me.NewRow, pagar_receberRow)
        End Function

        Public Sub Removepagar_receberRow(ByVal row As pagar_receberRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pagar_receberDataTable = CType(MyBase.Clone, pagar_receberDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pagar_receberDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndata = MyBase.Columns("data")
            Me.columnpagar = MyBase.Columns("pagar")
            Me.columnreceber = MyBase.Columns("receber")
            Me.columndiferenca = MyBase.Columns("diferenca")
        End Sub

        Private Sub InitClass()
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnpagar = New Global.System.Data.DataColumn("pagar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagar)
            Me.columnreceber = New Global.System.Data.DataColumn("receber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreceber)
            Me.columndiferenca = New Global.System.Data.DataColumn("diferenca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiferenca)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pagar_receberRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pagar_receberRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pagar_receberRowChanged(Me, New pagar_receberRowChangeEvent(CType(e.Row, pagar_receberRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pagar_receberRowDeleted(Me, New pagar_receberRowChangeEvent(CType(e.Row, pagar_receberRow), e.Action))
        End Sub

    End Class

    Partial Public Class pagar_receberRow
        Inherits Global.System.Data.DataRow

        Private tablepagar_receber As pagar_receberDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepagar_receber = CType(Me.Table, pagar_receberDataTable)
        End Sub

        Public Property data() As Date
            Get
                Try
                    Return CType(Me(Me.tablepagar_receber.dataColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'pagar_receber' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagar_receber.dataColumn) = value
            End Set
        End Property

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablepagar_receber.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tablepagar_receber.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property pagar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepagar_receber.pagarColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pagar' na tabela 'pagar_receber' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagar_receber.pagarColumn) = value
            End Set
        End Property

        Public Function IspagarNull() As Boolean
            Return Me.IsNull(Me.tablepagar_receber.pagarColumn)
        End Function

        Public Sub SetpagarNull()
            Me(Me.tablepagar_receber.pagarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property receber() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepagar_receber.receberColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'receber' na tabela 'pagar_receber' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagar_receber.receberColumn) = value
            End Set
        End Property

        Public Function IsreceberNull() As Boolean
            Return Me.IsNull(Me.tablepagar_receber.receberColumn)
        End Function

        Public Sub SetreceberNull()
            Me(Me.tablepagar_receber.receberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property diferenca() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablepagar_receber.diferencaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'diferenca' na tabela 'pagar_receber' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagar_receber.diferencaColumn) = value
            End Set
        End Property

        Public Function IsdiferencaNull() As Boolean
            Return Me.IsNull(Me.tablepagar_receber.diferencaColumn)
        End Function

        Public Sub SetdiferencaNull()
            Me(Me.tablepagar_receber.diferencaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class pagar_receberRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pagar_receberRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pagar_receberRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pagar_receberRow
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

    Public Delegate Sub pagar_receberRowChangeEventHandler(ByVal sender As Object, ByVal e As pagar_receberRowChangeEvent)

    Partial Public Class seleciona_grupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of seleciona_grupoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columndescricao_completa As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "seleciona_grupo"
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

        Public ReadOnly Property descricao_completaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_completa
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As seleciona_grupoRow
            Get
                Return CType(Me.Rows(index), seleciona_grupoRow)
            End Get
        End Property

        Public Event seleciona_grupoRowChanged As seleciona_grupoRowChangeEventHandler

        Public Event seleciona_grupoRowDeleted As seleciona_grupoRowChangeEventHandler

        Public Overloads Sub Addseleciona_grupoRow(ByVal row As seleciona_grupoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newseleciona_grupoRow() As seleciona_grupoRow
            Return CType(Me.NewRow, seleciona_grupoRow)
        End Function

        Public Sub Removeseleciona_grupoRow(ByVal row As seleciona_grupoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seleciona_grupoDataTable = CType(MyBase.Clone, seleciona_grupoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seleciona_grupoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao_completa = MyBase.Columns("descricao_completa")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao_completa = New Global.System.Data.DataColumn("descricao_completa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao_completa)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seleciona_grupoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seleciona_grupoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seleciona_grupoRowChanged(Me, New seleciona_grupoRowChangeEvent(CType(e.Row, seleciona_grupoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seleciona_grupoRowDeleted(Me, New seleciona_grupoRowChangeEvent(CType(e.Row, seleciona_grupoRow), e.Action))
        End Sub

    End Class

    Partial Public Class seleciona_grupoRow
        Inherits Global.System.Data.DataRow

        Private tableseleciona_grupo As seleciona_grupoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseleciona_grupo = CType(Me.Table, seleciona_grupoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableseleciona_grupo.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'seleciona_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseleciona_grupo.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableseleciona_grupo.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tableseleciona_grupo.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property descricao_completa() As String
            Get
                Try
                    Return CType(Me(Me.tableseleciona_grupo.descricao_completaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao_completa' na tabela 'seleciona_grupo' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseleciona_grupo.descricao_completaColumn) = value
            End Set
        End Property

        Public Function Isdescricao_completaNull() As Boolean
            Return Me.IsNull(Me.tableseleciona_grupo.descricao_completaColumn)
        End Function

        Public Sub Setdescricao_completaNull()
            Me(Me.tableseleciona_grupo.descricao_completaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class seleciona_grupoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As seleciona_grupoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As seleciona_grupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As seleciona_grupoRow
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

    Public Delegate Sub seleciona_grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As seleciona_grupoRowChangeEvent)

    Partial Public Class titulos_abertoDataTable
        Inherits Global.System.Data.TypedTableBase(Of titulos_abertoRow)

        Private columncodigo As Global.System.Data.DataColumn
        Private columncod_nota As Global.System.Data.DataColumn
        Private columntitulo As Global.System.Data.DataColumn
        Private columnnparcela As Global.System.Data.DataColumn
        Private columndtvencimento As Global.System.Data.DataColumn
        Private columnvloriginal As Global.System.Data.DataColumn
        Private columnvldesconto As Global.System.Data.DataColumn
        Private columndocumento As Global.System.Data.DataColumn
        Private columnnota As Global.System.Data.DataColumn
        Private columndtemissao As Global.System.Data.DataColumn
        Private columnvlbruto As Global.System.Data.DataColumn
        Private columnvldesconto1 As Global.System.Data.DataColumn
        Private columnvlliquido As Global.System.Data.DataColumn
        Private columnautomatico As Global.System.Data.DataColumn
        Private columnobs As Global.System.Data.DataColumn
        Private columnfornecedor_descricao As Global.System.Data.DataColumn
        Private columnccusto_descricao As Global.System.Data.DataColumn
        Private columngrupo_descricao As Global.System.Data.DataColumn
        Private columnsubgrupo_descricao As Global.System.Data.DataColumn
        Private columnlocaltitulo_descricao As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "titulos_aberto"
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

        Public ReadOnly Property cod_notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_nota
            End Get
        End Property

        Public ReadOnly Property tituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitulo
            End Get
        End Property

        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property

        Public ReadOnly Property dtvencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtvencimento
            End Get
        End Property

        Public ReadOnly Property vloriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvloriginal
            End Get
        End Property

        Public ReadOnly Property vldescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto
            End Get
        End Property

        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property

        Public ReadOnly Property notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota
            End Get
        End Property

        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property

        Public ReadOnly Property vlbrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlbruto
            End Get
        End Property

        Public ReadOnly Property vldesconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto1
            End Get
        End Property

        Public ReadOnly Property vlliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlliquido
            End Get
        End Property

        Public ReadOnly Property automaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnautomatico
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        Public ReadOnly Property fornecedor_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfornecedor_descricao
            End Get
        End Property

        Public ReadOnly Property ccusto_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccusto_descricao
            End Get
        End Property

        Public ReadOnly Property grupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_descricao
            End Get
        End Property

        Public ReadOnly Property subgrupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubgrupo_descricao
            End Get
        End Property

        Public ReadOnly Property localtitulo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocaltitulo_descricao
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As titulos_abertoRow
            Get
                Return CType(Me.Rows(index), titulos_abertoRow)
            End Get
        End Property

        Public Event titulos_abertoRowChanged As titulos_abertoRowChangeEventHandler

        Public Event titulos_abertoRowDeleted As titulos_abertoRowChangeEventHandler

        Public Overloads Sub Addtitulos_abertoRow(ByVal row As titulos_abertoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newtitulos_abertoRow() As titulos_abertoRow
            Return CType(Me.NewRow, titulos_abertoRow)
        End Function

        Public Sub Removetitulos_abertoRow(ByVal row As titulos_abertoRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As titulos_abertoDataTable = CType(MyBase.Clone, titulos_abertoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New titulos_abertoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_nota = MyBase.Columns("cod_nota")
            Me.columntitulo = MyBase.Columns("titulo")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columndtvencimento = MyBase.Columns("dtvencimento")
            Me.columnvloriginal = MyBase.Columns("vloriginal")
            Me.columnvldesconto = MyBase.Columns("vldesconto")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columnnota = MyBase.Columns("nota")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columnvlbruto = MyBase.Columns("vlbruto")
            Me.columnvldesconto1 = MyBase.Columns("vldesconto1")
            Me.columnvlliquido = MyBase.Columns("vlliquido")
            Me.columnautomatico = MyBase.Columns("automatico")
            Me.columnobs = MyBase.Columns("obs")
            Me.columnfornecedor_descricao = MyBase.Columns("fornecedor_descricao")
            Me.columnccusto_descricao = MyBase.Columns("ccusto_descricao")
            Me.columngrupo_descricao = MyBase.Columns("grupo_descricao")
            Me.columnsubgrupo_descricao = MyBase.Columns("subgrupo_descricao")
            Me.columnlocaltitulo_descricao = MyBase.Columns("localtitulo_descricao")
        End Sub

        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_nota = New Global.System.Data.DataColumn("cod_nota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_nota)
            Me.columntitulo = New Global.System.Data.DataColumn("titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitulo)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columndtvencimento = New Global.System.Data.DataColumn("dtvencimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvencimento)
            Me.columnvloriginal = New Global.System.Data.DataColumn("vloriginal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvloriginal)
            Me.columnvldesconto = New Global.System.Data.DataColumn("vldesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columnnota = New Global.System.Data.DataColumn("nota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columnvlbruto = New Global.System.Data.DataColumn("vlbruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlbruto)
            Me.columnvldesconto1 = New Global.System.Data.DataColumn("vldesconto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto1)
            Me.columnvlliquido = New Global.System.Data.DataColumn("vlliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlliquido)
            Me.columnautomatico = New Global.System.Data.DataColumn("automatico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautomatico)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columnfornecedor_descricao = New Global.System.Data.DataColumn("fornecedor_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfornecedor_descricao)
            Me.columnccusto_descricao = New Global.System.Data.DataColumn("ccusto_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccusto_descricao)
            Me.columngrupo_descricao = New Global.System.Data.DataColumn("grupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_descricao)
            Me.columnsubgrupo_descricao = New Global.System.Data.DataColumn("subgrupo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubgrupo_descricao)
            Me.columnlocaltitulo_descricao = New Global.System.Data.DataColumn("localtitulo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocaltitulo_descricao)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New titulos_abertoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(titulos_abertoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent titulos_abertoRowChanged(Me, New titulos_abertoRowChangeEvent(CType(e.Row, titulos_abertoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent titulos_abertoRowDeleted(Me, New titulos_abertoRowChangeEvent(CType(e.Row, titulos_abertoRow), e.Action))
        End Sub

    End Class

    Partial Public Class titulos_abertoRow
        Inherits Global.System.Data.DataRow

        Private tabletitulos_aberto As titulos_abertoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletitulos_aberto = CType(Me.Table, titulos_abertoDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tabletitulos_aberto.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_nota() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.cod_notaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_nota' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.cod_notaColumn) = value
            End Set
        End Property

        Public Function Iscod_notaNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.cod_notaColumn)
        End Function

        Public Sub Setcod_notaNull()
            Me(Me.tabletitulos_aberto.cod_notaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property titulo() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.tituloColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'titulo' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.tituloColumn) = value
            End Set
        End Property

        Public Function IstituloNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.tituloColumn)
        End Function

        Public Sub SettituloNull()
            Me(Me.tabletitulos_aberto.tituloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nparcela() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.nparcelaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nparcela' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.nparcelaColumn) = value
            End Set
        End Property

        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.nparcelaColumn)
        End Function

        Public Sub SetnparcelaNull()
            Me(Me.tabletitulos_aberto.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtvencimento() As Date
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.dtvencimentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvencimento' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.dtvencimentoColumn) = value
            End Set
        End Property

        Public Function IsdtvencimentoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.dtvencimentoColumn)
        End Function

        Public Sub SetdtvencimentoNull()
            Me(Me.tabletitulos_aberto.dtvencimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vloriginal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.vloriginalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vloriginal' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.vloriginalColumn) = value
            End Set
        End Property

        Public Function IsvloriginalNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.vloriginalColumn)
        End Function

        Public Sub SetvloriginalNull()
            Me(Me.tabletitulos_aberto.vloriginalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vldesconto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.vldescontoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vldesconto' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.vldescontoColumn) = value
            End Set
        End Property

        Public Function IsvldescontoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.vldescontoColumn)
        End Function

        Public Sub SetvldescontoNull()
            Me(Me.tabletitulos_aberto.vldescontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property documento() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.documentoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'documento' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.documentoColumn) = value
            End Set
        End Property

        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.documentoColumn)
        End Function

        Public Sub SetdocumentoNull()
            Me(Me.tabletitulos_aberto.documentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nota() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.notaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nota' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.notaColumn) = value
            End Set
        End Property

        Public Function IsnotaNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.notaColumn)
        End Function

        Public Sub SetnotaNull()
            Me(Me.tabletitulos_aberto.notaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtemissao() As Date
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.dtemissaoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.dtemissaoColumn) = value
            End Set
        End Property

        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.dtemissaoColumn)
        End Function

        Public Sub SetdtemissaoNull()
            Me(Me.tabletitulos_aberto.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vlbruto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.vlbrutoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlbruto' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.vlbrutoColumn) = value
            End Set
        End Property

        Public Function IsvlbrutoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.vlbrutoColumn)
        End Function

        Public Sub SetvlbrutoNull()
            Me(Me.tabletitulos_aberto.vlbrutoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vldesconto1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.vldesconto1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vldesconto1' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.vldesconto1Column) = value
            End Set
        End Property

        Public Function Isvldesconto1Null() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.vldesconto1Column)
        End Function

        Public Sub Setvldesconto1Null()
            Me(Me.tabletitulos_aberto.vldesconto1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property vlliquido() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.vlliquidoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlliquido' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.vlliquidoColumn) = value
            End Set
        End Property

        Public Function IsvlliquidoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.vlliquidoColumn)
        End Function

        Public Sub SetvlliquidoNull()
            Me(Me.tabletitulos_aberto.vlliquidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property automatico() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.automaticoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'automatico' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.automaticoColumn) = value
            End Set
        End Property

        Public Function IsautomaticoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.automaticoColumn)
        End Function

        Public Sub SetautomaticoNull()
            Me(Me.tabletitulos_aberto.automaticoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property obs() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.obsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.obsColumn) = value
            End Set
        End Property

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tabletitulos_aberto.obsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fornecedor_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.fornecedor_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fornecedor_descricao' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.fornecedor_descricaoColumn) = value
            End Set
        End Property

        Public Function Isfornecedor_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.fornecedor_descricaoColumn)
        End Function

        Public Sub Setfornecedor_descricaoNull()
            Me(Me.tabletitulos_aberto.fornecedor_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ccusto_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.ccusto_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ccusto_descricao' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.ccusto_descricaoColumn) = value
            End Set
        End Property

        Public Function Isccusto_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.ccusto_descricaoColumn)
        End Function

        Public Sub Setccusto_descricaoNull()
            Me(Me.tabletitulos_aberto.ccusto_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property grupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.grupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'grupo_descricao' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.grupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Isgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.grupo_descricaoColumn)
        End Function

        Public Sub Setgrupo_descricaoNull()
            Me(Me.tabletitulos_aberto.grupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property subgrupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.subgrupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'subgrupo_descricao' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.subgrupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Issubgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.subgrupo_descricaoColumn)
        End Function

        Public Sub Setsubgrupo_descricaoNull()
            Me(Me.tabletitulos_aberto.subgrupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property localtitulo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_aberto.localtitulo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'localtitulo_descricao' na tabela 'titulos_aberto' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_aberto.localtitulo_descricaoColumn) = value
            End Set
        End Property

        Public Function Islocaltitulo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_aberto.localtitulo_descricaoColumn)
        End Function

        Public Sub Setlocaltitulo_descricaoNull()
            Me(Me.tabletitulos_aberto.localtitulo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class titulos_abertoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As titulos_abertoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As titulos_abertoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As titulos_abertoRow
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

    Public Delegate Sub titulos_abertoRowChangeEventHandler(ByVal sender As Object, ByVal e As titulos_abertoRowChangeEvent)

    Partial Public Class acumulado_diaDataTable
        Public Event acumulado_diaRowDeleted As acumulado_diaRowChangeEventHandler

        Public Overloads Sub Addacumulado_diaRow(ByVal row As acumulado_diaRow)
            Me.Rows.Add(row)
        End Sub

        Public Function Newacumulado_diaRow() As acumulado_diaRow
            Return CType(Me.NewRow, acumulado_diaRow)
        End Function

        Public Sub Removeacumulado_diaRow(ByVal row As acumulado_diaRow)
            Me.Rows.Remove(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As acumulado_diaDataTable = CType(MyBase.Clone, acumulado_diaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New acumulado_diaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columndata = MyBase.Columns("data")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columnacumulado = MyBase.Columns("acumulado")
        End Sub

        Private Sub InitClass()
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columnacumulado = New Global.System.Data.DataColumn("acumulado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacumulado)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acumulado_diaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acumulado_diaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent acumulado_diaRowChanged(Me, New acumulado_diaRowChangeEvent(CType(e.Row, acumulado_diaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent acumulado_diaRowDeleted(Me, New acumulado_diaRowChangeEvent(CType(e.Row, acumulado_diaRow), e.Action))
        End Sub

    End Class

    Partial Public Class acumulado_diaRow
        Inherits Global.System.Data.DataRow

        Private tableacumulado_dia As acumulado_diaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacumulado_dia = CType(Me.Table, acumulado_diaDataTable)
        End Sub

        Public Property data() As Date
            Get
                Try
                    Return CType(Me(Me.tableacumulado_dia.dataColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'data' na tabela 'acumulado_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacumulado_dia.dataColumn) = value
            End Set
        End Property

        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableacumulado_dia.dataColumn)
        End Function

        Public Sub SetdataNull()
            Me(Me.tableacumulado_dia.dataColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property valor() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableacumulado_dia.valorColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'acumulado_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacumulado_dia.valorColumn) = value
            End Set
        End Property

        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableacumulado_dia.valorColumn)
        End Function

        Public Sub SetvalorNull()
            Me(Me.tableacumulado_dia.valorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property acumulado() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableacumulado_dia.acumuladoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'acumulado' na tabela 'acumulado_dia' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacumulado_dia.acumuladoColumn) = value
            End Set
        End Property

        Public Function IsacumuladoNull() As Boolean
            Return Me.IsNull(Me.tableacumulado_dia.acumuladoColumn)
        End Function

        Public Sub SetacumuladoNull()
            Me(Me.tableacumulado_dia.acumuladoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class acumulado_diaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As acumulado_diaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As acumulado_diaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As acumulado_diaRow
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

    Public Delegate Sub acumulado_diaRowChangeEventHandler(ByVal sender As Object, ByVal e As acumulado_diaRowChangeEvent)

    Partial Public Class titulos_pagosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "titulos_pagos"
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

        Public ReadOnly Property cod_notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_nota
            End Get
        End Property

        Public ReadOnly Property tituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitulo
            End Get
        End Property

        Public ReadOnly Property cod_localColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_local
            End Get
        End Property

        Public ReadOnly Property extraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnextra
            End Get
        End Property

        Public ReadOnly Property dtvencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtvencimento
            End Get
        End Property

        Public ReadOnly Property vloriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvloriginal
            End Get
        End Property

        Public ReadOnly Property vldescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto
            End Get
        End Property

        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property

        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property

        Public ReadOnly Property dtpagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpagamento
            End Get
        End Property

        Public ReadOnly Property vlpagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlpago
            End Get
        End Property

        Public ReadOnly Property vljurosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvljuros
            End Get
        End Property

        Public ReadOnly Property notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota
            End Get
        End Property

        Public ReadOnly Property cod_ccustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ccusto
            End Get
        End Property

        Public ReadOnly Property cod_fornecedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_fornecedor
            End Get
        End Property

        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
            End Get
        End Property

        Public ReadOnly Property cod_subgrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_subgrupo
            End Get
        End Property

        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property

        Public ReadOnly Property vlbrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlbruto
            End Get
        End Property

        Public ReadOnly Property vldesconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldesconto1
            End Get
        End Property

        Public ReadOnly Property vlliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlliquido
            End Get
        End Property

        Public ReadOnly Property automaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnautomatico
            End Get
        End Property

        Public ReadOnly Property localtitulo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocaltitulo_descricao
            End Get
        End Property

        Public ReadOnly Property ccusto_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccusto_descricao
            End Get
        End Property

        Public ReadOnly Property fornecedor_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfornecedor_descricao
            End Get
        End Property

        Public ReadOnly Property grupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_descricao
            End Get
        End Property

        Public ReadOnly Property subgrupo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubgrupo_descricao
            End Get
        End Property

        Public ReadOnly Property contacorrente_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontacorrente_descricao
            End Get
        End Property

        Public ReadOnly Property formapagamento_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformapagamento_descricao
            End Get
        End Property

        Public ReadOnly Property statustitulo_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatustitulo_descricao
            End Get
        End Property

        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As titulos_pagosRow
            Get
                Return CType(Me.Rows(index), titulos_pagosRow)
            End Get
        End Property

        Public Event titulos_pagosRowChanging As titulos_pagosRowChangeEventHandler

        Public Event titulos_pagosRowChanged As titulos_pagosRowChangeEventHandler

    End Class

    Partial Public Class titulos_pagosRow
        Inherits Global.System.Data.DataRow

        Private tabletitulos_pagos As titulos_pagosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletitulos_pagos = CType(Me.Table, titulos_pagosDataTable)
        End Sub

        Public Property codigo() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.codigoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.codigoColumn) = value
            End Set
        End Property

        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.codigoColumn)
        End Function

        Public Sub SetcodigoNull()
            Me(Me.tabletitulos_pagos.codigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_nota() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.cod_notaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_nota' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.cod_notaColumn) = value
            End Set
        End Property

        Public Function Iscod_notaNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.cod_notaColumn)
        End Function

        Public Sub Setcod_notaNull()
            Me(Me.tabletitulos_pagos.cod_notaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property titulo() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.tituloColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'titulo' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.tituloColumn) = value
            End Set
        End Property

        Public Function IstituloNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.tituloColumn)
        End Function

        Public Sub SettituloNull()
            Me(Me.tabletitulos_pagos.tituloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_local() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.cod_localColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_local' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.cod_localColumn) = value
            End Set
        End Property

        Public Function Iscod_localNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.cod_localColumn)
        End Function

        Public Sub Setcod_localNull()
            Me(Me.tabletitulos_pagos.cod_localColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property extra() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.extraColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'extra' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.extraColumn) = value
            End Set
        End Property

        Public Function IsextraNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.extraColumn)
        End Function

        Public Sub SetextraNull()
            Me(Me.tabletitulos_pagos.extraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtvencimento() As Date
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.dtvencimentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvencimento' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.dtvencimentoColumn) = value
            End Set
        End Property

        Public Function IsdtvencimentoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.dtvencimentoColumn)
        End Function

        Public Sub SetdtvencimentoNull()
            Me(Me.tabletitulos_pagos.dtvencimentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vloriginal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.vloriginalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vloriginal' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.vloriginalColumn) = value
            End Set
        End Property

        Public Function IsvloriginalNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.vloriginalColumn)
        End Function

        Public Sub SetvloriginalNull()
            Me(Me.tabletitulos_pagos.vloriginalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vldesconto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.vldescontoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vldesconto' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.vldescontoColumn) = value
            End Set
        End Property

        Public Function IsvldescontoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.vldescontoColumn)
        End Function

        Public Sub SetvldescontoNull()
            Me(Me.tabletitulos_pagos.vldescontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property documento() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.documentoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'documento' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.documentoColumn) = value
            End Set
        End Property

        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.documentoColumn)
        End Function

        Public Sub SetdocumentoNull()
            Me(Me.tabletitulos_pagos.documentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nparcela() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.nparcelaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nparcela' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.nparcelaColumn) = value
            End Set
        End Property

        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.nparcelaColumn)
        End Function

        Public Sub SetnparcelaNull()
            Me(Me.tabletitulos_pagos.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtpagamento() As Date
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.dtpagamentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtpagamento' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.dtpagamentoColumn) = value
            End Set
        End Property

        Public Function IsdtpagamentoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.dtpagamentoColumn)
        End Function

        Public Sub SetdtpagamentoNull()
            Me(Me.tabletitulos_pagos.dtpagamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vlpago() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.vlpagoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlpago' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.vlpagoColumn) = value
            End Set
        End Property

        Public Function IsvlpagoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.vlpagoColumn)
        End Function

        Public Sub SetvlpagoNull()
            Me(Me.tabletitulos_pagos.vlpagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vljuros() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.vljurosColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vljuros' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.vljurosColumn) = value
            End Set
        End Property

        Public Function IsvljurosNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.vljurosColumn)
        End Function

        Public Sub SetvljurosNull()
            Me(Me.tabletitulos_pagos.vljurosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nota() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.notaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nota' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.notaColumn) = value
            End Set
        End Property

        Public Function IsnotaNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.notaColumn)
        End Function

        Public Sub SetnotaNull()
            Me(Me.tabletitulos_pagos.notaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_ccusto() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.cod_ccustoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ccusto' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.cod_ccustoColumn) = value
            End Set
        End Property

        Public Function Iscod_ccustoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.cod_ccustoColumn)
        End Function

        Public Sub Setcod_ccustoNull()
            Me(Me.tabletitulos_pagos.cod_ccustoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_fornecedor() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.cod_fornecedorColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_fornecedor' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.cod_fornecedorColumn) = value
            End Set
        End Property

        Public Function Iscod_fornecedorNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.cod_fornecedorColumn)
        End Function

        Public Sub Setcod_fornecedorNull()
            Me(Me.tabletitulos_pagos.cod_fornecedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_grupo() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.cod_grupoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_grupo' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.cod_grupoColumn) = value
            End Set
        End Property

        Public Function Iscod_grupoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.cod_grupoColumn)
        End Function

        Public Sub Setcod_grupoNull()
            Me(Me.tabletitulos_pagos.cod_grupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property cod_subgrupo() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.cod_subgrupoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_subgrupo' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.cod_subgrupoColumn) = value
            End Set
        End Property

        Public Function Iscod_subgrupoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.cod_subgrupoColumn)
        End Function

        Public Sub Setcod_subgrupoNull()
            Me(Me.tabletitulos_pagos.cod_subgrupoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property dtemissao() As Date
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.dtemissaoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.dtemissaoColumn) = value
            End Set
        End Property

        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.dtemissaoColumn)
        End Function

        Public Sub SetdtemissaoNull()
            Me(Me.tabletitulos_pagos.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vlbruto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.vlbrutoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlbruto' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.vlbrutoColumn) = value
            End Set
        End Property

        Public Function IsvlbrutoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.vlbrutoColumn)
        End Function

        Public Sub SetvlbrutoNull()
            Me(Me.tabletitulos_pagos.vlbrutoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property vldesconto1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.vldesconto1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vldesconto1' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.vldesconto1Column) = value
            End Set
        End Property

        Public Function Isvldesconto1Null() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.vldesconto1Column)
        End Function

        Public Sub Setvldesconto1Null()
            Me(Me.tabletitulos_pagos.vldesconto1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property vlliquido() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.vlliquidoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlliquido' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.vlliquidoColumn) = value
            End Set
        End Property

        Public Function IsvlliquidoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.vlliquidoColumn)
        End Function

        Public Sub SetvlliquidoNull()
            Me(Me.tabletitulos_pagos.vlliquidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property automatico() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.automaticoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'automatico' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.automaticoColumn) = value
            End Set
        End Property

        Public Function IsautomaticoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.automaticoColumn)
        End Function

        Public Sub SetautomaticoNull()
            Me(Me.tabletitulos_pagos.automaticoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property localtitulo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.localtitulo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'localtitulo_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.localtitulo_descricaoColumn) = value
            End Set
        End Property

        Public Function Islocaltitulo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.localtitulo_descricaoColumn)
        End Function

        Public Sub Setlocaltitulo_descricaoNull()
            Me(Me.tabletitulos_pagos.localtitulo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ccusto_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.ccusto_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ccusto_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.ccusto_descricaoColumn) = value
            End Set
        End Property

        Public Function Isccusto_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.ccusto_descricaoColumn)
        End Function

        Public Sub Setccusto_descricaoNull()
            Me(Me.tabletitulos_pagos.ccusto_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property fornecedor_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.fornecedor_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fornecedor_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.fornecedor_descricaoColumn) = value
            End Set
        End Property

        Public Function Isfornecedor_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.fornecedor_descricaoColumn)
        End Function

        Public Sub Setfornecedor_descricaoNull()
            Me(Me.tabletitulos_pagos.fornecedor_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property grupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.grupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'grupo_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.grupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Isgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.grupo_descricaoColumn)
        End Function

        Public Sub Setgrupo_descricaoNull()
            Me(Me.tabletitulos_pagos.grupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property subgrupo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.subgrupo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'subgrupo_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.subgrupo_descricaoColumn) = value
            End Set
        End Property

        Public Function Issubgrupo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.subgrupo_descricaoColumn)
        End Function

        Public Sub Setsubgrupo_descricaoNull()
            Me(Me.tabletitulos_pagos.subgrupo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property contacorrente_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.contacorrente_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'contacorrente_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.contacorrente_descricaoColumn) = value
            End Set
        End Property

        Public Function Iscontacorrente_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.contacorrente_descricaoColumn)
        End Function

        Public Sub Setcontacorrente_descricaoNull()
            Me(Me.tabletitulos_pagos.contacorrente_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property formapagamento_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.formapagamento_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'formapagamento_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.formapagamento_descricaoColumn) = value
            End Set
        End Property

        Public Function Isformapagamento_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.formapagamento_descricaoColumn)
        End Function

        Public Sub Setformapagamento_descricaoNull()
            Me(Me.tabletitulos_pagos.formapagamento_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property statustitulo_descricao() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.statustitulo_descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'statustitulo_descricao' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.statustitulo_descricaoColumn) = value
            End Set
        End Property

        Public Function Isstatustitulo_descricaoNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.statustitulo_descricaoColumn)
        End Function

        Public Sub Setstatustitulo_descricaoNull()
            Me(Me.tabletitulos_pagos.statustitulo_descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property obs() As String
            Get
                Try
                    Return CType(Me(Me.tabletitulos_pagos.obsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'titulos_pagos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletitulos_pagos.obsColumn) = value
            End Set
        End Property

        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tabletitulos_pagos.obsColumn)
        End Function

        Public Sub SetobsNull()
            Me(Me.tabletitulos_pagos.obsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class titulos_pagosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As titulos_pagosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As titulos_pagosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As titulos_pagosRow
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

    Public Delegate Sub titulos_pagosRowChangeEventHandler(ByVal sender As Object, ByVal e As titulos_pagosRowChangeEvent)

End Class
