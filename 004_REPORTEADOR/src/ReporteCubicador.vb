''' <summary>
''' Describes one report and loads its layout from Archivo on demand.
''' </summary>
' Serializable, as the clipboard carries it (ReporteadorAPP.AñadirObjetoPapelera).
<Serializable>
Public Class ReporteCubicador
    Inherits BaseReporte

    Private sNombre As String = String.Empty
    Private sArchivo As String = String.Empty
    Private sCategoria As String = String.Empty
    Private sPlantilla As String = String.Empty
    ' Not carried on the clipboard: a copy reads the layout again from Archivo.
    <NonSerialized> Private sReporte As DevExpress.XtraReports.UI.XtraReport = Nothing
    Private sTipoReporte As String = String.Empty

    Property Plantilla() As String
        Get
            Return sPlantilla
        End Get
        Set(ByVal value As String)
            sPlantilla = value
        End Set
    End Property

    Property TipoReporte() As String
        Get
            Return sTipoReporte
        End Get
        Set(ByVal value As String)
            sTipoReporte = value
        End Set
    End Property

    Property Nombre() As String
        Get
            Return sNombre
        End Get
        Set(ByVal value As String)
            sNombre = value
        End Set
    End Property

    Property Categoria() As String
        Get
            Return sCategoria
        End Get
        Set(ByVal value As String)
            sCategoria = value
        End Set
    End Property

    Property Archivo() As String
        Get
            Return sArchivo
        End Get
        Set(ByVal value As String)
            sArchivo = value
        End Set
    End Property

    ReadOnly Property Reporte() As DevExpress.XtraReports.UI.XtraReport
        Get
            ' The layout is read once and cached, so changing Archivo afterwards does not reload
            ' it.
            If sReporte Is Nothing Then
                ' With no file name, no file on disk or a file that does not load this returns
                ' Nothing, and the check repeats on each read.
                If Not String.IsNullOrEmpty(Archivo) AndAlso IO.File.Exists(Archivo) Then
                    Try
                        ' Load errors are swallowed here, so callers get no exception.
                        sReporte = DevExpress.XtraReports.UI.XtraReport.FromFile(Archivo, True)
                    Catch ex As Exception
                        sReporte = Nothing
                    End Try
                End If
            End If
            Return sReporte
        End Get
    End Property

End Class
