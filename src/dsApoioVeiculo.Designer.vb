Option Strict Off
Option Explicit On

''' <summary>
''' Vehicle catalogues of the auto item, the licensing month per plate final digit and the trackers.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsApoioVeiculo")>
Partial Public Class dsApoioVeiculo
    Inherits Global.System.Data.DataSet

    Private tablea_combustivel As a_combustivelDataTable

    Private tablea_cores As a_coresDataTable

    Private tablea_franquia As a_franquiaDataTable

    Private tablea_kitgas As a_kitgasDataTable

    Private tablea_licenciamento As a_licenciamentoDataTable

    Private tablea_licenciamentomeses As a_licenciamentomesesDataTable

    Private tablea_rastreador As a_rastreadorDataTable

    Private tablea_usoveiculo As a_usoveiculoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsApoioVeiculo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsApoioVeiculo.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablea_combustivel = New a_combustivelDataTable()
        MyBase.Tables.Add(Me.tablea_combustivel)
        Me.tablea_cores = New a_coresDataTable()
        MyBase.Tables.Add(Me.tablea_cores)
        Me.tablea_franquia = New a_franquiaDataTable()
        MyBase.Tables.Add(Me.tablea_franquia)
        Me.tablea_kitgas = New a_kitgasDataTable()
        MyBase.Tables.Add(Me.tablea_kitgas)
        Me.tablea_licenciamento = New a_licenciamentoDataTable()
        MyBase.Tables.Add(Me.tablea_licenciamento)
        Me.tablea_licenciamentomeses = New a_licenciamentomesesDataTable()
        MyBase.Tables.Add(Me.tablea_licenciamentomeses)
        Me.tablea_rastreador = New a_rastreadorDataTable()
        MyBase.Tables.Add(Me.tablea_rastreador)
        Me.tablea_usoveiculo = New a_usoveiculoDataTable()
        MyBase.Tables.Add(Me.tablea_usoveiculo)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_combustivel() As a_combustivelDataTable
        Get
            Return Me.tablea_combustivel
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_cores() As a_coresDataTable
        Get
            Return Me.tablea_cores
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_franquia() As a_franquiaDataTable
        Get
            Return Me.tablea_franquia
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_kitgas() As a_kitgasDataTable
        Get
            Return Me.tablea_kitgas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_licenciamento() As a_licenciamentoDataTable
        Get
            Return Me.tablea_licenciamento
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_licenciamentomeses() As a_licenciamentomesesDataTable
        Get
            Return Me.tablea_licenciamentomeses
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_rastreador() As a_rastreadorDataTable
        Get
            Return Me.tablea_rastreador
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_usoveiculo() As a_usoveiculoDataTable
        Get
            Return Me.tablea_usoveiculo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsApoioVeiculo = CType(MyBase.Clone(), dsApoioVeiculo)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablea_combustivel = CType(MyBase.Tables("a_combustivel"), a_combustivelDataTable)
        Me.tablea_cores = CType(MyBase.Tables("a_cores"), a_coresDataTable)
        Me.tablea_franquia = CType(MyBase.Tables("a_franquia"), a_franquiaDataTable)
        Me.tablea_kitgas = CType(MyBase.Tables("a_kitgas"), a_kitgasDataTable)
        Me.tablea_licenciamento = CType(MyBase.Tables("a_licenciamento"), a_licenciamentoDataTable)
        Me.tablea_licenciamentomeses = CType(MyBase.Tables("a_licenciamentomeses"), a_licenciamentomesesDataTable)
        Me.tablea_rastreador = CType(MyBase.Tables("a_rastreador"), a_rastreadorDataTable)
        Me.tablea_usoveiculo = CType(MyBase.Tables("a_usoveiculo"), a_usoveiculoDataTable)
    End Sub

    Partial Public Class a_combustivelDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_combustivel")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_combustivelDataTable()
        End Function
    End Class

    Partial Public Class a_coresDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_cores")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_coresDataTable()
        End Function
    End Class

    Partial Public Class a_franquiaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_franquia")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("id_importacao", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_franquiaDataTable()
        End Function
    End Class

    Partial Public Class a_kitgasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_kitgas")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_kitgasDataTable()
        End Function
    End Class

    Partial Public Class a_licenciamentoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_licenciamento")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_licenciamentoDataTable()
        End Function
    End Class

    Partial Public Class a_licenciamentomesesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_licenciamentomeses")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("mescaminhao", GetType(Integer))
            Me.Columns.Add("mesveiculo", GetType(Integer))
            Me.Columns.Add("finalplaca", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_licenciamentomesesDataTable()
        End Function
    End Class

    Partial Public Class a_rastreadorDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_rastreador")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_rastreadorDataTable()
        End Function
    End Class

    Partial Public Class a_usoveiculoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_usoveiculo")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("ordem", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_usoveiculoDataTable()
        End Function
    End Class

End Class
