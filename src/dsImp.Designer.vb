Option Strict Off
Option Explicit On

''' <summary>
''' Printing and mailing selections: letters of the mala direta (Cartas), the rows of the mailing
''' selections and of the print central (marked with ok), receipt fields and proposal items to print.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsImp")>
Partial Public Class dsImp
    Inherits Global.System.Data.DataSet

    Private tableCartas As CartasDataTable

    Private tablemail_capa As mail_capaDataTable

    Private tablemail_cliente As mail_clienteDataTable

    Private tablemail_itemauto As mail_itemautoDataTable

    Private tablemail_parcela As mail_parcelaDataTable

    Private tablepainel_impressao As painel_impressaoDataTable

    Private tablerecibo As reciboDataTable

    Private tableseg_itens As seg_itensDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsImp"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsImp.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCartas = New CartasDataTable()
        MyBase.Tables.Add(Me.tableCartas)
        Me.tablemail_capa = New mail_capaDataTable()
        MyBase.Tables.Add(Me.tablemail_capa)
        Me.tablemail_cliente = New mail_clienteDataTable()
        MyBase.Tables.Add(Me.tablemail_cliente)
        Me.tablemail_itemauto = New mail_itemautoDataTable()
        MyBase.Tables.Add(Me.tablemail_itemauto)
        Me.tablemail_parcela = New mail_parcelaDataTable()
        MyBase.Tables.Add(Me.tablemail_parcela)
        Me.tablepainel_impressao = New painel_impressaoDataTable()
        MyBase.Tables.Add(Me.tablepainel_impressao)
        Me.tablerecibo = New reciboDataTable()
        MyBase.Tables.Add(Me.tablerecibo)
        Me.tableseg_itens = New seg_itensDataTable()
        MyBase.Tables.Add(Me.tableseg_itens)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Cartas() As CartasDataTable
        Get
            Return Me.tableCartas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_capa() As mail_capaDataTable
        Get
            Return Me.tablemail_capa
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_cliente() As mail_clienteDataTable
        Get
            Return Me.tablemail_cliente
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_itemauto() As mail_itemautoDataTable
        Get
            Return Me.tablemail_itemauto
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_parcela() As mail_parcelaDataTable
        Get
            Return Me.tablemail_parcela
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property painel_impressao() As painel_impressaoDataTable
        Get
            Return Me.tablepainel_impressao
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property recibo() As reciboDataTable
        Get
            Return Me.tablerecibo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seg_itens() As seg_itensDataTable
        Get
            Return Me.tableseg_itens
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsImp = CType(MyBase.Clone(), dsImp)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableCartas = CType(MyBase.Tables("Cartas"), CartasDataTable)
        Me.tablemail_capa = CType(MyBase.Tables("mail_capa"), mail_capaDataTable)
        Me.tablemail_cliente = CType(MyBase.Tables("mail_cliente"), mail_clienteDataTable)
        Me.tablemail_itemauto = CType(MyBase.Tables("mail_itemauto"), mail_itemautoDataTable)
        Me.tablemail_parcela = CType(MyBase.Tables("mail_parcela"), mail_parcelaDataTable)
        Me.tablepainel_impressao = CType(MyBase.Tables("painel_impressao"), painel_impressaoDataTable)
        Me.tablerecibo = CType(MyBase.Tables("recibo"), reciboDataTable)
        Me.tableseg_itens = CType(MyBase.Tables("seg_itens"), seg_itensDataTable)
    End Sub

    Partial Public Class CartasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Cartas")
            Me.Columns.Add("Cliente", GetType(String))
            Me.Columns.Add("datacarta", GetType(String))
            Me.Columns.Add("Produtor", GetType(String))
            Me.Columns.Add("FoneProdutor", GetType(String))
            Me.Columns.Add("EmailProdutor", GetType(String))
            Me.Columns.Add("NomeAssina", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CartasDataTable()
        End Function
    End Class

    Partial Public Class mail_capaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_capa")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("cod_grupo", GetType(Integer))
            Me.Columns.Add("cod_produtor", GetType(Integer))
            Me.Columns.Add("cod_ramo", GetType(Integer))
            Me.Columns.Add("cod_seguradora", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("cod_tipoproposta", GetType(Integer))
            Me.Columns.Add("codpessoa", GetType(Integer))
            Me.Columns.Add("codsexo", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("datacadastro", GetType(Date))
            Me.Columns.Add("descricaoseguro", GetType(String))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("dtfinalvig", GetType(Date))
            Me.Columns.Add("dtiniciovig", GetType(Date))
            Me.Columns.Add("email", GetType(String))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("fonesms", GetType(String))
            Me.Columns.Add("napolice", GetType(String))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("renovar", GetType(Boolean))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_capaDataTable()
        End Function
    End Class

    Partial Public Class mail_clienteDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_cliente")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("cnh_validade", GetType(Date))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("cod_intermedio", GetType(Integer))
            Me.Columns.Add("codatividade", GetType(Integer))
            Me.Columns.Add("codecivil", GetType(Integer))
            Me.Columns.Add("codigocliente", GetType(Integer))
            Me.Columns.Add("codpessoa", GetType(Integer))
            Me.Columns.Add("codprodutor", GetType(Integer))
            Me.Columns.Add("codprofissao", GetType(Integer))
            Me.Columns.Add("codsexo", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("contato", GetType(String))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("datacadastro", GetType(Date))
            Me.Columns.Add("email_cliente", GetType(String))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("fonesms", GetType(String))
            Me.Columns.Add("idade", GetType(Integer))
            Me.Columns.Add("mesano", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("obs", GetType(String))
            Me.Columns.Add("rgcliente", GetType(String))
            Me.Columns.Add("telefones", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_clienteDataTable()
        End Function
    End Class

    Partial Public Class mail_itemautoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_itemauto")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("anofabmod", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("bonus", GetType(Integer))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("chassi", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("cod_produtor", GetType(Integer))
            Me.Columns.Add("cod_seguradora", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("codigofipestring", GetType(String))
            Me.Columns.Add("codpessoa", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("cpfcnpj", GetType(String))
            Me.Columns.Add("descricaoseguro", GetType(String))
            Me.Columns.Add("dtemissao", GetType(Date))
            Me.Columns.Add("dtfinalvig", GetType(Date))
            Me.Columns.Add("dtiniciovig", GetType(Date))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("fonesms", GetType(String))
            Me.Columns.Add("napolice", GetType(String))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("placa", GetType(String))
            Me.Columns.Add("rastreador", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_itemautoDataTable()
        End Function
    End Class

    Partial Public Class mail_parcelaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_parcela")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("cod_banco", GetType(Integer))
            Me.Columns.Add("cod_bandeira", GetType(Integer))
            Me.Columns.Add("cod_formapagto", GetType(Integer))
            Me.Columns.Add("cod_produtor", GetType(Integer))
            Me.Columns.Add("cod_ramo", GetType(Integer))
            Me.Columns.Add("cod_seguradora", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("codpessoa", GetType(Integer))
            Me.Columns.Add("codtipo", GetType(Integer))
            Me.Columns.Add("descricaoseguro", GetType(String))
            Me.Columns.Add("dtvencimento", GetType(Date))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("fonesms", GetType(String))
            Me.Columns.Add("napolice", GetType(String))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("nparcela", GetType(Integer))
            Me.Columns.Add("valor", GetType(Decimal))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_parcelaDataTable()
        End Function
    End Class

    Partial Public Class painel_impressaoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("painel_impressao")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("endereco", GetType(String))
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
            Return New painel_impressaoDataTable()
        End Function
    End Class

    Partial Public Class reciboDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("recibo")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("campo", GetType(String))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New reciboDataTable()
        End Function
    End Class

    Partial Public Class seg_itensDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seg_itens")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("nitem", GetType(Integer))
            Me.Columns.Add("descricaoseguro", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensDataTable()
        End Function
    End Class

End Class
