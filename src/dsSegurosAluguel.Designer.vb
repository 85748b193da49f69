Option Strict Off
Option Explicit On

''' <summary>
''' Rent guarantee item (frmAluguel, frmResumoAluguel): the rented property, its tenants, landlords and
''' agency, and the summary of a proposal's rent items.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsSegurosAluguel")>
Partial Public Class dsSegurosAluguel
    Inherits Global.System.Data.DataSet

    Private tableresumo_aluguel As resumo_aluguelDataTable

    Private tableseg_itensaluguel As seg_itensaluguelDataTable

    Private tableseg_itensimobiliariaaux As seg_itensimobiliariaauxDataTable

    Private tableseg_itenslocatarioaux As seg_itenslocatarioauxDataTable

    Private tableseg_itenslocadoraux As seg_itenslocadorauxDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsSegurosAluguel"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSegurosAluguel.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableresumo_aluguel = New resumo_aluguelDataTable()
        MyBase.Tables.Add(Me.tableresumo_aluguel)
        Me.tableseg_itensaluguel = New seg_itensaluguelDataTable()
        MyBase.Tables.Add(Me.tableseg_itensaluguel)
        Me.tableseg_itensimobiliariaaux = New seg_itensimobiliariaauxDataTable()
        MyBase.Tables.Add(Me.tableseg_itensimobiliariaaux)
        Me.tableseg_itenslocatarioaux = New seg_itenslocatarioauxDataTable()
        MyBase.Tables.Add(Me.tableseg_itenslocatarioaux)
        Me.tableseg_itenslocadoraux = New seg_itenslocadorauxDataTable()
        MyBase.Tables.Add(Me.tableseg_itenslocadoraux)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property resumo_aluguel() As resumo_aluguelDataTable
        Get
            Return Me.tableresumo_aluguel
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensaluguel() As seg_itensaluguelDataTable
        Get
            Return Me.tableseg_itensaluguel
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itensimobiliariaaux() As seg_itensimobiliariaauxDataTable
        Get
            Return Me.tableseg_itensimobiliariaaux
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itenslocatarioaux() As seg_itenslocatarioauxDataTable
        Get
            Return Me.tableseg_itenslocatarioaux
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itenslocadoraux() As seg_itenslocadorauxDataTable
        Get
            Return Me.tableseg_itenslocadoraux
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSegurosAluguel = CType(MyBase.Clone(), dsSegurosAluguel)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableresumo_aluguel = CType(MyBase.Tables("resumo_aluguel"), resumo_aluguelDataTable)
        Me.tableseg_itensaluguel = CType(MyBase.Tables("seg_itensaluguel"), seg_itensaluguelDataTable)
        Me.tableseg_itensimobiliariaaux = CType(MyBase.Tables("seg_itensimobiliariaaux"), seg_itensimobiliariaauxDataTable)
        Me.tableseg_itenslocatarioaux = CType(MyBase.Tables("seg_itenslocatarioaux"), seg_itenslocatarioauxDataTable)
        Me.tableseg_itenslocadoraux = CType(MyBase.Tables("seg_itenslocadoraux"), seg_itenslocadorauxDataTable)
    End Sub

    Partial Public Class resumo_aluguelDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("resumo_aluguel")
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("dtinicioloca", GetType(Date))
            Me.Columns.Add("dtfinalloca", GetType(Date))
            Me.Columns.Add("residencial", GetType(Boolean))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New resumo_aluguelDataTable()
        End Function
    End Class

    Partial Public Class seg_itensaluguelDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensaluguel")
            Me.Columns.Add("chave", GetType(Integer))
            Me.Columns.Add("chaveitem", GetType(Integer))
            Me.Columns.Add("dtfinalloca", GetType(Date))
            Me.Columns.Add("dtinicioloca", GetType(Date))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("observacoes", GetType(String))
            Me.Columns.Add("residencial", GetType(Boolean))
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensaluguelDataTable()
        End Function
    End Class

    Partial Public Class seg_itensimobiliariaauxDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itensimobiliariaaux")
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensimobiliariaauxDataTable()
        End Function
    End Class

    Partial Public Class seg_itenslocatarioauxDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itenslocatarioaux")
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenslocatarioauxDataTable()
        End Function
    End Class

    Partial Public Class seg_itenslocadorauxDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itenslocadoraux")
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itenslocadorauxDataTable()
        End Function
    End Class

End Class
