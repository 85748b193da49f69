''' <summary>
''' Origins of the digital-folder files (digital_origem.chave) that the code names instead of
''' giving the number.
''' </summary>
Public Enum tpOrigemFoto
    OR_SEGURADORA = 2
End Enum
