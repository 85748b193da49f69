Option Strict Off
Option Explicit On

''' <summary>
''' Employee register: the employees and the catalogues of their record.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsFuncionarios")>
Partial Public Class dsFuncionarios
    Inherits Global.System.Data.DataSet

    Private tablefunc_cadastro As func_cadastroDataTable

    Private tablefunc_escolaridade As func_escolaridadeDataTable

    Private tablefunc_funcao As func_funcaoDataTable

    Private tablefunc_status As func_statusDataTable

    Private tablefunc_tipo As func_tipoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsFuncionarios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsFuncionarios.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefunc_cadastro = New func_cadastroDataTable()
        MyBase.Tables.Add(Me.tablefunc_cadastro)
        Me.tablefunc_escolaridade = New func_escolaridadeDataTable()
        MyBase.Tables.Add(Me.tablefunc_escolaridade)
        Me.tablefunc_funcao = New func_funcaoDataTable()
        MyBase.Tables.Add(Me.tablefunc_funcao)
        Me.tablefunc_status = New func_statusDataTable()
        MyBase.Tables.Add(Me.tablefunc_status)
        Me.tablefunc_tipo = New func_tipoDataTable()
        MyBase.Tables.Add(Me.tablefunc_tipo)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property func_cadastro() As func_cadastroDataTable
        Get
            Return Me.tablefunc_cadastro
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property func_escolaridade() As func_escolaridadeDataTable
        Get
            Return Me.tablefunc_escolaridade
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property func_funcao() As func_funcaoDataTable
        Get
            Return Me.tablefunc_funcao
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property func_status() As func_statusDataTable
        Get
            Return Me.tablefunc_status
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property func_tipo() As func_tipoDataTable
        Get
            Return Me.tablefunc_tipo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsFuncionarios = CType(MyBase.Clone(), dsFuncionarios)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablefunc_cadastro = CType(MyBase.Tables("func_cadastro"), func_cadastroDataTable)
        Me.tablefunc_escolaridade = CType(MyBase.Tables("func_escolaridade"), func_escolaridadeDataTable)
        Me.tablefunc_funcao = CType(MyBase.Tables("func_funcao"), func_funcaoDataTable)
        Me.tablefunc_status = CType(MyBase.Tables("func_status"), func_statusDataTable)
        Me.tablefunc_tipo = CType(MyBase.Tables("func_tipo"), func_tipoDataTable)
    End Sub

    Partial Public Class func_cadastroDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("func_cadastro")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("admissao", GetType(Date))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("carteiratrabalho", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("cod_ecivil", GetType(Integer))
            Me.Columns.Add("cod_escolaridade", GetType(Integer))
            Me.Columns.Add("cod_funcao", GetType(Integer))
            Me.Columns.Add("cod_sexo", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("demissao", GetType(Date))
            Me.Columns.Add("email", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("fones", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("motivodemissao", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("naturalidade", GetType(String))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("nomemae", GetType(String))
            Me.Columns.Add("nomepai", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("pis", GetType(String))
            Me.Columns.Add("rg_data", GetType(Date))
            Me.Columns.Add("rg_numero", GetType(String))
            Me.Columns.Add("salario", GetType(Decimal))
            Me.Columns.Add("tipologradouro", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New func_cadastroDataTable()
        End Function
    End Class

    Partial Public Class func_escolaridadeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("func_escolaridade")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New func_escolaridadeDataTable()
        End Function
    End Class

    Partial Public Class func_funcaoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("func_funcao")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New func_funcaoDataTable()
        End Function
    End Class

    Partial Public Class func_statusDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("func_status")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New func_statusDataTable()
        End Function
    End Class

    Partial Public Class func_tipoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("func_tipo")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New func_tipoDataTable()
        End Function
    End Class

End Class
