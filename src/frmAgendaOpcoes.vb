' Shows agenda options as navigation links. A click on any link stores that link's number in
' stAgenda.opcaoselecionada and then disposes the form, so the choice leaves through that shared
' member, not a return value. If the form is closed without a click, the member keeps whatever
' value it had before.
Imports DevExpress.XtraEditors

Public Class frmAgendaOpcoes

    Private Sub navDefinirVisual_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDefinirVisual.LinkClicked
        ' The code is set before Dispose because disposing closes the window, and this form
        ' instance cannot be reused afterwards.
        stAgenda.opcaoselecionada = 1
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' The codes do not follow link order: this link sets 8, after the 1 to 7 used by the others.
    ''' </summary>
    Private Sub navDefinirHorario_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDefinirHorario.LinkClicked
        stAgenda.opcaoselecionada = 8
        Me.Dispose()
    End Sub

    Private Sub navEscolherUsuario_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEscolherUsuario.LinkClicked
        stAgenda.opcaoselecionada = 2
        Me.Dispose()
    End Sub

    Private Sub navLiberarUso_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLiberarUso.LinkClicked
        stAgenda.opcaoselecionada = 3
        Me.Dispose()
    End Sub

    Private Sub navMinhaAgenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMinhaAgenda.LinkClicked
        stAgenda.opcaoselecionada = 4
        Me.Dispose()
    End Sub

    Private Sub navCarregarPeriodoAgenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregarPeriodoAgenda.LinkClicked
        stAgenda.opcaoselecionada = 5
        Me.Dispose()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        stAgenda.opcaoselecionada = 6
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' The exit link also only records a code and closes this form; what 7 leads to is decided
        ' wherever opcaoselecionada is read.
        stAgenda.opcaoselecionada = 7
        Me.Dispose()
    End Sub
End Class
