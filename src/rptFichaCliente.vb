''' <summary>
''' The client's registration record (ficha cadastral), filled by imprimir_ficha_cliente from a
''' dsRenovacoes: the client in the detail band, then one block per table (addresses, phones,
''' e-mails, relations, extra fields, bank accounts, cards and the policy summary), each printed
''' only when it has rows. Layout in the designer part, in tenths of a millimetre.
''' </summary>
Public Class rptFichaCliente

End Class
