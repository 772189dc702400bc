''' <summary>
''' Describes one report folder: the tag of a folder node, with its name and its folder on disk.
''' </summary>
' Serializable, as the clipboard carries it (ReporteadorAPP.AñadirObjetoPapelera).
<Serializable>
Public Class CarpetaCubicador

    Private sNombre As String = String.Empty
    Private sDireccion As String = String.Empty

    Property Nombre() As String
        Get
            Return sNombre
        End Get
        Set(ByVal value As String)
            sNombre = value
        End Set
    End Property

    Property Direccion() As String
        Get
            Return sDireccion
        End Get
        Set(ByVal value As String)
            sDireccion = value
        End Set
    End Property

End Class
