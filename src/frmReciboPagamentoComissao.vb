' Builds and previews a commission payment receipt from data held on the producer payments form.
' The shared stVar.tipo picks one of two modes. Mode 1 uses the row selected in that form's grid.
' Mode 2 sums the active rows of the com_pagprodutor table into a general receipt. Load sets
' defaults for the mode, the radio group decides whether a date period is printed, and confirm
' composes the text, fills the report labels, previews it and disposes this form.
Imports DevExpress.XtraReports.UI
Public Class frmReciboPagamentoComissao
    Private Sub frmReciboPagamentoComissao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "S" is the option that prints the period, so it starts selected and the date editors
        ' start enabled.
        RadioGroup1.EditValue = "S"

        Select Case stVar.tipo
            Case 1
                dtInicio.DateTime = Today
                dtFinal.DateTime = Today
                ' Mode 1 prefills the reference with the selected row's description, while mode 2
                ' copies the due-date range from the producer form.
                txtRef.Text = Trim(frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(frmPagamentosProdutores.GridView1))("descricao"))
            Case 2
                dtInicio.DateTime = frmPagamentosProdutores.dtVence1.DateTime
                dtFinal.DateTime = frmPagamentosProdutores.dtVence2.DateTime
                txtRef.Text = "PAGAMENTO DE COMISSÃO"
        End Select
    End Sub
    Private Sub RadioGroup1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' The date editors are only disabled and keep their values; cmdConfirma ignores them
        ' unless the option is "S".
        If RadioGroup1.EditValue = "S" Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False
        End If
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim k As String
        Dim cont As Integer
        Dim linhas As Integer
        Dim dr As DataRow
        Dim valor As Decimal = 0

        txtRef.Text = Trim(txtRef.Text)
        ' A reference that is empty after trimming stops the receipt before any report is created.
        If txtRef.Text = "" Then
            mensagem("Atenção!", "Informe o campo REFERENTE.")
            Exit Sub
        End If

        Dim rpt As New rptReciboComissao

        Select Case stVar.tipo
            Case 1
                valor = frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(frmPagamentosProdutores.GridView1))("valor")
            Case 2
                ' Example for mode 2: rows valued 100 (active), 50 (inactive) and 30 (active) give
                ' a valor of 130. Any other tipo leaves valor at 0.
                linhas = frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows.Count - 1
                For cont = 0 To linhas
                    dr = frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows(cont)
                    If dr("ativo") = True Then
                        valor = valor + dr("valor")
                    End If
                    dr = Nothing
                Next
        End Select


        k = "Recebi de " & frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("razao")

        If stRegiao.codigo = 2 Then
            k = k & " o valor de " & format_decimal(valor) & " " & stRegiao.literal_moeda
        Else
            k = k & " o valor de R$ " & format_decimal(valor)
        End If

        If RadioGroup1.EditValue = "S" Then
            ' Extenso gives the amount in words inside parentheses. The period is appended only
            ' when the option is "S".
            k = k & " (" & Extenso(valor) & ") referente a " & txtRef.Text & " do período de " & format_data(dtInicio.DateTime) & " a " & format_data(dtFinal.DateTime) & "."
        Else
            k = k & " (" & Extenso(valor) & ") referente a " & txtRef.Text & "."
        End If

        rpt.lblRazaoCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("razao")
        ' Hour and minute are zero-padded to two digits, so 9:05 prints as 09:05.
        rpt.lblData.Text = format_data(Today) & " - " & strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)

        Select Case stVar.tipo
            Case 1
                rpt.lblNumero.Text = "RECIBO N° " & frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(frmPagamentosProdutores.GridView1))("codigo")
            Case 2
                rpt.lblNumero.Text = "RECIBO GERAL"
        End Select

        If stRegiao.codigo = 2 Then
            rpt.lblValor.Text = format_decimal(valor) & " " & stRegiao.literal_moeda
        Else
            rpt.lblValor.Text = "R$ " & format_decimal(valor)
        End If

        rpt.lblTexto.Text = k

        rpt.lblMesAno.Text = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("cidade")) & ", " & Today.Day & " de " & mes_extenso(Today.Month) & " de " & Today.Year

        ' The producer name and document come from the row at the lookup's selected index.
        rpt.lblRazaoProdutor.Text = frmPagamentosProdutores.tbProdutores.Rows(frmPagamentosProdutores.lookProdutor.ItemIndex)("nomecompleto")
        rpt.lblDocProdutor.Text = frmPagamentosProdutores.tbProdutores.Rows(frmPagamentosProdutores.lookProdutor.ItemIndex)("docrecibo")
        rpt.ShowPreview()

        Me.Dispose()

    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancel closes the form without building a report.
        Me.Dispose()
    End Sub
End Class
