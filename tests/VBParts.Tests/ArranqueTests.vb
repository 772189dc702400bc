Imports REPORTEADOR
Imports Xunit

''' <summary>
''' The program's start: splash, then the main window on the administration page; the registry
''' keys it reads. The test run starts from an empty registry.
''' </summary>
Public Class ArranqueTests

    <Fact>
    Public Sub StartOpensMainWindowOnAdministrationPage()
        Dim enAdministracion As Boolean
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(ventana) enAdministracion = ventana.RibbonControl.SelectedPage Is ventana.AdminReportPage)
        Assert.True(enAdministracion)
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
