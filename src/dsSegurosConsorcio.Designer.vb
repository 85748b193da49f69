Option Strict Off
Option Explicit On

''' <summary>
''' Consortium item (frmConsorcio, frmResumoConsorcio): the quota, its types and the summary of a
''' proposal's consortium items.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsSegurosConsorcio")>
Partial Public Class dsSegurosConsorcio
    Inherits Global.System.Data.DataSet

    Private tableresumo_consorcio As resumo_consorcioDataTable

    Private tableseg_itensconsorcio As seg_itensconsorcioDataTable

    Private tableseg_itenscosorciotipo As seg_itenscosorciotipoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsSegurosConsorcio"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSegurosConsorcio.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableresumo_consorcio = New resumo_consorcioDataTable()
        MyBase.Tables.Add(Me.tableresumo_consorcio)
        Me.tableseg_itensconsorcio = New seg_itensconsorcioDataTable()
        MyBase.Tables.Add(Me.tableseg_itensconsorcio)
        Me.tableseg_itenscosorciotipo = New seg_itenscosorciotipoDataTable()
        MyBase.Tables.Add(Me.tableseg_itenscosorciotipo)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property resumo_consorcio() As resumo_consorcioDataTable
        Get
            Return Me.tableresumo_consorcio
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensconsorcio() As seg_itensconsorcioDataTable
        Get
            Return Me.tableseg_itensconsorcio
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itenscosorciotipo() As seg_itenscosorciotipoDataTable
        Get
            Return Me.tableseg_itenscosorciotipo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSegurosConsorcio = CType(MyBase.Clone(), dsSegurosConsorcio)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableresumo_consorcio = CType(MyBase.Tables("resumo_consorcio"), resumo_consorcioDataTable)
        Me.tableseg_itensconsorcio = CType(MyBase.Tables("seg_itensconsorcio"), seg_itensconsorcioDataTable)
        Me.tableseg_itenscosorciotipo = CType(MyBase.Tables("seg_itenscosorciotipo"), seg_itenscosorciotipoDataTable)
    End Sub

    Partial Public Class resumo_consorcioDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("resumo_consorcio")
            Me.Columns.Add("tipo_consorcio", GetType(String))
            Me.Columns.Add("grupo", GetType(String))
            Me.Columns.Add("cota", GetType(String))
            Me.Columns.Add("prazo", GetType(String))
            Me.Columns.Add("indice", GetType(String))
            Me.Columns.Add("bemreferencia", GetType(String))
            Me.Columns.Add("valorcredito", GetType(Decimal))
            Me.Columns.Add("produto", GetType(String))
            Me.Columns.Add("observacoes", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumo_consorcioDataTable()
        End Function
    End Class

    Partial Public Class seg_itensconsorcioDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensconsorcio")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("bemreferencia", GetType(String))
            Me.Columns.Add("cota", GetType(String))
            Me.Columns.Add("grupo", GetType(String))
            Me.Columns.Add("indice", GetType(String))
            Me.Columns.Add("observacoes", GetType(String))
            Me.Columns.Add("prazo", GetType(String))
            Me.Columns.Add("produto", GetType(String))
            Me.Columns.Add("valorcredito", GetType(Decimal))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensconsorcioDataTable()
        End Function
    End Class

    Partial Public Class seg_itenscosorciotipoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itenscosorciotipo")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenscosorciotipoDataTable()
        End Function
    End Class

End Class
