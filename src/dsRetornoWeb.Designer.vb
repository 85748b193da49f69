Option Strict Off
Option Explicit On

''' <summary>
''' The result of the webservicelocal routines: table retorno with one row, vf (success),
''' mensagem (the text to show when vf is False), codigo and codigo2 (keys the routine created).
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("dsRetornoWeb")>
Partial Public Class dsRetornoWeb
    Inherits Global.System.Data.DataSet

    Private tableretorno As retornoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsRetornoWeb"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRetornoWeb.xsd"
        Me.tableretorno = New retornoDataTable()
        MyBase.Tables.Add(Me.tableretorno)
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property retorno() As retornoDataTable
        Get
            Return Me.tableretorno
        End Get
    End Property

    Partial Public Class retornoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("retorno")
            Me.Columns.Add("vf", GetType(Boolean))
            Me.Columns.Add("mensagem", GetType(String))
            Me.Columns.Add("codigo", GetType(Integer))
            Me.Columns.Add("codigo2", GetType(Integer))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Global.System.Data.DataRow
            Get
                Return Me.Rows(index)
            End Get
        End Property
    End Class

End Class
