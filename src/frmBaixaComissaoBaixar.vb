' Settles one commission installment, the row selected in frmBaixaComisao's grid. Load pre-fills
' the received date, gross amount, tax rate and net amount from that row, and the three amount
' editors then keep each other consistent through calcula_valores. Confirm builds a one-row
' "baixas" table and sends it to a web service, local or remote depending on wc_tipoacesso. On
' success it updates the parent's commission table in place and the form disposes itself.
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.ButtonPanel

Public Class frmBaixaComissaoBaixar

    ''' <summary>
    ''' Stays True while Load fills the editors, so the EditValueChanged handlers fired by those
    ''' assignments do not recalculate from half-filled values.
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' Tax rate as loaded; confirm compares against it to tell whether the user changed the tax.
    ''' </summary>
    Dim wn_impostoinicial As Single
    Private Sub frmBaixaComissaoBaixar_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim row As DataRow

        wl_primeira = True

        'BUSCA ORIGEM
        row = frmBaixaComisao.tbComissoes.Rows(wn_linhadev(frmBaixaComisao.GridView1))
        ' The balance frame is shown only for cod_tipolanca 1.
        If row.Item("cod_tipolanca") = 1 Then
            fraSaldo.Visible = True
        Else
            fraSaldo.Visible = False
        End If


        MyBase.CenterToParent()

        If stFinanceiro.datapadraobaixacomissao = 1 Then
            Me.dtRecebe.DateTime = Today
        Else
            Me.dtRecebe.DateTime = row.Item("dtprevista")
        End If

        txtFaturaSeguradora.Text = ""
        dtFaturaSeguradora.DateTime = dtRecebe.DateTime
        vllImposto.Value = row.Item("impostoretido")
        vlLiquido.Value = row.Item("vlprevisto")
        ' Gross is derived from the expected net: vlprevisto 95 with impostoretido 5 gives 95 /
        ' 0.95 = 100.00.
        vlRecebe.Value = Math.Round(row.Item("vlprevisto") / (1 - (row.Item("impostoretido") / 100)), 2)
        vlSaldo.Value = 0
        dtVEnce.DateTime = Today.AddMonths(1)
        radioSaldo.EditValue = "N"
        row = Nothing
        wl_primeira = False
        ' Runs after the flag is cleared, so net and balance are recomputed from the rounded
        ' gross; the balance can come out as a small rounding difference rather than 0.
        calcula_valores(1)
        vllImposto.Enabled = stBaixaComissao.impostoretido
        wn_impostoinicial = vllImposto.Value
    End Sub
    ''' <summary>
    ''' wn_qualcampo names the edited field: 1 gross, 2 tax, 3 net. Returns False without touching
    ''' anything while Load is still filling the form.
    ''' </summary>
    Public Function calcula_valores(ByVal wn_qualcampo As Integer) As Boolean

        If wl_primeira Then
            Return False
        End If
        Dim wn_haimposto As Single
        wn_haimposto = 0
        ' Capping the rate at 99.99 keeps the divisor in case 3 above zero.
        If vllImposto.Value >= 100 Then
            vllImposto.Value = 99.99D
        End If
        Select Case wn_qualcampo
            Case 1
                ' Gross 100 at 5% gives net 95.00; balance is the row's vlprevisto minus that net.
                vlLiquido.Value = Math.Round(vlRecebe.Value * (1 - (vllImposto.Value / 100)), 2)
                vlSaldo.Value = Math.Round((frmBaixaComisao.tbComissoes.Rows(wn_linhadev(frmBaixaComisao.GridView1))("vlprevisto") - vlLiquido.Value), 2)
            Case 2
                vlLiquido.Value = Math.Round(vlRecebe.Value * (1 - (vllImposto.Value / 100)), 2)
                vlSaldo.Value = Math.Round((frmBaixaComisao.tbComissoes.Rows(wn_linhadev(frmBaixaComisao.GridView1))("vlprevisto") - vlLiquido.Value), 2)
            Case 3
                ' Setting vlRecebe here raises its EditValueChanged, which runs case 1 and
                ' recomputes net and balance from the rounded gross.
                vlRecebe.Value = Math.Round(vlLiquido.Value / (1 - (vllImposto.Value / 100)), 2)
                vlSaldo.Value = Math.Round((frmBaixaComisao.tbComissoes.Rows(wn_linhadev(frmBaixaComisao.GridView1))("vlprevisto") - vlLiquido.Value), 2)
        End Select

        Return True

    End Function

    Private Sub vlRecebe_EditValueChanged(sender As Object, e As EventArgs) Handles vlRecebe.EditValueChanged
        Call calcula_valores(1)
    End Sub

    Private Sub vllImposto_EditValueChanged(sender As Object, e As EventArgs) Handles vllImposto.EditValueChanged
        Call calcula_valores(2)
    End Sub

    Private Sub vlLiquido_EditValueChanged(sender As Object, e As EventArgs) Handles vlLiquido.EditValueChanged
        Call calcula_valores(3)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' With no balance, only "N" (no balance handling) may be chosen.
        If vlSaldo.Value = 0 And radioSaldo.EditValue <> "N" Then
            mensagem("Atenção!", "Não existe saldo para Gerar Parcela ou para Ajustar Parcela.")
            Exit Sub
        End If

        ' A zero gross amount needs an extra confirmation before the normal one.
        If vlRecebe.Value = 0 Then
            If Not confirma("Atenção!", "O valor recebido está zerado. Deseja continuar?", True) Then
                Exit Sub
            End If
        End If
        If Not confirma("Baixar", "Confirma baixa?", True) Then
            Exit Sub
        End If
        ' Single-row payload for the service; column names and types must match what
        ' frmBaixaComissao_Baixar reads.
        Dim tb As New DataTable("baixas")
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Columns.Add("cod_cabec", GetType(Integer))
        tb.Columns.Add("dtrecebe", GetType(DateTime))
        tb.Columns.Add("vlrecebe", GetType(Decimal))
        tb.Columns.Add("temsaldo", GetType(String))
        tb.Columns.Add("destinosaldo", GetType(String))
        tb.Columns.Add("vlsaldo", GetType(Decimal))
        tb.Columns.Add("nparcela", GetType(Integer))
        tb.Columns.Add("automatica", GetType(Boolean))
        tb.Columns.Add("dtprevistasaldogerar", GetType(DateTime))
        tb.Columns.Add("obs", GetType(String))
        tb.Columns.Add("faturaseguradora", GetType(String))
        tb.Columns.Add("datafaturaseguradora", GetType(DateTime))
        Dim row As DataRow
        row = frmBaixaComisao.tbComissoes.Rows(wn_linhadev(frmBaixaComisao.GridView1))
        tb.Rows.Add()
        tb.Rows(0)("codigo") = row.Item("codigo")
        tb.Rows(0)("cod_cabec") = row.Item("cod_cabec")
        tb.Rows(0)("dtrecebe") = data12(dtRecebe.DateTime)
        ' The net amount, not the gross, is sent as the received value.
        tb.Rows(0)("vlrecebe") = vlLiquido.Value
        ' "G" and "A" send the balance with that destination code; "N" sends no balance, an empty
        ' destination and 0.
        Select Case radioSaldo.EditValue
            Case "G"
                tb.Rows(0)("temsaldo") = "S"
                tb.Rows(0)("destinosaldo") = "G"
                tb.Rows(0)("vlsaldo") = vlSaldo.Value
            Case "A"
                tb.Rows(0)("temsaldo") = "S"
                tb.Rows(0)("destinosaldo") = "A"
                tb.Rows(0)("vlsaldo") = vlSaldo.Value
            Case "N"
                tb.Rows(0)("temsaldo") = "N"
                tb.Rows(0)("destinosaldo") = ""
                tb.Rows(0)("vlsaldo") = 0
        End Select

        tb.Rows(0)("nparcela") = row.Item("nparcela")
        tb.Rows(0)("automatica") = row.Item("automatica")
        tb.Rows(0)("dtprevistasaldogerar") = data12(dtVEnce.DateTime)
        ' Type 4 keeps the row's own note; other types get an "n/total" installment text, left
        ' empty if building it throws.
        If row.Item("cod_tipolanca") = 4 Then
            tb.Rows(0)("obs") = row.Item("obs")
        Else
            Try
                tb.Rows(0)("obs") = "RECEBIMENTO COMISSÃO (" & row.Item("nparcela") & "/" & row.Item("qtd_comissao") & ")"
            Catch ex As Exception
                tb.Rows(0)("obs") = ""
            End Try
        End If
        tb.Rows(0)("faturaseguradora") = Trim(txtFaturaSeguradora.Text)
        tb.Rows(0)("datafaturaseguradora") = data12(dtFaturaSeguradora.DateTime)
        row = Nothing
        Dim wk_imposto As Single
        ' -1 tells the service the tax rate was not changed.
        wk_imposto = -1

        ' The rate is sent only when tax editing is enabled and the value differs from the one
        ' loaded.
        If stBaixaComissao.impostoretido Then
            If Not wn_impostoinicial = vllImposto.Value Then
                wk_imposto = vllImposto.Value
            End If
        End If

        Dim wlOk As Boolean
        wlOk = True
        Dim tbFim As New DataTable
        ' Either path treats any exception as a connection failure, and Finally always closes the
        ' waiting indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbFim = webservicelocal.frmBaixaComissao_Baixar(wc_wregcliente, stUsuario.codigo, wk_imposto, tb)

            Catch ex As Exception
                wlOk = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsk As New webSyteLio.ServiceSoapClient
                wsk = criar_obj_web(0)
                tbFim = wsk.frmBaixaComissao_Baixar(wc_wregcliente, stUsuario.codigo, wk_imposto, tb)

            Catch ex As Exception
                wlOk = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wlOk Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with one row whose vf flag reports success and whose mensagem
        ' carries the error text.
        If tbFim.Rows(0)("vf") = False Then
            Call erro_comum(tbFim.Rows(0)("mensagem"))
            Exit Sub
        Else
            If radioSaldo.EditValue = "A" Then
                ' For "A" the returned codigo is the installment that absorbed the balance; its
                ' local vlprevisto grows by the balance, e.g. 50 + 5 = 55.00. A codigo of 0 skips
                ' this.
                If Not tbFim.Rows(0)("codigo") = 0 Then

                    For i As Integer = 0 To frmBaixaComisao.tbComissoes.Rows.Count - 1
                        Dim iRow As DataRow = frmBaixaComisao.tbComissoes.Rows(i)
                        If iRow.Item("codigo") = tbFim.Rows(0).Item("codigo") Then
                            iRow("vlprevisto") = Math.Round(iRow("vlprevisto") + vlSaldo.Value, 2)
                        End If
                        iRow = Nothing
                    Next

                End If
            End If

            ' The settled row is located again through the grid, then AcceptChanges removes it
            ' from the table outright instead of leaving it marked as deleted.
            frmBaixaComisao.tbComissoes.Rows(wn_linhadev(frmBaixaComisao.GridView1)).Delete()
            frmBaixaComisao.tbComissoes.AcceptChanges()
            ' Remembers the invoice number and date so GroupControl7's button can refill them on
            ' the next settlement.
            stBaixaComissao.faturaseguradora = Trim(txtFaturaSeguradora.Text)
            stBaixaComissao.datafaturaseguradora = dtFaturaSeguradora.DateTime

            Me.Dispose()
            Exit Sub
        End If

    End Sub

    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        ' Copies the last invoice number; the date is copied only when a number was stored.
        If Not IsDBNull(stBaixaComissao.faturaseguradora) Then
            txtFaturaSeguradora.Text = stBaixaComissao.faturaseguradora
        End If
        If Not IsDBNull(stBaixaComissao.datafaturaseguradora) And Not stBaixaComissao.faturaseguradora = Nothing Then
            dtFaturaSeguradora.DateTime = stBaixaComissao.datafaturaseguradora
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without sending anything.
        Me.Dispose()
    End Sub
End Class
