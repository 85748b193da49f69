''' <summary>
''' Form for adding or editing one coverage's loss amounts on a claim, working directly on the
''' shared dataset of `frmSinistroProcesso`. When `stSinistro.codigocobertura` is 0, Load prepares a
''' new entry; otherwise it edits the `sinistro_prejuizo` row selected in that form's grid. The
''' amount editors are chained: the total copies into the gross value, and the gross value or
''' deductible recomputes the net value. Confirm writes the values back to the table and closes the
''' form. `wl_primeira` keeps the coverage handler from running while Load fills the controls.
''' </summary>
Public Class frmSinistroCoberturas

    Dim wl_primeira As Boolean

    Private Sub frmSinistroCoberturas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Size = New Point(500, 334)
        wl_primeira = True

        Dim dsCobertura = frmSinistroProcesso.dsTabelasSinistro
        CoberturasBindingSource.DataSource = dsCobertura.Tables("coberturas")
        dsCobertura = Nothing

        ' A code of 0 means a new entry: the coverage can be chosen, it defaults to the first
        ' coverage row, and all amounts start at zero.
        If stSinistro.codigocobertura = 0 Then
            Dim row As DataRow = frmSinistroProcesso.dsTabelasSinistro.Tables("coberturas").Rows(0)
            fraCobertura.Enabled = True
            cmbCobertura.EditValue = row("chave")
            calTotal.Value = 0
            calBruto.Value = 0
            calFranquia.Value = 0
            calLiquido.Value = 0
            calParticular.Value = 0
            calTerceiros.Value = 0
            row = Nothing
        Else
            fraCobertura.Enabled = False
            cmbCobertura.EditValue = stSinistro.codigocobertura
            ' In edit mode, the index returned by `wn_linhadev` for the grid is used directly as
            ' the row position in the table.
            Dim row As DataRow = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_prejuizo").Rows(wn_linhadev(frmSinistroProcesso.GridView1))
            calTotal.Value = row.Item("vltotal")
            calBruto.Value = row.Item("vlcoberto")
            calFranquia.Value = row.Item("vlfranquia")
            calLiquido.Value = row.Item("vlindenizado")
            calParticular.Value = row.Item("vlparticular")
            calTerceiros.Value = row.Item("vlterceiros")
            row = Nothing
        End If
        ' The flag is cleared before the explicit call, so the deductible label is filled once for
        ' the initial coverage.
        wl_primeira = False
        cmbCobertura_EditValueChanged(cmbCobertura, EventArgs.Empty)
    End Sub

    Private Sub calTotal_EditValueChanged(sender As Object, e As EventArgs) Handles calTotal.EditValueChanged
        ' Copying the total into the gross value also recomputes the net value through the gross
        ' handler; for example, a total of 1000 with a deductible of 200 gives a net of 800.
        calBruto.Value = calTotal.Value
    End Sub

    Private Sub calBruto_EditValueChanged(sender As Object, e As EventArgs) Handles calBruto.EditValueChanged
        ' The net value has no floor, so a deductible larger than the gross value gives a negative
        ' net value.
        calLiquido.Value = calBruto.Value - calFranquia.Value
    End Sub

    Private Sub calFranquia_EditValueChanged(sender As Object, e As EventArgs) Handles calFranquia.EditValueChanged
        calLiquido.Value = calBruto.Value - calFranquia.Value
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The duplicate check runs only for new entries, since the coverage combo is disabled in
        ' edit mode.
        If stSinistro.codigocobertura = 0 Then
            For i As Integer = 0 To frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_prejuizo").Rows.Count - 1
                Dim row As DataRow
                row = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_prejuizo").Rows(i)
                If row.Item("cod_cobertura") = cmbCobertura.EditValue Then
                    mensagem("Atenção!", "Esta cobertura já foi incluída.")
                    Exit Sub
                End If
                row = Nothing
            Next
        End If

        Dim A As Integer
        A = 0
        If stSinistro.codigocobertura = 0 Then
            ' A new entry appends an empty row and then fills it through its last index.
            frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_prejuizo").Rows.Add()
            A = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_prejuizo").Rows.Count - 1
        Else
            A = wn_linhadev(frmSinistroProcesso.GridView1)
        End If

        Dim row_prejuizo As DataRow
        row_prejuizo = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_prejuizo").Rows(A)

        row_prejuizo.Item("cod_cobertura") = cmbCobertura.EditValue
        row_prejuizo.Item("vltotal") = calTotal.Value
        row_prejuizo.Item("vlcoberto") = calBruto.Value
        row_prejuizo.Item("vlfranquia") = calFranquia.Value
        row_prejuizo.Item("vlindenizado") = calLiquido.Value
        row_prejuizo.Item("vlparticular") = calParticular.Value
        row_prejuizo.Item("vlterceiros") = calTerceiros.Value
        row_prejuizo = Nothing
        ' AcceptChanges marks every row in the table as unchanged, so the row states no longer
        ' show additions or edits.
        frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_prejuizo").AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmbCobertura_EditValueChanged(sender As Object, e As EventArgs) Handles cmbCobertura.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If
        Dim row_franquia As DataRow
        ' ItemIndex is used as the row position, which relies on the combo listing coverages in
        ' table order.
        row_franquia = frmSinistroProcesso.dsTabelasSinistro.Tables("coberturas").Rows(cmbCobertura.ItemIndex)
        ' For region code 2, the currency literal follows the amount; otherwise the amount is
        ' prefixed with R$.
        If stRegiao.codigo = 2 Then
            LabelControl1.Text = Format(row_franquia.Item("valoris"), "n2") & " " & stRegiao.literal_moeda
        Else
            LabelControl1.Text = "R$ " & Format(row_franquia.Item("valoris"), "n2")
        End If
        row_franquia = Nothing
    End Sub
End Class
