Option Strict Off
Option Explicit On

''' <summary>
''' Pension item (frmPrevidencia, frmResumoPrevidencia): the participant and the summary of a
''' proposal's pension items.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsSegurosPrevidencia")>
Partial Public Class dsSegurosPrevidencia
    Inherits Global.System.Data.DataSet

    Private tableseg_itensprevidencia As seg_itensprevidenciaDataTable

    Private tableresumo_previdencia As resumo_previdenciaDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsSegurosPrevidencia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSegurosPrevidencia.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseg_itensprevidencia = New seg_itensprevidenciaDataTable()
        MyBase.Tables.Add(Me.tableseg_itensprevidencia)
        Me.tableresumo_previdencia = New resumo_previdenciaDataTable()
        MyBase.Tables.Add(Me.tableresumo_previdencia)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensprevidencia() As seg_itensprevidenciaDataTable
        Get
            Return Me.tableseg_itensprevidencia
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property resumo_previdencia() As resumo_previdenciaDataTable
        Get
            Return Me.tableresumo_previdencia
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSegurosPrevidencia = CType(MyBase.Clone(), dsSegurosPrevidencia)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableseg_itensprevidencia = CType(MyBase.Tables("seg_itensprevidencia"), seg_itensprevidenciaDataTable)
        Me.tableresumo_previdencia = CType(MyBase.Tables("resumo_previdencia"), resumo_previdenciaDataTable)
    End Sub

    Partial Public Class seg_itensprevidenciaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensprevidencia")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("codecivil", GetType(Integer))
            Me.Columns.Add("codsexo", GetType(Integer))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("rg_data", GetType(Date))
            Me.Columns.Add("indice", GetType(String))
            Me.Columns.Add("nome", GetType(String))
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
            Return New seg_itensprevidenciaDataTable()
        End Function
    End Class

    Partial Public Class resumo_previdenciaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("resumo_previdencia")
            Me.Columns.Add("nome", GetType(String))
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
            Return New resumo_previdenciaDataTable()
        End Function
    End Class

End Class
