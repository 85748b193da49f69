' Declares, inside the dsCliente partial class, one handler delegate per table and three of the
' event-argument classes those delegates take. Each argument class holds a row and a
' DataRowAction, set once through its constructor and read back through the read-only Row and
' Action properties, so a handler can see what happened to which row but cannot change either
' value. The classes share no state and need no call order beyond construction.
Option Strict Off
Option Explicit On

''' <summary>
''' The RowChanged/RowChanging/RowDeleted/RowDeleting event handler types of the dsCliente tables,
''' and the event argument classes of the three tables whose pieces lack them.
''' </summary>
Partial Public Class dsCliente

    ''' <summary>
    ''' Every delegate has the same shape; only the event class named in its second parameter
    ''' differs, and each names the class of its own table.
    ''' </summary>
    Public Delegate Sub clientesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientesRowChangeEvent)

    Public Delegate Sub a_tipodocRowChangeEventHandler(ByVal sender As Object, ByVal e As a_tipodocRowChangeEvent)

    Public Delegate Sub a_pessoaRowChangeEventHandler(ByVal sender As Object, ByVal e As a_pessoaRowChangeEvent)

    Public Delegate Sub a_statusclienteRowChangeEventHandler(ByVal sender As Object, ByVal e As a_statusclienteRowChangeEvent)

    Public Delegate Sub a_tipoclienteRowChangeEventHandler(ByVal sender As Object, ByVal e As a_tipoclienteRowChangeEvent)

    Public Delegate Sub a_profissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As a_profissaoRowChangeEvent)

    Public Delegate Sub a_ecivilRowChangeEventHandler(ByVal sender As Object, ByVal e As a_ecivilRowChangeEvent)

    Public Delegate Sub a_rendaRowChangeEventHandler(ByVal sender As Object, ByVal e As a_rendaRowChangeEvent)

    Public Delegate Sub a_sexoRowChangeEventHandler(ByVal sender As Object, ByVal e As a_sexoRowChangeEvent)

    Public Delegate Sub a_atividadeRowChangeEventHandler(ByVal sender As Object, ByVal e As a_atividadeRowChangeEvent)

    Public Delegate Sub clientes_enderecosRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_enderecosRowChangeEvent)

    Public Delegate Sub clientes_fonesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_fonesRowChangeEvent)

    Public Delegate Sub clientes_internetRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_internetRowChangeEvent)

    Public Delegate Sub clientes_contasRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_contasRowChangeEvent)

    Public Delegate Sub clientes_cartoesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_cartoesRowChangeEvent)

    Public Delegate Sub a_tiporelacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As a_tiporelacaoRowChangeEvent)

    Public Delegate Sub relacionamentosRowChangeEventHandler(ByVal sender As Object, ByVal e As relacionamentosRowChangeEvent)

    Public Delegate Sub clientes_resumoRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_resumoRowChangeEvent)

    Public Delegate Sub vinculos_clienteRowChangeEventHandler(ByVal sender As Object, ByVal e As vinculos_clienteRowChangeEvent)

    Public Delegate Sub clientes_intermedioRowChangeEventHandler(ByVal sender As Object, ByVal e As clientes_intermedioRowChangeEvent)

    Public Delegate Sub opcoes_buscaRowChangeEventHandler(ByVal sender As Object, ByVal e As opcoes_buscaRowChangeEvent)

    ''' <summary>
    ''' Pairs a vinculos_clienteRow with the action done to it; both fields are private and both
    ''' properties only have getters, so neither value can change after construction.
    ''' </summary>
    Public Class vinculos_clienteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vinculos_clienteRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores row and action exactly as given, with no check, so a Nothing row passed here
        ''' comes back as Nothing from Row.
        ''' </summary>
        Public Sub New(ByVal row As vinculos_clienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vinculos_clienteRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' A System.Data.DataRowAction value such as Add, Change or Delete, telling the handler
        ''' what happened to Row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as vinculos_clienteRowChangeEvent, but carrying a clientes_intermedioRow.
    ''' </summary>
    Public Class clientes_intermedioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientes_intermedioRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' MyBase.New runs the EventArgs constructor first; the two assignments then fill the only
        ''' state this object ever has.
        ''' </summary>
        Public Sub New(ByVal row As clientes_intermedioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientes_intermedioRow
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

    ''' <summary>
    ''' Same shape again, for an opcoes_buscaRow; the three classes share no base beyond EventArgs,
    ''' so code handling events from more than one table must treat each type separately.
    ''' </summary>
    Public Class opcoes_buscaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As opcoes_buscaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As opcoes_buscaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the row reference stored at construction, not a copy, so changes made through it
        ''' reach the table's own row.
        ''' </summary>
        Public ReadOnly Property Row() As opcoes_buscaRow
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
