' Handles the ribbon buttons, tree view clicks and dock panels that drive previewing, designing,
' creating and deleting reports and report folders. Most handlers delegate to private routines
' here or elsewhere in the form. The visibility of PanelBibliotecaReportes and
' PanelReportesPorObra decides which tree is the source, and cmdReportesdelProyecto_ItemClick sets
' one Visible and the other AutoHide. When a designer is open with changes, several paths check
' DesignRibbonController.XRDesignPanel.ReportState and offer GuardarReporte first. Deletions
' remove the tree node and touch the disk, then set actxmlObras and treeObra and call
' actualizarxmlobras.
Imports REPORTEADOR.My.Resources
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.XtraMessageBox
Imports System.IO
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars.Docking


Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a one-item context menu on right-click, shown only when the node's Tag is a DataRow
    ''' whose tipo is 3. Other nodes leave the menu emptied and not shown. Any exception, such as a
    ''' Tag that is not a DataRow, is swallowed by the empty Catch, so the click does nothing.
    ''' </summary>
    Private Sub TreeViewBiblioteca_NodeMouseClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeViewBiblioteca.NodeMouseClick
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' Right-click selects the node under the cursor first, so Visualizar previews
                ' that formula.
                TreeViewBiblioteca.SelectedNode = e.Node
                ' The menu is rebuilt on every right-click, so clearing it first keeps Items(0)
                ' from being a stale item and keeps items from piling up.
                ContextMenuStrip1.Items.Clear()
                ContextMenuStrip1.ImageList = ImageListContextMenu
                ' e.X and e.Y are relative to the tree control, which is why Show is anchored to
                ' TreeViewBiblioteca rather than to the form.
                Dim p As Point = New Point(e.X, e.Y)
                Dim dr As DataRow
                If ReporteadorAPP.IsNullValue(e.Node.Tag) = False Then
                    ' Assigns an Object to a DataRow without a cast. A Tag of another type throws
                    ' here and ends in the empty Catch.
                    dr = e.Node.Tag
                    If ReporteadorAPP.IsNullValue(dr("tipo")) = False Then
                        If CInt(dr("tipo")) = 3 Then
                            ContextMenuStrip1.Items.Add("Visualizar")
                            If ReporteadorAPP.IsNullValue(ContextMenuStrip1.Items(0)) = False Then
                                ' The index refers to ImageListContextMenu, so that list has to be
                                ' assigned before the image index is set.
                                ContextMenuStrip1.Items(0).ImageIndex = 4
                            End If
                            ContextMenuStrip1.Show(TreeViewBiblioteca, p)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Double-click previews the selected node. If a designer holds unsaved changes, it first asks
    ''' whether to save. Yes saves and then previews, No previews without saving, and Cancel does
    ''' neither.
    ''' </summary>
    Private Sub TreeViewBiblioteca_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeViewBiblioteca.NodeMouseDoubleClick
        ' Count is converted to Boolean, so any count above zero takes this branch.
        ' ValidarCreacionNuevoReporte instead requires more than one control.
        If Me.PanelReportContent.Controls.Count Then
            ' AndAlso short-circuits, so when no design panel exists, ReportState is never read
            ' and the preview runs without a prompt.
            If Not DesignRibbonController.XRDesignPanel Is Nothing AndAlso DesignRibbonController.XRDesignPanel.ReportState = ReportState.Changed Then
                Me.DialogR = MessageBox.Show("¿Deseas guardar los cambios?", "Visualizar Reporte", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If Me.DialogR = DialogResult.Yes Then
                    Me.GuardarReporte()
                    Me.ValidarVisualizacion()
                ElseIf Me.DialogR = DialogResult.No Then
                    Me.ValidarVisualizacion()
                Else
                    ' On Cancel, ReportState is set back to Changed, so the report still counts as
                    ' unsaved and no preview happens.
                    DesignRibbonController.XRDesignPanel.ReportState = ReportState.Changed
                End If
            Else
                Me.ValidarVisualizacion()
            End If
        Else
            Me.ValidarVisualizacion()
        End If
    End Sub

    Private Sub AyudaBarButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles AyudaBarButton.ItemClick
        ' Gives the About form this form's look-and-feel component before showing its default
        ' My.Forms instance modally.
        My.Forms.FrmAbout.DefaultLookAndFeel1 = Me.DefaultLookAndFeel1
        My.Forms.FrmAbout.ShowDialog()
    End Sub

    Private Sub Nuevo_Menu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Nuevo_Menu.ItemClick
        ValidarCreacionNuevoReporte()
    End Sub

    Private Sub PreviewBarButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VisualizarBarButton.ItemClick
        Me.ValidarVisualizacion()
    End Sub

    ''' <summary>
    ''' Previews from whichever tree is active. In the library tree, a formula node (tipo 3) is
    ''' shown through the shared Biblioteca.repx template, bound to ReporteBibliotecaDataset1 and
    ''' filtered to that node's Key. In the project tree, the node's ReporteCubicador supplies the
    ''' report, name and type.
    ''' </summary>
    Private Sub ValidarVisualizacion()
        Me.Cursor = Cursors.WaitCursor
        Dim rc As ReporteCubicador
        Dim Titulo As String = String.Empty
        ' Only AutoHide counts as inactive. Visible and Hidden both make this panel the source.
        ' The library panel is tested first, so the project reports branch runs only while the library
        ' panel is AutoHide.
        If PanelBibliotecaReportes.Visibility = DockVisibility.Visible OrElse PanelBibliotecaReportes.Visibility = DockVisibility.Hidden Then
            Dim selectedNode As TreeNode = TreeViewBiblioteca.SelectedNode
            If ReporteadorAPP.IsNullValue(selectedNode) = False AndAlso ReporteadorAPP.IsNullValue(selectedNode.Tag) = False Then
                Dim dr As DataRow = selectedNode.Tag
                If ReporteadorAPP.IsNullValue(dr("tipo")) = False AndAlso CInt(dr("tipo")) = 3 Then
                    Dim path As String
                    ' When Biblioteca.repx is missing, only the error message is shown.
                    Dim _reporte As XtraReport
                    ' With RutaReporteador = C:\R, the two Format calls give
                    ' C:\R\Estandar\\Biblioteca.repx. Each call contributes one separator.
                    path = String.Format("{0}\Estandar\", ReporteadorAPP.RutaReporteador)
                    path = String.Format("{0}\Biblioteca.repx", path)
                    If File.Exists(path) Then
                        _reporte = XtraReport.FromFile(path, True)
                        _reporte.DataSource = Me.ReporteBibliotecaDataset1
                        ' DataSource was just set to ReporteBibliotecaDataset1, so this line and
                        ' the next clear the filter on the same view. Only then is the Key filter
                        ' applied.
                        DirectCast(_reporte.DataSource, ReporteBibliotecaDataset).BIBLIOTECAGENERALDEFORMULAS.DefaultView.RowFilter = String.Empty
                        Me.ReporteBibliotecaDataset1.BIBLIOTECAGENERALDEFORMULAS.DefaultView.RowFilter = String.Empty
                        ' Key 12 gives RowFilter "Key = 12", so the template shows only the
                        ' formula on the selected node.
                        Me.ReporteBibliotecaDataset1.BIBLIOTECAGENERALDEFORMULAS.DefaultView.RowFilter = String.Format("Key = {0}", CInt(dr("Key")))
                        ' For library previews, the node text is the name, no title is passed, and
                        ' the type is the string "4".
                        visualizar(_reporte, dr("TextoNodo"), Nothing, "4")
                    Else
                        MessageBox.Show("No se encontro la plantilla de biblioteca.", "Visualizar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
            ' This sits outside the tipo check, so any selected library node gets image 8 for both
            ' states, including nodes that are not formulas.
            If selectedNode IsNot Nothing Then
                selectedNode.SelectedImageIndex = 8
                selectedNode.ImageIndex = 8
            End If
        ElseIf PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
            Dim selectedNode As TreeNode = TreeViewObras.SelectedNode
            ' IsAssignableFrom is called on the Tag's type, so the test passes when the Tag is a
            ' ReporteCubicador or an instance of one of its base types.
            If Not selectedNode Is Nothing AndAlso selectedNode.Tag.GetType.IsAssignableFrom(GetType(ReporteCubicador)) Then
                Try
                    rc = DirectCast(selectedNode.Tag, ReporteCubicador)
                    ' Me.Reporte keeps the previewed report on the form. Titulo is still empty at
                    ' this point.
                    Me.Reporte = rc.Reporte
                    visualizar(Me.Reporte, rc.Nombre, Titulo, rc.TipoReporte)
                Catch ex As Exception
                    MessageBox.Show(String.Format("Ocurrió el siguiente error:" & ControlChars.NewLine & "{0}", ex.Message), "Visualizar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnDiseñar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiseñar.ItemClick
        Me.ObtenerReporteDiseñar()

    End Sub


    ''' <summary>
    ''' Opens the selected project report in the designer. Me.Reporte and archivoReporte are set
    ''' from the ReporteCubicador before diseñar runs. Library reports are refused with a message,
    ''' and a project node that is not a report does nothing.
    ''' </summary>
    Private Sub ObtenerReporteDiseñar()
        Me.Cursor = Cursors.WaitCursor
        Dim rc As ReporteCubicador = Nothing
        If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
            Dim selectedNode As TreeNode = TreeViewObras.SelectedNode
            If selectedNode IsNot Nothing Then
                If selectedNode.Tag.GetType().IsAssignableFrom(GetType(ReporteCubicador)) Then
                    Try
                        rc = DirectCast(selectedNode.Tag, ReporteCubicador)
                        Me.Reporte = rc.Reporte
                        archivoReporte = rc.Archivo
                        diseñar(Reporte, rc.Nombre, rc.Archivo, rc.TipoReporte)
                    Catch ex As Exception
                        MessageBox.Show(String.Format("Ocurrió el siguiente error:" & ControlChars.NewLine & "{0} \n stack tarce {1}", ex.Message, ex.StackTrace), "Diseñar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        Else
            MessageBox.Show("Estos reportes no se pueden diseñar", "Diseñar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Closes the designer. An unchanged report closes at once. A changed report prompts: Yes saves
    ''' then closes, No marks it Saved then closes, and Cancel leaves the designer open with its
    ''' changes.
    ''' </summary>
    Private Sub CloseDesignBarButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CloseDesignBarButton.ItemClick
        If DesignRibbonController.XRDesignPanel.ReportState <> ReportState.Changed Then
            Me.cleanDesignPanel()
        Else
            DialogR = MessageBox.Show("¿Deseas guardar los cambios?", "Diseñar Reporte", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            If DialogR = DialogResult.Yes Then
                Me.GuardarReporte()
                Me.cleanDesignPanel()
            ElseIf DialogR = DialogResult.No Then
                ' The state is set to Saved before cleanDesignPanel, so the discarded changes no
                ' longer show as pending when the panel is cleared.
                DesignRibbonController.XRDesignPanel.ReportState = ReportState.Saved
                Me.cleanDesignPanel()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub ClosePreviewBarButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ClosePreviewBarButton.ItemClick
        Me.cleanPreview()
    End Sub

    ''' <summary>
    ''' Returns the window to its administration state. It clears the content panel, hides the
    ''' preview page, reselects the admin page, restores the caption, and re-enables the obra,
    ''' catálogo and escenario combo boxes.
    ''' </summary>
    Private Sub cleanPreview()
        Me.Cursor = Cursors.WaitCursor
        Me.PanelReportContent.Controls.Clear()
        PreviewRibbonPage.Visible = False
        Me.AdminReportPage.Visible = True
        Me.RibbonControl.SelectedPage = Me.AdminReportPage
        Me.PanelReportContentEx.Text = "Administrador de Reportes"
        Me.Cursor = Cursors.Default
        Me.cboObras.Enabled = True
        Me.cboCatalogo.Enabled = True
        Me.cboEscenario.Enabled = True
        Me.PanelReportContentEx.Focus()
        Me.PanelReportContentEx.Select()
    End Sub

    ''' <summary>
    ''' The two toggles exclude each other. Setting DiseñoDiseño.Checked to False raises its
    ''' CheckedChanged, but that handler acts only when checked, so the two handlers don't loop.
    ''' </summary>
    Private Sub VisualizarDiseño_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VisualizarDiseño.CheckedChanged
        If VisualizarDiseño.Checked Then
            verVistaPreviaDiseño()
            Me.DiseñoDiseño.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing VisualizarDiseño raises its handler, which likewise ignores the unchecked state.
    ''' </summary>
    Private Sub DiseñoDiseño_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DiseñoDiseño.CheckedChanged
        If DiseñoDiseño.Checked Then
            verDiseñoDiseño()
            DiseñoDiseño.Checked = True
            VisualizarDiseño.Checked = False
        End If
    End Sub

    Private Sub CrearCarpeta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CrearCarpeta.ItemClick
        CrearCarpetaReportes()
    End Sub

    Private Sub BorrarCarpeta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BorrarCarpeta.ItemClick
        borrarCarpetaClic()
    End Sub

    Private Sub BarButtonSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonSalir.ItemClick
        If MessageBox.Show("¿Deseas salir del sistema?", "Salir del Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Does the same as BarButtonSalir_ItemClick: asks for confirmation and closes the form on Yes.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        If MessageBox.Show("¿Deseas salir del sistema?", "Salir del Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Toggles the explorer panel between Visible and AutoHide. Checked is reset so the button
    ''' never stays pressed. While the explorer is shown, preview and new report are disabled.
    ''' </summary>
    Private Sub ViewExplorerReportBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ViewExplorerReportBtn.ItemClick
        ViewExplorerReportBtn.Checked = False
        If PanelExploradorReportes.Visibility = DockVisibility.AutoHide Then
            PanelExploradorReportes.Visibility = DockVisibility.Visible
            VisualizarBarButton.Enabled = False
            NuevoReportebarbutton.Enabled = False
        Else
            PanelExploradorReportes.Visibility = DockVisibility.AutoHide
            VisualizarBarButton.Enabled = True
            ' On hide, new report is enabled only when the project panel is active and a folder
            ' node (CarpetaCubicador) is selected. With no node selected, the button keeps its
            ' current state. When the library panel is active, the button is always enabled.
            If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
                Dim selectedNode As TreeNode = TreeViewObras.SelectedNode
                If selectedNode IsNot Nothing Then
                    If selectedNode.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                        NuevoReportebarbutton.Enabled = True
                    Else
                        NuevoReportebarbutton.Enabled = False
                    End If
                End If
            Else
                NuevoReportebarbutton.Enabled = True
            End If
        End If
    End Sub

    Private Sub BorrarReporteBarButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BorrarReporteBarButton.ItemClick
        borrarReporteClic()
    End Sub
    ''' <summary>
    ''' Deletes the selected project report. It refuses reports that are direct children of the
    ''' first root node, asks for confirmation with No as the default, then deletes the file,
    ''' removes the node, clears the designer, and calls actualizarxmlobras. Finally restores the
    ''' cursor on every path.
    ''' </summary>
    Private Sub borrarReporteClic()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim c As ReporteCubicador
            Dim nombre As String = String.Empty
            Dim ruta As String = String.Empty
            If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
                Dim selectedNode As TreeNode = TreeViewObras.SelectedNode
                If selectedNode IsNot Nothing Then
                    If selectedNode.Tag.GetType.IsAssignableFrom(GetType(ReporteCubicador)) Then
                        ' Only the first root's immediate children are protected. Reports nested
                        ' deeper under them can still be deleted.
                        For Each rel As TreeNode In TreeViewObras.Nodes(0).Nodes
                            If rel Is selectedNode Then
                                MessageBox.Show("No puedes borrar reportes de esta sección.", "Borrar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Me.Cursor = Cursors.Default
                                Exit Sub
                            End If
                        Next
                        c = DirectCast(selectedNode.Tag, ReporteCubicador)
                        If MessageBox.Show(String.Format("¿Deseas borrar el Reporte: {0}?", c.Nombre), "Borrar Reporte", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                            ' The file is deleted before the node is removed. If File.Delete
                            ' throws, the outer Catch shows the error and the node stays in the
                            ' tree.
                            If File.Exists(c.Archivo) Then
                                File.Delete(c.Archivo)
                            End If
                            nombre = c.Nombre
                            ruta = c.Archivo
                            selectedNode.Remove()
                            Me.Reporte = Nothing
                            ' A failure in cleanDesignPanel is ignored here, so the tree update
                            ' below still runs after the node has been removed.
                            Try
                                cleanDesignPanel()
                            Catch ex As Exception
                            End Try
                            Me.actxmlObras = True
                            Me.treeObra = TreeViewObras
                            Me.actualizarxmlobras(TreeViewObras)
                        End If
                    End If
                End If
            Else
                MessageBox.Show("Estos reportes no se pueden borrar", "Borrar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Ocurrió el siguiente error: {0}", ex.Message), "Reprote de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub NuevoReportebarbutton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles NuevoReportebarbutton.ItemClick
        Me.ValidarCreacionNuevoReporte()
    End Sub

    Private Sub GuardarBarButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GuardarBarButton.ItemClick
        Me.GuardarReporte()
    End Sub

    ''' <summary>
    ''' One handler serves both buttons and tells them apart by e.Item.Name. Each branch makes its
    ''' own panel Visible and the other AutoHide, which is what the Visible/Hidden tests elsewhere
    ''' rely on.
    ''' </summary>
    Private Sub cmdReportesdelProyecto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReportesdelProyecto.ItemClick, cmdBibliotecaReportes.ItemClick
        If e.Item.Name = Me.cmdBibliotecaReportes.Name Then
            PanelBibliotecaReportes.Visibility = DockVisibility.Visible
            PanelReportesPorObra.Visibility = DockVisibility.AutoHide
            PanelBibliotecaReportes.Text = "Biblioteca de Reportes"
            Try
                ' The Try absorbs an empty tree, where Nodes(0) would throw.
                TreeViewBiblioteca.Nodes(0).Expand()
            Catch
            End Try
            OcultaBotonesReportesEstandar()
            TreeViewBiblioteca.SelectedNode = TreeViewBiblioteca.Nodes(0)
        Else
            PanelReportesPorObra.Visibility = DockVisibility.Visible
            PanelBibliotecaReportes.Visibility = DockVisibility.AutoHide
            PanelReportesPorObra.Text = "Reportes del Proyecto"
            Try
                TreeViewObras.Nodes(0).Expand()
            Catch
            End Try
            ' Uses the treeObra field rather than TreeViewObras, so it works with whatever tree
            ' the delete routines last stored there.
            actualizarxmlobras(treeObra)
            OcultaBotonesReportesEstandar()
            NuevoReportebarbutton.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts a new report. If the content panel holds more than one control and the designer is
    ''' changed, it offers to save first. The project panel routes to espacioValidoReporte and the
    ''' library panel to tiporeporte. Cancel keeps the report marked Changed and creates nothing.
    ''' </summary>
    Private Sub ValidarCreacionNuevoReporte()
        Me.Cursor = Cursors.WaitCursor
        If Me.PanelReportContent.Controls.Count > 1 Then
            If Me.DesignRibbonController.XRDesignPanel.ReportState = ReportState.Changed Then
                Me.DialogR = MessageBox.Show("¿Deseas guardar los cambios?", "Nuevo Reporte", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If Me.DialogR = DialogResult.Yes Then
                    Me.GuardarReporte()
                    If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
                        espacioValidoReporte()
                    Else
                        tiporeporte()
                    End If

                ElseIf DialogR = DialogResult.No Then
                    ' Marking the report Saved on No means the discarded changes won't count as
                    ' pending afterwards.
                    DesignRibbonController.XRDesignPanel.ReportState = ReportState.Saved
                    If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
                        espacioValidoReporte()
                    Else
                        tiporeporte()
                    End If
                Else
                    DesignRibbonController.XRDesignPanel.ReportState = ReportState.Changed
                End If
            Else
                If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
                    espacioValidoReporte()
                Else
                    tiporeporte()
                End If
            End If
        Else
            If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
                espacioValidoReporte()
            Else
                tiporeporte()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Switches the designer to its preview tab and hides the tools group. A caption "Reporte -
    ''' Vista Diseño" becomes "Reporte - Vista Previa".
    ''' </summary>
    Private Sub verVistaPreviaDiseño()
        DesignRibbonController.XRDesignPanel.ExecCommand(ReportCommand.ShowPreviewTab)
        Me.GrupoHerramientas.Visible = False
        Me.PanelReportContentEx.Text = PanelReportContentEx.Text.Replace("Vista Diseño", "Vista Previa")
    End Sub

    Private Sub verDiseñoDiseño()
        DesignRibbonController.XRDesignPanel.ExecCommand(ReportCommand.ShowDesignerTab)
        GrupoHerramientas.Visible = True
        Me.PanelReportContentEx.Text = PanelReportContentEx.Text.Replace("Vista Previa", " Vista Diseño")
    End Sub

    ''' <summary>
    ''' Adds a folder under the selected project folder through crearCarpetas. It works only in the
    ''' project panel, with a non-empty tree, and with a selection other than the first root's first
    ''' child. A selected node that is not a folder does nothing and shows no message.
    ''' </summary>
    Private Sub CrearCarpetaReportes()
        Me.Cursor = Cursors.WaitCursor
        If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
            If Me.TreeViewObras.Nodes.Count Then
                Dim selectedNode As TreeNode = TreeViewObras.SelectedNode
                ' The Nothing test comes first with AndAlso, so the comparison against the
                ' protected node never runs on a null selection.
                If Not selectedNode Is Nothing AndAlso Not selectedNode Is Me.TreeViewObras.Nodes(0).Nodes(0) Then
                    If selectedNode.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                        Dim c As CarpetaCubicador = DirectCast(selectedNode.Tag, CarpetaCubicador)
                        crearCarpetas(selectedNode, c)
                    End If
                Else
                    MessageBox.Show("Selecciona una carpeta valida para agregar la nueva.", "Nueva Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("Selecciona una obra para agregarle la nueva carpeta.", "Nueva Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            MessageBox.Show("Esta función es sólo para Reportes por Obra.", "Nueva Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Deletes the selected project folder and its directory. The first root and its first child
    ''' are protected. A node with a Nothing Tag is ignored silently, and non-folder nodes get a
    ''' warning. Confirmation defaults to No.
    ''' </summary>
    Private Sub borrarCarpetaClic()
        Try
            Me.Cursor = Cursors.WaitCursor
            If PanelReportesPorObra.Visibility = DockVisibility.Visible OrElse PanelReportesPorObra.Visibility = DockVisibility.Hidden Then
                If Me.TreeViewObras.Nodes.Count Then
                    Dim selectedNode As TreeNode = TreeViewObras.SelectedNode
                    If selectedNode Is Nothing Then
                        MessageBox.Show("Selecciona una Carpeta.", "Borrar Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ElseIf selectedNode.Tag IsNot Nothing Then
                        If selectedNode Is Me.TreeViewObras.Nodes(0) OrElse selectedNode Is Me.TreeViewObras.Nodes(0).Nodes(0) Then
                            MessageBox.Show("Esta carpeta no puede ser Borrada.", "Borrar Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If

                        If selectedNode.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                            Dim carpeta As CarpetaCubicador = DirectCast(selectedNode.Tag, CarpetaCubicador)
                            If MessageBox.Show("¿Desas borrar esta carpeta?", "Borrar Carpeta", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                                ' The node is removed and the flags are set before the directory
                                ' is touched. If DeleteDirectory throws, the outer Catch shows the
                                ' error, actualizarxmlobras is skipped, and the node is already
                                ' gone from the tree.
                                selectedNode.Remove()
                                Me.actxmlObras = True
                                Me.treeObra = TreeViewObras

                                If Directory.Exists(carpeta.Direccion) Then
                                    ' DeletePermanently bypasses the Recycle Bin, and only error
                                    ' dialogs are shown, with UICancelOption.DoNothing on cancel.
                                    My.Computer.FileSystem.DeleteDirectory(carpeta.Direccion, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                                End If
                                actualizarxmlobras(TreeViewObras)
                            End If
                        Else
                            MessageBox.Show("Esta función es solo para borrar carpetas.", "Borrar Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    End If
                End If
            Else
                MessageBox.Show("Esta función es solo para reportes por obra.", "Borrar Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Ocurrió el siguiente error: {0}", ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
