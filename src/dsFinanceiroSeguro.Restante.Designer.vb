Option Strict Off
Option Explicit On

''' <summary>
''' The members the pieces of dsFinanceiroSeguro lack: the row change event handler types and saldoprodutores event.
''' </summary>
Partial Public Class dsFinanceiroSeguro

    Public Delegate Sub com_cabecRowChangeEventHandler(ByVal sender As Object, ByVal e As com_cabecRowChangeEvent)

    Public Delegate Sub com_parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As com_parcelasRowChangeEvent)

    Public Delegate Sub com_rateioRowChangeEventHandler(ByVal sender As Object, ByVal e As com_rateioRowChangeEvent)

    Public Delegate Sub com_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As com_statusRowChangeEvent)

    Public Delegate Sub com_tipolancaRowChangeEventHandler(ByVal sender As Object, ByVal e As com_tipolancaRowChangeEvent)

    Public Delegate Sub com_dcRowChangeEventHandler(ByVal sender As Object, ByVal e As com_dcRowChangeEvent)

    Public Delegate Sub seg_parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_parcelasRowChangeEvent)

    Public Delegate Sub seg_formapagRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_formapagRowChangeEvent)

    Public Delegate Sub com_tipoextraRowChangeEventHandler(ByVal sender As Object, ByVal e As com_tipoextraRowChangeEvent)

    Public Delegate Sub baixa_comissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As baixa_comissaoRowChangeEvent)

    Public Delegate Sub estorna_comissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As estorna_comissaoRowChangeEvent)

    Public Delegate Sub extrato_produtorRowChangeEventHandler(ByVal sender As Object, ByVal e As extrato_produtorRowChangeEvent)

    Public Delegate Sub pagamento_produtorRowChangeEventHandler(ByVal sender As Object, ByVal e As pagamento_produtorRowChangeEvent)

    Public Delegate Sub comissoesrecebidasgeralRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoesrecebidasgeralRowChangeEvent)

    Public Delegate Sub recibocomissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As recibocomissaoRowChangeEvent)

    Public Delegate Sub saldoprodutoresRowChangeEventHandler(ByVal sender As Object, ByVal e As saldoprodutoresRowChangeEvent)

    Partial Public Class baixa_comissaoRow

        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao.codcliColumn)
        End Function

        Public Sub SetcodcliNull()
            Me(Me.tablebaixa_comissao.codcliColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class estorna_comissaoRow

        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableestorna_comissao.codcliColumn)
        End Function

        Public Sub SetcodcliNull()
            Me(Me.tableestorna_comissao.codcliColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class recibocomissaoRowChangeEvent

        Public ReadOnly Property Row() As recibocomissaoRow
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

    Partial Public Class saldoprodutoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As saldoprodutoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As saldoprodutoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As saldoprodutoresRow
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

End Class
