Option Strict Off
Option Explicit On

''' <summary>
''' Address, phone and internet catalogues the contact screens bind to, the CEP lookup result
''' (completa_cep, filled by popular_tabela_cep), the envelope layouts and other recipients, and
''' impEnvelope: the addresses an envelope or label report prints, one row a piece.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsComunicacao")>
Partial Public Class dsComunicacao
    Inherits Global.System.Data.DataSet

    Private tablea_endereco As a_enderecoDataTable

    Private tablea_estado As a_estadoDataTable

    Private tablea_fone As a_foneDataTable

    Private tablea_internet As a_internetDataTable

    Private tablecompleta_cep As completa_cepDataTable

    Private tableenvelope As envelopeDataTable

    Private tableenvelope_outros As envelope_outrosDataTable

    Private tableimpEnvelope As impEnvelopeDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsComunicacao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsComunicacao.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablea_endereco = New a_enderecoDataTable()
        MyBase.Tables.Add(Me.tablea_endereco)
        Me.tablea_estado = New a_estadoDataTable()
        MyBase.Tables.Add(Me.tablea_estado)
        Me.tablea_fone = New a_foneDataTable()
        MyBase.Tables.Add(Me.tablea_fone)
        Me.tablea_internet = New a_internetDataTable()
        MyBase.Tables.Add(Me.tablea_internet)
        Me.tablecompleta_cep = New completa_cepDataTable()
        MyBase.Tables.Add(Me.tablecompleta_cep)
        Me.tableenvelope = New envelopeDataTable()
        MyBase.Tables.Add(Me.tableenvelope)
        Me.tableenvelope_outros = New envelope_outrosDataTable()
        MyBase.Tables.Add(Me.tableenvelope_outros)
        Me.tableimpEnvelope = New impEnvelopeDataTable()
        MyBase.Tables.Add(Me.tableimpEnvelope)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_endereco() As a_enderecoDataTable
        Get
            Return Me.tablea_endereco
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_estado() As a_estadoDataTable
        Get
            Return Me.tablea_estado
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_fone() As a_foneDataTable
        Get
            Return Me.tablea_fone
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property a_internet() As a_internetDataTable
        Get
            Return Me.tablea_internet
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property completa_cep() As completa_cepDataTable
        Get
            Return Me.tablecompleta_cep
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property envelope() As envelopeDataTable
        Get
            Return Me.tableenvelope
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property envelope_outros() As envelope_outrosDataTable
        Get
            Return Me.tableenvelope_outros
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property impEnvelope() As impEnvelopeDataTable
        Get
            Return Me.tableimpEnvelope
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsComunicacao = CType(MyBase.Clone(), dsComunicacao)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablea_endereco = CType(MyBase.Tables("a_endereco"), a_enderecoDataTable)
        Me.tablea_estado = CType(MyBase.Tables("a_estado"), a_estadoDataTable)
        Me.tablea_fone = CType(MyBase.Tables("a_fone"), a_foneDataTable)
        Me.tablea_internet = CType(MyBase.Tables("a_internet"), a_internetDataTable)
        Me.tablecompleta_cep = CType(MyBase.Tables("completa_cep"), completa_cepDataTable)
        Me.tableenvelope = CType(MyBase.Tables("envelope"), envelopeDataTable)
        Me.tableenvelope_outros = CType(MyBase.Tables("envelope_outros"), envelope_outrosDataTable)
        Me.tableimpEnvelope = CType(MyBase.Tables("impEnvelope"), impEnvelopeDataTable)
    End Sub

    Partial Public Class a_enderecoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_endereco")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_enderecoDataTable()
        End Function
    End Class

    Partial Public Class a_estadoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_estado")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("sigla", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_estadoDataTable()
        End Function
    End Class

    Partial Public Class a_foneDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_fone")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_foneDataTable()
        End Function
    End Class

    Partial Public Class a_internetDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("a_internet")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New a_internetDataTable()
        End Function
    End Class

    Partial Public Class completa_cepDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("completa_cep")
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("cep", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New completa_cepDataTable()
        End Function
    End Class

    Partial Public Class envelopeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("envelope")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("altura", GetType(Integer))
            Me.Columns.Add("corretora", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("imprimelogo", GetType(String))
            Me.Columns.Add("imprimerodape", GetType(String))
            Me.Columns.Add("largura", GetType(Integer))
            Me.Columns.Add("orientacao", GetType(Integer))
            Me.Columns.Add("padrao", GetType(Boolean))
            Me.Columns.Add("subir", GetType(Integer))
            Me.Columns.Add("usacorretora", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New envelopeDataTable()
        End Function
    End Class

    Partial Public Class envelope_outrosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("envelope_outros")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("linha1", GetType(String))
            Me.Columns.Add("linha2", GetType(String))
            Me.Columns.Add("linha3", GetType(String))
            Me.Columns.Add("linha4", GetType(String))
            Me.Columns.Add("linha5", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New envelope_outrosDataTable()
        End Function
    End Class

    Partial Public Class impEnvelopeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("impEnvelope")
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("rodape1", GetType(String))
            Me.Columns.Add("rodape2", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New impEnvelopeDataTable()
        End Function
    End Class

End Class
