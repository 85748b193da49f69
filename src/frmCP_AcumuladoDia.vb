' Shows payables summed per day with a running total, for a date range and optionally one cost
' center. On load, carrega_dataset fills tbCentroCusto for the cost-center lookup; the search
' button then fills tbTitulo from the same service, chosen by wc_tipoacesso, and adds the
' "acumulado" column. radioTipo drives the service query, the grid captions and the print title,
' so all three stay in step.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports System.Drawing.Printing


Public Class frmCP_AcumuladoDia
    Public tbTitulo As New DataTable
    Dim tbCentroCusto As New DataTable


    Private Sub frmCP_AcumuladoDia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Rows(0) read below relies on carrega_dataset returning True only after
        ' Rotinas.tb_Vazia has accepted tbCentroCusto.
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub
        tbTitulo.Rows.Clear()
        radioTipo.EditValue = 1
        dtVence1.DateTime = Rotinas.primeiro_dia(Today)
        dtVence2.DateTime = Rotinas.ultimo_dia(Today)
        radioCentro.EditValue = 2
        lookCentroCusto.Enabled = False
        lookCentroCusto.EditValue = tbCentroCusto.Rows(0)("codigo")

    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        Rotinas.aciona_data_completa(dtVence1, dtVence2)
    End Sub

    Function carrega_dataset() As Boolean

        tbTitulo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' "D" calls webservicelocal directly; any other value calls the same method through
            ' the SOAP client from Rotinas.criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            Else
                Dim wk_SegFlexWeb As New webSyteLio.ServiceSoapClient
                wk_SegFlexWeb = Rotinas.criar_obj_web(0)
                tbCentroCusto = wk_SegFlexWeb.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            End If

            Call fechar_aguardando()
            ' The wait indicator is closed before this check, and in the Catch, so it closes
            ' whether the load succeeds, comes back empty or throws.
            If Rotinas.tb_Vazia(tbCentroCusto) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            CpccustoBindingSource.DataSource = tbCentroCusto
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim i As Integer
        Dim tot As Decimal

        Dim data1 As Date = data12(dtVence1.DateTime)
        Dim data2 As Date = data12(dtVence2.DateTime)

        ' With radioCentro not set to 1, the range 0 to 9999 spans all cost centers; choosing code
        ' 5 sends 5 to 5, so only that center is included.
        Dim wi_ccusto1 As Integer = 0
        Dim wi_ccusto2 As Integer = 9999
        If radioCentro.EditValue = 1 Then
            wi_ccusto1 = lookCentroCusto.EditValue
            wi_ccusto2 = lookCentroCusto.EditValue
        End If


        tbTitulo.Rows.Clear()

        Try


            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTitulo = webservicelocal.dsPagar_acumulado_dia(wc_wregcliente, data1, data2, radioTipo.EditValue, wi_ccusto1, wi_ccusto2)
            Else
                Dim wk_SegFlexWeb As New webSyteLio.ServiceSoapClient
                wk_SegFlexWeb = Rotinas.criar_obj_web(0)
                tbTitulo = wk_SegFlexWeb.dsPagar_acumulado_dia(wc_wregcliente, data1, data2, radioTipo.EditValue, wi_ccusto1, wi_ccusto2)
            End If
            Call fechar_aguardando()
            If Rotinas.tb_Vazia(tbTitulo) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Exit Sub
            AcumuladodiaBindingSource.DataSource = tbTitulo

            tot = 0
            Dim row As DataRow

            ' The running total follows the row order the service returns: valor 100, 50, 25 gives
            ' acumulado 100, 150, 175.
            For i = 0 To tbTitulo.Rows.Count - 1
                row = tbTitulo.Rows(i)
                tot = tot + row("valor")
                row("acumulado") = tot
                row = Nothing
            Next

            ' The same radioTipo value went to dsPagar_acumulado_dia; 1 labels the columns as due
            ' amounts by due date, 2 as paid amounts by payment date.
            Select Case radioTipo.EditValue
                Case 1
                    GridView1.Columns("data").Caption = "Vencimento"
                    GridView1.Columns("valor").Caption = "Valor à Pagar"
                Case 2
                    GridView1.Columns("data").Caption = "Pagamento"
                    GridView1.Columns("valor").Caption = "Valor Pago"

            End Select

            GridView1.Focus()
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' The print title follows the same radioTipo value as the grid captions, so printing
        ' before a search still uses the current radio choice and dates.
        Select Case radioTipo.EditValue
            Case 1
                botao_imprimir(GridControl1, GridView1, "Contas à Pagar Acumulado por Dia - De: " + Rotinas.format_data(dtVence1.DateTime) + " Até: " + Rotinas.format_data(dtVence2.DateTime), False)

            Case 2
                botao_imprimir(GridControl1, GridView1, "Contas Pagas Acumulado por Dia - De: " + Rotinas.format_data(dtVence1.DateTime) + " Até: " + Rotinas.format_data(dtVence2.DateTime), False)
        End Select
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form without any further confirmation.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The lookup is editable only when option 1 is chosen; otherwise the search ignores its value
    ''' and uses the full 0 to 9999 range.
    ''' </summary>
    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged
        If radioCentro.EditValue = 1 Then
            lookCentroCusto.Enabled = True
        Else
            lookCentroCusto.Enabled = False
        End If

    End Sub
End Class
