' Builds the chart title from the chart-type and date-type options plus the date range, and
' handles the form's side actions: toggling the grid list, closing the form, saving or deleting
' the grid layout, opening the invoice-detail dialog and showing its outcome, enabling the date
' pickers, and relabelling the document column. The dialog reports back only through the
' stProducaoDetalhada confirma and configurado flags.
Imports DevExpress.XtraNavBar

Partial Public Class frmGraficoProducao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Traced example: optTipo 2 and optData 1 give "Produção por Seguradora - Período de Produção
    ''' de &lt;start&gt; até &lt;end&gt;". An unmatched option value leaves its part empty, so the
    ''' title can begin with " - ".
    ''' </summary>
    Public Function retorna_titulo() As String
        Dim str_titulo, str_periodo As String
        str_titulo = ""
        str_periodo = ""
        Select Case optTipo.EditValue
            Case 1
                str_titulo = "Produção por Ramo"
            Case 2
                str_titulo = "Produção por Seguradora"
            Case 3
                str_titulo = "Produção por Produtor"
            Case 4
                str_titulo = "Produção por Grupo"
        End Select
        ' The insurer name is added only to the by-branch title, and only when the insurer filter
        ' is checked.
        If optTipo.EditValue = 1 Then
            If rSeguradora.Checked = True Then
                str_titulo = str_titulo + " (" + cSeguradora.Text + ")"
            End If
        End If
        Select Case optData.EditValue
            Case 1
                str_periodo = "Período de Produção de "
            Case 2
                str_periodo = "Período de Emissão de "
            Case 3
                str_periodo = "Período de Início de Vigência de "
        End Select
        ' Both dates are read even when their pickers are disabled.
        str_titulo = str_titulo + " - " + str_periodo + format_data(dtInicioData.DateTime) + " até " + format_data(dtFinalData.DateTime)
        retorna_titulo = str_titulo
    End Function


    Private Sub navLista_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navLista.LinkClicked
        ' The link caption itself holds the toggle state, so the caption strings here must match
        ' exactly.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True
        Else
            navLista.Caption = "Visualizar Lista"
            GridControl1.Visible = False
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is keyed by the form name, so save and delete act on the same stored layout.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        ' Reset before showing so that closing the dialog without confirming leaves the label
        ' unchanged.
        stProducaoDetalhada.confirma = False
        frmProducaoDetalhadaFatura.ShowDialog()
        If stProducaoDetalhada.confirma = True Then
            If stProducaoDetalhada.configurado = True Then
                lblOpcoesFatura.Text = "CONFIGURADO"
                lblOpcoesFatura.ForeColor = Color.Black
                lblOpcoesFatura.Font = New Font("Tahoma", 12, FontStyle.Regular)
            Else
                lblOpcoesFatura.Text = "NÃO CONFIGURADO"
                lblOpcoesFatura.ForeColor = Color.Gray
                lblOpcoesFatura.Font = New Font("Tahoma", 10, FontStyle.Regular)
            End If
        End If
    End Sub

    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        ' Each checkbox enables only its own date picker.
        dtInicioData.Enabled = rData1.Checked
    End Sub

    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub


    Private Sub rDocumentos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rDocumentos.SelectedIndexChanged
        ' Any value other than 1 or 2 gets the combined caption.
        Select Case rDocumentos.EditValue
            Case 1
                GridView1.Columns("doc_produtivo").Caption = "Novos"
            Case 2
                GridView1.Columns("doc_produtivo").Caption = "Renovações"
            Case Else
                GridView1.Columns("doc_produtivo").Caption = "Novos e Renovações"
        End Select
    End Sub

End Class
