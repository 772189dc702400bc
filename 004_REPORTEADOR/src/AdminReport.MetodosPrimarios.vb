' Previews, designs and creates reports in the report administrator form, and builds the trees and
' combo it browses. visualizar and diseñar each bind an XtraReport to one of the form's typed
' datasets, chosen by a report-type code string. They then host a viewer or designer inside
' PanelReportContent and switch the visible ribbon page. ConfigurarComboObras fills PLANOS from
' the quantification folders, then calls ConfigurarObraActual, which opens a connection, selects
' the current project and passes that open connection to ConfigurarArbolBiblioteca to rebuild the
' formula library tree. tiporeporte runs the new-report dialog and nuevoReporte loads a standard
' template, opens it in the designer, saves it and records it in the works index.
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Reflection
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraReports.UserDesigner
Imports System.Xml
Imports System.Data.Common
Imports System.IO
Imports System.Drawing
Imports System.Xml.Serialization

Partial Public Class AdminReport
    Inherits Form
 
#Region " Métodos Primarios "
    ''' <summary>
    ''' Shows a report in preview. Any previous RunTimeView is disposed and a new one is created on
    ''' every call, so each preview gets its own print control. The ruta argument is not read here.
    ''' </summary>
    Private Sub visualizar(ByVal reporte As XtraReport, ByVal nombre As String, ByVal ruta As String, ByVal TipoReporte As String)
        If viewControl IsNot Nothing Then
            viewControl.Dispose()
            viewControl = Nothing
        End If
        viewControl = New RunTimeView
        viewControl.Dock = DockStyle.Fill

        ' Clearing first leaves only the new viewer in the panel; Controls.Clear does not dispose
        ' the removed controls, so the cached DesignControl survives for diseñar to reuse.
        PanelReportContent.Controls.Clear()

        PanelReportContent.Controls.Add(viewControl)

        ' Type codes map to datasets: "0" and "1" both use the concept dataset, "2" the budget
        ' dataset, "4" the library dataset and "5" the photographic dataset. Any other code, "3"
        ' included, and an empty or null code leave the report's current DataSource as it was.
        If Not ReporteadorAPP.IsNullValue(TipoReporte) AndAlso Not String.IsNullOrEmpty(TipoReporte) Then
            Select Case TipoReporte
                Case "0"
                    reporte.DataSource = ReporteConceptoDataset1
                Case "1"
                    reporte.DataSource = ReporteConceptoDataset1
                Case "2"
                    reporte.DataSource = ReportePresupuestoDataset1
                Case "4"
                    reporte.DataSource = ReporteBibliotecaDataset1
                Case "5"
                    reporte.DataSource = ReporteFotograficoDataset1
            End Select
        End If

        ' The print control is attached to the report's PrintingSystem before CreateDocument, so
        ' the pages generated on the next line are rendered into this viewer.
        viewControl.PrintControl1.PrintingSystem = reporte.PrintingSystem
        reporte.CreateDocument()

        ' Repoints the print ribbon at the new control; otherwise it would still hold the print
        ' control of the viewer disposed above.
        PrintRibbonController.PrintControl = viewControl.PrintControl1

        ' Only the preview page stays visible, and it is selected so its commands are shown at
        ' once.
        DesignerRibbonPage.Visible = False
        PreviewRibbonPage.Visible = True
        AdminReportPage.Visible = False
        RibbonControl.SelectedPage = PreviewRibbonPage
        PanelReportContentEx.Text = "Administrador de Reportes (Visualización: " & nombre & ")"


        ' Once a document exists, every export and send command is enabled, while the options
        ' command is hidden while previewing.
        GrupoEnviar.Enabled = True
        cmdExportarCSV.Enabled = True
        cmdExportarHTML.Enabled = True
        cmdExportarImagen.Enabled = True
        cmdExportarMHT.Enabled = True
        cmdExportarPDF.Enabled = True
        cmdExportarRTF.Enabled = True
        cmdExportarTXT.Enabled = True
        cmdExportarXLS.Enabled = True
        cmdExportarXLSX.Enabled = True
        GrupoExportar.Enabled = True
        cmdEnviarPDF.Enabled = True
        cmdEnviarRTF.Enabled = True
        cmdEnviarTxt.Enabled = True
        cmdEnviarXLS.Enabled = True
        cmdEnviarXLSX.Enabled = True
        cmdEnviarMht.Enabled = True
        cmdEnviarCSV.Enabled = True
        cmdEnviarImagen.Enabled = True
        cmdOpciones.Visibility = BarItemVisibility.Never

    End Sub


    ''' <summary>
    ''' Opens a report in the end-user designer. Unlike visualizar, the DesignView is created only
    ''' once and then reused on later calls. When report is Nothing, only the cursor changes; nom is
    ''' used only for the caption.
    ''' </summary>
    Private Sub diseñar(ByVal report As XtraReport, ByVal nom As String, ByVal ruta As String, ByVal TipoReporte As String)
        Me.Cursor = Cursors.WaitCursor

        If Not report Is Nothing Then
            ' Same type-code to dataset mapping as visualizar, so a report designed here sees the
            ' same fields it will have in preview.
            If Not ReporteadorAPP.IsNullValue(TipoReporte) AndAlso Not String.IsNullOrEmpty(TipoReporte) Then
                Select Case TipoReporte
                    Case "0"
                        report.DataSource = ReporteConceptoDataset1
                    Case "1"
                        report.DataSource = ReporteConceptoDataset1
                    Case "2"
                        report.DataSource = ReportePresupuestoDataset1
                    Case "4"
                        report.DataSource = ReporteBibliotecaDataset1
                    Case "5"
                        report.DataSource = ReporteFotograficoDataset1
                End Select
            End If

            ' The designer view is cached in the DesignControl field; after the first call, only
            ' its re-docking into the cleared panel happens.
            If DesignControl Is Nothing Then
                DesignControl = New DesignView
                DesignControl.Dock = DockStyle.Fill
            End If

            PanelReportContent.Controls.Clear()

            PanelReportContent.Controls.Add(DesignControl)

            ' The dock manager is bound to the design panel first. The ribbon controller is then
            ' bound to both, so the ribbon commands act on the designer hosted in this view.
            DesignControl.XrDesignDockManager1.XRDesignPanel = DesignControl.DesignPanel

            DesignRibbonController.XRDesignPanel = DesignControl.DesignPanel
            DesignRibbonController.XRDesignDockManager = DesignControl.XrDesignDockManager1
            DesignRibbonController.XRDesignDockManager.XRDesignPanel = DesignRibbonController.XRDesignPanel
            DesignRibbonController.XRDesignPanel.GetCommandVisibility(ReportCommand.SaveFileAs)
            ' Makes the Open File command visible everywhere the designer shows commands.
            DesignRibbonController.XRDesignPanel.SetCommandVisibility(ReportCommand.OpenFile, CommandVisibility.All)

            ' The report is opened only after its DataSource is assigned, so the designer's field
            ' list reflects the chosen dataset.
            DesignRibbonController.XRDesignPanel.OpenReport(report)


            PreviewRibbonPage.Visible = False
            DesignerRibbonPage.Visible = True
            AdminReportPage.Visible = False
            RibbonControl.SelectedPage = DesignerRibbonPage
            PanelReportContentEx.Text = "Administrador de Reportes (Diseño: " & nom & ") Vista Diseño"
            ' Marks the design-view toggle as active, in line with the caption set just above.
            DiseñoDiseño.Checked = True
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Appends one PLANOS row per subfolder of the quantification path. iddwg gets the full path
    ''' and nomdwg its last segment, e.g. "C:\Cuant\ObraA" gives nomdwg "ObraA". Existing rows are
    ''' not cleared first. Any exception, including a missing base folder, ends in an error message
    ''' box.
    ''' </summary>
    Private Sub ConfigurarComboObras()
        Try
            Dim carpeta = ReporteadorAPP.ObtenerRutaCuantificaciones()
            Dim obras = Directory.GetDirectories(carpeta)
            Dim row As DataSetCubicador.PLANOSRow
            Dim partesDireccion() As String

            If Not ReporteadorAPP.IsNullValue(obras) Then
                For Each obra In obras
                    row = DirectCast(DataSet1.PLANOS.NewRow(), DataSetCubicador.PLANOSRow)
                    row.iddwg = obra

                    partesDireccion = Split(obra, IO.Path.DirectorySeparatorChar)
                    If Not ReporteadorAPP.IsNullValue(partesDireccion) AndAlso partesDireccion.Length > 0 Then
                        row.nomdwg = partesDireccion(partesDireccion.Length - 1)
                    End If

                    DataSet1.PLANOS.Rows.Add(row)
                Next
            Else
                MessageBox.Show("No se encontraron directorios en: " & carpeta, "Configurar lista Obras.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            ' Setting DataSource to Nothing before re-binding makes the combo reread the view,
            ' including rows added in this call.
            cboObras.DataBindings.Clear()
            cboObras.DataSource = Nothing
            cboObras.DataSource = DataSet1.PLANOS.DefaultView

            ' The current work is chosen only after binding, so SelectedValue can match an iddwg
            ' that is now in the list.
            ConfigurarObraActual()

        Catch ex As Exception
            MessageBox.Show(String.Format("Ocurrió el siguiente error al obtener las obras:{0}{1}", vbCrLf, ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the current work from the database and rebuilds the library tree. The connection is
    ''' opened here and closed and disposed in Finally even if the tree build throws, so
    ''' ConfigurarArbolBiblioteca receives it already open.
    ''' </summary>
    Private Sub ConfigurarObraActual()
        Dim conn As DbConnection = Me.AdministradorConexciones.ObtenerConexionObra()

        Try
            conn.Open()

            ReporteadorAPP.AsignarNombreProyectoActual(conn)

            ' The format inserts the separator between base path and project name ({0}{2}{1}). For
            ' example, "C:\Cuant", "\" and "ObraA" give "C:\Cuant\ObraA", which is the same string
            ' ConfigurarComboObras stored as iddwg for that folder.
            Dim folderNombreProyecto As String = String.Format("{0}{2}{1}", ReporteadorAPP.ObtenerRutaCuantificaciones(), ReporteadorAPP.NombreProyectoActual, IO.Path.DirectorySeparatorChar)

            If Not String.IsNullOrEmpty(folderNombreProyecto) AndAlso IO.Directory.Exists(folderNombreProyecto) Then
                cboObras.SelectedValue = folderNombreProyecto
            Else
                ' When the project folder does not exist, the first listed work is selected
                ' instead; with an empty table nothing is selected.
                If DataSet1.PLANOS.Rows.Count > 0 Then
                    cboObras.SelectedValue = DataSet1.PLANOS.Rows(0)("iddwg")
                End If
            End If

            ConfigurarArbolBiblioteca(conn)

        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads BIBFOR once into two tables: one drives the tree and the other feeds library reports.
    ''' The tree is built in three passes by Tipo. Types 1 and 2 hang under the root with their
    ''' descendants through the relation, and type 3 rows are attached last under the node whose
    ''' Name equals their ParentKey.
    ''' </summary>
    Private Sub ConfigurarArbolBiblioteca(ByVal conn As DbConnection)
        Dim da As DbDataAdapter = AdminConexionApp.GetAdapter(conn, "SELECT * FROM BIBFOR ORDER BY TEXTONODO ASC")

        ' Both tables are emptied before Fill, so repeated calls do not accumulate duplicate rows.
        DataSet1.ArbolBiblioteca.Rows.Clear()
        ReporteBibliotecaDataset1.BIBLIOTECAGENERALDEFORMULAS.Rows.Clear()
        da.Fill(DataSet1.ArbolBiblioteca)
        da.Fill(ReporteBibliotecaDataset1.BIBLIOTECAGENERALDEFORMULAS)

        TreeViewBiblioteca.Nodes.Clear()

        Dim nodoPrincipal As New TreeNode
        nodoPrincipal.Text = "Biblioteca de Fórmulas"
        nodoPrincipal.Name = "-1"
        TreeViewBiblioteca.Nodes.Add(nodoPrincipal)

        Dim view As DataView = DataSet1.ArbolBiblioteca.DefaultView
        Dim filasHijas() As DataRow

        'Agregamos los nodos del tipo 1
        view.RowFilter = "Tipo = 1"
        For Each rowView As DataRowView In view
            If Not ReporteadorAPP.IsNullValue(rowView("TextoNodo")) AndAlso Not String.IsNullOrEmpty(CType(rowView("TextoNodo"), String)) Then
                ' A deep search by Key skips rows already placed as descendants of an earlier
                ' node, so each key is added only once in these passes.
                Dim nodosEncontrados() As TreeNode = TreeViewBiblioteca.Nodes.Find(CType(rowView("Key"), String), True)

                If ReporteadorAPP.IsNullValue(nodosEncontrados) OrElse (Not ReporteadorAPP.IsNullValue(nodosEncontrados) AndAlso nodosEncontrados.Length = 0) Then
                    Dim nodoHijo As TreeNode
                    Dim filaNodoHijo As DataRow

                    filaNodoHijo = rowView.Row
                    ' Child rows come from the dataset relation named here; the name has to match
                    ' a relation defined on ArbolBiblioteca, or GetChildRows throws.
                    filasHijas = filaNodoHijo.GetChildRows("RelacionArbolBibliotca1")
                    nodoHijo = New TreeNode
                    nodoHijo.Text = CType(rowView("TextoNodo"), String)
                    If rowView("Textonodo") = "1-Generico" Then
                        nodoHijo.Name = CType(rowView("Key"), String)
                    Else
                        nodoHijo.Name = CType(rowView("Key"), String)
                    End If
                    ' The DataRow is kept in Tag so later handlers can read the row behind a
                    ' selected node.
                    nodoHijo.Tag = filaNodoHijo
                    nodoHijo.ImageIndex = 0
                    nodoHijo.SelectedImageIndex = 0
                    nodoHijo.SelectedImageKey = "0"
                    nodoPrincipal.Nodes.Add(nodoHijo)

                    If filasHijas.Length > 0 Then
                        AgregarNodosHijosCarpetaBiblioteca(nodoHijo, filasHijas)
                    End If
                End If
            End If
        Next


        'Agregamos los nodos del tipo 2
        view = DataSet1.ArbolBiblioteca.DefaultView
        ' Second pass, same steps for type 2 rows; keys already placed under a type 1 node are
        ' found by the deep Find and skipped.
        view.RowFilter = "Tipo = 2"
        For Each rowView As DataRowView In view
            If Not ReporteadorAPP.IsNullValue(rowView("TextoNodo")) AndAlso Not String.IsNullOrEmpty(CType(rowView("TextoNodo"), String)) Then
                Dim nodosEncontrados() As TreeNode = TreeViewBiblioteca.Nodes.Find(CType(rowView("Key"), String), True)

                If ReporteadorAPP.IsNullValue(nodosEncontrados) OrElse (Not ReporteadorAPP.IsNullValue(nodosEncontrados) AndAlso nodosEncontrados.Length = 0) Then
                    Dim nodoHijo As TreeNode
                    Dim filaNodoHijo As DataRow

                    filaNodoHijo = rowView.Row
                    filasHijas = filaNodoHijo.GetChildRows("RelacionArbolBibliotca1")
                    nodoHijo = New TreeNode
                    nodoHijo.Text = CType(rowView("TextoNodo"), String)
                    If rowView("Textonodo") = "1-Generico" Then
                        nodoHijo.Name = CType(rowView("Key"), String)
                    Else
                        nodoHijo.Name = CType(rowView("Key"), String)
                    End If
                    nodoHijo.Tag = filaNodoHijo
                    nodoHijo.ImageIndex = 0
                    nodoPrincipal.Nodes.Add(nodoHijo)

                    If filasHijas.Length > 0 Then
                        AgregarNodosHijosCarpetaBiblioteca(nodoHijo, filasHijas)
                    End If
                End If
            End If
        Next

        'Agregamos los nodos del Tipo 3 
        view = DataSet1.ArbolBiblioteca.DefaultView
        ' Type 3 rows are leaves. Because this pass runs last, parents created in the first two
        ' passes can be found. A row whose ParentKey matches no node is silently left out of the
        ' tree.
        view.RowFilter = "Tipo = '3'"
        For Each rowView As DataRowView In view
            If Not ReporteadorAPP.IsNullValue(rowView("TextoNodo")) AndAlso Not String.IsNullOrEmpty(CType(rowView("TextoNodo"), String)) Then
                Dim nodosEncontrados() As TreeNode = TreeViewBiblioteca.Nodes.Find(CType(rowView("ParentKey"), String), True)
                Dim fila As DataRow = rowView.Row

                If Not ReporteadorAPP.IsNullValue(nodosEncontrados) AndAlso nodosEncontrados.Length > 0 Then
                    Dim nodoHijo As New TreeNode
                    nodoHijo.Text = CType(rowView("TextoNodo"), String)
                    nodoHijo.Name = CType(rowView("Key"), String)
                    nodoHijo.Tag = fila
                    nodoHijo.ImageIndex = 8
                    nodoHijo.SelectedImageIndex = 8
                    ' When several nodes share the ParentKey, the first match returned by Find
                    ' receives the leaf.
                    nodosEncontrados(0).Nodes.Add(nodoHijo)
                End If
            End If
        Next

        nodoPrincipal.Expand()
    End Sub

    ''' <summary>
    ''' Recursively adds child rows under nodo by following the same relation, one level per call.
    ''' Rows with an empty Tipo and rows of type "3" are skipped here, so leaves are added only by
    ''' the third pass of ConfigurarArbolBiblioteca.
    ''' </summary>
    Private Sub AgregarNodosHijosCarpetaBiblioteca(ByVal nodo As TreeNode, ByVal rowsHijos As DataRow())
        For Each fila As DataRow In rowsHijos
            If Not ReporteadorAPP.IsNullValue(fila("Tipo")) AndAlso Not String.IsNullOrEmpty(CType(fila("Tipo"), String)) Then
                If fila("Tipo") <> "3" Then
                    Dim nodoHijo As New TreeNode
                    nodoHijo.Text = CType(fila("TextoNodo"), String)
                    nodoHijo.Name = CType(fila("Key"), String)
                    nodoHijo.Tag = fila
                    nodo.Nodes.Add(nodoHijo)
                    Dim hijos() As DataRow = fila.GetChildRows("RelacionArbolBibliotca1")
                    If hijos.Length > 0 Then
                        AgregarNodosHijosCarpetaBiblioteca(nodoHijo, hijos)
                    End If
                End If

            End If
        Next
    End Sub

    ''' <summary>
    ''' Each XmlElement in the list becomes a child node built by nodoReporte from its Nombre,
    ''' Categoria, Archivo, Plantilla and TipoReporte attributes plus listaobras. An absent
    ''' attribute is passed as an empty string. A null or empty list adds nothing.
    ''' </summary>
    Private Sub ProcesaNodosReporte(ByVal nodoArbol As TreeNode, ByVal listaReportes As XmlNodeList)
        If Not listaReportes Is Nothing AndAlso listaReportes.Count > 0 Then
            For Each node As XmlElement In listaReportes
                nodoArbol.Nodes.Add(nodoReporte(node.GetAttribute("Nombre"), node.GetAttribute("Categoria"), node.GetAttribute("Archivo"), node.GetAttribute("Plantilla"), node.GetAttribute("TipoReporte"), listaobras))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Walks Carpeta elements depth first. A folder missing Nombre or Direccion is skipped together
    ''' with its whole subtree. Each accepted folder adds its own reports and then recurses into its
    ''' subfolders, using only direct children of that element.
    ''' </summary>
    Private Sub ProcesaNodosCarpeta(ByVal nodoArbol As TreeNode, ByVal listaCarpetas As XmlNodeList)
        If Not listaCarpetas Is Nothing AndAlso listaCarpetas.Count > 0 Then
            For Each node As XmlElement In listaCarpetas
                If Not String.IsNullOrEmpty(node.GetAttribute("Nombre")) AndAlso Not String.IsNullOrEmpty(node.GetAttribute("Direccion")) Then
                    Dim nodoCarpeta As TreeNode = Me.nodoCarpeta(node.GetAttribute("Nombre"), node.GetAttribute("Direccion"), listaobras)
                    ' While TreeViewObras is still empty, the first accepted folder becomes its
                    ' root and nodoArbol is ignored; every later folder goes under nodoArbol.
                    If TreeViewObras.Nodes.Count = 0 Then
                        TreeViewObras.Nodes.Add(nodoCarpeta)
                    Else
                        nodoArbol.Nodes.Add(nodoCarpeta)
                    End If
                    Dim listareportes As XmlNodeList = node.SelectNodes("./Reporte")
                    ProcesaNodosReporte(nodoCarpeta, listareportes)

                    ProcesaNodosCarpeta(nodoCarpeta, node.SelectNodes("./Carpeta"))
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Shows the report-type dialog and tells it which dock panel is active. selectedPanel is False
    ''' when the per-work panel is visible or auto-hidden, and True for the library panel. When
    ''' neither panel shows, the dialog keeps its default.
    ''' </summary>
    Private Sub tiporeporte()
        Dim formtr As New REPORTEADOR.TipoReporte
        formtr.DefaultLookAndFeel1 = Me.DefaultLookAndFeel1
        ' The dialog lists the index's template reports (Plantilla 1) after the built-in types.
        formtr.DirPlantillas = ReporteadorAPP.RutaReporteador & "\CubiCADor.xml"
        If (PanelReportesPorObra.Visibility = DockVisibility.Visible) OrElse (PanelReportesPorObra.Visibility = DockVisibility.AutoHide) Then
            formtr.selectedPanel = False
        ElseIf (PanelBibliotecaReportes.Visibility = DockVisibility.Visible) OrElse (PanelBibliotecaReportes.Visibility = DockVisibility.AutoHide) Then
            formtr.selectedPanel = True
        End If

        ' On OK, the dialog's type code, name, file box text, template flag and type description
        ' go to nuevoReporte.
        If formtr.ShowDialog() = Windows.Forms.DialogResult.OK Then
            nuevoReporte(formtr.Tipo, formtr.nombre, formtr.txtArchivo.Text, formtr.Plantilla, formtr.descripcionTipo)
        Else
            ' On cancel, when the content panel holds more than one control, the designer's report
            ' is marked as saved.
            If PanelReportContent.Controls.Count > 1 Then
                DesignRibbonController.XRDesignPanel.ReportState = ReportState.Saved
            End If
        End If
    End Sub

