Option Strict Off
Option Explicit On

''' <summary>
''' Auto item (frmAuto, frmFIPE, frmResumoAuto, frmDuplica): the vehicle, its drivers, profile answers and
''' accessories, the FIPE vehicle list and the auto item summary of a proposal.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsSegurosAuto")>
Partial Public Class dsSegurosAuto
    Inherits Global.System.Data.DataSet

    Private tableseg_itensauto As seg_itensautoDataTable

    Private tableseg_itenscondutor As seg_itenscondutorDataTable

    Private tableseg_itensperfil As seg_itensperfilDataTable

    Private tableseg_itensacessorios As seg_itensacessoriosDataTable

    Private tableacessorios_tipo As acessorios_tipoDataTable

    Private tablefipe As fipeDataTable

    Private tableseg_itenscondutoraux As seg_itenscondutorauxDataTable

    Private tableacessorios As acessoriosDataTable

    Private tableseg_itenspefilaux As seg_itenspefilauxDataTable

    Private tableresumo_auto As resumo_autoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsSegurosAuto"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSegurosAuto.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseg_itensauto = New seg_itensautoDataTable()
        MyBase.Tables.Add(Me.tableseg_itensauto)
        Me.tableseg_itenscondutor = New seg_itenscondutorDataTable()
        MyBase.Tables.Add(Me.tableseg_itenscondutor)
        Me.tableseg_itensperfil = New seg_itensperfilDataTable()
        MyBase.Tables.Add(Me.tableseg_itensperfil)
        Me.tableseg_itensacessorios = New seg_itensacessoriosDataTable()
        MyBase.Tables.Add(Me.tableseg_itensacessorios)
        Me.tableacessorios_tipo = New acessorios_tipoDataTable()
        MyBase.Tables.Add(Me.tableacessorios_tipo)
        Me.tablefipe = New fipeDataTable()
        MyBase.Tables.Add(Me.tablefipe)
        Me.tableseg_itenscondutoraux = New seg_itenscondutorauxDataTable()
        MyBase.Tables.Add(Me.tableseg_itenscondutoraux)
        Me.tableacessorios = New acessoriosDataTable()
        MyBase.Tables.Add(Me.tableacessorios)
        Me.tableseg_itenspefilaux = New seg_itenspefilauxDataTable()
        MyBase.Tables.Add(Me.tableseg_itenspefilaux)
        Me.tableresumo_auto = New resumo_autoDataTable()
        MyBase.Tables.Add(Me.tableresumo_auto)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensauto() As seg_itensautoDataTable
        Get
            Return Me.tableseg_itensauto
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itenscondutor() As seg_itenscondutorDataTable
        Get
            Return Me.tableseg_itenscondutor
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensperfil() As seg_itensperfilDataTable
        Get
            Return Me.tableseg_itensperfil
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensacessorios() As seg_itensacessoriosDataTable
        Get
            Return Me.tableseg_itensacessorios
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property acessorios_tipo() As acessorios_tipoDataTable
        Get
            Return Me.tableacessorios_tipo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property fipe() As fipeDataTable
        Get
            Return Me.tablefipe
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itenscondutoraux() As seg_itenscondutorauxDataTable
        Get
            Return Me.tableseg_itenscondutoraux
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property acessorios() As acessoriosDataTable
        Get
            Return Me.tableacessorios
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itenspefilaux() As seg_itenspefilauxDataTable
        Get
            Return Me.tableseg_itenspefilaux
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property resumo_auto() As resumo_autoDataTable
        Get
            Return Me.tableresumo_auto
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSegurosAuto = CType(MyBase.Clone(), dsSegurosAuto)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableseg_itensauto = CType(MyBase.Tables("seg_itensauto"), seg_itensautoDataTable)
        Me.tableseg_itenscondutor = CType(MyBase.Tables("seg_itenscondutor"), seg_itenscondutorDataTable)
        Me.tableseg_itensperfil = CType(MyBase.Tables("seg_itensperfil"), seg_itensperfilDataTable)
        Me.tableseg_itensacessorios = CType(MyBase.Tables("seg_itensacessorios"), seg_itensacessoriosDataTable)
        Me.tableacessorios_tipo = CType(MyBase.Tables("acessorios_tipo"), acessorios_tipoDataTable)
        Me.tablefipe = CType(MyBase.Tables("fipe"), fipeDataTable)
        Me.tableseg_itenscondutoraux = CType(MyBase.Tables("seg_itenscondutoraux"), seg_itenscondutorauxDataTable)
        Me.tableacessorios = CType(MyBase.Tables("acessorios"), acessoriosDataTable)
        Me.tableseg_itenspefilaux = CType(MyBase.Tables("seg_itenspefilaux"), seg_itenspefilauxDataTable)
        Me.tableresumo_auto = CType(MyBase.Tables("resumo_auto"), resumo_autoDataTable)
    End Sub

    Partial Public Class seg_itensautoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensauto")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("anofab", GetType(Integer))
            Me.Columns.Add("anomod", GetType(Integer))
            Me.Columns.Add("blindado", GetType(Boolean))
            Me.Columns.Add("bonus", GetType(Integer))
            Me.Columns.Add("chassi", GetType(String))
            Me.Columns.Add("chave_perfil", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("ci", GetType(String))
            Me.Columns.Add("codigofipe", GetType(Integer))
            Me.Columns.Add("codigofipestring", GetType(String))
            Me.Columns.Add("combustivel", GetType(Integer))
            Me.Columns.Add("cor", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("kitgas", GetType(Integer))
            Me.Columns.Add("licenciamento", GetType(Integer))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("observacoes", GetType(String))
            Me.Columns.Add("passageiros", GetType(Integer))
            Me.Columns.Add("placa", GetType(String))
            Me.Columns.Add("portas", GetType(Integer))
            Me.Columns.Add("rastreador", GetType(Integer))
            Me.Columns.Add("renavam", GetType(String))
            Me.Columns.Add("tipofranquia", GetType(Integer))
            Me.Columns.Add("uso", GetType(Integer))
            Me.Columns.Add("valorfipe", GetType(Decimal))
            Me.Columns.Add("vlfranquia", GetType(Decimal))
            Me.Columns.Add("zero", GetType(Boolean))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensautoDataTable()
        End Function
    End Class

    Partial Public Class seg_itenscondutorDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itenscondutor")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("codclirelacao", GetType(Integer))
            Me.Columns.Add("codtiporelacao", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenscondutorDataTable()
        End Function
    End Class

    Partial Public Class seg_itensperfilDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensperfil")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chave_pergunta", GetType(Integer))
            Me.Columns.Add("chave_resposta", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("resposta_texto", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensperfilDataTable()
        End Function
    End Class

    Partial Public Class seg_itensacessoriosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensacessorios")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveacessorio", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("valoris", GetType(Decimal))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensacessoriosDataTable()
        End Function
    End Class

    Partial Public Class acessorios_tipoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("acessorios_tipo")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New acessorios_tipoDataTable()
        End Function
    End Class

    Partial Public Class fipeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("fipe")
            Me.Columns.Add("tipo", GetType(String))
            Me.Columns.Add("marca", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("codigofipestring", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fipeDataTable()
        End Function
    End Class

    Partial Public Class seg_itenscondutorauxDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itenscondutoraux")
            Me.Columns.Add("codtiporelacao", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenscondutorauxDataTable()
        End Function
    End Class

    Partial Public Class acessoriosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("acessorios")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chavetipo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New acessoriosDataTable()
        End Function
    End Class

    Partial Public Class seg_itenspefilauxDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itenspefilaux")
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenspefilauxDataTable()
        End Function
    End Class

    Partial Public Class resumo_autoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("resumo_auto")
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("anofab", GetType(Integer))
            Me.Columns.Add("anomod", GetType(Integer))
            Me.Columns.Add("zero", GetType(Boolean))
            Me.Columns.Add("portas", GetType(Integer))
            Me.Columns.Add("combustivel_descricao", GetType(String))
            Me.Columns.Add("bonus", GetType(Integer))
            Me.Columns.Add("placa", GetType(String))
            Me.Columns.Add("chassi", GetType(String))
            Me.Columns.Add("blindado", GetType(Boolean))
            Me.Columns.Add("kitgas_descricao", GetType(String))
            Me.Columns.Add("rastreador_descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumo_autoDataTable()
        End Function
    End Class

End Class
