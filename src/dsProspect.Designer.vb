Option Strict Off
Option Explicit On

''' <summary>
''' Prospecting: the prospect list (visualiza_prospect, as dsProspect_Visualizar returns it), the
''' prospect statuses and the contact movements of a prospect.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsProspect")>
Partial Public Class dsProspect
    Inherits Global.System.Data.DataSet

    Private tablevisualiza_prospect As visualiza_prospectDataTable

    Private tableprospect_status As prospect_statusDataTable

    Private tableprospect As prospectDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsProspect"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsProspect.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevisualiza_prospect = New visualiza_prospectDataTable()
        MyBase.Tables.Add(Me.tablevisualiza_prospect)
        Me.tableprospect_status = New prospect_statusDataTable()
        MyBase.Tables.Add(Me.tableprospect_status)
        Me.tableprospect = New prospectDataTable()
        MyBase.Tables.Add(Me.tableprospect)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property visualiza_prospect() As visualiza_prospectDataTable
        Get
            Return Me.tablevisualiza_prospect
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property prospect_status() As prospect_statusDataTable
        Get
            Return Me.tableprospect_status
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property prospect() As prospectDataTable
        Get
            Return Me.tableprospect
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsProspect = CType(MyBase.Clone(), dsProspect)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablevisualiza_prospect = CType(MyBase.Tables("visualiza_prospect"), visualiza_prospectDataTable)
        Me.tableprospect_status = CType(MyBase.Tables("prospect_status"), prospect_statusDataTable)
        Me.tableprospect = CType(MyBase.Tables("prospect"), prospectDataTable)
    End Sub

    Partial Public Class visualiza_prospectDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("visualiza_prospect")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("dtiniciovig", GetType(Date))
            Me.Columns.Add("dtfinalvig", GetType(Date))
            Me.Columns.Add("dtprospeccao", GetType(Date))
            Me.Columns.Add("hrprospeccao", GetType(String))
            Me.Columns.Add("descricaoseguro", GetType(String))
            Me.Columns.Add("cod_produtor", GetType(Integer))
            Me.Columns.Add("cod_statusprospect", GetType(Integer))
            Me.Columns.Add("bloqueio", GetType(Boolean))
            Me.Columns.Add("motivoinativo", GetType(String))
            Me.Columns.Add("ramos_descricao", GetType(String))
            Me.Columns.Add("codigo_ramo", GetType(Integer))
            Me.Columns.Add("clientes_nome", GetType(String))
            Me.Columns.Add("codcli", GetType(Integer))
            Me.Columns.Add("datacadastro", GetType(Date))
            Me.Columns.Add("fonesms", GetType(String))
            Me.Columns.Add("email", GetType(String))
            Me.Columns.Add("status_descricao", GetType(String))
            Me.Columns.Add("telefones", GetType(String))
            Me.Columns.Add("emails", GetType(String))
            Me.Columns.Add("prioridade", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New visualiza_prospectDataTable()
        End Function
    End Class

    Partial Public Class prospect_statusDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("prospect_status")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New prospect_statusDataTable()
        End Function
    End Class

    Partial Public Class prospectDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("prospect")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("chaveproposta", GetType(Integer))
            Me.Columns.Add("cod_usuario", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("dtmovimento", GetType(Date))
            Me.Columns.Add("hrmovimento", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New prospectDataTable()
        End Function
    End Class

End Class
