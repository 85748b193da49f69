Option Strict Off
Option Explicit On

''' <summary>
''' The agenda tables the agenda screens bind to: Appointments (the scheduler's appointments of
''' a user, ResourceID = usuarios.codigo), usuarios (the scheduler's resources), agenda_fone (the
''' phone book), usuarios_acesso (users marked "ok" to share the agenda with) and
''' usuarios_selecionar (the users whose agenda may be shown).
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsAgenda")>
Partial Public Class dsAgenda
    Inherits Global.System.Data.DataSet

    Private tableAppointments As AppointmentsDataTable

    Private tableusuarios As usuariosDataTable

    Private tableagenda_fone As agenda_foneDataTable

    Private tableusuarios_acesso As usuarios_acessoDataTable

    Private tableusuarios_selecionar As usuarios_selecionarDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsAgenda"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAgenda.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAppointments = New AppointmentsDataTable()
        MyBase.Tables.Add(Me.tableAppointments)
        Me.tableusuarios = New usuariosDataTable()
        MyBase.Tables.Add(Me.tableusuarios)
        Me.tableagenda_fone = New agenda_foneDataTable()
        MyBase.Tables.Add(Me.tableagenda_fone)
        Me.tableusuarios_acesso = New usuarios_acessoDataTable()
        MyBase.Tables.Add(Me.tableusuarios_acesso)
        Me.tableusuarios_selecionar = New usuarios_selecionarDataTable()
        MyBase.Tables.Add(Me.tableusuarios_selecionar)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Appointments() As AppointmentsDataTable
        Get
            Return Me.tableAppointments
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property usuarios() As usuariosDataTable
        Get
            Return Me.tableusuarios
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property agenda_fone() As agenda_foneDataTable
        Get
            Return Me.tableagenda_fone
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property usuarios_acesso() As usuarios_acessoDataTable
        Get
            Return Me.tableusuarios_acesso
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property usuarios_selecionar() As usuarios_selecionarDataTable
        Get
            Return Me.tableusuarios_selecionar
        End Get
    End Property

    Partial Public Class AppointmentsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Appointments")
            Me.Columns.Add("UniqueID", GetType(Integer))
            Me.Columns.Add("Type", GetType(Integer))
            Me.Columns.Add("StartDate", GetType(Date))
            Me.Columns.Add("EndDate", GetType(Date))
            Me.Columns.Add("AllDay", GetType(Boolean))
            Me.Columns.Add("Subject", GetType(String))
            Me.Columns.Add("Location", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Status", GetType(Integer))
            Me.Columns.Add("Label", GetType(Integer))
            Me.Columns.Add("ResourceID", GetType(Integer))
            Me.Columns.Add("ReminderInfo", GetType(String))
            Me.Columns.Add("RecurrenceInfo", GetType(String))
        End Sub
    End Class

    Partial Public Class usuariosDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("usuarios")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
        End Sub
    End Class

    Partial Public Class agenda_foneDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("agenda_fone")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
            Me.Columns.Add("contato", GetType(String))
            Me.Columns.Add("fones", GetType(String))
            Me.Columns.Add("obs", GetType(String))
        End Sub
    End Class

    Partial Public Class usuarios_acessoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("usuarios_acesso")
            Me.Columns.Add("ok", GetType(Boolean))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
        End Sub
    End Class

    Partial Public Class usuarios_selecionarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("usuarios_selecionar")
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("nome", GetType(String))
        End Sub
    End Class

End Class
