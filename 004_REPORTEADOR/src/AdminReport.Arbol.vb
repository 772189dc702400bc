' Shows the project's report tree and keeps it in step with folders and .repx files on disk.
' Folders and reports are loaded from CubiCADor.xml into TreeViewObras. Each node's kind is told
' apart by its Tag type (CarpetaCubicador or ReporteCubicador), and that kind decides which ribbon
' buttons and context-menu items are offered. A finished label edit renames the folder or file on
' disk, rewrites the stored paths of every node under it, and saves the tree back through
' actualizarxmlobras. BeforeLabelEdit must run before AfterLabelEdit because it records the edited
' node in nodoedit, which the rename reads. The root, its first child folder and that folder's
' direct reports are shielded from renaming and from design or delete actions.
Imports System.Windows.Forms
Imports System.IO
Imports System.Xml
Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form's shared state and clears the connection string. nodoCopiado gets a new
    ''' empty TreeNode rather than Nothing, and primerReporteUsuario goes back to True.
    ''' </summary>
    Private Sub LimpiarVariablesGlobales()
        listaobras = Nothing
        errorn = Nothing
        AdministradorConexciones.dbConnectionString = String.Empty
        nuevoR = Nothing
        direccionReporteNuevo = String.Empty
        archivoReporte = String.Empty
        DialogR = Nothing
        DesignControl = Nothing
        viewControl = Nothing
        Reporte = Nothing
        crearxml = Nothing
        actxmlObras = Nothing
        primerReporteUsuario = True
        treeObraEdit = Nothing
        nodoedit = Nothing
        obraSeleccionada = String.Empty
        treeObra = Nothing
        nodoCopiado = New TreeNode()
        cortar = Nothing
        Cambiocatalogo = Nothing
    End Sub
    ''' <summary>
    ''' The base OnLoad runs first, so handlers attached to Load finish before the combos and tree
    ''' are set up.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        Inicialize()
    End Sub

    ''' <summary>
    ''' Binds the combo display and value columns and initializes the connections from the system
    ''' path. The project explorer panel is shown and the library panel hidden. The tree is built
    ''' only when RutaReporteador holds a non-empty value. Any exception is reported with its stack
    ''' trace instead of stopping the load.
    ''' </summary>
    Private Sub Inicialize()
        Try
            RadioMarcados.EditValue = False
            TreeViewBiblioteca.SelectedImageIndex = 0
            TreeViewBiblioteca.ImageIndex = 0

            cboEscenario.DisplayMember = "descripcio"
            cboEscenario.ValueMember = "idesc"
            cboCatalogo.ValueMember = "idcat"
            cboCatalogo.DisplayMember = "nomcat"
            cboObras.DisplayMember = "nomdwg"
            cboObras.ValueMember = "iddwg"

            ' The connection manager is initialized from the "Sistema" value in the Windows
            ' registry, before any tree or combo work that may need the database.
            Dim rutaSistema As String = ReporteadorAPP.LeerRegistroWindows("Sistema")
            AdministradorConexciones.Inicialice(rutaSistema)


            PanelExploradorReportes.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            PanelExploradorReportes.Text = "Reportes del Proyecto"
            PanelBibliotecaReportes.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            RibbonControl.SelectedPage = AdminReportPage
            If Not ReporteadorAPP.IsNullValue(ReporteadorAPP.RutaReporteador) AndAlso String.IsNullOrEmpty(ReporteadorAPP.RutaReporteador) = False Then
                ConfigurarArbolObra(ReporteadorAPP.RutaReporteador)
                ' Iniciando is cleared after the tree is built but before the obras combo is
                ' configured.
                Iniciando = False
                ConfigurarComboObras()
                DesactivarBotones(False)

                ' Expanding the root is allowed to fail silently: when the XML produced no nodes,
                ' Nodes(0) is out of range and the exception is ignored.
                Try
                    TreeViewObras.Nodes(0).Expand()
                Catch
                End Try
            End If
        Catch ex As Exception
            Dim msjerror As String = "Ocurrio el siguiente error: " & ex.Message & vbNewLine & ex.StackTrace
            MessageBox.Show(msjerror, "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Asks about saving only when a designer is loaded and its report state is Changed. Yes saves,
    ''' Cancel keeps the form open, and No closes without saving.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        If PanelReportContent.Controls.Count > 0 Then
            If DesignRibbonController.XRDesignPanel IsNot Nothing AndAlso DesignRibbonController.XRDesignPanel.ReportState = DevExpress.XtraReports.UserDesigner.ReportState.Changed Then
                DialogR = MessageBox.Show("¿Deseas guardar los cambios?", "Guardar cambios", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If DialogR = DialogResult.Yes Then
                    GuardarReporte()
                ElseIf DialogR = DialogResult.Cancel Then
                    e.Cancel = True
                End If
            End If
        End If
        ' Writes treeObra back on every close attempt, even one cancelled above. treeObra is set
        ' to TreeViewObras after a successful rename in this file.
        actualizarxmlobras(treeObra)
    End Sub
    ''' <summary>
    ''' Rebuilds TreeViewObras from CubiCADor.xml in the reporter folder. Folders are processed
    ''' first, then root-level reports. Any load or parse error is shown in a message box and leaves
    ''' the tree as far as it got.
    ''' </summary>
    Private Sub ConfigurarArbolObra(ByVal rutaReporteador As String)
        TreeViewObras.Nodes.Clear()

        listaobras = New List(Of Object)

        Try
            Dim oXMLDoc As New XmlDocument
            oXMLDoc.Load(ReporteadorAPP.RutaReporteador + "\CubiCADor.xml")
            If oXMLDoc.DocumentElement IsNot Nothing Then
                Dim oRootElement As XmlElement = oXMLDoc.DocumentElement()
                ' "./Carpeta" and "./Reporte" select only direct children of the document element.
                ' Deeper levels are left to the Procesa methods.
                Dim carpetas As XmlNodeList = oRootElement.SelectNodes("./Carpeta")
                If (carpetas IsNot Nothing AndAlso carpetas.Count > 0) Then
                    ProcesaNodosCarpeta(Nothing, carpetas)
                End If
                Dim reportes As XmlNodeList = oRootElement.SelectNodes("./Reporte")
                If (reportes IsNot Nothing AndAlso reportes.Count > 0) Then
                    ' Root-level reports are attached under the root's second child, so this step
                    ' needs the folder pass to have created a root with at least two children.
                    ' Otherwise the index throws and the error dialog appears.
                    ProcesaNodosReporte(TreeViewObras.Nodes(0).Nodes(1), reportes)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Ocurrió el siguiente error:{0}{1}", vbNewLine, ex.Message), "Reporte de Error.", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' True only when the Tag's runtime type is CarpetaCubicador or a type it derives from, because
    ''' of the IsAssignableFrom direction. A node with a Nothing Tag throws here.
    ''' </summary>
    Private Function EsNodoCarpeta(ByVal node As TreeNode) As Boolean
        If node IsNot Nothing Then
            If node.Tag.[GetType]().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                Return True
            End If
            Return False
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Keeps the toggle button in step when the dock panel is hidden by its own close button.
    ''' Showing the panel does not check the button.
    ''' </summary>
    Private Sub ReportExplorer_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelExploradorReportes.VisibilityChanged
        If PanelExploradorReportes.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden Then
            ViewExplorerReportBtn.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True, which cancels the edit, for the root, its first child and that child's direct
    ''' children. For any other node it stores the tree and node in treeObraEdit and nodoedit for
    ''' ModificarNombreNodoTree to use.
    ''' </summary>
    Private Function CancelarCambiarNombre(node As TreeNode) As Boolean
        If (node Is TreeViewObras.Nodes(0)) OrElse (node Is TreeViewObras.Nodes(0).Nodes(0)) OrElse TreeViewObras.Nodes(0).Nodes(0).Nodes.Contains(node) Then
            Return True
        Else
            treeObraEdit = TreeViewObras
            nodoedit = node
            Return False
        End If
    End Function

    ''' <summary>
    ''' Opens a report only on a left double-click on a report node, and only when catalogue,
    ''' scenario and obra are all selected. The cursor is reset outside the Try, so it returns to
    ''' normal even after an error.
    ''' </summary>
    Private Sub TreeViewObras_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeViewObras.NodeMouseDoubleClick
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Me.Cursor = Cursors.WaitCursor
            Dim node As TreeNode = e.Node
            If (node) IsNot Nothing AndAlso node.Tag.GetType().IsAssignableFrom(GetType(ReporteCubicador)) AndAlso Not ReporteadorAPP.IsNullValue(cboCatalogo.SelectedItem) AndAlso Not ReporteadorAPP.IsNullValue(cboEscenario.SelectedItem) AndAlso Not ReporteadorAPP.IsNullValue(cboObras.SelectedItem) Then
                Try
                    ' Any report open in the designer is saved without asking and the panel is
                    ' cleared before the new report is shown.
                    If PanelReportContent.Controls.Count > 0 AndAlso DesignRibbonController.XRDesignPanel IsNot Nothing Then
                        GuardarReporte()
                        cleanDesignPanel()
                    End If
                    Dim reporteNode = CType(node.Tag, ReporteCubicador)
                    Dim DireccionArchivo As String = reporteNode.Archivo
                    ' The stored path is checked first, so a file moved or deleted outside the
                    ' program gives a message instead of a load error.
                    If System.IO.File.Exists(reporteNode.Archivo) Then
                        Reporte = reporteNode.Reporte
                        archivoReporte = reporteNode.Archivo
                        visualizar(Reporte, reporteNode.Nombre, DireccionArchivo, reporteNode.TipoReporte)
                    Else
                        MessageBox.Show(String.Format("No existe el reporte en: {0}", reporteNode.Archivo), "Visualizar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Catch ex As Exception
                    MessageBox.Show(String.Format("Ocurrió el siguiente error: {0}", ex.Message), "Visualizar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Sets the buttons for the selected node. Nodes in the first-child group get the
    ''' standard-report buttons, with no label editing and no copy. Every other node shows the
    ''' folder buttons, and then the report buttons if it is a report. The root disables nearly
    ''' everything.
    ''' </summary>
    Private Sub TreeViewObras_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewObras.AfterSelect
        Dim nodoSeleccionado As TreeNode = e.Node
        If nodoSeleccionado.Tag. _
            [GetType]().IsAssignableFrom(GetType(ReporteCubicador)) Then
            ' When PuedeVisualizar returns False, the button keeps whatever state it had.
            If PuedeVisualizar() Then
                VisualizarBarButton.Enabled = True
            End If
        Else
            VisualizarBarButton.Enabled = False
        End If
        If (nodoSeleccionado Is TreeViewObras.Nodes(0).Nodes(0)) OrElse TreeViewObras.Nodes(0).Nodes(0).Nodes.Contains(nodoSeleccionado) Then
            OcultaBotonesReportesEstandar()
            If nodoSeleccionado Is TreeViewObras.Nodes(0) OrElse nodoSeleccionado Is TreeViewObras.Nodes(0).Nodes(0) Then
                VisualizarBarButton.Enabled = False
            End If
            TreeViewObras.LabelEdit = False
            cmdCopiar.Enabled = False
            Return
        ElseIf ((nodoSeleccionado Is TreeViewObras.Nodes(0)) OrElse (nodoSeleccionado IsNot TreeViewObras.Nodes(0).Nodes(0))) Then
            MuestraBotonesCarpeta()
            If nodoSeleccionado Is TreeViewObras.Nodes(0) Then
                cmdRenombrarCarpeta.Enabled = False
                BorrarCarpeta.Enabled = False
                VisualizarBarButton.Enabled = False
                TreeViewObras.LabelEdit = False
                cmdCortar.Enabled = False
                NuevoReportebarbutton.Enabled = False
                NuevoReporteDiseñador.Enabled = False
                cmdCopiar.Enabled = False
            Else
                cmdCopiar.Enabled = True
                TreeViewObras.LabelEdit = True
            End If
            If nodoSeleccionado.Tag.[GetType]().IsAssignableFrom(GetType(ReporteCubicador)) Then
                MuestraBotonesReporte()
                Return
            End If
            Return
        End If
    End Sub


    ''' <summary>
    ''' Besides cancelling protected nodes, CancelarCambiarNombre records nodoedit, which the rename
    ''' in AfterLabelEdit depends on.
    ''' </summary>
    Private Sub TreeViewObras_BeforeLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles TreeViewObras.BeforeLabelEdit
        e.CancelEdit = CancelarCambiarNombre(e.Node)
    End Sub


    ''' <summary>
    ''' Renames the node's folder or report file on disk, then updates the node's object and saves
    ''' the tree. It returns False, which cancels the edit, on a protected node, a bad label or any
    ''' failure.
    ''' </summary>
    Private Function ModificarNombreNodoTree(ByVal nodo As TreeNode, ByVal nuevoNombre As String) As Boolean
        Try
            ' The root, the first child folder and that folder's reports can never be renamed. A
            ' Nothing, empty or blank label is rejected too. WinForms passes Nothing as the label when
            ' the user leaves the edit unchanged.
            If Object.ReferenceEquals(nodo, TreeViewObras.Nodes(0)) OrElse Object.ReferenceEquals(nodo, TreeViewObras.Nodes(0).Nodes(0)) OrElse TreeViewObras.Nodes(0).Nodes(0).Nodes.Contains(nodo) OrElse ReporteadorAPP.IsNullValue(nuevoNombre) OrElse String.IsNullOrWhiteSpace(nuevoNombre) Then
                Return False
            End If

            Dim direccionNueva As String = String.Empty
            Dim direccionVieja As String = String.Empty
            If (nodo.Tag. _
                [GetType]().IsAssignableFrom(GetType(CarpetaCubicador))) Then
                Dim carpetaSeleccionada As CarpetaCubicador = CType(nodoedit.Tag, CarpetaCubicador)
                Try
                    direccionVieja = carpetaSeleccionada.Direccion
                    ' Strips the normalized old name from the end of Direccion and appends the new
                    ' one. For example, "C:\R\Ventas" with name "Ventas" (6 characters) gives
                    ' "C:\R\", then "C:\R\Costos". This assumes Direccion ends with the normalized
                    ' name.
                    direccionNueva = carpetaSeleccionada.Direccion.Substring(0, carpetaSeleccionada.Direccion.Length - normalizaString(carpetaSeleccionada.Nombre).Length)
                    direccionNueva = direccionNueva & normalizaString(nuevoNombre)
                    ' RenameDirectory takes only the new name, not a path, so the folder stays in
                    ' the same parent.
                    My.Computer.FileSystem.RenameDirectory(carpetaSeleccionada.Direccion, normalizaString(nuevoNombre))
                    carpetaSeleccionada.Nombre = nuevoNombre
                    carpetaSeleccionada.Direccion = direccionNueva
                    nodo.Tag = carpetaSeleccionada

                    ' Direct children are updated here and deeper levels through ActualizarNodos.
                    ' Each child has its own empty Catch, so one failing child does not stop the
                    ' others.
                    For Each subnodo As TreeNode In nodo.Nodes
                        If subnodo.Tag. _
                            [GetType]().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                            Dim subcarpeta As CarpetaCubicador = CType(subnodo.Tag, CarpetaCubicador)
                            Try
                                ' String.Replace changes every occurrence of the old path in the
                                ' child's path, not just the leading one.
                                Dim nuevadireccion = subcarpeta.Direccion.Replace(direccionVieja, direccionNueva)
                                subcarpeta.Direccion = nuevadireccion
                                subnodo.Tag = subcarpeta
                                If subnodo.Nodes.Count > 0 Then
                                    ActualizarNodos(direccionVieja, direccionNueva, subnodo)
                                End If
                            Catch ex As Exception
                            End Try
                        Else
                            Dim subnodoreporte As ReporteCubicador = CType(subnodo.Tag, ReporteCubicador)
                            Try
                                Dim nuevadireccion = subnodoreporte.Archivo.Replace(direccionVieja, direccionNueva)
                                subnodoreporte.Archivo = nuevadireccion
                                subnodo.Tag = subnodoreporte
                            Catch ex As Exception
                            End Try
                        End If

                    Next
                Catch
                    Return False
                End Try
            ElseIf nodoedit.Tag.GetType().IsAssignableFrom(GetType(ReporteCubicador)) Then
                Dim reporteSeleccionado As ReporteCubicador = CType(nodoedit.Tag, ReporteCubicador)
                Try

                    ' Removes the normalized old name plus ".repx" from the end of Archivo. For
                    ' example, "C:\R\V\2Total.repx" with name "Total" drops 10 characters, leaving
                    ' "C:\R\V\2", which becomes "C:\R\V\2Resumen.repx".
                    direccionNueva = reporteSeleccionado.Archivo.Substring(0, reporteSeleccionado.Archivo.Length - (normalizaString(reporteSeleccionado.Nombre) & ".repx").Length)
                    direccionNueva = direccionNueva & normalizaString(nuevoNombre) & ".repx"
                    ' RenameFile also takes just the new file name, so the report stays in its
                    ' current folder. The name is the last part of direccionNueva, so a prefix
                    ' before the old name (the type in "2Total.repx") stays in the file as in Archivo.
                    My.Computer.FileSystem.RenameFile(reporteSeleccionado.Archivo, _
                                                      direccionNueva.Substring(direccionNueva.LastIndexOf("\"c) + 1))
                    reporteSeleccionado.Archivo = direccionNueva
                Catch ex As Exception
                    Return False
                End Try
                reporteSeleccionado.Archivo = direccionNueva
                reporteSeleccionado.Nombre = nuevoNombre
                nodo.Tag = reporteSeleccionado
            End If

            ' After any successful rename, the flag is set and the tree is written out at once.
            ' treeObra also keeps the tree for the write in OnClosing.
            actxmlObras = True
            actualizarxmlobras(TreeViewObras)
            treeObra = TreeViewObras
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A False result cancels the edit, so the node keeps its old text.
    ''' </summary>
    Private Sub TreeViewObras_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles TreeViewObras.AfterLabelEdit
        If ModificarNombreNodoTree(e.Node, e.Label) = False Then
            e.CancelEdit = True
        End If
    End Sub


    ''' <summary>
    ''' Walks the subtree depth-first and applies the same old-to-new path replacement to folder
    ''' paths and report files. Any Tag that is not a folder is treated as a report.
    ''' </summary>
    Private Sub ActualizarNodos(exdireccion As String, nuevaDireccion As String, nodos As TreeNode)
        For Each nodo As TreeNode In nodos.Nodes
            If nodo.Tag. _
                [GetType]().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                Dim carpeta As CarpetaCubicador = CType(nodo.Tag, CarpetaCubicador)
                Try
                    Dim direccionReplace = carpeta.Direccion.Replace(exdireccion, nuevaDireccion)
                    carpeta.Direccion = direccionReplace
                    nodo.Tag = carpeta
                    If nodo.Nodes.Count > 0 Then
                        ActualizarNodos(exdireccion, nuevaDireccion, nodo)
                    End If
                Catch ex As Exception
                End Try
            Else

                Dim reporte As ReporteCubicador = CType(nodo.Tag, ReporteCubicador)
                Try
                    Dim archivoReplace As String = reporte.Archivo.Replace(exdireccion, nuevaDireccion)
                    reporte.Archivo = archivoReplace
                    nodo.Tag = reporte
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the context menu on a right click. The node under the pointer is selected first, so
    ''' the selection matches the node the menu was opened for. Each item's icon is set by its
    ''' position, so the order of Add calls must match the indices. Any exception, such as a node
    ''' with no Tag, is swallowed and no menu appears.
    ''' </summary>
    Private Sub TreeViewObras_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeViewObras.NodeMouseClick
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                TreeViewObras.SelectedNode = TreeViewObras.GetNodeAt(e.X, e.Y)
                Dim coordenadas As New Point(e.X, e.Y)
                Dim NODO As TreeNode = e.Node
                ContextMenuStrip1.ImageList = ImageListContextMenu
                ContextMenuStrip1.Items.Clear()
                If NODO.Tag.[GetType]().IsAssignableFrom(GetType(ReporteCubicador)) Then
                    If TreeViewObras.Nodes(0).Nodes(0).Nodes.Contains(NODO) Then
                        If PuedeVisualizar() Then
                            ContextMenuStrip1.Items.Add("Visualizar")
                            ContextMenuStrip1.Items(0).ImageIndex = 4
                            ContextMenuStrip1.Items.Add("Copiar")
                            ContextMenuStrip1.Items(1).ImageIndex = 7
                        Else
                            ContextMenuStrip1.Items.Add("Copiar")
                            ContextMenuStrip1.Items(0).ImageIndex = 7
                        End If
                    ElseIf Not TreeViewObras.Nodes(0).Nodes(0).Nodes.Contains(NODO) Then
                        ContextMenuStrip1.Items.Add("Borrar Reporte")
                        ContextMenuStrip1.Items(0).ImageIndex = 1
                        ContextMenuStrip1.Items.Add("Diseñar")
                        ContextMenuStrip1.Items(1).ImageIndex = 5
                        If PuedeVisualizar() Then
                            ContextMenuStrip1.Items.Add("Visualizar")
                            ContextMenuStrip1.Items(2).ImageIndex = 4
                            ContextMenuStrip1.Items.Add("Copiar")
                            ContextMenuStrip1.Items(3).ImageIndex = 7
                        Else
                            ContextMenuStrip1.Items.Add("Copiar")
                            ContextMenuStrip1.Items(2).ImageIndex = 7
                        End If
                    End If
                ElseIf (NODO.Tag.[GetType]().IsAssignableFrom(GetType(CarpetaCubicador))) Then
                    ' The first child folder gets no items. The root gets only "Crear Carpeta",
                    ' and other folders get four items.
                    If (NODO IsNot TreeViewObras.Nodes(0).Nodes(0)) Then
                        ContextMenuStrip1.Items.Add("Crear Carpeta")
                        ContextMenuStrip1.Items(0).ImageIndex = 0
                        If (NODO IsNot TreeViewObras.Nodes(0)) Then
                            ContextMenuStrip1.Items.Add("Nuevo Reporte")
                            ContextMenuStrip1.Items(1).ImageIndex = 3
                            ContextMenuStrip1.Items.Add("Pegar")
                            ContextMenuStrip1.Items(2).ImageIndex = 8
                            ContextMenuStrip1.Items.Add("Borrar Carpeta")
                            ContextMenuStrip1.Items(3).ImageIndex = 2
                        End If
                    End If
                Else
                    ' For a Tag of any other type, the menu is emptied. It is still attached and
                    ' shown by the lines below.
                    TreeViewObras.ContextMenuStrip = Nothing
                    ContextMenuStrip1.Items.Clear()
                End If
                TreeViewObras.ContextMenuStrip = ContextMenuStrip1
                TreeViewObras.ContextMenuStrip.Show(TreeViewObras, coordenadas)
            End If
        Catch
        End Try

    End Sub

    Private Sub TreeViewObras_AfterCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewObras.AfterCollapse
        ' Collapse and expand set both the normal and the selected image index, so the icon stays
        ' the same when the node is selected.
        e.Node.SelectedImageIndex = 0
        e.Node.ImageIndex = 0
    End Sub

    Private Sub TreeViewObras_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewObras.AfterExpand
        e.Node.SelectedImageIndex = 2
        e.Node.ImageIndex = 2
    End Sub
    ''' <summary>
    ''' Dispatches on the item text, so these strings must match exactly the texts added in
    ''' NodeMouseClick. "Cambiar Nombre" is matched but does nothing.
    ''' </summary>
    Private Sub ContextMenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ContextMenuStrip1.ItemClicked
        Dim opcion As String = e.ClickedItem.Text
        Select Case opcion
            Case "Borrar Reporte"
                borrarReporteClic()
            Case "Diseñar"
                ObtenerReporteDiseñar()
            Case "Visualizar"
                ' As with a double-click, any report in the designer is saved without asking and
                ' the panel is cleared before viewing.
                If PanelReportContent.Controls.Count > 0 AndAlso DesignRibbonController.XRDesignPanel IsNot Nothing Then
                    GuardarReporte()
                    cleanDesignPanel()
                End If
                ValidarVisualizacion()
            Case "Crear Carpeta"
                CrearCarpetaReportes()
            Case "Borrar Carpeta"
                borrarCarpetaClic()
            Case "Nuevo Reporte"
                ValidarCreacionNuevoReporte()
            Case "Cambiar Nombre"
            Case "Copiar"
                Copiar()
            Case "Pegar"
                Pegar()
        End Select
    End Sub

    ''' <summary>
    ''' Library nodes carry a DataRow in Tag. Rows with tipo 3 get icon 8, pass True to
    ''' DesactivarBotones and enable viewing. All other rows, and nodes without a Tag, get icon 0
    ''' and pass False. Errors, such as a Tag that is not a DataRow, are swallowed.
    ''' </summary>
    Private Sub TreeViewBiblioteca_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewBiblioteca.AfterSelect
        Try
            Dim node As TreeNode = e.Node
            If Not ReporteadorAPP.IsNullValue(node) AndAlso Not ReporteadorAPP.IsNullValue(node.Tag) Then
                Dim row As DataRow = node.Tag
                ' The column is read as both "Tipo" and "tipo". DataRow finds a column name
                ' case-insensitively when no exact-case match exists.
                If Not ReporteadorAPP.IsNullValue(row("Tipo")) AndAlso CType(row("tipo"), Integer) = 3 Then
                    DesactivarBotones(True)
                    node.ImageIndex = 8
                    node.SelectedImageIndex = 8
                    VisualizarBarButton.Enabled = True
                Else
                    VisualizarBarButton.Enabled = False
                    DesactivarBotones(False)
                    node.ImageIndex = 0
                    node.SelectedImageIndex = 0
                End If
            Else
                VisualizarBarButton.Enabled = False
                DesactivarBotones(False)
                node.ImageIndex = 0
                node.SelectedImageIndex = 0
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same icon and DesactivarBotones choice before the selection changes, but does
    ''' not touch VisualizarBarButton. Nodes without a Tag are left as they are.
    ''' </summary>
    Private Sub TreeViewBiblioteca_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeViewBiblioteca.BeforeSelect
        Try
            Dim node As TreeNode = e.Node
            If Not ReporteadorAPP.IsNullValue(node) AndAlso Not ReporteadorAPP.IsNullValue(node.Tag) Then
                Dim row As DataRow = node.Tag
                If Not ReporteadorAPP.IsNullValue(row("Tipo")) AndAlso CType(row("tipo"), Integer) = 3 Then
                    DesactivarBotones(True)
                    node.ImageIndex = 8
                    node.SelectedImageIndex = 8
                Else
                    DesactivarBotones(False)
                    node.ImageIndex = 0
                    node.SelectedImageIndex = 0
                End If
            End If
        Catch
        End Try
    End Sub
End Class
