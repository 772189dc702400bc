Imports REPORTEADOR
Imports Xunit

''' <summary>
''' The program's start: splash, then the main window on the administration page; the registry
''' keys it reads. The test run starts from an empty registry.
''' </summary>
Public Class ArranqueTests

    <Fact>
    Public Sub StartOpensMainWindowOnAdministrationPage()
        Dim pagina As Object = Nothing
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(ventana) pagina = ventana.RibbonControl.SelectedPage Is ventana.AdminReportPage)
        Assert.Equal(True, pagina)
    End Sub

    <Fact>
    Public Sub MissingRegistryKeyShowsWarning()
        Instalacion.BorrarRegistro()
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(ventana)
                            End Sub)
        Assert.Contains("No se encontro la llave Sistema en el registro windows.", escritorio.Mensajes)
    End Sub

End Class
