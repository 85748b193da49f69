''' <summary>
''' Receipt of a policy handed to the client (frmImprimeRecibo): client, document, address and phones, the policy,
''' the observation text, city, date and the signer, from the single row of dsRenovacoes.reciboapolice.
''' </summary>
Public Class rptReciboApolice

End Class
