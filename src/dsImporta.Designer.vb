Option Strict Off
Option Explicit On

''' <summary>
''' What an imported proposal document yields, kept in memory (dsImportaMemoria) until the
''' proposal, client or premium screen takes it over.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsImporta")>
Partial Public Class dsImporta
    Inherits Global.System.Data.DataSet

    Private tableseguro As seguroDataTable

    Private tablecoberturas As coberturasDataTable

    Private tablepremios As premiosDataTable

    Private tablecab_parcelas As cab_parcelasDataTable

    Private tableparcelas As parcelasDataTable

    Private tablecliente As clienteDataTable

    Private tableendereco As enderecoDataTable

    Private tablefones As fonesDataTable

    Private tableinternet As internetDataTable

    Private tablelista_arquivos As lista_arquivosDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsImporta"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsImporta.xsd"
        Me.tableseguro = New seguroDataTable()
        MyBase.Tables.Add(Me.tableseguro)
        Me.tablecoberturas = New coberturasDataTable()
        MyBase.Tables.Add(Me.tablecoberturas)
        Me.tablepremios = New premiosDataTable()
        MyBase.Tables.Add(Me.tablepremios)
        Me.tablecab_parcelas = New cab_parcelasDataTable()
        MyBase.Tables.Add(Me.tablecab_parcelas)
        Me.tableparcelas = New parcelasDataTable()
        MyBase.Tables.Add(Me.tableparcelas)
        Me.tablecliente = New clienteDataTable()
        MyBase.Tables.Add(Me.tablecliente)
        Me.tableendereco = New enderecoDataTable()
        MyBase.Tables.Add(Me.tableendereco)
        Me.tablefones = New fonesDataTable()
        MyBase.Tables.Add(Me.tablefones)
        Me.tableinternet = New internetDataTable()
        MyBase.Tables.Add(Me.tableinternet)
        Me.tablelista_arquivos = New lista_arquivosDataTable()
        MyBase.Tables.Add(Me.tablelista_arquivos)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property lista_arquivos() As lista_arquivosDataTable
        Get
            Return Me.tablelista_arquivos
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property seguro() As seguroDataTable
        Get
            Return Me.tableseguro
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property coberturas() As coberturasDataTable
        Get
            Return Me.tablecoberturas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property premios() As premiosDataTable
        Get
            Return Me.tablepremios
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property cab_parcelas() As cab_parcelasDataTable
        Get
            Return Me.tablecab_parcelas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property parcelas() As parcelasDataTable
        Get
            Return Me.tableparcelas
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property cliente() As clienteDataTable
        Get
            Return Me.tablecliente
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property endereco() As enderecoDataTable
        Get
            Return Me.tableendereco
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property fones() As fonesDataTable
        Get
            Return Me.tablefones
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property internet() As internetDataTable
        Get
            Return Me.tableinternet
        End Get
    End Property

    ''' <summary>An import's text columns start empty, as the screens that take it over read them (Trim, UCase, = "").</summary>
    Private Shared Sub textos_vazios(ByVal tabela As DataTable, ByVal ParamArray exceto As String())
        For Each coluna As DataColumn In tabela.Columns
            If coluna.DataType Is GetType(String) AndAlso Not exceto.Contains(coluna.ColumnName) Then coluna.DefaultValue = ""
        Next
    End Sub

    ''' <summary>
    ''' The policy or proposal read from the document.
    ''' </summary>
    Partial Public Class seguroDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("seguro")
            Me.Columns.Add("nproposta", GetType(String))
            Me.Columns.Add("napolice", GetType(String))
            Me.Columns.Add("nendosso", GetType(String))
            Me.Columns.Add("tipoproposta", GetType(Integer))
            Me.Columns.Add("tipoendosso", GetType(String))
            Me.Columns.Add("dtiniciovig", GetType(Date))
            Me.Columns.Add("dtfinalvig", GetType(Date))
            Me.Columns.Add("descr", GetType(String))
            Me.Columns.Add("anofab", GetType(Integer))
            Me.Columns.Add("anomod", GetType(Integer))
            Me.Columns.Add("zerovf", GetType(Boolean))
            Me.Columns.Add("portas", GetType(Integer))
            Me.Columns.Add("placa", GetType(String))
            Me.Columns.Add("chassi", GetType(String))
            Me.Columns.Add("renavam", GetType(String))
            Me.Columns.Add("combustivel", GetType(Integer))
            Me.Columns.Add("passageiros", GetType(Integer))
            Me.Columns.Add("bonus", GetType(Integer))
            Me.Columns.Add("tipofranquia", GetType(Integer))
            Me.Columns.Add("vlfranquia", GetType(Decimal))
            Me.Columns.Add("kitgas", GetType(Integer))
            Me.Columns.Add("rastreador", GetType(Integer))
            Me.Columns.Add("tipouso", GetType(String))
            Me.Columns.Add("codigofipe", GetType(Integer))
            Me.Columns.Add("codigofipestring", GetType(String))
            Me.Columns.Add("blindadovf", GetType(Boolean))
            ' Readers compare renavam = "", tipouso = "TAXI" and codigofipe = 0, take CInt of tipofranquia and
            ' Trim or UCase the numbers and description; a null codigofipestring means "take codigofipe".
            textos_vazios(Me, "codigofipestring")
            Me.Columns("codigofipe").DefaultValue = 0
            Me.Columns("tipofranquia").DefaultValue = 0
        End Sub
    End Class

    ''' <summary>
    ''' The coverages, each by the id_importacao of its coverage.
    ''' </summary>
    Partial Public Class coberturasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("coberturas")
            Me.Columns.Add("id_importacao", GetType(Integer))
            Me.Columns.Add("valor", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' The premium.
    ''' </summary>
    Partial Public Class premiosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("premios")
            Me.Columns.Add("premioliquido", GetType(Decimal))
            Me.Columns.Add("adicional", GetType(Decimal))
            Me.Columns.Add("custoapolice", GetType(Decimal))
            Me.Columns.Add("iof", GetType(Decimal))
            Me.Columns.Add("descontocorretor", GetType(Decimal))
            Me.Columns.Add("premiorebradesco", GetType(Decimal))
            Me.Columns.Add("tipoclientebradesco", GetType(String))
            ' The premium screen puts each value into its calculators.
            For Each nome In {"premioliquido", "adicional", "custoapolice", "iof", "descontocorretor"}
                Me.Columns(nome).DefaultValue = 0
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The payment plan.
    ''' </summary>
    Partial Public Class cab_parcelasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("cab_parcelas")
            Me.Columns.Add("qtdparcelas", GetType(Integer))
            Me.Columns.Add("tipomovimento", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' The instalments.
    ''' </summary>
    Partial Public Class parcelasDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("parcelas")
            Me.Columns.Add("vencimento", GetType(Date))
            Me.Columns.Add("valor", GetType(Decimal))
            Me.Columns.Add("id_formapag", GetType(Integer))
            Me.Columns.Add("codbanco", GetType(String))
            Me.Columns.Add("agencia", GetType(String))
            Me.Columns.Add("conta", GetType(String))
            Me.Columns.Add("pessoa", GetType(String))
            Me.Columns.Add("cpfcnpj", GetType(String))
            Me.Columns.Add("codbandeira", GetType(Integer))
            Me.Columns.Add("ncartao", GetType(String))
            Me.Columns.Add("validadecartao", GetType(String))
            ' The premium screen fills the bank fields when codbanco <> 0, the card fields when codbandeira <> 0,
            ' and compares every field of two instalments.
            textos_vazios(Me)
            Me.Columns("codbanco").DefaultValue = "0"
            Me.Columns("codbandeira").DefaultValue = 0
        End Sub
    End Class

    ''' <summary>
    ''' The insured.
    ''' </summary>
    Partial Public Class clienteDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("cliente")
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("pessoa", GetType(String))
            Me.Columns.Add("cpf", GetType(String))
            Me.Columns.Add("cnpj", GetType(String))
            Me.Columns.Add("tipodoc", GetType(Integer))
            Me.Columns.Add("numerodoc", GetType(String))
            Me.Columns.Add("orgaodoc", GetType(String))
            Me.Columns.Add("emissaodoc", GetType(Date))
            Me.Columns.Add("numerocnh", GetType(String))
            Me.Columns.Add("sexo", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("ecivil", GetType(Integer))
            ' The client screen takes the first letter of sexo, UCase of the texts, and leaves the marital
            ' status as it is for ecivil -1.
            textos_vazios(Me)
            Me.Columns("ecivil").DefaultValue = -1
        End Sub
    End Class

    ''' <summary>
    ''' The insured's address.
    ''' </summary>
    Partial Public Class enderecoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("endereco")
            Me.Columns.Add("tipologradouro", GetType(String))
            Me.Columns.Add("logradouro", GetType(String))
            Me.Columns.Add("numero", GetType(String))
            Me.Columns.Add("complemento", GetType(String))
            Me.Columns.Add("bairro", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            textos_vazios(Me)
        End Sub
    End Class

    ''' <summary>
    ''' The insured's phones.
    ''' </summary>
    Partial Public Class fonesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("fones")
            Me.Columns.Add("tipo", GetType(Integer))
            Me.Columns.Add("numero", GetType(String))
            textos_vazios(Me)
        End Sub
    End Class

    ''' <summary>
    ''' The insured's e-mail.
    ''' </summary>
    Partial Public Class internetDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("internet")
            Me.Columns.Add("email", GetType(String))
            textos_vazios(Me)
        End Sub
    End Class

    ''' <summary>
    ''' The PDF files of a folder offered for import or for the digital folder.
    ''' </summary>
    Partial Public Class lista_arquivosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("lista_arquivos")
            Me.Columns.Add("arquivo", GetType(String))
            Me.Columns.Add("data", GetType(Date))
        End Sub
    End Class

End Class
