Option Strict Off
Option Explicit On

''' <summary>
''' Property items (frmLocalRisco, frmREDescricao and their summaries): the risk location address and the
''' general-risk description of an item, and the summaries of a proposal's items.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsSegurosRE")>
Partial Public Class dsSegurosRE
    Inherits Global.System.Data.DataSet

    Private tableseg_itenslocal As seg_itenslocalDataTable

    Private tableresumo_local As resumo_localDataTable

    Private tableresumo_descricao As resumo_descricaoDataTable

    Private tableseg_itensdescricao As seg_itensdescricaoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsSegurosRE"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSegurosRE.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseg_itenslocal = New seg_itenslocalDataTable()
        MyBase.Tables.Add(Me.tableseg_itenslocal)
        Me.tableresumo_local = New resumo_localDataTable()
        MyBase.Tables.Add(Me.tableresumo_local)
        Me.tableresumo_descricao = New resumo_descricaoDataTable()
        MyBase.Tables.Add(Me.tableresumo_descricao)
        Me.tableseg_itensdescricao = New seg_itensdescricaoDataTable()
        MyBase.Tables.Add(Me.tableseg_itensdescricao)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itenslocal() As seg_itenslocalDataTable
        Get
            Return Me.tableseg_itenslocal
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property resumo_local() As resumo_localDataTable
        Get
            Return Me.tableresumo_local
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property resumo_descricao() As resumo_descricaoDataTable
        Get
            Return Me.tableresumo_descricao
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensdescricao() As seg_itensdescricaoDataTable
        Get
            Return Me.tableseg_itensdescricao
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSegurosRE = CType(MyBase.Clone(), dsSegurosRE)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableseg_itenslocal = CType(MyBase.Tables("seg_itenslocal"), seg_itenslocalDataTable)
        Me.tableresumo_local = CType(MyBase.Tables("resumo_local"), resumo_localDataTable)
        Me.tableresumo_descricao = CType(MyBase.Tables("resumo_descricao"), resumo_descricaoDataTable)
        Me.tableseg_itensdescricao = CType(MyBase.Tables("seg_itensdescricao"), seg_itensdescricaoDataTable)
    End Sub

    Partial Public Class seg_itenslocalDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itenslocal")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("ci", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("observacoes", GetType(String))
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("bonus", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenslocalDataTable()
        End Function
    End Class

    Partial Public Class resumo_localDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("resumo_local")
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("cep", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumo_localDataTable()
        End Function
    End Class

    Partial Public Class resumo_descricaoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("resumo_descricao")
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumo_descricaoDataTable()
        End Function
    End Class

    Partial Public Class seg_itensdescricaoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensdescricao")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("ci", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("bonus", GetType(Integer))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("observacoes", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensdescricaoDataTable()
        End Function
    End Class

End Class
