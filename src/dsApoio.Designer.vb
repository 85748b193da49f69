Option Strict Off
Option Explicit On

''' <summary>
''' Support tables: TabelasSelect is the list of selects that carrega_lista_tabelas runs (one row
''' per table, written by inserir_pedido_select); the others are catalogues the screens bind to.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsApoio")>
Partial Public Class dsApoio
    Inherits Global.System.Data.DataSet

    Private tableTabelasSelect As TabelasSelectDataTable

    Private tablea_banco As a_bancoDataTable

    Private tablea_bandeiracartao As a_bandeiracartaoDataTable

    Private tablea_dias As a_diasDataTable

    Private tablea_meses As a_mesesDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsApoio"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsApoio.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTabelasSelect = New TabelasSelectDataTable()
        MyBase.Tables.Add(Me.tableTabelasSelect)
        Me.tablea_banco = New a_bancoDataTable()
        MyBase.Tables.Add(Me.tablea_banco)
        Me.tablea_bandeiracartao = New a_bandeiracartaoDataTable()
        MyBase.Tables.Add(Me.tablea_bandeiracartao)
        Me.tablea_dias = New a_diasDataTable()
        MyBase.Tables.Add(Me.tablea_dias)
        Me.tablea_meses = New a_mesesDataTable()
        MyBase.Tables.Add(Me.tablea_meses)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property TabelasSelect() As TabelasSelectDataTable
        Get
            Return Me.tableTabelasSelect
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_banco() As a_bancoDataTable
        Get
            Return Me.tablea_banco
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_bandeiracartao() As a_bandeiracartaoDataTable
        Get
            Return Me.tablea_bandeiracartao
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_dias() As a_diasDataTable
        Get
            Return Me.tablea_dias
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_meses() As a_mesesDataTable
        Get
            Return Me.tablea_meses
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsApoio = CType(MyBase.Clone(), dsApoio)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableTabelasSelect = CType(MyBase.Tables("TabelasSelect"), TabelasSelectDataTable)
        Me.tablea_banco = CType(MyBase.Tables("a_banco"), a_bancoDataTable)
        Me.tablea_bandeiracartao = CType(MyBase.Tables("a_bandeiracartao"), a_bandeiracartaoDataTable)
        Me.tablea_dias = CType(MyBase.Tables("a_dias"), a_diasDataTable)
        Me.tablea_meses = CType(MyBase.Tables("a_meses"), a_mesesDataTable)
    End Sub

    Partial Public Class TabelasSelectDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TabelasSelect")
            Me.Columns.Add("tbselect", GetType(String))
            Me.Columns.Add("tbretorno", GetType(String))
            Me.Columns.Add("campos", GetType(String))
            Me.Columns.Add("campochave", GetType(String))
            Me.Columns.Add("valorchave", GetType(Integer))
            Me.Columns.Add("campochave2", GetType(String))
            Me.Columns.Add("valorchave2", GetType(Integer))
            Me.Columns.Add("tborder", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabelasSelectDataTable()
        End Function
    End Class

    Partial Public Class a_bancoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_banco")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_bancoDataTable()
        End Function
    End Class

    Partial Public Class a_bandeiracartaoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_bandeiracartao")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_bandeiracartaoDataTable()
        End Function
    End Class

    Partial Public Class a_diasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_dias")
            Me.Columns.Add("codigo", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_diasDataTable()
        End Function
    End Class

    Partial Public Class a_mesesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_meses")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_mesesDataTable()
        End Function
    End Class

End Class
