Option Strict Off
Option Explicit On

''' <summary>
''' The local settings of this computer: parametros (the connection, parametros.xml) and config
''' (the user's preferences, config.xml). Both files hold one row, read and written with
''' ReadXml/WriteXml of the table.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsLocal")>
Partial Public Class dsLocal
    Inherits Global.System.Data.DataSet

    Private tableparametros As parametrosDataTable

    Private tableconfig As configDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.DataSetName = "dsLocal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLocal.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableparametros = New parametrosDataTable()
        MyBase.Tables.Add(Me.tableparametros)
        Me.tableconfig = New configDataTable()
        MyBase.Tables.Add(Me.tableconfig)
        Me.EndInit()
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property parametros() As parametrosDataTable
        Get
            Return Me.tableparametros
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property config() As configDataTable
        Get
            Return Me.tableconfig
        End Get
    End Property

    ''' <summary>
    ''' The connection: tipo_conexao 0 direct SQL Server, 1 web service, 2 LocalDB. senha_banco is
    ''' stored encrypted; registrocliente is the client registration of the web mode.
    ''' </summary>
    Partial Public Class parametrosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("parametros")
            Me.Columns.Add("tipo_conexao", GetType(Integer))
            Me.Columns.Add("endereco_banco", GetType(String))
            Me.Columns.Add("porta_banco", GetType(String))
            Me.Columns.Add("endereco_banco2", GetType(String))
            Me.Columns.Add("nome_banco", GetType(String))
            Me.Columns.Add("usuario_banco", GetType(String))
            Me.Columns.Add("senha_banco", GetType(String))
            Me.Columns.Add("registrocliente", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' The user's preferences: digital folders (servidor, local, padrao, preview), last user,
    ''' client-type filter, import file, backup folder, closing question, SQL service check and skin.
    ''' </summary>
    Partial Public Class configDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("config")
            Me.Columns.Add("servidor", GetType(String))
            Me.Columns.Add("local", GetType(String))
            Me.Columns.Add("padrao", GetType(String))
            Me.Columns.Add("usuario", GetType(String))
            Me.Columns.Add("combocliente", GetType(String))
            Me.Columns.Add("arquivoimporta", GetType(String))
            Me.Columns.Add("preview", GetType(String))
            Me.Columns.Add("backup", GetType(String))
            Me.Columns.Add("perguntafechar", GetType(String))
            Me.Columns.Add("verificarSQL", GetType(String))
            Me.Columns.Add("skin", GetType(String))
            Me.Columns.Add("primeiraskin", GetType(String))
        End Sub
    End Class

End Class
