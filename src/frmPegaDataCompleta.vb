''' <summary>
''' Date-range picker dialog for the form's caller. Load fills the two date editors from the shared
''' stPegaData structure and sets defaults in the spin editors, and the date navigator fills those
''' editors from a mouse selection. Every command button works out a start and an end date, passes
''' each through data12, and stores them in stPegaData.inicio and stPegaData.final. It then sets
''' stPegaData.confirma to True and disposes the form. The caller reads stPegaData after the form
''' closes and can use confirma to tell a chosen range apart.
''' </summary>
Public Class frmPegaDataCompleta

    Private Sub frmPegaDataCompleta_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The range already held in stPegaData is shown as the starting selection, so reopening
        ' the dialog shows the last range chosen.
        dtInicio.DateTime = data12(stPegaData.inicio)
        dtFinal.DateTime = data12(stPegaData.final)
        ' These defaults feed cmdXdias (45 days back), cmdXmesesAtras (3 months back) and
        ' cmdXmesesYmeses (start 6 months back, span 3 months).
        spDias.Value = 45
        spMesesAtras.Value = 3
        spXmeses.Value = 6
        spYmeses.Value = 3
    End Sub

    Private Sub DateNavigator1_MouseUp(sender As Object, e As MouseEventArgs) Handles DateNavigator1.MouseUp
        dtInicio.DateTime = DateNavigator1.SelectionStart
        dtFinal.DateTime = DateNavigator1.SelectionEnd.AddDays(-1)
    End Sub

    Private Sub cmdPeriodo_Click(sender As Object, e As EventArgs) Handles cmdPeriodo.Click
        ' Only this button commits what is in the editors, whether the user typed the dates or
        ' picked them in the navigator.
        stPegaData.inicio = data12(dtInicio.DateTime)
        stPegaData.final = data12(dtFinal.DateTime)
        stPegaData.confirma = True
        ' Results are written before Dispose because the form is gone afterwards and stPegaData is
        ' the only way the result leaves it.
        Dispose()

    End Sub

    Private Sub cmdOntem_Click(sender As Object, e As EventArgs) Handles cmdOntem.Click
        stPegaData.inicio = data12(Today.AddDays(-1))
        stPegaData.final = data12(Today.AddDays(-1))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdHoje_Click(sender As Object, e As EventArgs) Handles cmdHoje.Click
        stPegaData.inicio = data12(Today)
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdAmanha_Click(sender As Object, e As EventArgs) Handles cmdAmanha.Click
        stPegaData.inicio = data12(Today.AddDays(1))
        stPegaData.final = data12(Today.AddDays(1))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdSemanaPassada_Click(sender As Object, e As EventArgs) Handles cmdSemanaPassada.Click
        Dim i As Integer
        Dim da As Date
        ' The loop walks back from today until Weekday, counting from Sunday, returns 2, which is
        ' Monday. A Monday always falls within the last 0 to 6 days, so the loop exits before j
        ' reaches 10. For example, on a Thursday it stops at j = 3.
        For j = 0 To 10
            da = Today.AddDays(-1 * j)
            i = Weekday(da, FirstDayOfWeek.Sunday)
            If i = 2 Then Exit For
        Next

        ' Last week runs from the Monday seven days before this week's Monday through the Sunday
        ' six days after it.
        stPegaData.inicio = data12(da.AddDays(-7))
        stPegaData.final = data12(stPegaData.inicio.AddDays(6))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdEstaSemana_Click(sender As Object, e As EventArgs) Handles cmdEstaSemana.Click
        Dim i As Integer
        Dim da As Date
        For j = 0 To 10
            da = Today.AddDays(-1 * j)
            i = Weekday(da, FirstDayOfWeek.Sunday)
            If i = 2 Then Exit For
        Next

        ' This week is taken as Monday through Sunday, so its end can fall after today.
        stPegaData.inicio = data12(da)
        stPegaData.final = data12(da.AddDays(6))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdProximaSemana_Click(sender As Object, e As EventArgs) Handles cmdProximaSemana.Click
        Dim i As Integer
        Dim da As Date
        For j = 0 To 10
            da = Today.AddDays(-1 * j)
            i = Weekday(da, FirstDayOfWeek.Sunday)
            If i = 2 Then Exit For
        Next

        ' Next week starts on the Monday after this week's Monday and ends on the Sunday six days
        ' later.
        stPegaData.inicio = data12(da.AddDays(7))
        stPegaData.final = data12(stPegaData.inicio.AddDays(6))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdMesPassado_Click(sender As Object, e As EventArgs) Handles cmdMesPassado.Click
        ' AddMonths clamps the day to the target month's length, so on a 31st it still gives a
        ' date inside the previous month.
        stPegaData.inicio = data12(primeiro_dia(Today.AddMonths(-1)))
        stPegaData.final = data12(ultimo_dia(Today.AddMonths(-1)))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdEsteMes_Click(sender As Object, e As EventArgs) Handles cmdEsteMes.Click
        stPegaData.inicio = data12(primeiro_dia(Today))
        stPegaData.final = data12(ultimo_dia(Today))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmdProximoMes_Click(sender As Object, e As EventArgs) Handles cmdProximoMes.Click
        stPegaData.inicio = data12(primeiro_dia(Today.AddMonths(1)))
        stPegaData.final = data12(ultimo_dia(Today.AddMonths(1)))
        stPegaData.confirma = True
        Dispose()

    End Sub

    Private Sub cmd60dias_Click(sender As Object, e As EventArgs) Handles cmd60dias.Click
        stPegaData.inicio = data12(Today.AddDays(-60))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()

    End Sub
    Private Sub cmd30Dias_Click(sender As Object, e As EventArgs) Handles cmd30Dias.Click
        stPegaData.inicio = data12(Today.AddDays(-30))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()

    End Sub
    Private Sub cmd15dias_Click(sender As Object, e As EventArgs) Handles cmd15dias.Click
        stPegaData.inicio = data12(Today.AddDays(-15))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()

    End Sub
    Private Sub cmd7dias_Click(sender As Object, e As EventArgs) Handles cmd7dias.Click
        stPegaData.inicio = data12(Today.AddDays(-7))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()
    End Sub

    Private Sub cmd3dias_Click(sender As Object, e As EventArgs) Handles cmd3dias.Click
        stPegaData.inicio = data12(Today.AddDays(-3))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()
    End Sub

    Private Sub cmdXdias_Click(sender As Object, e As EventArgs) Handles cmdXdias.Click
        ' With the default of 45, the range starts 45 days before today and ends today.
        stPegaData.inicio = data12(Today.AddDays(-spDias.Value))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()
    End Sub

    Private Sub cmdInicioMes_Click(sender As Object, e As EventArgs) Handles cmdInicioMes.Click
        stPegaData.inicio = data12(primeiro_dia(Today))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()
    End Sub

    Private Sub cmdInicioAno_Click(sender As Object, e As EventArgs) Handles cmdInicioAno.Click
        Dim Ano = DateAndTime.Year(Today)
        ' The text is parsed by CDate under the current culture. Day and month are both 01, so
        ' day-first and month-first formats give the same January 1.
        Dim wData = "01/01/" & Ano.ToString
        stPegaData.inicio = data12(CDate(wData))

        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()
    End Sub

    Private Sub cmdXmesesAtras_Click(sender As Object, e As EventArgs) Handles cmdXmesesAtras.Click
        ' The start is the first day of the month X months back, and the end is today. With the
        ' default of 3 in June, the range runs from March 1 through today.
        Dim wData As Date = Today.AddMonths(spMesesAtras.Value * -1)
        stPegaData.inicio = data12(primeiro_dia(wData))
        stPegaData.final = data12(Today)
        stPegaData.confirma = True
        Dispose()
    End Sub

    Private Sub cmdXmesesYmeses_Click(sender As Object, e As EventArgs) Handles cmdXmesesYmeses.Click
        Dim wData As Date = Today.AddMonths(spXmeses.Value * -1)
        stPegaData.inicio = data12(primeiro_dia(wData))
        ' The start month is X months back, and the end is the last day of the month Y - 1 months
        ' later, so the range covers Y whole months. With the defaults of 6 and 3 in July, it runs
        ' from January 1 through March 31. With Y = 1 it covers a single month.
        stPegaData.final = data12(ultimo_dia(wData.AddMonths(spYmeses.Value - 1)))
        stPegaData.confirma = True
        Dispose()
    End Sub
End Class
