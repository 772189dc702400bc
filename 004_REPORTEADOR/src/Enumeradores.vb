''' <summary>
''' Holds two enums of numeric report codes; Fotografico is 5 in TipoReporte but 9 in ImagenReporte.
''' </summary>
Public Class Enumeradores
    Enum TipoReporte
        Nuevo = 0
        Concepto = 1
        Entidad = 2
        Importado = 3
        Presupuesto = 4
        Fotografico = 5
    End Enum
    Enum ImagenReporte
        Fotografico = 9
    End Enum
End Class
