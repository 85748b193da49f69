''' <summary>
''' Splits a "worked" commission percentage among producers for the caller form named in
''' stFinanceiro.nomeform, which is either the PL form or the Fatura form. On load it builds one
''' grid row per row of that caller's com_rateio table, showing the producer name with a commission
''' of zero. On confirm it checks that the entered values add up to the caller's calTrabalhada. It
''' then writes each producer's share of that total into rateio and the matching amount into
''' vlprevisto, and puts any rounding drift on the largest share. If nomeform matches neither case,
''' the grid stays empty and confirm simply closes.
''' </summary>
Public Class frmRateioComissaoTrabalhada
    Private Sub frmRateioComissaoTrabalhada_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Clearing first keeps grid row i paired with com_rateio row i, and the confirm functions
        ' depend on that pairing by position.
        DsCadastros.produtores.Rows.Clear()
        Dim i As Integer
        Select Case stFinanceiro.nomeform
            Case "frmFinanceiroSeguroPL"
                For i = 0 To frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                    Dim row As DataRow = frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio.Rows(i)

                    DsCadastros.produtores.Rows.Add()
                    ' Looks up the name by producer code in frmFinanceiroSeguro's producers table,
                    ' whichever caller is active.
                    DsCadastros.produtores.Rows(i).Item("nome") = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "nome", CInt(row.Item("cod_produtor")))
                    DsCadastros.produtores.Rows(i).Item("comissao") = 0
                Next
                ' The label shows the target total, e.g. 12.5 becomes "12.50%". The validation
                ' message reuses it.
                LabelControl1.Text = Format(frmFinanceiroSeguroPL.calTrabalhada.Value, "n2") & "%"

            Case "frmFinanceiroSeguroFatura"
                For i = 0 To frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                    Dim row As DataRow = frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio.Rows(i)

                    DsCadastros.produtores.Rows.Add()
                    DsCadastros.produtores.Rows(i).Item("nome") = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "nome", CInt(row.Item("cod_produtor")))
                    DsCadastros.produtores.Rows(i).Item("comissao") = 0
                Next
                LabelControl1.Text = Format(frmFinanceiroSeguroFatura.calTrabalhada.Value, "n2") & "%"
        End Select
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Commits a value still being edited in the grid, so the summation sees it.
        ProdutoresBindingSource.EndEdit()

        Select Case stFinanceiro.nomeform
            Case "frmFinanceiroSeguroPL"
                If Not confirma_pl() Then Exit Sub

            Case "frmFinanceiroSeguroFatura"
                If Not confirma_fatura() Then Exit Sub
        End Select
        ' Reached only after a successful confirm, or when nomeform matches neither case.
        Me.Dispose()
    End Sub

    Function confirma_pl() As Boolean
        Dim i As Integer
        Dim wn_somacomissao As Single = 0
        Dim wn_rateio1 As Single
        Dim wn_calrateio As Single
        Dim wn_difrateio As Single
        Dim wn_locmaior As Integer
        Dim wn_valmaior As Single
        For i = 0 To DsCadastros.produtores.Rows.Count - 1
            ' The comparison below rounds this Single sum to two decimals, so tiny float error
            ' does not fail validation.
            wn_somacomissao += DsCadastros.produtores.Rows(i).Item("comissao")
        Next

        'Valida comissao total dos produtores = 100% de Comissão Trabalhada
        If Math.Round(wn_somacomissao, 2) <> frmFinanceiroSeguroPL.calTrabalhada.Value Then
            mensagem("Atenção!", "Somatória de comissão dos produtores deve ser igual a " & Me.LabelControl1.Text & ".")
            Return False
        End If

        wn_rateio1 = 0
        wn_calrateio = 0
        wn_difrateio = 0
        wn_locmaior = 0
        wn_valmaior = 0

        For i = 0 To frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio.Rows.Count - 1
            Dim row As DataRow = frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio.Rows(i)
            ' Converts the entered commission to a percentage of the worked total. For example,
            ' with a total of 3 and entries of 1, 1 and 1, each share is 33.33.
            wn_rateio1 = Math.Round(DsCadastros.produtores.Rows(i).Item("comissao") / frmFinanceiroSeguroPL.calTrabalhada.Value * 100, 2)
            wn_calrateio += wn_rateio1

            row.Item("rateio") = wn_rateio1
            ' Amount in cents, e.g. 500 × 33.33 / 100 = 166.65.
            row.Item("vlprevisto") = Math.Round(frmFinanceiroSeguroPL.wn_valcomissao * wn_rateio1 / 100, 2)

            ' The strict comparison means ties keep the earliest row. Row 0 remains the default
            ' when every share is zero.
            If wn_rateio1 > wn_valmaior Then
                wn_locmaior = i
                wn_valmaior = wn_rateio1
            End If
        Next

        wn_calrateio = Math.Round(wn_calrateio, 2)
        ' In the example the shares sum to 99.99, giving a difference of -0.01. The largest row
        ' (the first) becomes 33.34 and its amount is recomputed.
        If wn_calrateio <> 100 Then
            wn_difrateio = Math.Round(wn_calrateio - 100, 2)
            Dim row As DataRow = frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio.Rows(wn_locmaior)
            wn_rateio1 = row.Item("rateio") - wn_difrateio
            row.Item("rateio") = wn_rateio1
            row.Item("vlprevisto") = Math.Round(frmFinanceiroSeguroPL.wn_valcomissao * wn_rateio1 / 100, 2)
        End If

        ' Marks the rewritten rows as unchanged in the caller's table.
        frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Repeats confirma_pl step for step, but against the Fatura form's table, calTrabalhada and
    ''' wn_valcomissao. Changes to one should be mirrored in the other.
    ''' </summary>
    Function confirma_fatura() As Boolean
        Dim i As Integer
        Dim wn_somacomissao As Single = 0
        Dim wn_rateio1 As Single
        Dim wn_calrateio As Single
        Dim wn_difrateio As Single
        Dim wn_locmaior As Integer
        Dim wn_valmaior As Single
        For i = 0 To DsCadastros.produtores.Rows.Count - 1
            wn_somacomissao += DsCadastros.produtores.Rows(i).Item("comissao")
        Next

        'Valida comissao total dos produtores = 100% de Comissão Trabalhada
        If Math.Round(wn_somacomissao, 2) <> frmFinanceiroSeguroFatura.calTrabalhada.Value Then
            mensagem("Atenção!", "Somatória de comissão dos produtores deve ser igual a " & Me.LabelControl1.Text & ".")
            Return False
        End If

        wn_rateio1 = 0
        wn_calrateio = 0
        wn_difrateio = 0
        wn_locmaior = 0
        wn_valmaior = 0

        For i = 0 To frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio.Rows.Count - 1
            Dim row As DataRow = frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio.Rows(i)
            wn_rateio1 = Math.Round(DsCadastros.produtores.Rows(i).Item("comissao") / frmFinanceiroSeguroFatura.calTrabalhada.Value * 100, 2)
            wn_calrateio += wn_rateio1

            row.Item("rateio") = wn_rateio1
            row.Item("vlprevisto") = Math.Round(frmFinanceiroSeguroFatura.wn_valcomissao * wn_rateio1 / 100, 2)

            If wn_rateio1 > wn_valmaior Then
                wn_locmaior = i
                wn_valmaior = wn_rateio1
            End If
        Next

        wn_calrateio = Math.Round(wn_calrateio, 2)
        ' Same drift correction as the PL path: the difference is subtracted from the first
        ' largest share.
        If wn_calrateio <> 100 Then
            wn_difrateio = Math.Round(wn_calrateio - 100, 2)
            Dim row As DataRow = frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio.Rows(wn_locmaior)
            wn_rateio1 = row.Item("rateio") - wn_difrateio
            row.Item("rateio") = wn_rateio1
            row.Item("vlprevisto") = Math.Round(frmFinanceiroSeguroFatura.wn_valcomissao * wn_rateio1 / 100, 2)
        End If

        frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio.AcceptChanges()
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without writing anything back, so the entered values are discarded.
        Me.Dispose()
    End Sub

End Class
