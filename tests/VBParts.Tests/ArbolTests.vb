Imports System.IO
Imports System.Reflection
Imports System.Xml.Linq
Imports REPORTEADOR
Imports Xunit

''' <summary>
''' The report tree on the demo installation with a nested folder added (Mis reportes\Obra A\Detalle
''' holding the report Muros): folders and reports created, deleted, renamed, copied, cut and pasted
''' on disk and in the index (Reportes\CubiCADor.xml), read back after a restart; the context menu;
''' the window's remaining commands; the clipboard.
''' </summary>
Public Class ArbolTests

    ''' <summary>
    ''' Paths of tree nodes, the node texts from the root joined by "/", as Nodo walks them. On disk
    ''' the same folders have no spaces (Misreportes, ObraA), as Instalar and the expected paths
    ''' show.
    ''' </summary>
    Private Const Mis As String = "Reportes/Mis reportes"
    Private Const Obra As String = Mis & "/Obra A"

    Private Shared Function Instalar() As Instalacion
        Dim demo As New Instalacion()
        ' The new folders and the copied report exist on disk before the index names them, so the
        ' on-disk check in Coinciden holds from the start.
        Directory.CreateDirectory(demo.Ruta("Reportes/Misreportes/ObraA/Detalle"))
        File.Copy(demo.Ruta("Reportes/Misreportes/1Generadordemuros.repx"), demo.Ruta("Reportes/Misreportes/ObraA/Detalle/1Muros.repx"))
        ' The index holds its paths with backslashes, so the paths written here are converted to
        ' match the lines that Indice reads back and EnDisco checks.
        Dim w = Function(r As String) demo.Ruta("Reportes/Misreportes/" & r).Replace("/", "\")
        Dim indice = XDocument.Load(demo.Ruta("Reportes/CubiCADor.xml"))
        ' Added under the last folder inside the index root's first folder. The tests reach that
        ' folder as Mis reportes, so the new nodes show below it as Obra A/Detalle/Muros.
        indice.Root.Element("Carpeta").Elements("Carpeta").Last().Add(
            <Carpeta Nombre="Obra A" Direccion=<%= w("ObraA") %>>
                <Carpeta Nombre="Detalle" Direccion=<%= w("ObraA/Detalle") %>>
                    <Reporte Nombre="Muros" Categoria="Usuario" Archivo=<%= w("ObraA/Detalle/1Muros.repx") %> Plantilla="0" TipoReporte="1"/>
                </Carpeta>
            </Carpeta>)
        indice.Save(demo.Ruta("Reportes/CubiCADor.xml"))
        Return demo
    End Function

    ''' <summary>
    ''' Runs the program: questions answered Yes, each folder dialog given the next name (Cancel when
    ''' none is left), typed from the message loop so that a box it opens is answered.
    ''' </summary>
    Private Shared Function Correr(ByVal accion As Action(Of AdminReport), ParamArray nombres As String()) As Escritorio
        ' Names are used in order, one per folder dialog. With "", "   " and "Año pasado", the
        ' first two are each refused with a message and the third creates the folder; when the
        ' queue is empty, Cancel is clicked.
        Dim cola As New Queue(Of String)(nombres)
        Dim ocupado As Boolean
        ' Every question is answered Yes, so deletes, exits and other confirmations go ahead; the
        ' tests read the questions back from Mensajes.
        Dim escritorio As New Escritorio With {.Responder = Function(t) DialogResult.Yes}
        escritorio.Dialogo = Sub(f)
                                 ' Stops a second call that arrives before the posted answer has
                                 ' run from posting another answer, which would take a second name
                                 ' from the queue for the same dialog.
                                 If ocupado Then Return
                                 ocupado = True
                                 ' Posted rather than clicked at once, so the click runs inside
                                 ' the dialog's own message loop, where a message box opened by OK
                                 ' can be shown and answered.
                                 f.BeginInvoke(Sub()
                                                   Dim d = DirectCast(f, CarpetaDialog)
                                                   If cola.Count = 0 Then
                                                       d.btnCancel.PerformClick()
                                                   Else
                                                       d.txtNombre.Text = cola.Dequeue()
                                                       d.btnOk.PerformClick()
                                                   End If
                                                   ocupado = False
                                               End Sub)
                             End Sub
        escritorio.Ejecutar(accion)
        Return escritorio
    End Function

    ''' <summary>Each node as "names from the root=its folder", or "...=its file*its type" for a report.</summary>
    Private Shared Function Arbol(ByVal nodos As TreeNodeCollection, Optional ByVal padre As String = "") As IEnumerable(Of String)
        ' Lines are sorted ordinally, so comparisons ignore sibling order. A report line carries
        ' its type after "*", and each child takes its parent's path plus "/" as prefix, as in
        ' "Reportes/Mis reportes/Obra A/Detalle/Muros=...".
        Return nodos.Cast(Of TreeNode)().SelectMany(Function(n) {padre & n.Text & "=" & Camino(n) & If(TypeOf n.Tag Is ReporteCubicador, "*" & DirectCast(n.Tag, ReporteCubicador).TipoReporte, "")}.Concat(Arbol(n.Nodes, padre & n.Text & "/"))).OrderBy(Function(l) l, StringComparer.Ordinal)
    End Function

    Private Shared Function Indice(ByVal elementos As IEnumerable(Of XElement), Optional ByVal padre As String = "") As IEnumerable(Of String)
        ' Builds lines of the same shape from the index. An element with a Direccion attribute is
        ' a folder; any other gives Archivo and TipoReporte joined by "*". This lets Arbol and
        ' Indice lines be compared with Assert.Equal.
        Return elementos.SelectMany(Function(e) {padre & e.@Nombre & "=" & If(e.@Direccion, e.@Archivo & "*" & e.@TipoReporte)}.Concat(Indice(e.Elements(), padre & e.@Nombre & "/"))).OrderBy(Function(l) l, StringComparer.Ordinal)
    End Function

    Private Shared Function Lugar(ByVal linea As String) As String
        ' The text between the first "=" and the next "*": the disk path of a line, without the
        ' report type.
        Return linea.Split("="c)(1).Split("*"c)(0)
    End Function

    Private Shared Function EnDisco(ByVal linea As String) As Boolean
        ' A folder line passes as an existing directory and a report line as an existing file, so
        ' one check covers both.
        Return Directory.Exists(Lugar(linea)) OrElse File.Exists(Lugar(linea))
    End Function

    Private Shared Function Camino(ByVal n As TreeNode) As String
        ' A node whose tag is not a folder is taken as a report; the path is the file for a report
        ' and the directory for a folder.
        Return If(TypeOf n.Tag Is CarpetaCubicador, DirectCast(n.Tag, CarpetaCubicador).Direccion, DirectCast(n.Tag, ReporteCubicador).Archivo)
    End Function

    ''' <summary>The index holds the tree as it is, and every folder and report of it is on disk.</summary>
    Private Shared Sub Coinciden(ByVal v As AdminReport, ByVal demo As Instalacion)
        ' Equal sorted lines mean the same names, paths and report types in the same places. Each
        ' path must then exist, so a change made in only the tree, the index or the disk fails
        ' here.
        Dim lineas = Arbol(v.TreeViewObras.Nodes).ToList()
        Assert.Equal(lineas, Indice(XDocument.Load(demo.Ruta("Reportes/CubiCADor.xml")).Root.Elements()))
        Assert.All(lineas, Sub(l) Assert.True(EnDisco(l), l))
    End Sub

    ''' <summary>The tree a fresh start of the program shows.</summary>
    Private Shared Function Releer() As List(Of String)
        Dim lineas As List(Of String) = Nothing
        ' A new Correr starts the program again on the same installation, so this shows what the
        ' earlier run left in the index and on disk.
        Correr(Sub(v) lineas = Arbol(v.TreeViewObras.Nodes).ToList())
        Return lineas
    End Function

    Private Shared Function Nodo(ByVal v As AdminReport, ByVal ruta As String) As TreeNode
        Dim nodos = v.TreeViewObras.Nodes
        Dim n As TreeNode = Nothing
        For Each nombre In ruta.Split("/"c)
            ' Single fails when a name is missing or appears twice among siblings, so a test stops
            ' at the first wrong step of the path.
            n = nodos.Cast(Of TreeNode)().Single(Function(h) h.Text = nombre)
            nodos = n.Nodes
        Next
        Return n
    End Function

    Private Shared Function Seleccionar(ByVal v As AdminReport, ByVal ruta As String) As TreeNode
        v.TreeViewObras.SelectedNode = Nodo(v, ruta)
        Return v.TreeViewObras.SelectedNode
    End Function

    ''' <summary>Right-clicks the node (the tree's NodeMouseClick) and returns the texts of the menu shown.</summary>
    Private Shared Function Menu(ByVal v As AdminReport, ByVal ruta As String) As String()
        Dim n = Nodo(v, ruta)
        ' EnsureVisible expands the parents and scrolls to the node, so Bounds gives a real point
        ' inside it for the click arguments.
        n.EnsureVisible()
        ' OnNodeMouseClick is protected, so it is called by reflection to raise NodeMouseClick as
        ' a right click. The menu items are read only after the handler has run.
        GetType(TreeView).GetMethod("OnNodeMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(v.TreeViewObras, {New TreeNodeMouseClickEventArgs(n, MouseButtons.Right, 1, n.Bounds.X + 2, n.Bounds.Y + 2)})
        Return v.ContextMenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()
    End Function

    Private Shared Sub Elegir(ByVal v As AdminReport, ByVal ruta As String, ByVal opcion As String)
        Menu(v, ruta)
        Dim item = v.ContextMenuStrip1.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = opcion)
        ' OnItemClicked is protected as well. Calling it raises ItemClicked for the item as a
        ' click would, and Close keeps the menu from staying open for the next step.
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(v.ContextMenuStrip1, {New ToolStripItemClickedEventArgs(item)})
        v.ContextMenuStrip1.Close()
    End Sub

    ''' <summary>Types into the tree's label edit box and ends the edit as Enter does.</summary>
    Private Shared Sub Escribir(ByVal v As AdminReport, ByVal texto As String)
        Dim n = v.TreeViewObras.SelectedNode
        ' Fails if the preceding command did not start a label edit.
        Assert.True(n.IsEditing)
        ' While a label is edited, the edit box is the tree's only child control. EndEdit(False)
        ' ends the edit without cancelling, so the tree's label edit events get the typed text.
        v.TreeViewObras.Controls.Cast(Of Control)().Single().Text = texto
        n.EndEdit(False)
    End Sub

    ''' <summary>
    ''' A folder is made from the ribbon command or the menu, on a top folder or a nested one. The
    ''' disk name drops spaces and accents, so "Año pasado" becomes Anopasado.
    ''' </summary>
    <Theory>
    <InlineData(False, Mis, "\Misreportes\Anopasado")>
    <InlineData(True, Obra & "/Detalle", "\Misreportes\ObraA\Detalle\Anopasado")>
    Public Sub CreateFolderRefusesEmptyNameThenCreatesItOnDiskAndInIndex(ByVal porMenu As Boolean, ByVal padre As String, ByVal carpeta As String)
        Dim demo = Instalar()
        Dim escritorio = Correr(Sub(v)
                                    Seleccionar(v, padre)
                                    If porMenu Then Elegir(v, padre, "Crear Carpeta") Else v.CrearCarpeta.PerformClick()
                                    Assert.EndsWith(carpeta, Camino(Nodo(v, padre & "/Año pasado")))
                                    Coinciden(v, demo)
                                End Sub, "", "   ", "Año pasado")
        ' One refusal for "" and one for "   ", so whitespace alone counts as an empty name.
        Assert.Equal({"Esciba un nombre para la carpeta.", "Esciba un nombre para la carpeta."}, escritorio.Mensajes)
    End Sub

    ''' <summary>The index cannot be written (a folder stands in its place): the folder is still made, and the error is shown then and again when closing retries the write.</summary>
    <Fact>
    Public Sub CreateFolderShowsFailedIndexWrite()
        Dim demo = Instalar()
        Dim escritorio = Correr(Sub(v)
                                    ' Replacing the index file with a directory of the same name
                                    ' makes each later write of the index fail.
                                    File.Delete(demo.Ruta("Reportes/CubiCADor.xml"))
                                    Directory.CreateDirectory(demo.Ruta("Reportes/CubiCADor.xml"))
                                    Seleccionar(v, Mis)
                                    v.CrearCarpeta.PerformClick()
                                    Assert.True(Directory.Exists(demo.Ruta("Reportes/Misreportes/Anopasado")))
                                End Sub, "Año pasado")
        ' Two errors: one when the folder is made and one when closing writes the index again.
        Assert.Equal(2, escritorio.Mensajes.Where(Function(m) m.StartsWith("Ocurrió el siguiente error:")).Count())
    End Sub

    ''' <summary>
    ''' Folders and reports are deleted from a command or the menu. With every answer Yes, the only
    ''' message is the question, whose wording must match the program's exactly.
    ''' </summary>
    <Theory>
    <InlineData(False, Obra, "¿Desas borrar esta carpeta?")>
    <InlineData(True, Obra, "¿Desas borrar esta carpeta?")>
    <InlineData(False, Mis & "/Generador de muros", "¿Deseas borrar el Reporte: Generador de muros?")>
    <InlineData(True, Obra & "/Detalle/Muros", "¿Deseas borrar el Reporte: Muros?")>
    Public Sub DeleteAsksThenRemovesFromDiskTreeAndIndex(ByVal porMenu As Boolean, ByVal ruta As String, ByVal pregunta As String)
        Dim demo = Instalar()
        Dim escritorio = Correr(Sub(v)
                                    Dim n = Seleccionar(v, ruta)
                                    ' The node's tag decides between the folder command and the
                                    ' report command.
                                    Dim carpeta = TypeOf n.Tag Is CarpetaCubicador
                                    If porMenu Then
                                        Elegir(v, ruta, If(carpeta, "Borrar Carpeta", "Borrar Reporte"))
                                    Else
                                        If carpeta Then v.BorrarCarpeta.PerformClick() Else v.BorrarReporteBarButton.PerformClick()
                                    End If
                                    Assert.Null(n.TreeView)
                                    ' Camino reads the removed node's tag, which still holds the
                                    ' old path.
                                    Assert.False(File.Exists(Camino(n)) OrElse Directory.Exists(Camino(n)))
                                    Coinciden(v, demo)
                                End Sub)
        Assert.Equal({pregunta}, escritorio.Mensajes)
    End Sub

    ''' <summary>
    ''' Renames from the ribbon or by editing the label. A folder's disk name drops spaces; a report
    ''' keeps the leading "1" of its file name, so "Muros del sótano" gives 1Murosdelsotano.repx. An
    ''' empty name leaves both the name and the file unchanged.
    ''' </summary>
    <Theory>
    <InlineData(True, Mis, "Mis informes", "\Misinformes")>
    <InlineData(False, Obra, "Obra B", "\Misreportes\ObraB")>
    <InlineData(True, Mis & "/Generador de muros", "Muros del sótano", "\Misreportes\1Murosdelsotano.repx")>
    <InlineData(False, Mis & "/Generador de muros", "", "\Misreportes\1Generadordemuros.repx")>
    Public Sub RenameRenamesOnDiskWithEveryChildPathAndIndex(ByVal porCinta As Boolean, ByVal ruta As String, ByVal nuevo As String, ByVal destino As String)
        Dim demo = Instalar()
        Correr(Sub(v)
                   Dim n = Seleccionar(v, ruta)
                   Dim antes = n.Text
                   ' Without the ribbon, BeginEdit starts the edit as a click on the selected
                   ' label does.
                   If Not porCinta Then
                       n.BeginEdit()
                   ElseIf TypeOf n.Tag Is CarpetaCubicador Then
                       v.cmdRenombrarCarpeta.PerformClick()
                   Else
                       v.cmdRenombrar.PerformClick()
                   End If
                   Escribir(v, nuevo)
                   Assert.Equal(If(nuevo = "", antes, nuevo), n.Text)
                   Assert.EndsWith(destino, Camino(n))
                   ' Children included: every path is on disk and in the index.
                   Coinciden(v, demo)
               End Sub)
    End Sub

    ''' <summary>
    ''' A name already taken on disk refuses the rename: Obra B for the folder, and 1Muros.repx for
    ''' the report, the file name the rename would give it.
    ''' </summary>
    <Theory>
    <InlineData(Obra, "Obra B", "Reportes/Misreportes/ObraB")>
    <InlineData(Mis & "/Generador de muros", "Muros", "Reportes/Misreportes/1Muros.repx")>
    Public Sub RenameOntoTakenNameKeepsNameAndPath(ByVal ruta As String, ByVal nuevo As String, ByVal ocupado As String)
        Dim demo = Instalar()
        ' An empty file is enough to take the report's name.
        If ocupado.EndsWith(".repx") Then File.WriteAllText(demo.Ruta(ocupado), "") Else Directory.CreateDirectory(demo.Ruta(ocupado))
        Correr(Sub(v)
                   Dim n = Seleccionar(v, ruta)
                   Dim antes = {n.Text, Camino(n)}
                   n.BeginEdit()
                   Escribir(v, nuevo)
                   Assert.Equal(antes, {n.Text, Camino(n)})
                   Coinciden(v, demo)
               End Sub)
    End Sub

    ''' <summary>
    ''' The menu depends on the node: the root only offers new folders, Estandar offers nothing, and
    ''' its report can be viewed and copied. A user folder and a user report get their full sets; ""
    ''' splits into no items.
    ''' </summary>
    <Theory>
    <InlineData("Reportes", "Crear Carpeta")>
    <InlineData("Reportes/Estandar", "")>
    <InlineData("Reportes/Estandar/Entidades", "Visualizar,Copiar")>
    <InlineData(Mis, "Crear Carpeta,Nuevo Reporte,Pegar,Borrar Carpeta")>
    <InlineData(Mis & "/Generador de muros", "Borrar Reporte,Diseñar,Visualizar,Copiar")>
    Public Sub ContextMenuHoldsTheItemsOfItsNode(ByVal ruta As String, ByVal items As String)
        Correr(Sub(v)
                   Assert.Equal(items.Split({","c}, StringSplitOptions.RemoveEmptyEntries), Menu(v, ruta))
                   ' The right click also selects the node it hit.
                   Assert.Same(Nodo(v, ruta), v.TreeViewObras.SelectedNode)
               End Sub)
    End Sub

    ''' <summary>
    ''' The root, the Estandar folder and its report: create, delete, rename and cut leave tree,
    ''' index and disk unchanged and show no message, so the refusals are silent.
    ''' </summary>
    <Theory>
    <InlineData("Reportes")>
    <InlineData("Reportes/Estandar")>
    <InlineData("Reportes/Estandar/Entidades")>
    Public Sub ProtectedNodesRefuseCreateDeleteRenameAndCut(ByVal ruta As String)
        Dim demo = Instalar()
        Dim escritorio = Correr(Sub(v)
                                    Dim antes = Arbol(v.TreeViewObras.Nodes).ToList()
                                    Dim comandos = {v.BorrarCarpeta, v.BorrarReporteBarButton, v.cmdRenombrarCarpeta, v.cmdRenombrar, v.cmdCortar}
                                    ' The root takes new folders.
                                    If ruta <> "Reportes" Then comandos = comandos.Concat({v.CrearCarpeta}).ToArray()
                                    For Each comando In comandos
                                        ' Reselected before each command, because a command that
                                        ' did act could change the selection.
                                        Seleccionar(v, ruta)
                                        comando.PerformClick()
                                        ' A command that started an edit gets "Nueva", which must
                                        ' then be refused.
                                        If v.TreeViewObras.SelectedNode.IsEditing Then Escribir(v, "Nueva")
                                    Next
                                    ' A click on the selected node starts an edit where the tree allows it.
                                    Dim n = Seleccionar(v, ruta)
                                    If v.TreeViewObras.LabelEdit Then n.BeginEdit()
                                    If n.IsEditing Then Escribir(v, "Nueva")
                                    Assert.Equal(antes, Arbol(v.TreeViewObras.Nodes))
                                    Coinciden(v, demo)
                                End Sub, "Nueva")
        Assert.Empty(escritorio.Mensajes)
    End Sub

    ''' <summary>
    ''' Copy or cut, from the ribbon or the menu, then paste onto a folder or onto a report; a
    ''' report target pastes into that report's folder, so the last case puts Generador de muros
    ''' beside Muros. The pasted file loses the leading "1", so 1Generadordemuros.repx becomes
    ''' Generadordemuros.repx.
    ''' </summary>
    <Theory>
    <InlineData(Obra, "Reportes", False, False, "Reportes/Obra A", "\Reportes\ObraA")>
    <InlineData(Obra, "Reportes", True, False, "Reportes/Obra A", "\Reportes\ObraA")>
    <InlineData(Mis & "/Generador de muros", Obra & "/Detalle", False, True, Obra & "/Detalle/Generador de muros", "\ObraA\Detalle\Generadordemuros.repx")>
    <InlineData(Mis & "/Generador de muros", Obra & "/Detalle/Muros", True, False, Obra & "/Detalle/Generador de muros", "\ObraA\Detalle\Generadordemuros.repx")>
    Public Sub PasteCopiesOrMovesOnDiskAndRebuildsNodesKeptAfterRestart(ByVal origen As String, ByVal destino As String, ByVal cortar As Boolean, ByVal porMenu As Boolean, ByVal pegado As String, ByVal archivo As String)
        Dim demo = Instalar()
        Dim despues As List(Of String) = Nothing
        Correr(Sub(v)
                   Dim fuente = Camino(Seleccionar(v, origen))
                   ' The report type of each node under the source, Nothing for folders and an
                   ' empty list when the source is a report, so the pasted copy must keep the same
                   ' types.
                   Dim tipos = Arbol(Nodo(v, origen).Nodes).Select(Function(l) l.Split("*"c).Skip(1).FirstOrDefault()).ToList()
                   If porMenu Then
                       Elegir(v, origen, "Copiar")
                       Elegir(v, destino, "Pegar")
                   Else
                       If cortar Then v.cmdCortar.PerformClick() Else v.cmdCopiar.PerformClick()
                       Seleccionar(v, destino)
                       v.cmdPegar.PerformClick()
                   End If
                   Assert.EndsWith(archivo, Camino(Nodo(v, pegado)))
                   Assert.Equal(tipos, Arbol(Nodo(v, pegado).Nodes).Select(Function(l) l.Split("*"c).Skip(1).FirstOrDefault()))
                   ' A cut removes the source from both disk and tree; a copy keeps it in both.
                   Assert.Equal(Not cortar, File.Exists(fuente) OrElse Directory.Exists(fuente))
                   Assert.Equal(Not cortar, Arbol(v.TreeViewObras.Nodes).Any(Function(l) Lugar(l) = fuente))
                   ' A later copy copies.
                   Dim otro = Camino(Seleccionar(v, Mis & "/Presupuesto resumido"))
                   v.cmdCopiar.PerformClick()
                   Seleccionar(v, Mis)
                   v.cmdPegar.PerformClick()
                   Assert.True(File.Exists(otro))
                   despues = Arbol(v.TreeViewObras.Nodes).ToList()
                   Assert.All(despues, Sub(l) Assert.True(EnDisco(l), l))
               End Sub)
        ' Closing the window wrote the index.
        Assert.Equal(despues, Releer())
    End Sub

    ''' <summary>
    ''' Pasting Obra A into Mis reportes, which already holds it, is refused with the folder message
    ''' and leaves the tree as it was. Muros pastes once, and the second paste is refused, leaving
    ''' one Muros.
    ''' </summary>
    <Fact>
    Public Sub PasteOntoExistingNameShowsMessage()
        Dim demo = Instalar()
        Dim escritorio = Correr(Sub(v)
                                    Dim antes = Arbol(v.TreeViewObras.Nodes).ToList()
                                    Seleccionar(v, Obra)
                                    v.cmdCopiar.PerformClick()
                                    Seleccionar(v, Mis)
                                    v.cmdPegar.PerformClick()
                                    Assert.Equal(antes, Arbol(v.TreeViewObras.Nodes))
                                    Seleccionar(v, Obra & "/Detalle/Muros")
                                    v.cmdCopiar.PerformClick()
                                    Seleccionar(v, Mis)
                                    v.cmdPegar.PerformClick()
                                    v.cmdPegar.PerformClick()
                                    Assert.Single(Nodo(v, Mis).Nodes.Cast(Of TreeNode)(), Function(n) n.Text = "Muros")
                                End Sub)
        Assert.Equal({"Ya existe una carpeta con este nombre.", "Ya existe un reporte con este nombre."}, escritorio.Mensajes)
    End Sub

    <Fact>
    Public Sub RestartShowsEveryChange()
        Dim demo = Instalar()
        ' A report with no type after one with a type, in one folder.
        Dim sinTipo = demo.Ruta("Reportes/Misreportes/ObraA/Detalle/Sintipo.repx")
        File.Copy(demo.Ruta("Reportes/Misreportes/ObraA/Detalle/1Muros.repx"), sinTipo)
        Dim indice = XDocument.Load(demo.Ruta("Reportes/CubiCADor.xml"))
        ' The extra report goes into the index's Detalle folder with an empty TipoReporte, and its
        ' path is written with backslashes like the others.
        indice.Descendants("Carpeta").Single(Function(c) c.@Nombre = "Detalle").Add(<Reporte Nombre="Sin tipo" Categoria="Usuario" Archivo=<%= sinTipo.Replace("/", "\") %> Plantilla="0" TipoReporte=""/>)
        indice.Save(demo.Ruta("Reportes/CubiCADor.xml"))
        Dim despues As List(Of String) = Nothing
        ' Creates folder "Fin" from the queued name, then renames its grandparent and deletes a
        ' report under the new name; every change must survive a restart.
        Correr(Sub(v)
                   Seleccionar(v, Obra & "/Detalle")
                   v.CrearCarpeta.PerformClick()
                   Seleccionar(v, Mis)
                   v.cmdRenombrarCarpeta.PerformClick()
                   Escribir(v, "Mis informes")
                   Seleccionar(v, "Reportes/Mis informes/Presupuesto resumido")
                   v.BorrarReporteBarButton.PerformClick()
                   despues = Arbol(v.TreeViewObras.Nodes).ToList()
               End Sub, "Fin")
        ' The new folder sits under the renamed Mis informes, so renaming a folder carries its
        ' children's paths along.
        Assert.Contains(despues, Function(l) l.StartsWith("Reportes/Mis informes/Obra A/Detalle/Fin="))
        Assert.Equal(despues, Releer())
    End Sub

    ''' <summary>
    ''' Spaces, symbols and dots are dropped and accented letters lose their accents: "Reporte Año
    ''' 1.0" gives "ReporteAno10".
    ''' </summary>
    <Theory>
    <InlineData("Reporte Año 1.0", "ReporteAno10")>
    <InlineData("ÁÉÍÓÚÜÑ áéíóúüñ", "AEIOUUNaeiouun")>
    <InlineData("a|'¿°!""#$%/()=?¡¬\´+¨*~{}[]^`,.-;: b", "ab")>
    Public Sub NormalizaStringDropsSymbolsAndAccents(ByVal texto As String, ByVal esperado As String)
        Instalar()
        Correr(Sub(v) Assert.Equal(esperado, v.normalizaString(texto)))
    End Sub

    <Theory>
    <InlineData(Obra)>
    <InlineData(Mis & "/Generador de muros")>
    Public Sub ClipboardReadsBackFolderOrReport(ByVal ruta As String)
        Instalar()
        Correr(Sub(v)
                   Dim n = Nodo(v, ruta)
                   Dim reporte = TryCast(n.Tag, ReporteCubicador)
                   ' A report whose layout was read.
                   If reporte IsNot Nothing Then Assert.NotNull(reporte.Reporte)
                   ' A folder or report put on the clipboard must come back as an object of the
                   ' same type with the same path.
                   ReporteadorAPP.AñadirObjetoPapelera(n.Tag)
                   Dim leido = ReporteadorAPP.ObtenerTagPapelera()
                   Assert.IsType(n.Tag.GetType(), leido)
                   Assert.Equal(Camino(n), Camino(New TreeNode With {.Tag = leido}))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExplorerTogglesAndProjectLibrarySwitchPanels()
        Instalar()
        Correr(Sub(v)
                   ' Each click switches the explorer panel between AutoHide and Visible, starting
                   ' from Visible.
                   v.ViewExplorerReportBtn.PerformClick()
                   Assert.Equal(DevExpress.XtraBars.Docking.DockVisibility.AutoHide, v.PanelExploradorReportes.Visibility)
                   v.ViewExplorerReportBtn.PerformClick()
                   Assert.Equal(DevExpress.XtraBars.Docking.DockVisibility.Visible, v.PanelExploradorReportes.Visibility)
                   ' The library and project buttons each show one panel and auto-hide the other.
                   v.cmdBibliotecaReportes.PerformClick()
                   Assert.Equal({DevExpress.XtraBars.Docking.DockVisibility.Visible, DevExpress.XtraBars.Docking.DockVisibility.AutoHide}, {v.PanelBibliotecaReportes.Visibility, v.PanelReportesPorObra.Visibility})
                   v.cmdReportesdelProyecto.PerformClick()
                   Assert.Equal({DevExpress.XtraBars.Docking.DockVisibility.AutoHide, DevExpress.XtraBars.Docking.DockVisibility.Visible}, {v.PanelBibliotecaReportes.Visibility, v.PanelReportesPorObra.Visibility})
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxOpens()
        Instalar()
        Dim vistos As New List(Of String)
        ' This run answers only the about box, which it closes with Aceptar; its title must be
        ' seen once.
        Dim escritorio As New Escritorio With {.Dialogo = Sub(f)
                                                                vistos.Add(f.Text)
                                                                DirectCast(f, FrmAbout).btnAceptar.PerformClick()
                                                            End Sub}
        escritorio.Ejecutar(Sub(v) v.AyudaBarButton.PerformClick())
        Assert.Single(vistos, Function(t) t.StartsWith("Acerca de"))
    End Sub

    <Theory>
    <InlineData(True, DialogResult.No)>
    <InlineData(False, DialogResult.Yes)>
    Public Sub SalirAsksBeforeClosing(ByVal menu As Boolean, ByVal respuesta As DialogResult)
        Instalar()
        ' No keeps the window open and Yes closes it; the menu item and the exit button each ask
        ' the same single question.
        Dim escritorio As New Escritorio With {.Responder = Function(t) respuesta}
        escritorio.Ejecutar(Sub(v)
                                If menu Then v.BarButtonItem3.PerformClick() Else v.BarButtonSalir.PerformClick()
                                Assert.Equal(respuesta = DialogResult.No, v.Visible)
                            End Sub)
        Assert.Equal({"¿Deseas salir del sistema?"}, escritorio.Mensajes)
    End Sub

End Class