#End Region

#Region "Administradores"
    ''' <summary>
    ''' Creates a report only when the per-work panel is showing and the selected node's Tag is a
    ''' CarpetaCubicador. The file is the folder path + "\" + type code + normalized name + ".repx".
    ''' For example, Direccion "C:\Obra\Rep", tipor "2" and normalized name "Costos" give
    ''' "C:\Obra\Rep\2Costos.repx".
    ''' </summary>
    Private Sub nuevoReporte(ByVal tipor As String, ByVal nombrer As String, ByVal DirReport As String, ByVal IsPlantilla As Boolean, ByVal tipRep As String)
        Try
            Me.Cursor = Cursors.WaitCursor
            If (PanelReportesPorObra.Visibility = DockVisibility.Visible) OrElse (PanelReportesPorObra.Visibility = DockVisibility.AutoHide) Then
                Dim nodoPadre As TreeNode = TreeViewObras.SelectedNode
                If Not nodoPadre Is Nothing Then
                    ' The check passes when the Tag's runtime type is CarpetaCubicador or one of
                    ' its base types. A node with no Tag makes GetType throw, and the Catch below
                    ' reports it.
                    If nodoPadre.Tag.GetType().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                        Dim carpeta As CarpetaCubicador = CType(nodoPadre.Tag, CarpetaCubicador)
                        Dim direccion As String = carpeta.Direccion & "\" & tipor & normalizaString(nombrer) & ".repx"
                        If File.Exists(direccion) Then
                            MessageBox.Show(String.Format("Ya existe el reporte:{0}", direccion), "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            ' errorn makes the Finally block reopen the type dialog so another
                            ' name can be chosen.
                            errorn = True
                        Else
                            Dim reporteNuevo As New ReporteCubicador
                            Reporte = Nothing
                            reporteNuevo.Archivo = direccion
                            Dim imageIndex As Integer = 2
                            ' Each built-in code loads a fixed file from the Estandar folder: "0"
                            ' 0Entidades, "1" 1GeneradorSI, "2" 2Presupuesto, "5" 5Fotografico. A
                            ' missing template shows a message and exits; Finally still restores
                            ' the cursor.
                            Dim direccionReporte As String = String.Format("{0}\Estandar\", ReporteadorAPP.RutaReporteador)
                            If Not String.IsNullOrEmpty(tipor) Then
                                If tipor = "0" Then
                                    imageIndex = 5
                                    direccionReporte = String.Format("{0}\0Entidades.repx", direccionReporte)
                                    If File.Exists(direccionReporte) Then
                                        Reporte = XtraReport.FromFile(direccionReporte, True)
                                    Else
                                        MessageBox.Show("No se encontro la plantilla seleccionada.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Exit Sub
                                    End If
                                    Reporte.Name = nombrer
                                    reporteNuevo.TipoReporte = "0"
                                    Reporte.DataSource = ReporteConceptoDataset1
                                ElseIf tipor = "1" Then
                                    imageIndex = 3
                                    direccionReporte = String.Format("{0}\1GeneradorSI.repx", direccionReporte)
                                    If File.Exists(direccionReporte) Then
                                        Reporte = XtraReport.FromFile(direccionReporte, True)
                                    Else
                                        MessageBox.Show("No se encontro la plantilla seleccionada.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Exit Sub
                                    End If
                                    Reporte.DataSource = ReporteConceptoDataset1
                                    Reporte.Name = nombrer
                                    reporteNuevo.TipoReporte = "1"

                                ElseIf tipor = "2" Then
                                    imageIndex = 6
                                    direccionReporte = String.Format("{0}\2Presupuesto.repx", direccionReporte)
                                    If File.Exists(direccionReporte) Then
                                        Reporte = XtraReport.FromFile(direccionReporte, True)
                                    Else
                                        MessageBox.Show("No se encontro la plantilla seleccionada.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Exit Sub
                                    End If
                                    Reporte.DataSource = ReportePresupuestoDataset1
                                    Reporte.Name = nombrer
                                    reporteNuevo.TipoReporte = "2"

                                ElseIf tipor = "3" Then
                                    imageIndex = 6
                                    ' Type "3" loads the file chosen in the dialog (DirReport)
                                    ' instead of a standard template.
                                    Reporte = XtraReport.FromFile(DirReport, True)
                                    reporteNuevo.TipoReporte = "3"

                                ElseIf tipor = "5" Then
                                    imageIndex = Enumeradores.ImagenReporte.Fotografico
                                    direccionReporte = String.Format("{0}\5Fotografico.repx", direccionReporte)
                                    If File.Exists(direccionReporte) Then
                                        Reporte = XtraReport.FromFile(direccionReporte, True)
                                    Else
                                        MessageBox.Show("No se encontro la plantilla seleccionada.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Exit Sub
                                    End If

                                    Reporte.DataSource = ReporteFotograficoDataset1
                                    Reporte.Name = nombrer
                                    reporteNuevo.TipoReporte = "5"
                                End If

                                reporteNuevo.Categoria = "Usuario"
                                reporteNuevo.Nombre = nombrer

                                If (PanelBibliotecaReportes.Visibility = DockVisibility.Visible) OrElse (PanelBibliotecaReportes.Visibility = DockVisibility.AutoHide) Then
                                    If File.Exists(reporteNuevo.Archivo) Then
                                        MessageBox.Show(String.Format("Ya existe el reporte:{0}", reporteNuevo.Archivo), "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        errorn = True
                                        Exit Sub
                                    End If
                                End If

                                ' Plantilla is stored as the string "1" or "0" to match the
                                ' attribute read back by ProcesaNodosReporte.
                                If IsPlantilla Then
                                    reporteNuevo.Plantilla = "1"
                                Else
                                    reporteNuevo.Plantilla = "0"
                                End If

                                reporteNuevo.Archivo = direccion
                                Dim nodoReporte As New TreeNode
                                nodoReporte.Text = reporteNuevo.Nombre
                                nodoReporte.Tag = reporteNuevo
                                nodoReporte.ImageIndex = imageIndex
                                nodoReporte.SelectedImageIndex = imageIndex
                                ' The new node goes under the folder node that is still selected,
                                ' and is then selected itself.
                                Dim nodoPadreNodo As TreeNode = TreeViewObras.SelectedNode
                                nodoPadreNodo.Nodes.Add(nodoReporte)

                                TreeViewObras.SelectedNode = nodoReporte

                                ' The new path and flag are stored in form fields before the
                                ' report is opened in the designer and saved.
                                direccionReporteNuevo = reporteNuevo.Archivo
                                nuevoR = True
                                diseñar(Reporte, reporteNuevo.Nombre, String.Empty, reporteNuevo.TipoReporte)

                                GuardarReporte()

                                ' Only after the save is the entry appended to listaobras and the
                                ' XML index rewritten from the current TreeViewObras.
                                listaobras.Add(reporteNuevo)
                                actxmlObras = True
                                treeObra = TreeViewObras
                                actualizarxmlobras(TreeViewObras)

                                BorrarReporteBarButton.Enabled = True
                            End If
                        End If


                    Else
                        MessageBox.Show("No se pueden crear reportes en esta sección.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(String.Format("Ocurrió el siguiente error:{0}{1}", vbCrLf, ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
            ' The flag is cleared before reopening the dialog. A new failure inside that call sets
            ' it again and starts another round.
            If errorn = True Then
                errorn = False
                tiporeporte()
            End If
        End Try
    End Sub

#End Region

End Class
