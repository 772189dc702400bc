Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports DevExpress.XtraReports.UserDesigner
Imports REPORTEADOR
Imports Xunit

''' <summary>
''' The reports on the demo installation, as a user works with them: preview (double click,
''' Visualizar, context menu), design and its save prompts, new report, the formula library's
''' preview, export and send.
''' </summary>
Public Class ReportesTests

    ''' <summary>
    ''' Node texts below the tree's root, separated by "/" as Nodo expects.
    ''' </summary>
    Private Const Resumido As String = "Mis reportes/Presupuesto resumido"
    ''' <summary>
    ''' Path relative to the demo installation, resolved through Instalacion.Ruta before it is read,
    ''' deleted or compared.
    ''' </summary>
    Private Const ArchivoResumido As String = "Reportes/Misreportes/2Presupuestoresumido.repx"

    ''' <summary>The node of the project tree at a path of node texts under its root.</summary>
    Private Shared Function Nodo(ByVal v As AdminReport, ByVal ruta As String) As TreeNode
        ' The walk starts at the first root node. Each segment must match exactly one child's
        ' text, because Single throws on none or on several.
        Dim n As TreeNode = v.TreeViewObras.Nodes(0)
        For Each parte In ruta.Split("/"c)
            n = n.Nodes.Cast(Of TreeNode)().Single(Function(h) h.Text = parte)
        Next
        Return n
    End Function

    ''' <summary>A user's double click on a node (the tree raises NodeMouseDoubleClick).</summary>
    Private Shared Sub DobleClic(ByVal v As AdminReport, ByVal ruta As String)
        Dim n = Nodo(v, ruta)
        ' OnNodeMouseDoubleClick is protected, so reflection calls it on the TreeView to raise the
        ' event handlers as a real double click would, with a click count of 2.
        GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(v.TreeViewObras, {New TreeNodeMouseClickEventArgs(n, MouseButtons.Left, 2, 0, 0)})
    End Sub

    ''' <summary>A right click on the node (which selects the node under it), then a click on an item of the context menu it opens.</summary>
    Private Shared Sub Menu(ByVal v As AdminReport, ByVal nodo As TreeNode, ByVal opcion As String)
        ' The point is 2 pixels inside the node's bounds so the click lands on it. The tree is
        ' taken from the node itself, which lets the same helper serve TreeViewObras and
        ' TreeViewBiblioteca.
        GetType(TreeView).GetMethod("OnNodeMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(nodo.TreeView, {New TreeNodeMouseClickEventArgs(nodo, MouseButtons.Right, 1, nodo.Bounds.X + 2, nodo.Bounds.Y + 2)})
        ' The menu must hold exactly one item with that text; Single throws otherwise.
        Dim item = v.ContextMenuStrip1.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = opcion)
        ' OnItemClicked is protected and is reached by reflection, so ItemClicked fires with the
        ' chosen item.
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(v.ContextMenuStrip1, {New ToolStripItemClickedEventArgs(item)})
        ' Closing it afterwards keeps the menu from staying open over the test's next step.
        v.ContextMenuStrip1.Close()
    End Sub

    ''' <summary>A control or component of the window by its name.</summary>
    Private Shared Function Miembro(ByVal v As AdminReport, ByVal nombre As String) As Object
        ' Non-public flags are included so the window's designer members are found by name. An
        ' unknown name makes GetProperty return Nothing, and GetValue then throws.
        Return GetType(AdminReport).GetProperty(nombre, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(v)
    End Function

    ''' <summary>The text of the pages the preview shows.</summary>
    Private Shared Function Paginas(ByVal v As AdminReport) As String
        ' The preview must be the panel's first control; DirectCast throws if that control is not
        ' a RunTimeView.
        Dim vista = DirectCast(v.PanelReportContent.Controls(0), RunTimeView)
        ' Joining all pages lets one Contains check search the whole preview, whatever page a
        ' value falls on.
        Return String.Join(Environment.NewLine, vista.PrintControl1.PrintingSystem.Pages.Select(Function(p) p.Text))
    End Function

    ''' <summary>
    ''' An Escritorio that answers the program's dialogs with the steps given, one a tick, each run
    ''' from the message loop so that a message box it opens is answered; a dialog shown when no
    ''' step is left is closed.
    ''' </summary>
    Private Shared Function Responder(Of T As Form)(ByVal ParamArray pasos As Action(Of T)()) As Escritorio
        ' Steps are consumed in the order given, one for each dialog shown.
        Dim cola As New Queue(Of Action(Of T))(pasos)
        Dim ocupado As Boolean
        Dim escritorio As New Escritorio()
        escritorio.Dialogo = Sub(f)
                                 ' While a step is posted or running, further Dialogo calls return
                                 ' at once, so a second dialog cannot take a step before the
                                 ' current one has run.
                                 If ocupado Then Return
                                 ocupado = True
                                 ' Once the queue is empty, a dialog is simply closed. For
                                 ' example, with two steps the third dialog gets Close.
                                 Dim paso = If(cola.Count > 0, cola.Dequeue(), Sub(d As T) d.Close())
                                 ' The step runs later on the form's own thread, after Dialogo has
                                 ' returned.
                                 f.BeginInvoke(Sub()
                                                   Try
                                                       paso(DirectCast(f, T))
                                                   Catch ex As Exception
                                                       ' Recording the exception in Mensajes makes the
                                                       ' test's empty-messages assertion report it. Closing
                                                       ' the form lets the dialog's loop end instead of
                                                       ' waiting for input.
                                                       escritorio.Mensajes.Add(ex.ToString())
                                                       f.Close()
                                                   End Try
                                                   ' The flag is cleared after success or failure
                                                   ' alike, so the next dialog takes the next step.
                                                   ocupado = False
                                               End Sub)
                             End Sub
        Return escritorio
    End Function

    <Theory>
    <InlineData("doble clic")>
    <InlineData("Visualizar")>
    <InlineData("menu")>
    <InlineData("Visualizar, explorador oculto")>
    Public Sub PreviewShowsScenarioDataAndCloses(ByVal como As String)
        Dim demo As New Instalacion()
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(v)
                                v.cmdReportesdelProyecto.PerformClick()
                                v.TreeViewObras.SelectedNode = Nodo(v, Resumido)
                                ' The case "Visualizar, explorador oculto" falls to Case Else: it
                                ' first toggles the explorer with ViewExplorerReportBtn and then
                                ' previews with Visualizar.
                                Select Case como
                                    Case "doble clic" : DobleClic(v, Resumido)
                                    Case "menu" : Menu(v, Nodo(v, Resumido), "Visualizar")
                                    Case Else
                                        If como <> "Visualizar" Then v.ViewExplorerReportBtn.PerformClick()
                                        v.VisualizarBarButton.PerformClick()
                                End Select
                                Assert.Same(v.PreviewRibbonPage, v.RibbonControl.SelectedPage)
                                Dim texto = Paginas(v)
                                ' Every idcon of the HP table must appear somewhere in the preview
                                ' text; if the table is empty, Assert.All passes with nothing
                                ' checked.
                                Assert.All(v.ReportePresupuestoDataset1.HP.Select(Function(r) r.idcon), Sub(c) Assert.Contains(c, texto))
                                v.ClosePreviewBarButton.PerformClick()
                                ' Closing the preview must bring back the report page and remove
                                ' the preview control from the panel.
                                Assert.Same(v.AdminReportPage, v.RibbonControl.SelectedPage)
                                Assert.Empty(v.PanelReportContent.Controls)
                            End Sub)
        ' Mensajes is empty only if no message box appeared and no step threw.
        Assert.Empty(escritorio.Mensajes)
    End Sub

    <Fact>
    Public Sub MissingReportFileShowsMessage()
        Dim demo As New Instalacion()
        ' The file goes before the window opens, so the tree still lists the report and the double
        ' click finds its node.
        File.Delete(demo.Ruta(ArchivoResumido))
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(v)
                                DobleClic(v, Resumido)
                                Assert.Same(v.AdminReportPage, v.RibbonControl.SelectedPage)
                            End Sub)
        ' The expected message uses backslashes, as Ruta's "/" become "\" in the text, and it must
        ' be the only message.
        Assert.Equal({"No existe el reporte en: " & demo.Ruta(ArchivoResumido).Replace("/", "\")}, escritorio.Mensajes)
    End Sub

    ''' <summary>Preview, then design, of a user report of each type: the data set the report gets.</summary>
    <Theory>
    <InlineData("0Entidades.repx", "0", "ReporteConceptoDataset1")>
    <InlineData("1GeneradorSI.repx", "1", "ReporteConceptoDataset1")>
    <InlineData("2Presupuesto.repx", "2", "ReportePresupuestoDataset1")>
    <InlineData("5Fotografico.repx", "5", "ReporteFotograficoDataset1")>
    <InlineData("2Presupuesto.repx", "3", Nothing)>
    Public Sub ReportTypeChoosesDataSet(ByVal archivo As String, ByVal tipo As String, ByVal datos As String)
        Dim demo As New Instalacion()
        Dim indice = XDocument.Load(demo.Ruta("Reportes/CubiCADor.xml"))
        ' The entry's Archivo points at a standard layout while TipoReporte varies, so the data
        ' set comes from the type rather than the file. It is saved before Ejecutar so that the
        ' window loads it.
        indice.Descendants("Carpeta").Single(Function(c) c.@Nombre = "Mis reportes").Add(
            <Reporte Nombre="Prueba" Categoria="Usuario" Archivo=<%= demo.Ruta("Reportes/Estandar/" & archivo).Replace("/", "\") %> Plantilla="0" TipoReporte=<%= tipo %>/>)
        indice.Save(demo.Ruta("Reportes/CubiCADor.xml"))
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(v)
                                Dim reporte = DirectCast(Nodo(v, "Mis reportes/Prueba").Tag, ReporteCubicador).Reporte
                                ' The data set the layout file brings stays for a type without one.
                                Dim propio = reporte.DataSource
                                ' For a type with no data set (row "3"), the expected one is the
                                ' layout's own. Otherwise it is the window member named in the
                                ' row, e.g. "2" gives ReportePresupuestoDataset1.
                                Dim esperado = If(datos Is Nothing, propio, Miembro(v, datos))
                                DobleClic(v, "Mis reportes/Prueba")
                                Assert.Same(esperado, reporte.DataSource)
                                v.ClosePreviewBarButton.PerformClick()
                                ' Resetting to the layout's data set before designing shows that
                                ' design assigns the data set itself, rather than keeping the one
                                ' preview left behind.
                                reporte.DataSource = propio
                                Diseñar(v, "Mis reportes/Prueba")
                                ' The designer must show the very object held in the node's tag,
                                ' not a copy loaded again.
                                Assert.Same(reporte, v.DesignRibbonController.XRDesignPanel.Report)
                                Assert.Same(esperado, reporte.DataSource)
                            End Sub)
        Assert.Empty(escritorio.Mensajes)
    End Sub

    ''' <summary>Opens the report in the designer by its ribbon button, or by the context menu.</summary>
    Private Shared Sub Diseñar(ByVal v As AdminReport, ByVal ruta As String, Optional ByVal porMenu As Boolean = False)
        v.cmdReportesdelProyecto.PerformClick()
        v.TreeViewObras.SelectedNode = Nodo(v, ruta)
        ' Both paths select the node first, so the menu and the button act on the same report.
        If porMenu Then Menu(v, Nodo(v, ruta), "Diseñar") Else v.btnDiseñar.PerformClick()
    End Sub

    ''' <summary>Opens Presupuesto resumido in the designer and edits it, as its property grid does.</summary>
    Private Shared Sub DiseñarYEditar(ByVal v As AdminReport)
        Diseñar(v, Resumido)
        v.DesignRibbonController.XRDesignPanel.Report.Name = "EditadoEnPrueba"
        ' A Changed state is what the close, save and open-another tests rely on to reach the save
        ' paths.
        v.DesignRibbonController.XRDesignPanel.ReportState = ReportState.Changed
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub DesignOpensReportAndSwitchesBetweenPreviewAndDesign(ByVal porMenu As Boolean)
        Dim demo As New Instalacion()
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(v)
                                Diseñar(v, Resumido, porMenu)
                                Assert.Same(v.DesignerRibbonPage, v.RibbonControl.SelectedPage)
                                ' The report's Name comes from its layout, which differs from the
                                ' node text "Presupuesto resumido".
                                Assert.Equal("ReportePresupuesto", v.DesignRibbonController.XRDesignPanel.Report.Name)
                                Assert.EndsWith("Vista Diseño", v.PanelReportContentEx.Text)
                                ' VisualizarDiseño and DiseñoDiseño act as a pair: pressing one
                                ' leaves the other unchecked, and the panel title ends with the
                                ' matching view.
                                v.VisualizarDiseño.PerformClick()
                                Assert.EndsWith("Vista Previa", v.PanelReportContentEx.Text)
                                Assert.False(v.DiseñoDiseño.Checked)
                                ' Pages exist only once the in-designer preview has built the
                                ' document.
                                Assert.NotEmpty(v.DesignRibbonController.XRDesignPanel.Report.PrintingSystem.Pages)
                                v.DiseñoDiseño.PerformClick()
                                Assert.EndsWith("Vista Diseño", v.PanelReportContentEx.Text)
                                Assert.True(v.GrupoHerramientas.Visible)
                                Assert.False(v.VisualizarDiseño.Checked)
                            End Sub)
        Assert.Empty(escritorio.Mensajes)
    End Sub

    <Fact>
    Public Sub GuardarWritesDesignedReport()
        Dim demo As New Instalacion()
        ' Call is needed in VB to run a method on a New expression as a statement.
        Call New Escritorio().Ejecutar(Sub(v)
                                           DiseñarYEditar(v)
                                           v.GuardarBarButton.PerformClick()
                                           ' After Guardar the panel's state must be Saved, which
                                           ' means no prompt when the window closes at the end.
                                           Assert.Equal(ReportState.Saved, v.DesignRibbonController.XRDesignPanel.ReportState)
                                       End Sub)
        ' The edited name must reach the layout file on disk, not just the open report.
        Assert.Contains("Name=""EditadoEnPrueba""", File.ReadAllText(demo.Ruta(ArchivoResumido)))
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes)>
    <InlineData(DialogResult.No)>
    <InlineData(DialogResult.Cancel)>
    Public Sub ClosingDesignWithChangesAsks(ByVal respuesta As DialogResult)
        Dim demo As New Instalacion()
        ' Every prompt gets the same answer, whatever it asks.
        Dim escritorio As New Escritorio With {.Responder = Function(t) respuesta}
        escritorio.Ejecutar(Sub(v)
                                DiseñarYEditar(v)
                                v.CloseDesignBarButton.PerformClick()
                                If respuesta = DialogResult.Cancel Then
                                    Assert.Same(v.DesignerRibbonPage, v.RibbonControl.SelectedPage)
                                    Assert.Equal(ReportState.Changed, v.DesignRibbonController.XRDesignPanel.ReportState)
                                    ' So that closing the window at the end does not ask again.
                                    v.DesignRibbonController.XRDesignPanel.ReportState = ReportState.Saved
                                Else
                                    Assert.Same(v.AdminReportPage, v.RibbonControl.SelectedPage)
                                End If
                            End Sub)
        ' Yes, No and Cancel each show exactly one prompt with this text.
        Assert.Equal({"¿Deseas guardar los cambios?"}, escritorio.Mensajes)
        ' Only Yes writes the edit to disk; No discards it and Cancel keeps designing.
        Assert.Equal(respuesta = DialogResult.Yes, File.ReadAllText(demo.Ruta(ArchivoResumido)).Contains("EditadoEnPrueba"))
    End Sub

    <Fact>
    Public Sub OpeningAnotherReportWhileDesigningSavesFirst()
        Dim demo As New Instalacion()
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(v)
                                DiseñarYEditar(v)
                                ' Opening another report while the designed one is Changed must
                                ' neither prompt (Mensajes stays empty) nor lose the edit, which
                                ' is written to disk.
                                DobleClic(v, "Mis reportes/Generador de muros")
                                Assert.Same(v.PreviewRibbonPage, v.RibbonControl.SelectedPage)
                                ' The panel title names the newly opened report.
                                Assert.Contains("Generador de muros", v.PanelReportContentEx.Text)
                            End Sub)
        Assert.Empty(escritorio.Mensajes)
        Assert.Contains("EditadoEnPrueba", File.ReadAllText(demo.Ruta(ArchivoResumido)))
    End Sub

    ''' <summary>Nuevo Reporte on the folder Mis reportes, its type dialog answered by the steps given.</summary>
    Private Shared Function NuevoReporte(ByVal accion As Action(Of AdminReport), ParamArray pasos As Action(Of TipoReporte)()) As Escritorio
        ' T is inferred as TipoReporte from pasos, so each step gets the type dialog.
        Dim escritorio = Responder(pasos)
        escritorio.Ejecutar(Sub(v)
                                v.cmdReportesdelProyecto.PerformClick()
                                v.TreeViewObras.SelectedNode = Nodo(v, "Mis reportes")
                                v.NuevoReportebarbutton.PerformClick()
                                ' accion checks the window only after the Nuevo Reporte click has
                                ' returned.
                                accion(v)
                            End Sub)
        Return escritorio
    End Function

    ''' <summary>Chooses the type by its name in the list, types the report's name and clicks Aceptar.</summary>
    Private Shared Sub Elegir(ByVal d As TipoReporte, ByVal tipo As String, ByVal nombre As String)
        ' FindStringExact gives -1 when no item has that text, and assigning it clears the
        ' selection.
        d.cboTipo.SelectedIndex = d.cboTipo.FindStringExact(tipo)
        d.txtnombre.Text = nombre
        d.btnOk.PerformClick()
    End Sub

    ''' <summary>The names of a layout file's controls, in order.</summary>
    Private Shared Function Controles(ByVal archivo As String) As String()
        ' Only Control elements whose Type attribute precedes Name match. The names keep file
        ' order, so equal arrays mean the same controls in the same order.
        Return Regex.Matches(File.ReadAllText(archivo), "<Control Type=""\w+"" Name=""([^""]*)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ''' <summary>With a template report (Plantilla 1) in a folder of the index, beside the demo's, that the type dialog lists.</summary>
    <Theory>
    <InlineData("Entidad", "0", "Estandar/0Entidades.repx")>
    <InlineData("Generador", "1", "Estandar/1GeneradorSI.repx")>
    <InlineData("Presupuesto", "2", "Estandar/2Presupuesto.repx")>
    <InlineData("Fotografico", "5", "Estandar/5Fotografico.repx")>
    <InlineData("Plantilla de muros", "3", "Misreportes/1Generadordemuros.repx")>
    Public Sub NewReportStartsFromItsTemplate(ByVal tipo As String, ByVal prefijo As String, ByVal plantilla As String)
        Dim demo As New Instalacion()
        Dim indice = XDocument.Load(demo.Ruta("Reportes/CubiCADor.xml"))
        ' Plantilla="1" makes this layout a template that the type dialog must list; its
        ' TipoReporte is "1" although the test chooses it under prefix "3".
        indice.Descendants("Carpeta").Single(Function(c) c.@Nombre = "Mis reportes").Add(<Reporte Nombre="Plantilla de muros" Categoria="Usuario" Archivo=<%= demo.Ruta("Reportes/Misreportes/1Generadordemuros.repx").Replace("/", "\") %> Plantilla="1" TipoReporte="1"/>)
        ' An entry without Plantilla is no template.
        indice.Descendants("Reporte").Single(Function(r) r.@Nombre = "Presupuesto resumido").Attribute("Plantilla").Remove()
        indice.Save(demo.Ruta("Reportes/CubiCADor.xml"))
        Dim lista As String() = Nothing
        Dim escritorio = NuevoReporte(Sub(v)
                                          Assert.Same(Nodo(v, "Mis reportes/Mi reporte ñ"), v.TreeViewObras.SelectedNode)
                                          Assert.Same(v.DesignerRibbonPage, v.RibbonControl.SelectedPage)
                                      End Sub,
                                      Sub(d)
                                          ' Items are DataRowView rows, and the list is read from
                                          ' their Nombre column before anything is chosen.
                                          lista = d.cboTipo.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Nombre"))).ToArray()
                                          Elegir(d, tipo, "Mi reporte ñ")
                                      End Sub)
        Assert.Empty(escritorio.Mensajes)
        ' "Presupuesto resumido" is missing because its Plantilla attribute was removed, and the
        ' added "Plantilla de muros" comes last.
        Assert.Equal({"Presupuesto", "Generador", "Entidad", "Fotografico", "Generador de muros", "Plantilla de muros"}, lista)
        ' The file name is the type's prefix plus the report name with the space dropped and ñ
        ' turned to n, e.g. Presupuesto gives "2Mireporten.repx".
        Dim archivo = demo.Ruta("Reportes/Misreportes/" & prefijo & "Mireporten.repx")
        ' The new layout must carry the template's controls in the same order.
        Assert.Equal(Controles(demo.Ruta("Reportes/" & plantilla)), Controles(archivo))
        Dim reporte = XDocument.Load(demo.Ruta("Reportes/CubiCADor.xml")).Descendants("Reporte").Single(Function(r) r.@Nombre = "Mi reporte ñ")
        ' The new index entry must sit under Mis reportes, with a backslashed Archivo and the
        ' type's prefix as TipoReporte.
        Assert.Equal({"Mis reportes", archivo.Replace("/", "\"), prefijo}, {reporte.Parent.@Nombre, reporte.@Archivo, reporte.@TipoReporte})
    End Sub

    <Fact>
    Public Sub NewReportRefusesEmptyNameExistingFileAndMissingTemplate()
        Dim demo As New Instalacion()
        ' With the Presupuesto template gone, the third attempt can only fail on the missing
        ' template.
        File.Delete(demo.Ruta("Reportes/Estandar/2Presupuesto.repx"))
        ' A set counts distinct dialog objects, so a dialog kept open across steps counts once.
        Dim dialogos As New HashSet(Of Form)
        ' Mis reportes must still hold only the demo's two reports, so no refused attempt added a
        ' node.
        Dim escritorio = NuevoReporte(Sub(v) Assert.Equal(2, Nodo(v, "Mis reportes").Nodes.Count),
                                      Sub(d)
                                          dialogos.Add(d)
                                          Elegir(d, "Presupuesto", "")
                                      End Sub,
                                      Sub(d)
                                          dialogos.Add(d)
                                          Elegir(d, "Presupuesto", "Presupuesto resumido")
                                      End Sub,
                                      Sub(d)
                                          dialogos.Add(d)
                                          Elegir(d, "Presupuesto", "Otro")
                                      End Sub)
        ' The messages come in the order of the attempts, and the existing-file message joins text
        ' and path with no space.
        Assert.Equal({"Indique un nombre para el Reporte.", "Ya existe el reporte:" & demo.Ruta(ArchivoResumido).Replace("/", "\"), "No se encontro la plantilla seleccionada."}, escritorio.Mensajes)
        ' The refused name keeps the dialog open; the existing file opens it again; the missing template ends the creation.
        Assert.Equal(2, dialogos.Count)
    End Sub

    <Fact>
    Public Sub LibraryFormulaPreviewsOnlyThatFormula()
        Dim demo As New Instalacion()
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(v)
                                v.cmdBibliotecaReportes.PerformClick()
                                ' Find searches every level by node key, and Single requires
                                ' exactly one node with key "13".
                                v.TreeViewBiblioteca.SelectedNode = v.TreeViewBiblioteca.Nodes.Find("13", True).Single()
                                v.VisualizarBarButton.PerformClick()
                                Assert.Same(v.PreviewRibbonPage, v.RibbonControl.SelectedPage)
                                Dim texto = Paginas(v)
                                Assert.Contains("L*A*E", texto)
                                Assert.DoesNotContain("L*H", texto)
                                ' The context menu of another formula, right-clicked while this one is selected.
                                Menu(v, v.TreeViewBiblioteca.Nodes.Find("12", True).Single(), "Visualizar")
                                ' The second preview replaces the first in the panel, so the text
                                ' holds only formula 12.
                                texto = Paginas(v)
                                Assert.Contains("L*H", texto)
                                Assert.DoesNotContain("L*A*E", texto)
                            End Sub)
        Assert.Empty(escritorio.Mensajes)
    End Sub

    ''' <summary>Previews Presupuesto resumido, then clicks the ribbon item of that name.</summary>
    Private Shared Sub PrevisualizarYPulsar(ByVal v As AdminReport, ByVal boton As String)
        DobleClic(v, Resumido)
        ' The ribbon item is looked up by its member name and must be a BarItem, or DirectCast
        ' throws.
        DirectCast(Miembro(v, boton), DevExpress.XtraBars.BarItem).PerformClick()
    End Sub

    <Theory>
    <InlineData("cmdExportarPDF", ".pdf")>
    <InlineData("cmdExportarHTML", ".html")>
    <InlineData("cmdExportarMHT", ".mht")>
    <InlineData("cmdExportarRTF", ".rtf")>
    <InlineData("cmdExportarXLS", ".xls")>
    <InlineData("cmdExportarXLSX", ".xlsx")>
    <InlineData("cmdExportarCSV", ".csv")>
    <InlineData("cmdExportarTXT", ".txt")>
    <InlineData("cmdExportarImagen", ".jpg")>
    Public Sub ExportWritesFileAndOpensIt(ByVal boton As String, ByVal extension As String)
        Dim demo As New Instalacion()
        Dim destino = demo.Ruta("Exportados")
        Directory.CreateDirectory(destino)
        ' The desktop's opener stood in for by a script that notes the file it is given.
        Dim abridor = demo.Ruta("Abridor")
        Directory.CreateDirectory(abridor)
        ' The script is written with LF line endings after its shebang, and it appends its first
        ' argument to abiertos.txt.
        File.WriteAllText(Path.Combine(abridor, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & abridor & "/abiertos.txt""" & vbLf)
        ' chmod must finish before the program can run the script, hence WaitForExit.
        Process.Start("chmod", "+x """ & Path.Combine(abridor, "xdg-open") & """").WaitForExit()
        Dim ruta = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first in PATH (":" separated) makes the lookup for xdg-open find this
        ' script before any other.
        Environment.SetEnvironmentVariable("PATH", abridor & ":" & ruta)
        Try
            Dim escritorio = Responder(Of ExportDialog)(Sub(d)
                                                            d.EditDirectorio.Text = destino
                                                            d.editnombre.Text = "Mi reporte"
                                                            d.btnOk.PerformClick()
                                                        End Sub)
            escritorio.Ejecutar(Sub(v) PrevisualizarYPulsar(v, boton))
            Assert.Empty(escritorio.Mensajes)
        Finally
            ' PATH is restored even when an assertion in the try block fails, so later tests see
            ' the usual lookup.
            Environment.SetEnvironmentVariable("PATH", ruta)
        End Try
        Dim archivo = Path.Combine(destino, "Mi reporte" & extension)
        ' The export must have written a non-empty file named from the dialog's folder, name and
        ' the button's extension.
        Assert.True(New FileInfo(archivo).Length > 0)
        Dim abiertos = Path.Combine(abridor, "abiertos.txt")
        Dim limite = DateTime.Now.AddSeconds(10)
        ' The opener may run after Ejecutar returns, so the loop polls every 100 ms for up to 10
        ' seconds; if the file never appears, ReadAllLines throws.
        Do Until File.Exists(abiertos) OrElse DateTime.Now > limite
            Threading.Thread.Sleep(100)
        Loop
        ' The script must have been called exactly once, with the full path of the exported file.
        Assert.Equal({archivo}, File.ReadAllLines(abiertos))
    End Sub

    <Fact>
    Public Sub ExportRefusesMissingFolderOrName()
        Dim demo As New Instalacion()
        Dim falta = demo.Ruta("NoExiste")
        ' llenar builds one dialog step from a folder and a name, so each refused case is a single
        ' line in the step list.
        Dim llenar = Function(carpeta As String, nombre As String) New Action(Of ExportDialog)(
            Sub(d)
                d.EditDirectorio.Text = carpeta
                d.editnombre.Text = nombre
                d.btnOk.PerformClick()
            End Sub)
        ' The four refused fills each get one message, and the dialog stays open for the next
        ' step; the fifth step cancels.
        Dim escritorio = Responder(llenar("", "Mi reporte"), llenar(demo.Carpeta, ""), llenar(demo.Carpeta, "   "), llenar(falta, "Mi reporte"), Sub(d) d.btnCancelar.PerformClick())
        escritorio.Ejecutar(Sub(v) PrevisualizarYPulsar(v, "cmdExportarPDF"))
        ' A name of three spaces is refused like an empty one. The missing-folder message puts
        ' vbCrLf between the path and its sentence.
        Assert.Equal({"Elige un directorio válido", "Escribe un nombre para el reporte", "Escribe un nombre para el reporte", "El directorio " & falta & vbCrLf & "No existe. Elige un directorio válido."}, escritorio.Mensajes)
        ' No attempt, refused or cancelled, may leave a file whose name starts with "Mi reporte"
        ' anywhere under the installation.
        Assert.Empty(Directory.GetFiles(demo.Carpeta, "Mi reporte*", SearchOption.AllDirectories))
    End Sub

    <Theory>
    <InlineData("cmdEnviarPDF", ".pdf")>
    <InlineData("cmdEnviarMht", ".mht")>
    <InlineData("cmdEnviarRTF", ".rtf")>
    <InlineData("cmdEnviarXLS", ".xls")>
    <InlineData("cmdEnviarXLSX", ".xlsx")>
    <InlineData("cmdEnviarCSV", ".csv")>
    <InlineData("cmdEnviarTxt", ".txt")>
    <InlineData("cmdEnviarImagen", ".jpg")>
    Public Sub SendHandsExportedFileToMailClient(ByVal boton As String, ByVal extension As String)
        Dim demo As New Instalacion()
        Dim salida = demo.Ruta("outbox")
        Directory.CreateDirectory(salida)
        ' The attachment is expected at a fixed name in the temp folder, built with a backslash.
        ' It is deleted first (File.Delete does nothing when it is absent), so its existence
        ' afterwards shows this run wrote it.
        Dim adjunto = FileIO.SpecialDirectories.Temp & "\Reporte" & extension
        File.Delete(adjunto)
        ' Sending must leave exactly one file in this folder, holding the subject and attachment
        ' lines.
        Environment.SetEnvironmentVariable("MAPI_OUTBOX", salida)
        Dim escritorio As New Escritorio()
        escritorio.Ejecutar(Sub(v) PrevisualizarYPulsar(v, boton))
        Assert.Empty(escritorio.Mensajes)
        ' The file's lines must be exactly these two, in this order.
        Assert.Equal({"Subject: Reporte-Reporte", "Attachment: " & adjunto}, File.ReadAllLines(Directory.GetFiles(salida).Single()))
        Assert.True(File.Exists(adjunto))
    End Sub

End Class
