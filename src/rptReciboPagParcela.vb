''' <summary>
''' Receipt of a paid client installment (frmReciboParcela): the policy receipt fields plus the installment, due
''' date, amount in figures and words, payment form and title, from the single row of dsRenovacoes.reciboapolice.
''' </summary>
Public Class rptReciboPagParcela

End Class
