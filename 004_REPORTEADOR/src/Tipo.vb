''' <summary>
''' Codes of the TIPO column of the HP tables.
''' </summary>
Public Enum Tipo
    Titulo = 1
End Enum
