''' <summary>
''' Derives a net premium from a commission percentage and a refunded commission amount, and writes
''' the result back to frmFinanceiroSeguroPL. Load seeds the percentage from that form's
''' calTrabalhada. Confirm requires both values to be nonzero, computes the premium, writes back the
''' premium and percentage, then disposes the dialog. Cancel disposes it without writing anything
''' back.
''' </summary>
Public Class frmCalculadoraPremioRestituicao

   Private Sub frmCalculadoraPremioRestituicao_Load(sender As Object, e As EventArgs) Handles Me.Load

      Me.Size = New Point(370, 169)

      Me.calPercentualComissao.Value = frmFinanceiroSeguroPL.calTrabalhada.Value
      ' Starts at zero, so Confirm refuses until an amount is entered.
      Me.calComissao.Value = 0

   End Sub

   Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

      If Me.calPercentualComissao.Value = 0 Then
         mensagem("Atenção!", "Informe o percentual de comissão trabalhada.")
      Else

         If Me.calComissao.Value = 0 Then
            mensagem("Atenção!", "Informe o valor em reais de comissão restituída.")
         Else

            Dim valor As Decimal = 0
            ' Premium is amount divided by the rate as a fraction: 150 at 10 gives 150 / 0.1 =
            ' 1500. A zero percentage was rejected above, so this never divides by zero.
            valor = Me.calComissao.Value / (Me.calPercentualComissao.Value / 100)
            frmFinanceiroSeguroPL.calPremioLiquido.Value = valor
            frmFinanceiroSeguroPL.calTrabalhada.Value = Me.calPercentualComissao.Value

            Me.Dispose()

         End If

      End If

   End Sub

   Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
      Me.Dispose()
   End Sub

   Private Sub calPercentualComissao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles calPercentualComissao.KeyPress
      ' Discarding the minus keystroke stops a negative sign from being typed here.
      If e.KeyChar = "-" Then
         e.Handled = True
      End If
   End Sub

   Private Sub calComissao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles calComissao.KeyPress
      If e.KeyChar = "-" Then
         e.Handled = True
      End If
   End Sub


End Class
