Option Strict Off
Option Explicit On

''' <summary>
''' Travel item (frmViagem, frmAcompanhante, frmResumoViagem): the traveller, the companions and the
''' summary of a proposal's travel items.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsSegurosViagem")>
Partial Public Class dsSegurosViagem
    Inherits Global.System.Data.DataSet

    Private tableseg_itensviagem As seg_itensviagemDataTable

    Private tableseg_itensacompanhante As seg_itensacompanhanteDataTable

    Private tableresumo_viagem As resumo_viagemDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsSegurosViagem"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSegurosViagem.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseg_itensviagem = New seg_itensviagemDataTable()
        MyBase.Tables.Add(Me.tableseg_itensviagem)
        Me.tableseg_itensacompanhante = New seg_itensacompanhanteDataTable()
        MyBase.Tables.Add(Me.tableseg_itensacompanhante)
        Me.tableresumo_viagem = New resumo_viagemDataTable()
        MyBase.Tables.Add(Me.tableresumo_viagem)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensviagem() As seg_itensviagemDataTable
        Get
            Return Me.tableseg_itensviagem
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensacompanhante() As seg_itensacompanhanteDataTable
        Get
            Return Me.tableseg_itensacompanhante
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property resumo_viagem() As resumo_viagemDataTable
        Get
            Return Me.tableresumo_viagem
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSegurosViagem = CType(MyBase.Clone(), dsSegurosViagem)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableseg_itensviagem = CType(MyBase.Tables("seg_itensviagem"), seg_itensviagemDataTable)
        Me.tableseg_itensacompanhante = CType(MyBase.Tables("seg_itensacompanhante"), seg_itensacompanhanteDataTable)
        Me.tableresumo_viagem = CType(MyBase.Tables("resumo_viagem"), resumo_viagemDataTable)
    End Sub

    Partial Public Class seg_itensviagemDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensviagem")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("codecivil", GetType(Integer))
            Me.Columns.Add("codsexo", GetType(Integer))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("rg_data", GetType(Date))
            Me.Columns.Add("nomemae", GetType(String))
            Me.Columns.Add("observacoes", GetType(String))
            Me.Columns.Add("produto", GetType(String))
            Me.Columns.Add("rg_numero", GetType(String))
            Me.Columns.Add("rg_orgao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensviagemDataTable()
        End Function
    End Class

    Partial Public Class seg_itensacompanhanteDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensacompanhante")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("codecivil", GetType(Integer))
            Me.Columns.Add("codsexo", GetType(Integer))
            Me.Columns.Add("codtiporelacao", GetType(Integer))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("nomemae", GetType(String))
            Me.Columns.Add("rg_data", GetType(Date))
            Me.Columns.Add("rg_numero", GetType(String))
            Me.Columns.Add("rg_orgao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensacompanhanteDataTable()
        End Function
    End Class

    Partial Public Class resumo_viagemDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("resumo_viagem")
            Me.Columns.Add("nome_titular", GetType(String))
            Me.Columns.Add("nome_dependente", GetType(String))
            Me.Columns.Add("relacao_descricao", GetType(String))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("rg_numero", GetType(String))
            Me.Columns.Add("rg_orgao", GetType(String))
            Me.Columns.Add("rg_data", GetType(Date))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("ecivil_descricao", GetType(String))
            Me.Columns.Add("descricao_sexo", GetType(String))
            Me.Columns.Add("nomemae", GetType(String))
            Me.Columns.Add("produto", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumo_viagemDataTable()
        End Function
    End Class

End Class
