Option Strict Off
Option Explicit On

''' <summary>
''' Extra (custom) fields: their definitions for clients, proposal covers and items, the person and
''' date types a definition takes, their values per proposal and item, and campos: one row whose
''' columns the extra-fields screen adds at run time, one per field.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsExtras")>
Partial Public Class dsExtras
    Inherits Global.System.Data.DataSet

    Private tablea_camposcapa As a_camposcapaDataTable

    Private tablea_camposcliente As a_camposclienteDataTable

    Private tablea_campositem As a_campositemDataTable

    Private tablea_pessoacampo As a_pessoacampoDataTable

    Private tablea_tipodata As a_tipodataDataTable

    Private tablecampos As camposDataTable

    Private tablecapa_campos As capa_camposDataTable

    Private tableitem_campos As item_camposDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsExtras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsExtras.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablea_camposcapa = New a_camposcapaDataTable()
        MyBase.Tables.Add(Me.tablea_camposcapa)
        Me.tablea_camposcliente = New a_camposclienteDataTable()
        MyBase.Tables.Add(Me.tablea_camposcliente)
        Me.tablea_campositem = New a_campositemDataTable()
        MyBase.Tables.Add(Me.tablea_campositem)
        Me.tablea_pessoacampo = New a_pessoacampoDataTable()
        MyBase.Tables.Add(Me.tablea_pessoacampo)
        Me.tablea_tipodata = New a_tipodataDataTable()
        MyBase.Tables.Add(Me.tablea_tipodata)
        Me.tablecampos = New camposDataTable()
        MyBase.Tables.Add(Me.tablecampos)
        Me.tablecapa_campos = New capa_camposDataTable()
        MyBase.Tables.Add(Me.tablecapa_campos)
        Me.tableitem_campos = New item_camposDataTable()
        MyBase.Tables.Add(Me.tableitem_campos)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_camposcapa() As a_camposcapaDataTable
        Get
            Return Me.tablea_camposcapa
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_camposcliente() As a_camposclienteDataTable
        Get
            Return Me.tablea_camposcliente
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_campositem() As a_campositemDataTable
        Get
            Return Me.tablea_campositem
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_pessoacampo() As a_pessoacampoDataTable
        Get
            Return Me.tablea_pessoacampo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_tipodata() As a_tipodataDataTable
        Get
            Return Me.tablea_tipodata
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property campos() As camposDataTable
        Get
            Return Me.tablecampos
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property capa_campos() As capa_camposDataTable
        Get
            Return Me.tablecapa_campos
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property item_campos() As item_camposDataTable
        Get
            Return Me.tableitem_campos
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsExtras = CType(MyBase.Clone(), dsExtras)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablea_camposcapa = CType(MyBase.Tables("a_camposcapa"), a_camposcapaDataTable)
        Me.tablea_camposcliente = CType(MyBase.Tables("a_camposcliente"), a_camposclienteDataTable)
        Me.tablea_campositem = CType(MyBase.Tables("a_campositem"), a_campositemDataTable)
        Me.tablea_pessoacampo = CType(MyBase.Tables("a_pessoacampo"), a_pessoacampoDataTable)
        Me.tablea_tipodata = CType(MyBase.Tables("a_tipodata"), a_tipodataDataTable)
        Me.tablecampos = CType(MyBase.Tables("campos"), camposDataTable)
        Me.tablecapa_campos = CType(MyBase.Tables("capa_campos"), capa_camposDataTable)
        Me.tableitem_campos = CType(MyBase.Tables("item_campos"), item_camposDataTable)
    End Sub

    Partial Public Class a_camposcapaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_camposcapa")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("codramo", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_camposcapaDataTable()
        End Function
    End Class

    Partial Public Class a_camposclienteDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_camposcliente")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("codpessoa", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_camposclienteDataTable()
        End Function
    End Class

    Partial Public Class a_campositemDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_campositem")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("codramo", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_campositemDataTable()
        End Function
    End Class

    Partial Public Class a_pessoacampoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_pessoacampo")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_pessoacampoDataTable()
        End Function
    End Class

    Partial Public Class a_tipodataDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_tipodata")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_tipodataDataTable()
        End Function
    End Class

    Partial Public Class camposDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("campos")
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New camposDataTable()
        End Function
    End Class

    Partial Public Class capa_camposDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("capa_campos")
            Me.Columns.Add("codcampo", GetType(Integer))
            Me.Columns.Add("codproposta", GetType(Integer))
            Me.Columns.Add("data", GetType(Date))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New capa_camposDataTable()
        End Function
    End Class

    Partial Public Class item_camposDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("item_campos")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("codcampo", GetType(Integer))
            Me.Columns.Add("coditem", GetType(Integer))
            Me.Columns.Add("data", GetType(Date))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New item_camposDataTable()
        End Function
    End Class

End Class
