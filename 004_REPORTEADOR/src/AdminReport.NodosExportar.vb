' Keeps a tree of report folders and report entries, saves reports from the designer panel, and
' exports or sends the report shown in the preview. Folder and report nodes carry CarpetaCubicador
' or ReporteCubicador objects in their Tag. The whole tree is rewritten to CubiCADor.xml through
' actualizarxmlobras and the recursive crearelementoxml. Edits to the tree set actxmlObras, and
' the file is written only while that flag is set; a successful write clears it. The first root
' node and its first child are protected: new reports, creation, renaming and redirected additions
' all avoid them. Cut and copy share the nodoCopiado and cortar fields, which a later paste reads.
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraPrinting
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking
Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

    Private errorn As Boolean = False
    ''' <summary>
    ''' When True, the next GuardarReporte saves to direccionReporteNuevo and not to archivoReporte.
    ''' </summary>
    Protected nuevoR As Boolean = False
    Protected direccionReporteNuevo As String = String.Empty
    ''' <summary>
    ''' Path of the report file now open; GuardarReporte saves to it only if the file already exists
    ''' on disk.
    ''' </summary>
    Protected archivoReporte As String = String.Empty
    Private crearxml As Boolean = False
    ''' <summary>
    ''' Marks the tree as changed since the XML was last written; actualizarxmlobras does nothing
    ''' while this is False.
    ''' </summary>
    Private actxmlObras As Boolean = False
    Private primerReporteUsuario As Boolean = True
    Private obraSeleccionada As String = String.Empty
    ''' <summary>
    ''' Set to TreeViewObras whenever a node is added to it here.
    ''' </summary>
    Private treeObra As TreeView = New TreeView
    ''' <summary>
    ''' Holds a reference to the node taken by Copiar or cmdCortar, not a clone of it.
    ''' </summary>
    Private nodoCopiado As TreeNode = New TreeNode
    ''' <summary>
    ''' Set by cmdCortar once the node has been removed from the tree.
    ''' </summary>
    Private cortar As Boolean = False
    Private Cambiocatalogo As Boolean = False
    Private Iniciando As Boolean = True
    Dim AdministradorConexciones = New AdminConexionApp
    Private connValida As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Saves a new report by writing its layout to direccionReporteNuevo, then adopts that path as
    ''' archivoReporte. Because nuevoR is cleared, later saves take the existing-file branch.
    ''' </summary>
    Private Sub GuardarReporte()
        Try
            If nuevoR Then
                Reporte = DesignRibbonController.XRDesignPanel.Report
                Reporte.SaveLayout(direccionReporteNuevo)
                archivoReporte = direccionReporteNuevo
                nuevoR = False
            ElseIf File.Exists(archivoReporte) Then
                DesignRibbonController.XRDesignPanel.FileName = archivoReporte
                DesignRibbonController.XRDesignPanel.SaveReport()
                ' Marking the panel Saved stops it from treating the report as having unsaved
                ' changes.
                DesignRibbonController.XRDesignPanel.ReportState = DevExpress.XtraReports.UserDesigner.ReportState.Saved
            End If
        Catch ex As Exception
            ' Any failure in either branch only shows the message; nuevoR stays True if SaveLayout
            ' failed, so the next save tries the new path again.
            MessageBox.Show(String.Format("Ocurrió el siguiente error:" & vbCrLf & "{0}", ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the open report, empties the content panel and returns the ribbon to the admin page.
    ''' It also re-enables the three selectors so another obra, catalog or scenario can be picked.
    ''' </summary>
    Private Sub cleanDesignPanel()
        DesignRibbonController.XRDesignPanel.CloseReport()
        PanelReportContent.Controls.Clear()
        Reporte = Nothing
        DesignerRibbonPage.Visible = False
        AdminReportPage.Visible = True
        RibbonControl.SelectedPage = AdminReportPage
        PanelReportContentEx.Text = "Administrador de Reportes"
        cboObras.Enabled = True
        cboCatalogo.Enabled = True
        cboEscenario.Enabled = True
        PanelReportContentEx.Focus()
        PanelReportContentEx.Select()
    End Sub
    ''' <summary>
    ''' Builds a folder node and also registers its CarpetaCubicador in the caller's list, so the
    ''' list and the tree stay in step.
    ''' </summary>
    Private Function nodoCarpeta(ByVal nombrec As String, ByVal direccion As String, ByVal lista As List(Of Object)) As TreeNode
        Dim nodo As New TreeNode
        Dim carpeta As New CarpetaCubicador
        carpeta.Nombre = nombrec
        carpeta.Direccion = direccion
        If Not Directory.Exists(direccion) Then
            ' A failure to create the directory is ignored, so the node is still returned and
            ' added even if the folder does not exist on disk.
            Try
                Directory.CreateDirectory(direccion)
            Catch ex As Exception

            End Try
        End If
        nodo.Text = carpeta.Nombre
        nodo.Tag = carpeta
        ' Only ImageIndex is set, so the selected image is the tree's default.
        nodo.ImageIndex = 0
        lista.Add(carpeta)
        Return nodo
    End Function
    ''' <summary>
    ''' Builds a report node and adds its ReporteCubicador to listar. All of the properties are
    ''' stored as given.
    ''' </summary>
    Private Function nodoReporte(ByVal nombrer As String, ByVal categoriar As String, ByVal archivo As String, ByVal planilla As String, ByVal tiporeporte As String, ByVal listar As List(Of Object)) As TreeNode
        Dim nodo As New TreeNode
        Dim reporte As New ReporteCubicador
        reporte.Nombre = nombrer
        reporte.Categoria = categoriar
        reporte.Archivo = archivo
        reporte.Plantilla = planilla
        reporte.TipoReporte = tiporeporte
        nodo.Text = nombrer
        nodo.Tag = reporte
        ' The icon follows the tipo string: "2" and "3" share image 6, and a value not listed here
        ' leaves the node's default image.
        Select Case tiporeporte
            Case "0"
                nodo.ImageIndex = 5
                nodo.SelectedImageIndex = 5
            Case "1"
                nodo.ImageIndex = 3
                nodo.SelectedImageIndex = 3
            Case "2"
                nodo.ImageIndex = 6
                nodo.SelectedImageIndex = 6
            Case "3"
                nodo.ImageIndex = 6
                nodo.SelectedImageIndex = 6
            Case "4"
                nodo.ImageIndex = 7
                nodo.SelectedImageIndex = 7
            Case "5"
                nodo.ImageIndex = Enumeradores.ImagenReporte.Fotografico
                nodo.SelectedImageIndex = Enumeradores.ImagenReporte.Fotografico
        End Select
        listar.Add(reporte)
        Return nodo
    End Function
    ''' <summary>
    ''' Binds a print bar manager to the given PrintControl, with its main menu hidden and
    ''' customization turned off.
    ''' </summary>
    Private Function CreatePrintBarManager(ByVal pc As PrintControl) As PrintBarManager
        Dim barManager As New PrintBarManager
        barManager.Form = pc
        barManager.Initialize(pc)
        barManager.MainMenu.Visible = False
        barManager.AllowCustomization = False
        Return barManager
    End Function
    ''' <summary>
    ''' Asks for a folder name and creates it under folder c, both on disk and as a child of node n.
    ''' The XML is then rewritten at once.
    ''' </summary>
    Private Sub crearCarpetas(ByVal n As TreeNode, ByVal c As CarpetaCubicador)
        Dim dialogo As New CarpetaDialog
        dialogo.DefaultLookAndFeel1 = DefaultLookAndFeel1
        ' Continues only on OK and when the tag's type is assignable from CarpetaCubicador, so a
        ' report node never gets subfolders.
        If dialogo.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso n.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
            Try
                ' The directory uses the normalized name while the node text keeps the typed one.
                ' For example, "Planta Baja, Ñuñoa" is created on disk as "PlantaBajaNunoa".
                If Not Directory.Exists(c.Direccion & "\" & normalizaString(dialogo.nom)) Then
                    Directory.CreateDirectory(c.Direccion & "\" & normalizaString(dialogo.nom))
                End If
                n.Nodes.Add(nodoCarpeta(dialogo.nom, c.Direccion & "\" & normalizaString(dialogo.nom), listaobras))
                ' The flag must be set before the call below, or actualizarxmlobras returns
                ' without writing.
                actxmlObras = True
                treeObra = TreeViewObras
                actualizarxmlobras(TreeViewObras)
            Catch ex As Exception
                MessageBox.Show(String.Format("Ocurrió el siguiente error:" & vbCrLf & "{0}", ex.Message), "Reprote de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Rewrites CubiCADor.xml under ReporteadorAPP.RutaReporteador from the current tree, replacing
    ''' the file's previous contents. Each root node becomes a Carpeta or Reporte element, and
    ''' folders recurse through crearelementoxml.
    ''' </summary>
    Private Sub actualizarxmlobras(ByVal tree As TreeView)
        If actxmlObras Then
            Dim xml As System.Xml.XmlTextWriter = Nothing
            Try
                Dim rutaXml As String = String.Format("{0}\CubiCADor.xml", ReporteadorAPP.RutaReporteador)
                xml = New System.Xml.XmlTextWriter(rutaXml, System.Text.Encoding.UTF8)
                xml.Formatting = System.Xml.Formatting.Indented
                xml.WriteStartDocument()
                xml.WriteStartElement("Reportes")
                For Each nodo As TreeNode In tree.Nodes
                    ' Declared with a value inside the loop, so each node starts from empty fields.
                    Dim nombreCarpeta As String = String.Empty
                    Dim direccion As String = String.Empty
                    Dim nombreReporte As String = String.Empty
                    Dim categoria As String = String.Empty
                    Dim archivo As String = String.Empty
                    Dim plantilla As Integer = 0
                    Dim tipo As String = String.Empty
                    ' A node whose tag is neither a folder nor a report is skipped, along with all
                    ' of its children.
                    If nodo.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                        Dim carpeta As CarpetaCubicador = CType(nodo.Tag, CarpetaCubicador)
                        xml.WriteStartElement("Carpeta")
                        If Not String.IsNullOrEmpty(carpeta.Nombre) Then
                            nombreCarpeta = carpeta.Nombre
                        End If
                        xml.WriteAttributeString("Nombre", nombreCarpeta)
                        If Not String.IsNullOrEmpty(carpeta.Direccion) Then
                            direccion = carpeta.Direccion
                        End If
                        xml.WriteAttributeString("Direccion", direccion)
                        ' Only folders with children descend, so an empty folder is written as an
                        ' element with attributes only.
                        If nodo.Nodes.Count > 0 Then
                            crearelementoxml(nodo, xml)
                        End If
                        xml.WriteEndElement()
                    ElseIf nodo.Tag.GetType.IsAssignableFrom(GetType(ReporteCubicador)) Then
                        Dim reporte As ReporteCubicador = CType(nodo.Tag, ReporteCubicador)
                        xml.WriteStartElement("Reporte")
                        If Not String.IsNullOrEmpty(reporte.Nombre) Then
                            nombreReporte = reporte.Nombre
                        End If
                        xml.WriteAttributeString("Nombre", nombreReporte)
                        If Not String.IsNullOrEmpty(reporte.Categoria) Then
                            categoria = reporte.Categoria
                        End If
                        xml.WriteAttributeString("Categoria", categoria)
                        If Not String.IsNullOrEmpty(reporte.Archivo) Then
                            archivo = reporte.Archivo
                        End If
                        xml.WriteAttributeString("Archivo", archivo)
                        ' At this level Plantilla goes through CInt. A value such as "2" is
                        ' written back as "2", but a non-numeric value raises and ends in the
                        ' catch below.
                        If Not String.IsNullOrEmpty(reporte.Plantilla) Then
                            plantilla = CInt(reporte.Plantilla)
                        End If
                        xml.WriteAttributeString("Plantilla", CStr(plantilla))
                        If Not String.IsNullOrEmpty(reporte.TipoReporte) Then
                            tipo = reporte.TipoReporte
                        End If
                        xml.WriteAttributeString("TipoReporte", tipo)
                        xml.WriteEndElement()
                    End If
                Next
                xml.Close()
                ' The flag is cleared only after a complete write. After an error it stays True,
                ' so a later call writes the tree again.
                actxmlObras = False
            Catch ex As Exception
                If xml IsNot Nothing Then xml.Close()
                MessageBox.Show(String.Format("Ocurrió el siguiente error:" & vbCrLf & "{0}", ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes the children of nodo depth-first into the open writer, with the same element and
    ''' attribute layout as the root level. It calls itself for each folder that has children.
    ''' </summary>
    Private Sub crearelementoxml(ByVal nodo As TreeNode, ByVal xml As System.Xml.XmlTextWriter)
        For Each nodoHijo As TreeNode In nodo.Nodes
            ' Declared with a value inside the loop, so each node starts from empty fields.
            Dim nombreCarpeta As String = String.Empty
            Dim direccion As String = String.Empty
            Dim nombreReporte As String = String.Empty
            Dim plantilla As String = String.Empty
            Dim categoria As String = String.Empty
            Dim archivo As String = String.Empty
            Dim tipo As String = String.Empty
            If nodoHijo.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                Dim carpeta As CarpetaCubicador = CType(nodoHijo.Tag, CarpetaCubicador)
                xml.WriteStartElement("Carpeta")
                If Not String.IsNullOrEmpty(carpeta.Nombre) Then
                    nombreCarpeta = carpeta.Nombre
                End If
                xml.WriteAttributeString("Nombre", nombreCarpeta)
                If Not String.IsNullOrEmpty(carpeta.Direccion) Then
                    direccion = carpeta.Direccion
                End If
                xml.WriteAttributeString("Direccion", direccion)
                If nodoHijo.Nodes.Count > 0 Then
                    crearelementoxml(nodoHijo, xml)
                End If
                xml.WriteEndElement()
            ElseIf nodoHijo.Tag.GetType.IsAssignableFrom(GetType(ReporteCubicador)) Then
                Dim reporte As ReporteCubicador = CType(nodoHijo.Tag, ReporteCubicador)
                xml.WriteStartElement("Reporte")
                If Not String.IsNullOrEmpty(reporte.Nombre) Then
                    nombreReporte = reporte.Nombre
                End If
                xml.WriteAttributeString("Nombre", nombreReporte)
                If Not String.IsNullOrEmpty(reporte.Categoria) Then
                    categoria = reporte.Categoria
                End If
                xml.WriteAttributeString("Categoria", categoria)
                If Not String.IsNullOrEmpty(reporte.Archivo) Then
                    archivo = reporte.Archivo
                End If
                xml.WriteAttributeString("Archivo", archivo)
                ' Unlike the root level, Plantilla is written here as the stored string, without
                ' conversion.
                If Not String.IsNullOrEmpty(reporte.Plantilla) Then
                    plantilla = reporte.Plantilla
                End If
                xml.WriteAttributeString("Plantilla", plantilla)
                If Not String.IsNullOrEmpty(reporte.TipoReporte) Then
                    tipo = reporte.TipoReporte
                End If
                xml.WriteAttributeString("TipoReporte", tipo)
                xml.WriteEndElement()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Checks the selection before tiporeporte runs. A new report is allowed only on a folder other
    ''' than the first child of the first root.
    ''' </summary>
    Private Sub espacioValidoReporte()
        If TreeViewObras.Nodes.Count <> 0 Then
            Dim nodo As TreeNode = TreeViewObras.SelectedNode
            ' With no selection, or with a report node selected, the method ends without a
            ' message.
            If nodo IsNot Nothing Then
                If nodo.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                    If nodo Is TreeViewObras.Nodes(0).Nodes(0) Then
                        MessageBox.Show("No se pueden agregar reportes en esta sección.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Else
                        tiporeporte()
                    End If
                End If
            End If
        Else
            MessageBox.Show("Selecciona una obra para agregar el Nuevo Reporte", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Button state for a selected report: report actions and paste are on, while new-report and
    ''' folder actions are off.
    ''' </summary>
    Private Sub MuestraBotonesReporte()
        NuevoReportebarbutton.Enabled = False
        NuevoReporteDiseñador.Enabled = False
        BorrarReporteBarButton.Enabled = True
        cmdCortar.Enabled = True
        btnDiseñar.Enabled = True
        cmdRenombrar.Enabled = True
        cmdRenombrarCarpeta.Enabled = False
        BorrarCarpeta.Enabled = False
        CrearCarpeta.Enabled = False
        cmdPegar.Enabled = True
    End Sub
    ''' <summary>
    ''' Button state for a selected folder: creation, folder actions, cut and paste are on.
    ''' btnDiseñar keeps whatever state it had.
    ''' </summary>
    Private Sub MuestraBotonesCarpeta()
        NuevoReportebarbutton.Enabled = True
        NuevoReporteDiseñador.Enabled = True
        NuevoReportebarbutton.Enabled = True
        BorrarReporteBarButton.Enabled = False
        cmdRenombrar.Enabled = False
        cmdRenombrarCarpeta.Enabled = True
        BorrarCarpeta.Enabled = True
        CrearCarpeta.Enabled = True
        cmdPegar.Enabled = True
        cmdCortar.Enabled = True
    End Sub
    ''' <summary>
    ''' Turns every tree-editing button off.
    ''' </summary>
    Private Sub OcultaBotonesReportesEstandar()
        NuevoReportebarbutton.Enabled = False
        NuevoReporteDiseñador.Enabled = False
        NuevoReportebarbutton.Enabled = False
        BorrarReporteBarButton.Enabled = False
        btnDiseñar.Enabled = False
        cmdRenombrar.Enabled = False
        CrearCarpeta.Enabled = False
        BorrarCarpeta.Enabled = False
        cmdRenombrarCarpeta.Enabled = False
        cmdCortar.Enabled = False
        cmdPegar.Enabled = False
    End Sub
    ''' <summary>
    ''' Drops each character found in the list below, including spaces, and removes accents from the
    ''' rest. For example, "Área 1/B" becomes "Area1B", and an empty string returns empty.
    ''' </summary>
    Public Function normalizaString(ByVal s As String) As String
        Dim resultado As String = String.Empty
        Dim caracteres As String = "|'¿°!""#$%/()=?¡¬\´+¨*~{}[]^`,.-;: "
        Dim letra As Char
        For Each letra In s
            If Not caracteres.Contains(CStr(letra)) Then
                letra = quitarAcento(letra)
                resultado &= CStr(letra)
            End If
        Next
        Return resultado
    End Function
    ''' <summary>
    ''' Maps only the listed Spanish accented vowels, ü and ñ, in both cases, to plain letters. Any
    ''' other character, such as "à", comes back unchanged.
    ''' </summary>
    Public Function quitarAcento(ByVal letra As Char) As Char
        Dim letraSinAcento As Char
        Select Case letra
            Case "á"c
                letraSinAcento = "a"c
            Case "é"c
                letraSinAcento = "e"c
            Case "í"c
                letraSinAcento = "i"c
            Case "ó"c
                letraSinAcento = "o"c
            Case "ú"c
                letraSinAcento = "u"c
            Case "ü"c
                letraSinAcento = "u"c
            Case "ñ"c
                letraSinAcento = "n"c
            Case "Á"c
                letraSinAcento = "A"c
            Case "É"c
                letraSinAcento = "E"c
            Case "Í"c
                letraSinAcento = "I"c
            Case "Ó"c
                letraSinAcento = "O"c
            Case "Ú"c
                letraSinAcento = "U"c
            Case "Ü"c
                letraSinAcento = "U"c
            Case "Ñ"c
                letraSinAcento = "N"c
            Case Else
                letraSinAcento = letra
        End Select
        Return letraSinAcento
    End Function
    ''' <summary>
    ''' Adds a node under the selected node, marks the tree as changed and selects the new node. It
    ''' does not write the XML itself.
    ''' </summary>
    Private Sub añadeNodoTree(ByVal nombre As String, ByVal nodoTag As Object)
        If (PanelReportesPorObra.Visibility = DockVisibility.Visible) OrElse PanelReportesPorObra.Visibility = DockVisibility.AutoHide Then
            If TreeViewObras.Nodes.Count > 0 Then
                Dim nuevoNodo As TreeNode
                Dim nodoPadre As TreeNode = TreeViewObras.SelectedNode
                ' Selecting the first root or one of its direct children sends the new node to the
                ' second root, so the tree needs at least two roots and a selected node.
                If TreeViewObras.Nodes(0).Nodes.Contains(nodoPadre) OrElse nodoPadre Is TreeViewObras.Nodes(0) Then
                    nodoPadre = TreeViewObras.Nodes(1)
                End If
                nuevoNodo = New TreeNode
                nuevoNodo.Text = nombre
                nuevoNodo.Tag = nodoTag
                nuevoNodo.ImageIndex = 1
                nuevoNodo.SelectedImageIndex = 1
                nodoPadre.Nodes.Add(nuevoNodo)
                TreeViewObras.SelectedNode = nuevoNodo
                actxmlObras = True
                treeObra = TreeViewObras
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens ExportDialog for the report in the preview. It acts only when the first control in the
    ''' content panel is a RunTimeView.
    ''' </summary>
    Private Sub exportReport(ByVal c As Integer)

        Dim viewer As RunTimeView

        If PanelReportContent.Controls(0).GetType.IsAssignableFrom(GetType(RunTimeView)) Then

            viewer = DirectCast(PanelReportContent.Controls(0), RunTimeView)

            Dim exportdialog = New ExportDialog
            exportdialog.DefaultLookAndFeel1 = DefaultLookAndFeel1
            ' The code picks the format; the handlers below pass 1 PDF, 2 HTML, 3 MHT, 4 RTF, 5
            ' XLS, 6 XLSX, 7 CSV, 8 TXT and 9 image.
            exportdialog.comando = c
            exportdialog.reporte = viewer.PrintControl1.PrintingSystem
            exportdialog.ShowDialog()

        End If

    End Sub
    Private Sub cmdExportarPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarPDF.ItemClick
        exportReport(1)
    End Sub
    Private Sub cmdExportarHTML_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarHTML.ItemClick
        exportReport(2)
    End Sub
    Private Sub cmdExportarMHT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarMHT.ItemClick
        exportReport(3)
    End Sub
    Private Sub cmdExportarRTF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarRTF.ItemClick
        exportReport(4)
    End Sub
    Private Sub cmdExportarXLS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarXLS.ItemClick
        exportReport(5)
    End Sub
    Private Sub cmdExportarXLSX_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarXLSX.ItemClick
        exportReport(6)
    End Sub
    Private Sub cmdExportarCSV_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarCSV.ItemClick
        exportReport(7)
    End Sub
    Private Sub cmdExportarTXT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarTXT.ItemClick
        exportReport(8)
    End Sub
    Private Sub cmdExportarImagen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarImagen.ItemClick
        exportReport(9)
    End Sub
    ''' <summary>
    ''' Sends the previewed report with the extension that matches the format code, through
    ''' ExportDialog.sendReport, without showing the dialog. It uses the same codes as exportReport.
    ''' </summary>
    Private Sub enviarclic(ByVal c As Integer)

        Try
            Dim ext As String = String.Empty
            ' Code 2 has no case here, and no send handler passes it.
            Select Case c
                Case 1
                    ext = ".pdf"
                Case 3
                    ext = ".mht"
                Case 4
                    ext = ".rtf"
                Case 5
                    ext = ".xls"
                Case 6
                    ext = ".xlsx"
                Case 7
                    ext = ".csv"
                Case 8
                    ext = ".txt"
                Case 9
                    ext = ".jpg"
            End Select


            Dim viewer As RunTimeView

            If PanelReportContent.Controls(0).GetType.IsAssignableFrom(GetType(RunTimeView)) Then

                viewer = DirectCast(PanelReportContent.Controls(0), RunTimeView)

                Dim exportdialog = New ExportDialog
                exportdialog.DefaultLookAndFeel1 = DefaultLookAndFeel1

                exportdialog.reporte = viewer.PrintControl1.PrintingSystem
                exportdialog.comando = c
                exportdialog.sendReport(ext)


            End If


        Catch ex As Exception
            ' The message shows the whole exception text, with type and stack trace, not just its
            ' message.
            MessageBox.Show(String.Format("Ocurrió el siguiente error: {0}", ex), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    Private Sub cmdEnviarPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarPDF.ItemClick
        enviarclic(1)
    End Sub
    Private Sub cmdEnviarMht_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarMht.ItemClick
        enviarclic(3)
    End Sub
    Private Sub cmdEnviarRTF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarRTF.ItemClick
        enviarclic(4)
    End Sub
    Private Sub cmdEnviarXLS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarXLS.ItemClick
        enviarclic(5)
    End Sub
    Private Sub cmdEnviarXLSX_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarXLSX.ItemClick
        enviarclic(6)
    End Sub
    Private Sub cmdEnviarCSV_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarCSV.ItemClick
        enviarclic(7)
    End Sub
    Private Sub cmdEnviarTxt_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarTxt.ItemClick
        enviarclic(8)
    End Sub
    Private Sub cmdEnviarImagen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviarImagen.ItemClick
        enviarclic(9)
    End Sub

    ''' <summary>
    ''' Starts in-place editing of the selected node's label. The reporte argument says which kind
    ''' of node may be renamed, so a folder/report mismatch does nothing.
    ''' </summary>
    Private Sub RenombrarNodo(ByVal reporte As Boolean)
        If (PanelReportesPorObra.Visibility = DockVisibility.Visible) OrElse PanelReportesPorObra.Visibility = DockVisibility.AutoHide Then
            ' The first root, its first child and that child's direct children can never be
            ' renamed.
            If Not ReporteadorAPP.IsNullValue(TreeViewObras.SelectedNode) _
               AndAlso Not TreeViewObras.SelectedNode Is TreeViewObras.Nodes(0) _
               AndAlso Not TreeViewObras.SelectedNode Is TreeViewObras.Nodes(0).Nodes(0) _
               AndAlso Not TreeViewObras.Nodes(0).Nodes(0).Nodes.Contains(TreeViewObras.SelectedNode) Then

                If TreeViewObras.SelectedNode.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) AndAlso reporte = False Then
                    TreeViewObras.LabelEdit = True
                    TreeViewObras.SelectedNode.BeginEdit()
                ElseIf TreeViewObras.SelectedNode.Tag.GetType.IsAssignableFrom(GetType(ReporteCubicador)) Then
                    If reporte Then
                        TreeViewObras.LabelEdit = True
                        TreeViewObras.SelectedNode.BeginEdit()
                    End If

                End If
            End If
        End If
    End Sub
    Private Sub cmdRenombrar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRenombrar.ItemClick
        RenombrarNodo(True)
    End Sub
    Private Sub cmdRenombrarCarpeta_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRenombrarCarpeta.ItemClick
        RenombrarNodo(False)
    End Sub
    Private Sub cmdCopiar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCopiar.ItemClick
        Copiar()
    End Sub
    ''' <summary>
    ''' Only records the selected node while the tree panel is shown or auto-hidden; the tree itself
    ''' is not changed.
    ''' </summary>
    Private Sub Copiar()
        If (PanelReportesPorObra.Visibility = DockVisibility.Visible) OrElse PanelReportesPorObra.Visibility = DockVisibility.AutoHide Then
            If TreeViewObras.SelectedNode IsNot Nothing Then

                nodoCopiado = TreeViewObras.SelectedNode

            End If
        End If
    End Sub
    Private Sub cmdCortar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCortar.ItemClick


        ' Unlike Copiar, this removes the node from the tree at once, without checking the panel
        ' or protected nodes. Until a paste, the node exists only in nodoCopiado.
        If Not ReporteadorAPP.IsNullValue(TreeViewObras.SelectedNode) Then
            nodoCopiado = TreeViewObras.SelectedNode
            TreeViewObras.SelectedNode.Remove()
            cortar = True
        End If

    End Sub
    ''' <summary>
    ''' Returns False for the first child of the first root and for its direct children. Every other
    ''' node, including the first root itself, returns True.
    ''' </summary>
    Private Function IsNodoValidoParaCrear(ByVal nodo As TreeNode) As Boolean
        If nodo Is TreeViewObras.Nodes(0).Nodes(0) OrElse TreeViewObras.Nodes(0).Nodes(0).Nodes.Contains(nodo) Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Copies nodoCopiar under nodoPadre, with its whole subtree, and rebases stored paths by
    ''' replacing oldPath with newpath. Any error is swallowed, so nodes copied before the failure
    ''' stay in the tree.
    ''' </summary>
    Private Sub CopiarNodo(ByVal nodoCopiar As TreeNode, ByVal nodoPadre As TreeNode, ByVal oldPath As String, ByVal newpath As String)

        Try
            Dim newNodo As New TreeNode
            newNodo.Text = nodoCopiar.Text
            ' If the parent is a report node, this cast raises, the catch takes it and nothing is
            ' added.
            Dim CarpetaPadre As CarpetaCubicador = CType(nodoPadre.Tag, CarpetaCubicador)
            ' A node with no Tag is never added to the tree.
            If Not ReporteadorAPP.IsNullValue(nodoCopiar.Tag) Then
                If nodoCopiar.Tag.GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                    Dim carpetaObjCopiar As CarpetaCubicador = CType(nodoCopiar.Tag, CarpetaCubicador)
                    Dim carpetaCopia As New CarpetaCubicador
                    carpetaCopia.Nombre = carpetaObjCopiar.Nombre
                    ' Replace changes every occurrence. For example, with oldPath "C:\R\A" and
                    ' newpath "C:\R\B\A", the path "C:\R\A\X" becomes "C:\R\B\A\X".
                    carpetaCopia.Direccion = carpetaObjCopiar.Direccion.Replace(oldPath, newpath)
                    newNodo.Tag = carpetaCopia
                    ' The folder copy is attached before its children, so each recursive call adds
                    ' into a node that is already in the tree.
                    nodoPadre.Nodes.Add(newNodo)
                    newNodo.ImageIndex = 0
                    If nodoCopiar.Nodes.Count > 0 Then
                        For Each nodoInterno As TreeNode In nodoCopiar.Nodes
                            CopiarNodo(nodoInterno, newNodo, oldPath, newpath)
                        Next
                    End If

                ElseIf nodoCopiar.Tag.GetType.IsAssignableFrom(GetType(ReporteCubicador)) Then
                    Dim reporteobjCopiar As ReporteCubicador = CType(nodoCopiar.Tag, ReporteCubicador)
                    Dim reporte As New ReporteCubicador
                    reporte.Nombre = reporteobjCopiar.Nombre
                    ' Nombre, Archivo, Categoria, Plantilla and TipoReporte are carried into the
                    ' new tag, and the copy always shows image 1 whatever its type.
                    reporte.Archivo = reporteobjCopiar.Archivo.Replace(oldPath, newpath)
                    reporte.Categoria = reporteobjCopiar.Categoria
                    reporte.Plantilla = reporteobjCopiar.Plantilla
                    reporte.TipoReporte = reporteobjCopiar.TipoReporte
                    newNodo.Tag = reporte
                    newNodo.ImageIndex = 1
                    newNodo.SelectedImageIndex = 1
                    nodoPadre.Nodes.Add(newNodo)

                End If
            End If
        Catch ex As Exception

        End Try


    End Sub
End Class
