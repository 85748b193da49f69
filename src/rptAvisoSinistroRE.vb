''' <summary>
''' Claim notice of a non-auto claim (impressao_sinistro.imprime_sinistro_re): policy and claim header from
''' dsSinistro.cabec, then the losses per coverage and the history notes of the insured and of third parties.
''' </summary>
Public Class rptAvisoSinistroRE

End Class
