Option Strict Off
Option Explicit On

''' <summary>
''' The dsMail dataset itself: its tables (the mailing selections, the sending central, the texts,
''' the SMTP and HTML parameters of a message and its attachments), and what the pieces in
''' dsMail.Designer.vb lack: the constructor of mail_parcela, the columns of clientes_internet,
''' both tables' row classes and their row-change events.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsMail")>
Partial Public Class dsMail

    Private tablemail_parcela As mail_parcelaDataTable

    Private tableclientes_internet As clientes_internetDataTable

    Private tablecampos_selecionados As campos_selecionadosDataTable

    Private tableemail As emailDataTable

    Private tablemail_anexos_ver As mail_anexos_verDataTable

    Private tablemail_campos As mail_camposDataTable

    Private tablemail_capa As mail_capaDataTable

    Private tablemail_cliente As mail_clienteDataTable

    Private tablemail_itemauto As mail_itemautoDataTable

    Private tablemail_painelcontrole As mail_painelcontroleDataTable

    Private tablemail_status As mail_statusDataTable

    Private tablemail_texto As mail_textoDataTable

    Private tablemail_texto_seleciona As mail_texto_selecionaDataTable

    Private tablemail_tipo As mail_tipoDataTable

    Private tableparametros As parametrosDataTable

    Private tableparametros_htm As parametros_htmDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsMail"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMail.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablemail_parcela = New mail_parcelaDataTable()
        MyBase.Tables.Add(Me.tablemail_parcela)
        Me.tableclientes_internet = New clientes_internetDataTable()
        MyBase.Tables.Add(Me.tableclientes_internet)
        Me.tablecampos_selecionados = New campos_selecionadosDataTable()
        MyBase.Tables.Add(Me.tablecampos_selecionados)
        Me.tableemail = New emailDataTable()
        MyBase.Tables.Add(Me.tableemail)
        Me.tablemail_anexos_ver = New mail_anexos_verDataTable()
        MyBase.Tables.Add(Me.tablemail_anexos_ver)
        Me.tablemail_campos = New mail_camposDataTable()
        MyBase.Tables.Add(Me.tablemail_campos)
        Me.tablemail_capa = New mail_capaDataTable()
        MyBase.Tables.Add(Me.tablemail_capa)
        Me.tablemail_cliente = New mail_clienteDataTable()
        MyBase.Tables.Add(Me.tablemail_cliente)
        Me.tablemail_itemauto = New mail_itemautoDataTable()
        MyBase.Tables.Add(Me.tablemail_itemauto)
        Me.tablemail_painelcontrole = New mail_painelcontroleDataTable()
        MyBase.Tables.Add(Me.tablemail_painelcontrole)
        Me.tablemail_status = New mail_statusDataTable()
        MyBase.Tables.Add(Me.tablemail_status)
        Me.tablemail_texto = New mail_textoDataTable()
        MyBase.Tables.Add(Me.tablemail_texto)
        Me.tablemail_texto_seleciona = New mail_texto_selecionaDataTable()
        MyBase.Tables.Add(Me.tablemail_texto_seleciona)
        Me.tablemail_tipo = New mail_tipoDataTable()
        MyBase.Tables.Add(Me.tablemail_tipo)
        Me.tableparametros = New parametrosDataTable()
        MyBase.Tables.Add(Me.tableparametros)
        Me.tableparametros_htm = New parametros_htmDataTable()
        MyBase.Tables.Add(Me.tableparametros_htm)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_parcela() As mail_parcelaDataTable
        Get
            Return Me.tablemail_parcela
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property clientes_internet() As clientes_internetDataTable
        Get
            Return Me.tableclientes_internet
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property campos_selecionados() As campos_selecionadosDataTable
        Get
            Return Me.tablecampos_selecionados
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property email() As emailDataTable
        Get
            Return Me.tableemail
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_anexos_ver() As mail_anexos_verDataTable
        Get
            Return Me.tablemail_anexos_ver
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_campos() As mail_camposDataTable
        Get
            Return Me.tablemail_campos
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
    Public ReadOnly Property mail_painelcontrole() As mail_painelcontroleDataTable
        Get
            Return Me.tablemail_painelcontrole
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_status() As mail_statusDataTable
        Get
            Return Me.tablemail_status
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_texto() As mail_textoDataTable
        Get
            Return Me.tablemail_texto
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_texto_seleciona() As mail_texto_selecionaDataTable
        Get
            Return Me.tablemail_texto_seleciona
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property mail_tipo() As mail_tipoDataTable
        Get
            Return Me.tablemail_tipo
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property parametros() As parametrosDataTable
        Get
            Return Me.tableparametros
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property parametros_htm() As parametros_htmDataTable
        Get
            Return Me.tableparametros_htm
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsMail = CType(MyBase.Clone(), dsMail)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablemail_parcela = CType(MyBase.Tables("mail_parcela"), mail_parcelaDataTable)
        Me.tableclientes_internet = CType(MyBase.Tables("clientes_internet"), clientes_internetDataTable)
        Me.tablecampos_selecionados = CType(MyBase.Tables("campos_selecionados"), campos_selecionadosDataTable)
        Me.tableemail = CType(MyBase.Tables("email"), emailDataTable)
        Me.tablemail_anexos_ver = CType(MyBase.Tables("mail_anexos_ver"), mail_anexos_verDataTable)
        Me.tablemail_campos = CType(MyBase.Tables("mail_campos"), mail_camposDataTable)
        Me.tablemail_capa = CType(MyBase.Tables("mail_capa"), mail_capaDataTable)
        Me.tablemail_cliente = CType(MyBase.Tables("mail_cliente"), mail_clienteDataTable)
        Me.tablemail_itemauto = CType(MyBase.Tables("mail_itemauto"), mail_itemautoDataTable)
        Me.tablemail_painelcontrole = CType(MyBase.Tables("mail_painelcontrole"), mail_painelcontroleDataTable)
        Me.tablemail_status = CType(MyBase.Tables("mail_status"), mail_statusDataTable)
        Me.tablemail_texto = CType(MyBase.Tables("mail_texto"), mail_textoDataTable)
        Me.tablemail_texto_seleciona = CType(MyBase.Tables("mail_texto_seleciona"), mail_texto_selecionaDataTable)
        Me.tablemail_tipo = CType(MyBase.Tables("mail_tipo"), mail_tipoDataTable)
        Me.tableparametros = CType(MyBase.Tables("parametros"), parametrosDataTable)
        Me.tableparametros_htm = CType(MyBase.Tables("parametros_htm"), parametros_htmDataTable)
        If Me.tablemail_parcela IsNot Nothing Then Me.tablemail_parcela.InitVars()
        If Me.tableclientes_internet IsNot Nothing Then Me.tableclientes_internet.InitVars()
    End Sub

    Partial Public Class mail_parcelaDataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "mail_parcela"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

    End Class

    Partial Public Class clientes_internetDataTable

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clientes_internetDataTable = CType(MyBase.Clone(), clientes_internetDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clientes_internetDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnmarcar = MyBase.Columns("marcar")
            Me.columninternet = MyBase.Columns("internet")
            Me.columnobs = MyBase.Columns("obs")
        End Sub

        Private Sub InitClass()
            Me.columnmarcar = New Global.System.Data.DataColumn("marcar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar)
            Me.columninternet = New Global.System.Data.DataColumn("internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninternet)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
        End Sub

        Public Function Newclientes_internetRow() As clientes_internetRow
            Return CType(Me.NewRow(), clientes_internetRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientes_internetRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientes_internetRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientes_internetRowChanged(Me, New clientes_internetRowChangeEvent(CType(e.Row, clientes_internetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientes_internetRowChanging(Me, New clientes_internetRowChangeEvent(CType(e.Row, clientes_internetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientes_internetRowDeleted(Me, New clientes_internetRowChangeEvent(CType(e.Row, clientes_internetRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clientes_internetRowDeleting(Me, New clientes_internetRowChangeEvent(CType(e.Row, clientes_internetRow), e.Action))
        End Sub

    End Class

    Public Delegate Sub mail_parcelaRowChangeEventHandler(ByVal sender As Object, ByVal e As mail_parcelaRowChangeEvent)

    Partial Public Class mail_parcelaRow
        Inherits Global.System.Data.DataRow

        Private tablemail_parcela As mail_parcelaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemail_parcela = CType(Me.Table, mail_parcelaDataTable)
        End Sub

    End Class

    Public Class mail_parcelaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mail_parcelaRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mail_parcelaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mail_parcelaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Public Delegate Sub clientes_internetRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_internetRowChangeEvent)

    Partial Public Class clientes_internetRow
        Inherits Global.System.Data.DataRow

        Private tableclientes_internet As clientes_internetDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclientes_internet = CType(Me.Table, clientes_internetDataTable)
        End Sub

    End Class

    Public Class clientes_internetRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_internetRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientes_internetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_internetRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Partial Public Class campos_selecionadosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("campos_selecionados")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("campo", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New campos_selecionadosDataTable()
        End Function
    End Class

    Partial Public Class emailDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("email")
            Me.Columns.Add("remetente", GetType(String))
            Me.Columns.Add("destinatario", GetType(String))
            Me.Columns.Add("copia", GetType(String))
            Me.Columns.Add("assunto", GetType(String))
            Me.Columns.Add("htm", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New emailDataTable()
        End Function
    End Class

    Partial Public Class mail_anexos_verDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_anexos_ver")
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("nomearquivo", GetType(String))
            Me.Columns.Add("pasta", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_anexos_verDataTable()
        End Function
    End Class

    Partial Public Class mail_camposDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_campos")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
            Me.Columns.Add("campo", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_camposDataTable()
        End Function
    End Class

    Partial Public Class mail_capaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_capa")
            Me.Columns.Add("ok", GetType(Boolean))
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
            Me.Columns.Add("email_cliente", GetType(String))
            Me.Columns.Add("fonesms", GetType(String))
            Me.Columns.Add("napolice", GetType(String))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("outros_emails", GetType(String))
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
            Me.Columns.Add("fonesms", GetType(String))
            Me.Columns.Add("idade", GetType(Integer))
            Me.Columns.Add("mesano", GetType(String))
            Me.Columns.Add("nascimento", GetType(Date))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("outros_emails", GetType(String))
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
            Me.Columns.Add("chassi", GetType(String))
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
            Me.Columns.Add("email_cliente", GetType(String))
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

    Partial Public Class mail_painelcontroleDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_painelcontrole")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_produtor", GetType(Integer))
            Me.Columns.Add("cod_status", GetType(Integer))
            Me.Columns.Add("cod_texto", GetType(Integer))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.Columns.Add("cod_usuariocria", GetType(Integer))
            Me.Columns.Add("cod_usuarioevento", GetType(Integer))
            Me.Columns.Add("copia", GetType(String))
            Me.Columns.Add("descricao_item", GetType(String))
            Me.Columns.Add("descricao_proposta", GetType(String))
            Me.Columns.Add("destinatario", GetType(String))
            Me.Columns.Add("dtcria", GetType(Date))
            Me.Columns.Add("dtevento", GetType(Date))
            Me.Columns.Add("hrevento", GetType(String))
            Me.Columns.Add("nome_cliente", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_painelcontroleDataTable()
        End Function
    End Class

    Partial Public Class mail_statusDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_status")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_statusDataTable()
        End Function
    End Class

    Partial Public Class mail_textoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_texto")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("cod_tipo", GetType(Integer))
            Me.Columns.Add("titulo", GetType(String))
            Me.Columns.Add("assunto", GetType(String))
            Me.Columns.Add("texto", GetType(String))
            Me.Columns.Add("ativo", GetType(Boolean))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_textoDataTable()
        End Function
    End Class

    Partial Public Class mail_texto_selecionaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_texto_seleciona")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("tipo_descricao", GetType(String))
            Me.Columns.Add("titulo", GetType(String))
            Me.Columns.Add("assunto", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_texto_selecionaDataTable()
        End Function
    End Class

    Partial Public Class mail_tipoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("mail_tipo")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("descricao", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mail_tipoDataTable()
        End Function
    End Class

    Partial Public Class parametrosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("parametros")
            Me.Columns.Add("smtp", GetType(String))
            Me.Columns.Add("porta", GetType(Integer))
            Me.Columns.Add("usuario", GetType(String))
            Me.Columns.Add("senha", GetType(String))
            Me.Columns.Add("chkssl", GetType(Boolean))
            Me.Columns.Add("chkconfirmacao", GetType(Boolean))
            Me.Columns.Add("chkcopia", GetType(Boolean))
            Me.Columns.Add("contacopia", GetType(String))
            Me.Columns.Add("arquivologo", GetType(String))
            Me.Columns.Add("arquivobanner", GetType(String))
            Me.Columns.Add("assinaturaprodutor", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parametrosDataTable()
        End Function
    End Class

    Partial Public Class parametros_htmDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("parametros_htm")
            Me.Columns.Add("titulo", GetType(String))
            Me.Columns.Add("texto", GetType(String))
            Me.Columns.Add("miolo", GetType(String))
            Me.Columns.Add("nomecorretor", GetType(String))
            Me.Columns.Add("telefonecorretor", GetType(String))
            Me.Columns.Add("emailcorretor", GetType(String))
            Me.Columns.Add("assinaturaprodutor", GetType(String))
            Me.Columns.Add("alinhamento", GetType(String))
            Me.Columns.Add("altura", GetType(String))
            Me.Columns.Add("largura", GetType(String))
            Me.Columns.Add("alturabanner", GetType(String))
            Me.Columns.Add("largurabanner", GetType(String))
            Me.Columns.Add("arquivologo", GetType(String))
            Me.Columns.Add("arquivobanner", GetType(String))
            Me.Columns.Add("corretora", GetType(String))
            Me.Columns.Add("endereco", GetType(String))
            Me.Columns.Add("cidade", GetType(String))
            Me.Columns.Add("estado", GetType(String))
            Me.Columns.Add("cep", GetType(String))
            Me.Columns.Add("site", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parametros_htmDataTable()
        End Function
    End Class

End Class
