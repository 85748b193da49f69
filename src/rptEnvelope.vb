''' <summary>
''' An envelope per impEnvelope row: the logo at the top, the address box (tabEndereco) and the
''' stamp (pctCarne) in the detail band, the sender lines (tabRodape) at the foot. The callers
''' size the page from the chosen envelope layout and place the boxes.
''' </summary>
Public Class rptEnvelope

End Class
