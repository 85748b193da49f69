''' <summary>
''' The kinds of person of a client record (codpessoa, table a_pessoa): 1 natural person, 2 legal entity.
''' </summary>
Public Enum ePessoas
    Fisico = 1
    Juridico = 2
End Enum
