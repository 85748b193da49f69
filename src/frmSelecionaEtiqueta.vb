''' <summary>
''' Lets the user choose one of two label sheet layouts and the position of the first label to use,
''' then passes the result out through shared variables rather than return values. Load fills the
''' layout list and sets defaults, changing the layout swaps which grid of position options is
''' shown, and Confirm turns the layout and checked option into 1-based numbers. wl_confirma records
''' whether Confirm or Cancel closed the form. Cancel only clears that flag, leaving the earlier
''' values untouched.
''' </summary>
Public Class frmSelecionaEtiqueta
    Private Sub frmSelecionaEtiqueta_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Clearing first keeps the list to exactly these two entries, whose order matters because
        ' index 0 and 1 are what the other handlers branch on.
        cmbEtiqueta.Properties.Items.Clear()

        cmbEtiqueta.Properties.Items.Add("2 Colunas - Medida: 25,4mm x 101,6mm - Papel: Carta")
        cmbEtiqueta.Properties.Items.Add("3 Colunas - Medida: 25,4mm x 66,7mm - Papel: Carta")

        ' Setting index 0 raises SelectedIndexChanged, which shows the two-column grid and hides
        ' the three-column one.
        cmbEtiqueta.SelectedIndex = 0

        ' Both grids default to position 1, so whichever layout is confirmed starts at the first
        ' label unless the user picks another.
        wn_primeiraetiqueta = 1
        opt201.Checked = True
        opt301.Checked = True

        chkExcluir.Checked = True

        ' Whether the delete option is offered at all comes from stEnvelope. When hidden, its
        ' default True still reaches stEnvelope.confirma on Confirm.
        fraExcluir.Visible = stEnvelope.exibirpainelexclui

    End Sub

    Private Sub cmbEtiqueta_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cmbEtiqueta.SelectedIndexChanged

        ' Only indexes 0 and 1 exist, so Case Else leaves both grids as they are.
        Select Case cmbEtiqueta.SelectedIndex
            Case 0
                fraDuasColunas.Visible = True
                fraTresColunas.Visible = False
            Case 1
                fraDuasColunas.Visible = False
                fraTresColunas.Visible = True
            Case Else

        End Select

    End Sub


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Converts the 0-based index into the label type: two columns gives 1, three columns gives
        ' 2.
        wn_tipoetiqueta = cmbEtiqueta.SelectedIndex + 1

        Select Case cmbEtiqueta.SelectedIndex
            Case 0

                ' Every If is tested. If none is checked, wn_primeiraetiqueta keeps its earlier
                ' value, 1 from Load. Example: opt207 checked gives position 7.
                If opt201.Checked = True Then wn_primeiraetiqueta = 1
                If opt202.Checked = True Then wn_primeiraetiqueta = 2
                If opt203.Checked = True Then wn_primeiraetiqueta = 3
                If opt204.Checked = True Then wn_primeiraetiqueta = 4
                If opt205.Checked = True Then wn_primeiraetiqueta = 5
                If opt206.Checked = True Then wn_primeiraetiqueta = 6
                If opt207.Checked = True Then wn_primeiraetiqueta = 7
                If opt208.Checked = True Then wn_primeiraetiqueta = 8
                If opt209.Checked = True Then wn_primeiraetiqueta = 9
                If opt210.Checked = True Then wn_primeiraetiqueta = 10
                If opt211.Checked = True Then wn_primeiraetiqueta = 11
                If opt212.Checked = True Then wn_primeiraetiqueta = 12
                If opt213.Checked = True Then wn_primeiraetiqueta = 13
                If opt214.Checked = True Then wn_primeiraetiqueta = 14
                If opt215.Checked = True Then wn_primeiraetiqueta = 15
                If opt216.Checked = True Then wn_primeiraetiqueta = 16
                If opt217.Checked = True Then wn_primeiraetiqueta = 17
                If opt218.Checked = True Then wn_primeiraetiqueta = 18
                If opt219.Checked = True Then wn_primeiraetiqueta = 19
                If opt220.Checked = True Then wn_primeiraetiqueta = 20
            Case 1

                ' Only the grid matching the chosen layout is read, so a checked option left in
                ' the hidden grid has no effect. This layout offers 30 positions against 20 for
                ' two columns.
                If opt301.Checked = True Then wn_primeiraetiqueta = 1
                If opt302.Checked = True Then wn_primeiraetiqueta = 2
                If opt303.Checked = True Then wn_primeiraetiqueta = 3
                If opt304.Checked = True Then wn_primeiraetiqueta = 4
                If opt305.Checked = True Then wn_primeiraetiqueta = 5
                If opt306.Checked = True Then wn_primeiraetiqueta = 6
                If opt307.Checked = True Then wn_primeiraetiqueta = 7
                If opt308.Checked = True Then wn_primeiraetiqueta = 8
                If opt309.Checked = True Then wn_primeiraetiqueta = 9
                If opt310.Checked = True Then wn_primeiraetiqueta = 10
                If opt311.Checked = True Then wn_primeiraetiqueta = 11
                If opt312.Checked = True Then wn_primeiraetiqueta = 12
                If opt313.Checked = True Then wn_primeiraetiqueta = 13
                If opt314.Checked = True Then wn_primeiraetiqueta = 14
                If opt315.Checked = True Then wn_primeiraetiqueta = 15
                If opt316.Checked = True Then wn_primeiraetiqueta = 16
                If opt317.Checked = True Then wn_primeiraetiqueta = 17
                If opt318.Checked = True Then wn_primeiraetiqueta = 18
                If opt319.Checked = True Then wn_primeiraetiqueta = 19
                If opt320.Checked = True Then wn_primeiraetiqueta = 20
                If opt321.Checked = True Then wn_primeiraetiqueta = 21
                If opt322.Checked = True Then wn_primeiraetiqueta = 22
                If opt323.Checked = True Then wn_primeiraetiqueta = 23
                If opt324.Checked = True Then wn_primeiraetiqueta = 24
                If opt325.Checked = True Then wn_primeiraetiqueta = 25
                If opt326.Checked = True Then wn_primeiraetiqueta = 26
                If opt327.Checked = True Then wn_primeiraetiqueta = 27
                If opt328.Checked = True Then wn_primeiraetiqueta = 28
                If opt329.Checked = True Then wn_primeiraetiqueta = 29
                If opt330.Checked = True Then wn_primeiraetiqueta = 30
            Case Else

        End Select

        ' Set only after the type and position above have been written.
        wl_confirma = True

        ' Copies the checkbox state, so stEnvelope.confirma is True unless the user unchecked it.
        stEnvelope.confirma = chkExcluir.Checked

        Me.Close()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel does not write wn_tipoetiqueta or stEnvelope.confirma, so they keep whatever they
        ' held before this form opened.
        wl_confirma = False
        Me.Close()
    End Sub

End Class
