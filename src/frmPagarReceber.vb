' Shows amounts to pay against amounts to receive for a chosen date range in a grid. Load seeds
' the two date fields from Rotinas helpers applied to Today and sets the option to False. The
' search button fetches a DataTable and binds it to the grid. It uses the local web service when
' the access type is "D" and a SOAP client otherwise. The same option value picks the column
' captions and the print title: False for forecast values, True for paid and received values.
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraNavBar

Public Class frmPagarReceber
    Dim tbFluxo As New DataTable
    Private Sub frmPagarReceber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtVence1.DateTime = Rotinas.primeiro_dia(Today)
        dtVence2.DateTime = Rotinas.ultimo_dia(Today)
        optTipo.EditValue = False
        Me.GridView1.Columns("pagar").Caption = "Valor à Pagar"
        Me.GridView1.Columns("receber").Caption = "Valor à Receber"
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        Rotinas.aciona_data_completa(dtVence1, dtVence2)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim SDataI As Date = Rotinas.data12(dtVence1.DateTime)
        Dim SDataF As Date = Rotinas.data12(dtVence2.DateTime)
        ' This clears the rows of the table that is still bound, so the grid empties at once, even
        ' if the fetch below fails or comes back empty.
        tbFluxo.Rows.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbFluxo = webservicelocal.dsPagar_Receber(VariaveisPublicas.wc_wregcliente, SDataI, SDataF, optTipo.EditValue)
            Else
                Dim wwb As New webSyteLio.ServiceSoapClient
                ' The client actually used is the one returned by criar_obj_web(0), not the
                ' instance created on the line above.
                wwb = Rotinas.criar_obj_web(0)
                tbFluxo = wwb.dsPagar_Receber(VariaveisPublicas.wc_wregcliente, SDataI, SDataF, optTipo.EditValue)
            End If
            Call Rotinas.fechar_aguardando()
            ' An empty result is reported as a load error, and the binding source keeps its
            ' previous, now cleared, table.
            If Rotinas.tb_Vazia(tbFluxo) = True Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            PagarreceberBindingSource.DataSource = tbFluxo
        Catch ex As Exception
            ' Closes the wait indicator here as well, so an exception does not leave it open.
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        ' These captions must match the ones set in Load for the False case.
        If optTipo.EditValue = False Then
            Me.GridView1.Columns("pagar").Caption = "Valor à Pagar"
            Me.GridView1.Columns("receber").Caption = "Valor à Receber"
        Else
            Me.GridView1.Columns("pagar").Caption = "Valor Pago"
            Me.GridView1.Columns("receber").Caption = "Valor Recebido"
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If optTipo.EditValue = False Then
            Call ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Previsão à Pagar X à Receber - De: " & Rotinas.format_data(dtVence1.DateTime) & " Até: " & Rotinas.format_data(dtVence2.DateTime), False)
        Else
            Call ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Valores Pagos X Valores Recebidos - De: " & Rotinas.format_data(dtVence1.DateTime) & " Até: " & Rotinas.format_data(dtVence2.DateTime), False)
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
End Class
