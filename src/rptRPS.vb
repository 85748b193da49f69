''' <summary>
''' RPS (provisional service receipt) printed by frmNFE_RPS from dsNFE.impressao, one row: provider,
''' taker, description of the service and amount. Layout is in the Designer partial; units are tenths
''' of a millimetre.
''' </summary>
Public Class rptRPS

End Class
