Imports System.IO
Imports REPORTEADOR
Imports Xunit

''' <summary>
''' The program's data on the demo installation: the report tree, the works / catalog / scenario
''' combos and what a scenario loads, the formula library, the marked-rows filter, Actualizar.
''' </summary>
Public Class DatosTests

    ''' <summary>
    ''' Casts every combo item to DataRowView, so it only works on a combo bound to a table or view,
    ''' and reads one column as text, in the combo's own order.
    ''' </summary>
    Private Shared Function Valores(ByVal combo As ComboBox, ByVal columna As String) As String()
        Return combo.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r(columna))).ToArray()
    End Function

    ''' <summary>
    ''' Uses a new Escritorio for each run, so Mensajes holds only that run's boxes. ModoTest has to
    ''' be set before Escritorio.Ejecutar, which copies it into the program's static test-mode field
    ''' when it starts. The Escritorio is returned so that callers can read Mensajes after the
    ''' window has closed.
    ''' </summary>
    Private Shared Function Ejecutar(ByVal accion As Action(Of AdminReport), Optional ByVal modoTest As Boolean = False) As Escritorio
        Dim escritorio As New Escritorio With {.ModoTest = modoTest}
        escritorio.Ejecutar(accion)
        Return escritorio
    End Function

    <Fact>
    Public Sub ReportTreeComesFromIndex()
        ' Each test builds its own demo installation in a new random temp folder, so the database
        ' edits one test makes never reach another test.
        Dim demo As New Instalacion()
        Ejecutar(Sub(v)
                     Dim raiz = v.TreeViewObras.Nodes(0)
                     Assert.Equal({"Estandar", "Mis reportes"}, raiz.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
                     Assert.Equal(4, raiz.Nodes(0).Nodes.Count)
                     ' Compares two Booleans: whether the demo's first standard report has
                     ' content, and whether the file named by the first leaf's Tag (a
                     ' ReporteCubicador) exists.
                     Assert.Equal(File.ReadAllText(demo.Ruta("Reportes/Estandar/0Entidades.repx")).Length > 0, IO.File.Exists(CType(raiz.Nodes(0).Nodes(0).Tag, ReporteCubicador).Archivo))
                 End Sub)
    End Sub

    <Fact>
    Public Sub StartSelectsCurrentWorkCatalogAndScenario()
        Dim demo As New Instalacion()
        Ejecutar(Sub(v)
                     ' Sorted first because the test does not check the order of the works in the
                     ' combo.
                     Assert.Equal({"BODEGA", "EDIFICIO"}, Valores(v.cboObras, "nomdwg").OrderBy(Function(n) n))
                     ' The selected iddwg is checked only by how it ends.
                     Assert.EndsWith("EDIFICIO", CStr(v.cboObras.SelectedValue))
                     Assert.Equal("1", CStr(v.cboCatalogo.SelectedValue))
                     Assert.Equal("2", CStr(v.cboEscenario.SelectedValue))
                     ' The scenario's data: HP1-2 with its five concepts.
                     Assert.Equal(5, v.ReportePresupuestoDataset1.HP.Rows.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnknownCurrentProjectFallsBackToFirstWork()
        Dim demo As New Instalacion()
        ' Changes the stored current project before the program starts, so at start it matches no
        ' work.
        demo.Ejecutar("Sistema/CubiCADor.mdb", "UPDATE PARGENSI SET VALOR = @p0 WHERE VARIABLE = 'PROYECTO'", "NO-EXISTE")
        Ejecutar(Sub(v) Assert.Equal(v.DataSet1.PLANOS.Rows(0)("iddwg"), v.cboObras.SelectedValue))
    End Sub

    <Fact>
    Public Sub ChoosingWorkLoadsItsCatalogs()
        Dim demo As New Instalacion()
        Ejecutar(Sub(v)
                     ' Setting SelectedValue reloads the dependent combos at once, which is why
                     ' the assertions can follow straight away on the same UI thread.
                     v.cboObras.SelectedValue = v.DataSet1.PLANOS.Single(Function(r) r.nomdwg = "BODEGA").iddwg
                     Assert.Equal({"PRECIOS-2024"}, Valores(v.cboCatalogo, "nomcat"))
                     Assert.Equal({"Nave principal"}, Valores(v.cboEscenario, "descripcio"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub CatalogWithoutCurrentScenarioSelectsItsFirst()
        Dim demo As New Instalacion()
        Ejecutar(Sub(v)
                     v.cboCatalogo.SelectedValue = "2"
                     Assert.Equal({"Insumos"}, Valores(v.cboEscenario, "descripcio"))
                     ' The scenario falls back to the catalog's first entry, "1".
                     Assert.Equal("1", CStr(v.cboEscenario.SelectedValue))
                     Assert.Equal({"M01", "M02", "M03"}, v.ReportePresupuestoDataset1.HP.Select(Function(r) r.idcon))
                 End Sub)
    End Sub

    ''' <summary>
    ''' The first case sorts by ETIQUETA in descending order. The second case, with empty strings,
    ''' is checked only for the row count (see the If below).
    ''' </summary>
    <Theory>
    <InlineData("ETIQUETA", "DESC")>
    <InlineData("", "")>
    Public Sub ScenarioLoadsGeneratorRowsInConfiguredOrder(ByVal campo As String, ByVal orden As String)
        Dim demo As New Instalacion()
        ' The UPDATE has no WHERE clause, so it sets every CONFIGUR row.
        demo.Ejecutar("Cuantificaciones/EDIFICIO/ccadx.mdb", "UPDATE CONFIGUR SET COLORD = @p0, ORDORD = @p1", campo, orden)
        Ejecutar(Sub(v)
                     Dim etiquetas = v.DataSet1.GENERADOR.Select(Function(r) CStr(r("ETIQUETA"))).ToList()
                     ' Two rows for each of the four title concepts of the scenario.
                     Assert.Equal(8, etiquetas.Count)
                     Assert.Equal(8, v.ReporteFotograficoDataset1.GENERADOR.Count)
                     ' Uses an ordinal comparison, so the expected order follows character codes
                     ' rather than culture rules.
                     If campo <> "" Then Assert.Equal(etiquetas.OrderByDescending(Function(e) e, StringComparer.Ordinal), etiquetas)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LibraryTreeHoldsFoldersAndFormulas()
        Dim demo As New Instalacion()
        Ejecutar(Sub(v)
                     Dim raiz = v.TreeViewBiblioteca.Nodes(0)
                     Assert.Equal({"1-Generico", "2-Estructura"}, raiz.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
                     Assert.Equal({"Losas", "Muros"}, raiz.Nodes(1).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).OrderBy(Function(n) n))
                     ' Find with True searches by node Name at every depth. Single requires
                     ' exactly one node keyed "13".
                     Assert.Equal("Volumen de losa", raiz.Nodes.Find("13", True).Single().Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub MarcadosFiltersRowsByMark()
        Dim demo As New Instalacion()
        Ejecutar(Sub(v)
                     ' The view is taken once. The same view is expected to go from 5 rows to the
                     ' 2 marked ones and back to 5 on the second click.
                     Dim vista = v.ReportePresupuestoDataset1.HP.DefaultView
                     Assert.Equal(5, vista.Count)
                     v.RadioMarcados.PerformClick()
                     Assert.Equal(2, vista.Count)
                     v.RadioMarcados.PerformClick()
                     Assert.Equal(5, vista.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ActualizarReloadsEverything()
        Dim demo As New Instalacion()
        Ejecutar(Sub(v)
                     v.cboObras.SelectedValue = v.DataSet1.PLANOS.Single(Function(r) r.nomdwg = "BODEGA").iddwg
                     ' Edits the scenario setting behind the program's back after switching to
                     ' BODEGA. Actualizar must then re-read everything: the current work, the
                     ' scenario, and a report tree rebuilt with only its two top folders.
                     demo.Ejecutar("Cuantificaciones/EDIFICIO/ccadx.mdb", "UPDATE CONFIGUR SET ACTESC = @p0", "1")
                     v.cmdActualizar.PerformClick()
                     Assert.EndsWith("EDIFICIO", CStr(v.cboObras.SelectedValue))
                     Assert.Equal("1", CStr(v.cboEscenario.SelectedValue))
                     Assert.Equal(2, v.TreeViewObras.Nodes(0).Nodes.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub WorkWithoutDatabaseLoadsNoCatalogsAndGoesOn()
        Dim demo As New Instalacion()
        ' The database is removed before start. Choosing EDIFICIO afterwards shows that the failed
        ' load does not stop later loads.
        File.Delete(demo.Ruta("Cuantificaciones/BODEGA/ccadx.mdb"))
        Ejecutar(Sub(v)
                     v.cboObras.SelectedValue = v.DataSet1.PLANOS.Single(Function(r) r.nomdwg = "BODEGA").iddwg
                     Assert.Empty(v.cboCatalogo.Items)
                     v.cboObras.SelectedValue = v.DataSet1.PLANOS.Single(Function(r) r.nomdwg = "EDIFICIO").iddwg
                     Assert.Equal("1", CStr(v.cboCatalogo.SelectedValue))
                 End Sub)
    End Sub

    <Fact>
    Public Sub MissingWorkFolderShowsMessage()
        Dim demo As New Instalacion()
        Dim escritorio = Ejecutar(Sub(v)
                                      ' The folder is deleted inside the action, after start, so
                                      ' only the selection meets it. Single requires exactly one
                                      ' box.
                                      Directory.Delete(demo.Ruta("Cuantificaciones/BODEGA"), True)
                                      v.cboObras.SelectedValue = v.DataSet1.PLANOS.Single(Function(r) r.nomdwg = "BODEGA").iddwg
                                  End Sub)
        Assert.StartsWith("No se encontró el directorio de datos de la obra en:", escritorio.Mensajes.Single())
    End Sub

    <Fact>
    Public Sub TestModeReadsTestModeKey()
        Dim demo As New Instalacion()
        ' Without the False flag, DeleteSubKeyTree throws if the key is missing. Here the
        ' installation has just written the key.
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\OpusCADPro")
        ' In test mode the program must still find its data without that key: two top folders and
        ' no message boxes.
        Dim escritorio = Ejecutar(Sub(v) Assert.Equal(2, v.TreeViewObras.Nodes(0).Nodes.Count), modoTest:=True)
        Assert.Empty(escritorio.Mensajes)
    End Sub

End Class
