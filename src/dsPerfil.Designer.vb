Option Strict Off
Option Explicit On

''' <summary>
''' Profile questionnaires: questionnaires (perfil_qcabec), their questions and answers, the question
''' types and statuses, and perfil_exibir, the question/answer pairs an auto item shows.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsPerfil")>
Partial Public Class dsPerfil
    Inherits Global.System.Data.DataSet

    Private tableperfil_qcabec As perfil_qcabecDataTable

    Private tablequestionario_perguntas As questionario_perguntasDataTable

    Private tableperfil_perguntas As perfil_perguntasDataTable

    Private tableperfil_tipo As perfil_tipoDataTable

    Private tableperfil_status As perfil_statusDataTable

    Private tableperfil_respostas As perfil_respostasDataTable

    Private tableperfil_exibir As perfil_exibirDataTable

    Private tableperfil_qitens As perfil_qitensDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsPerfil"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPerfil.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableperfil_qcabec = New perfil_qcabecDataTable()
        MyBase.Tables.Add(Me.tableperfil_qcabec)
        Me.tablequestionario_perguntas = New questionario_perguntasDataTable()
        MyBase.Tables.Add(Me.tablequestionario_perguntas)
        Me.tableperfil_perguntas = New perfil_perguntasDataTable()
        MyBase.Tables.Add(Me.tableperfil_perguntas)
        Me.tableperfil_tipo = New perfil_tipoDataTable()
        MyBase.Tables.Add(Me.tableperfil_tipo)
        Me.tableperfil_status = New perfil_statusDataTable()
        MyBase.Tables.Add(Me.tableperfil_status)
        Me.tableperfil_respostas = New perfil_respostasDataTable()
        MyBase.Tables.Add(Me.tableperfil_respostas)
        Me.tableperfil_exibir = New perfil_exibirDataTable()
        MyBase.Tables.Add(Me.tableperfil_exibir)
        Me.tableperfil_qitens = New perfil_qitensDataTable()
        MyBase.Tables.Add(Me.tableperfil_qitens)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property perfil_qcabec() As perfil_qcabecDataTable
        Get
            Return Me.tableperfil_qcabec
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property questionario_perguntas() As questionario_perguntasDataTable
        Get
            Return Me.tablequestionario_perguntas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property perfil_perguntas() As perfil_perguntasDataTable
        Get
            Return Me.tableperfil_perguntas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property perfil_tipo() As perfil_tipoDataTable
        Get
            Return Me.tableperfil_tipo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property perfil_status() As perfil_statusDataTable
        Get
            Return Me.tableperfil_status
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property perfil_respostas() As perfil_respostasDataTable
        Get
            Return Me.tableperfil_respostas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property perfil_exibir() As perfil_exibirDataTable
        Get
            Return Me.tableperfil_exibir
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property perfil_qitens() As perfil_qitensDataTable
        Get
            Return Me.tableperfil_qitens
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPerfil = CType(MyBase.Clone(), dsPerfil)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableperfil_qcabec = CType(MyBase.Tables("perfil_qcabec"), perfil_qcabecDataTable)
        Me.tablequestionario_perguntas = CType(MyBase.Tables("questionario_perguntas"), questionario_perguntasDataTable)
        Me.tableperfil_perguntas = CType(MyBase.Tables("perfil_perguntas"), perfil_perguntasDataTable)
        Me.tableperfil_tipo = CType(MyBase.Tables("perfil_tipo"), perfil_tipoDataTable)
        Me.tableperfil_status = CType(MyBase.Tables("perfil_status"), perfil_statusDataTable)
        Me.tableperfil_respostas = CType(MyBase.Tables("perfil_respostas"), perfil_respostasDataTable)
        Me.tableperfil_exibir = CType(MyBase.Tables("perfil_exibir"), perfil_exibirDataTable)
        Me.tableperfil_qitens = CType(MyBase.Tables("perfil_qitens"), perfil_qitensDataTable)
    End Sub

    Partial Public Class perfil_qcabecDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("perfil_qcabec")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfil_qcabecDataTable()
        End Function
    End Class

    Partial Public Class questionario_perguntasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("questionario_perguntas")
            Me.Columns.Add("pergunta", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New questionario_perguntasDataTable()
        End Function
    End Class

    Partial Public Class perfil_perguntasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("perfil_perguntas")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chave_status", GetType(Integer))
            Me.Columns.Add("chave_tipo", GetType(Integer))
            Me.Columns.Add("pergunta", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfil_perguntasDataTable()
        End Function
    End Class

    Partial Public Class perfil_tipoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("perfil_tipo")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfil_tipoDataTable()
        End Function
    End Class

    Partial Public Class perfil_statusDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("perfil_status")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfil_statusDataTable()
        End Function
    End Class

    Partial Public Class perfil_respostasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("perfil_respostas")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chave_pergunta", GetType(Integer))
            Me.Columns.Add("resposta", GetType(String))
            Me.Columns.Add("ok", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfil_respostasDataTable()
        End Function
    End Class

    Partial Public Class perfil_exibirDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("perfil_exibir")
            Me.Columns.Add("pergunta", GetType(String))
            Me.Columns.Add("resposta", GetType(String))
            Me.Columns.Add("chave_pergunta", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfil_exibirDataTable()
        End Function
    End Class

    Partial Public Class perfil_qitensDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("perfil_qitens")
            Me.Columns.Add("chave_pergunta", GetType(Integer))
            Me.Columns.Add("chave_qcabec", GetType(Integer))
            Me.Columns.Add("ordem", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perfil_qitensDataTable()
        End Function
    End Class

End Class
