' Loads the report data for the chosen work, catalog and scenario into several typed datasets, and
' pastes copied report folders and .repx files in the works tree. Choosing a catalog reads its
' scenarios, rebuilds the scenario combo and picks a scenario. That pick fires the scenario
' handler, which sets view filters, calls fillDataset to read the HP, configuration, entity and
' photo tables, and then calls FillGenerador to replace the generator rows. The two combo handlers
' share the Cambiocatalogo flag so that the scenario handler does nothing while the catalog
' handler rebinds the combo. Pasting goes from Pegar to copiarArchivos, which moves or copies on
' disk according to the cortar flag and then updates the tree.
Imports System.Data
Imports System.IO
Imports System.Data.Common
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

#Region "Copiar y cargar datos"
    ''' <summary>
    ''' Copies or moves the item in obj into the folder node nodoCarpetaSeleccionada, both on disk
    ''' and in the tree. The tagnodoCarpeta and direccion arguments are reassigned inside: the
    ''' folder comes from the target node's Tag, and the path is that folder's Direccion plus the
    ''' normalized item name. The type tests ask whether obj's runtime type accepts a
    ''' CarpetaCubicador or a ReporteCubicador. They therefore pass for exactly those classes, or a
    ''' base of them, but not for a subclass.
    ''' </summary>
    Private Sub copiarArchivos(ByVal nodoCarpetaSeleccionada As TreeNode, ByVal tagnodoCarpeta As CarpetaCubicador, ByVal obj As Object, ByVal nodoCarpetaCopiada As CarpetaCubicador, _
                               ByVal nodoReporteCopiado As ReporteCubicador, ByVal direccion As String)
        ' Se obtiene el TAG del nodo inmediato superior al elemento copiado para alojar el nuevo elemento, sólo en caso de reportes
        tagnodoCarpeta = CType(nodoCarpetaSeleccionada.Tag, CarpetaCubicador)
        Try
            ' A directory already at the passed-in path is deleted permanently, not sent to the
            ' recycle bin. Only error dialogs are shown, and a cancel by the user does nothing.
            If Directory.Exists(direccion) Then
                My.Computer.FileSystem.DeleteDirectory(direccion, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
            End If
            ' Si el objeto de la copia es uan carpeta
            If obj.GetType().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                ' Solo se crea una carpeta si no existe en el nodo elegido
                direccion = String.Format("{0}\{1}", tagnodoCarpeta.Direccion, normalizaString(nodoCarpetaCopiada.Nombre))
                ' A target folder whose Direccion is D, with a copied folder named N, gives D\
                ' followed by normalizaString(N). If that directory already exists, nothing is
                ' copied and only the warning is shown.
                If Not Directory.Exists(direccion) Then
                    ' A cut acts once. The first paste moves the folder and clears cortar, so any
                    ' later paste of the same copied node copies instead of moving.
                    If cortar Then
                        My.Computer.FileSystem.MoveDirectory(nodoCarpetaCopiada.Direccion, direccion)
                        cortar = False
                    Else
                        My.Computer.FileSystem.CopyDirectory(nodoCarpetaCopiada.Direccion, direccion)
                    End If
                    ' CopiarNodo gets the copied tree node, the target node, and both the source
                    ' and new directory paths. It is reached only after the move or copy on disk
                    ' has not thrown.
                    CopiarNodo(nodoCopiado, nodoCarpetaSeleccionada, nodoCarpetaCopiada.Direccion, direccion)
                Else
                    MessageBox.Show("Ya existe una carpeta con este nombre.", "Copiar Carpeta", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
                ' Si el objeto de la copia es un reporte
            ElseIf obj.GetType().IsAssignableFrom(GetType(ReporteCubicador)) Then
                nodoReporteCopiado = CType(obj, ReporteCubicador)
                ' Sólo se crea un reporte si no existe en el nodo padre elegido
                direccion = String.Format("{0}\{1}.repx", tagnodoCarpeta.Direccion, normalizaString(nodoReporteCopiado.Nombre))
                ' Reports follow the same rule as folders. A .repx of the same normalized name in
                ' the target folder blocks the paste, so File.Copy is never asked to overwrite.
                If Not File.Exists(direccion) Then
                    If cortar Then
                        ' As for a folder: later pastes copy.
                        File.Move(nodoReporteCopiado.Archivo, direccion)
                        cortar = False
                    Else
                        File.Copy(nodoReporteCopiado.Archivo, direccion)
                    End If
                    ' The new report node keeps the copied report's name, category, template and
                    ' type, but points at the new file path and receives the listaobras list.
                    nodoCarpetaSeleccionada.Nodes.Add(nodoReporte(nodoReporteCopiado.Nombre, nodoReporteCopiado.Categoria, direccion, nodoReporteCopiado.Plantilla, nodoReporteCopiado.TipoReporte, listaobras))
                Else
                    MessageBox.Show("Ya existe un reporte con este nombre.", "Copiar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
            ' These two assignments run after either branch, even when a duplicate name only
            ' showed a warning. They are skipped only if an exception occurred above, and such an
            ' exception is caught without any message.
            actxmlObras = True
            treeObra = TreeViewObras
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Toolbar handler for the paste command; all the work is done in Pegar.
    ''' </summary>
    Private Sub cmdPegar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPegar.ItemClick
        Pegar()
    End Sub

    ''' <summary>
    ''' Acts only when the works panel is visible or auto-hidden, something has been copied, a node
    ''' is selected and IsNodoValidoParaCrear accepts it. The target is the selected node when it is
    ''' a folder, or the selected report's parent folder. The folder and path arguments are passed
    ''' empty and are filled in by copiarArchivos.
    ''' </summary>
    Private Sub Pegar()
        Dim nodoCarpetaSeleccionada As TreeNode = Nothing
        Dim tagnodoCarpeta As CarpetaCubicador = Nothing
        Dim nodoCarpetaCopiada As CarpetaCubicador = Nothing
        Dim nodoReporteCopiado As ReporteCubicador = Nothing
        Dim direccion As String = String.Empty

        If PanelReportesPorObra.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible Or _
            PanelReportesPorObra.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide Then
            If nodoCopiado.Tag IsNot Nothing AndAlso TreeViewObras.SelectedNode IsNot Nothing _
                AndAlso IsNodoValidoParaCrear(TreeViewObras.SelectedNode) Then
                ' Se valida que el nodo a pegar no sea el raiz del ārbol, es invalido copiar un reporte en el nodo raiz
                If nodoCopiado.Tag.GetType().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                    nodoCarpetaCopiada = CType(nodoCopiado.Tag, CarpetaCubicador)
                ElseIf nodoCopiado.Tag.GetType().IsAssignableFrom(GetType(ReporteCubicador)) Then
                    If TreeViewObras.SelectedNode Is TreeViewObras.Nodes.Item(0) Then
                        Exit Sub
                    End If
                    nodoReporteCopiado = CType(nodoCopiado.Tag, ReporteCubicador)
                End If
                ' Se valida que si el nodo seleccionado es una carpeta
                If Not IsNullValue(TreeViewObras.SelectedNode) AndAlso _
                    TreeViewObras.SelectedNode.Tag.GetType().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                    ' Si el objeto a copiar es una carpeta:
                    nodoCarpetaSeleccionada = TreeViewObras.SelectedNode
                    ' If the copied Tag is neither class, both copied-item variables stay Nothing.
                    ' copiarArchivos then changes nothing on disk but still sets actxmlObras.
                    copiarArchivos(nodoCarpetaSeleccionada, tagnodoCarpeta, nodoCopiado.Tag, nodoCarpetaCopiada, nodoReporteCopiado, direccion)
                    ' Si el objeto seleccionado es un reporte
                ElseIf Not IsNullValue(TreeViewObras.SelectedNode) AndAlso _
                    TreeViewObras.SelectedNode.Tag.GetType().IsAssignableFrom(GetType(ReporteCubicador)) Then
                    ' Se obtiene el nodo inmediato superior al elemento copiado para alojar el nuevo elemento, sólo en caso de ReporteCubicdor
                    nodoCarpetaSeleccionada = TreeViewObras.SelectedNode.Parent
                    copiarArchivos(nodoCarpetaSeleccionada, tagnodoCarpeta, nodoCopiado.Tag, nodoCarpetaCopiada, nodoReporteCopiado, direccion)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empties the scenario-dependent DataSet1 tables and the concept dataset's GENERADOR table.
    ''' CATALOGOS, PLANOS and the other report datasets are left as they are.
    ''' </summary>
    Private Sub LimpiarTablas()
        DataSet1.CONENESC.Clear()
        DataSet1.CONFIGURACION.Clear()
        DataSet1.ENTENESC.Clear()
        DataSet1.GPOCON.Clear()
        DataSet1.GRUPOS.Clear()
        DataSet1.VINCULOS.Clear()
        DataSet1.ESCENARIO.Clear()
        DataSet1.GENERADOR.Clear()
        ReporteConceptoDataset1.GENERADOR.Clear()
        DataSet1.CONENENT.Clear()
        DataSet1.FORMULAS.Clear()
    End Sub

    ' "actxmlObras" es una variable local que se usa para no leer varias veces los archivos de estimaciones
    Public Sub fillDataset(ByVal ruta As String, ByVal idCat As Integer, _
                     ByVal idEsc As Integer)
        ' Reads one catalog and scenario from the data folder ruta into the typed datasets used by
        ' the report designs, and does nothing when ruta is empty or not an existing folder.
        ' Errors are shown in a message box. The GENERADOR rows it loads are replaced by
        ' FillGenerador, which the scenario handler calls right after it.
        Try
            If Not String.IsNullOrEmpty(ruta) AndAlso Directory.Exists(ruta) Then

                ' Constraints are turned off on every target dataset first, so that tables filled
                ' one at a time, before their related rows exist, do not raise constraint errors.
                DataSet1.EnforceConstraints = False
                ReporteBibliotecaDataset1.EnforceConstraints = False
                ReporteConceptoDataset1.EnforceConstraints = False
                ReportePresupuestoDataset1.EnforceConstraints = False
                ReporteFotograficoDataset1.EnforceConstraints = False

                ' Fill appends to rows already present, so each target table is emptied before it
                ' is filled.
                ReporteConceptoDataset1.GENERADOR.Rows.Clear()
                DataSet1.ENTENESC.Rows.Clear()
                DataSet1.GPOCON.Rows.Clear()
                ReporteConceptoDataset1.FORMULAS.Rows.Clear()
                ReporteConceptoDataset1.HP.Rows.Clear()
                ReporteFotograficoDataset1.HP.Rows.Clear()
                Dim conn As DbConnection
                Dim adap As DbDataAdapter = Nothing
                Dim adapO As DbDataAdapter = Nothing

                Dim consulta As String = String.Empty
                Dim cadenaConexion As String = ConnexionString(ruta, True)

                conn = AdministradorConexciones.ObtenerConexion(cadenaConexion)
                conn.Open()

                ' The PRESUPUESTO table is dropped from the budget dataset on each load when it
                ' exists; this method does not rebuild it.
                If ReportePresupuestoDataset1.Tables.Contains("PRESUPUESTO") Then
                    ReportePresupuestoDataset1.Tables.Remove("PRESUPUESTO")
                End If
                ReportePresupuestoDataset1.HP.Rows.Clear()
                ReporteFotograficoDataset1.HP.Rows.Clear()

                ' Each catalog and scenario pair has its own HP table: idCat 3 with idEsc 2 gives
                ' [HP3-2]. The brackets are needed because the name contains a hyphen.
                consulta = String.Format("SELECT * FROM [HP{0}-{1}]", idCat, idesc)
                adap = GetAdapter(conn, consulta)

                ' One adapter can fill several tables. Each Fill runs the query again, so all
                ' three HP tables receive the same rows.
                adap.Fill(ReportePresupuestoDataset1.HP)
                adap.Fill(ReporteConceptoDataset1.HP)
                adap.Fill(ReporteFotograficoDataset1.HP)
                FiltrarSeleccionados(False)
                adap = GetAdapter(conn, "SELECT * FROM ENTENESC")
                adap.Fill(DataSet1.ENTENESC)

                adap = GetAdapter(conn, "SELECT * FROM GPOCON")
                adap.Fill(DataSet1.GPOCON)
                ' The same CONFIGUR rows are copied into the CONFIGURACION table of all five
                ' datasets, and each table is cleared first.
                adap = GetAdapter(conn, "SELECT * FROM CONFIGUR")
                ReporteConceptoDataset1.CONFIGURACION.Rows.Clear()
                ReporteBibliotecaDataset1.CONFIGURACION.Rows.Clear()
                DataSet1.CONFIGURACION.Rows.Clear()
                ReportePresupuestoDataset1.CONFIGURACION.Rows.Clear()
                ReporteFotograficoDataset1.CONFIGURACION.Rows.Clear()
                adap.Fill(ReporteConceptoDataset1.CONFIGURACION)
                adap.Fill(ReporteBibliotecaDataset1.CONFIGURACION)
                adap.Fill(DataSet1.CONFIGURACION)
                adap.Fill(ReportePresupuestoDataset1.CONFIGURACION)
                adap.Fill(ReporteFotograficoDataset1.CONFIGURACION)

                adapO = GetAdapter(conn, consulta)

                adapO.Fill(ReporteConceptoDataset1.HP)

                Dim nombreTabla As String = String.Format("[HP{0}-{1}]", idCat, idesc)
                ' Rebuilds the HP query with an extra pathImagen column. A correlated subquery
                ' takes PATHIMAGEN from the first FORMULAS row whose IDCON equals the HP row's
                ' IDUNI. Only rows whose TIPO equals REPORTEADOR.Tipo.Titulo are kept.
                consulta = "SELECT "
                consulta &= nombreTabla & ".*, "
                consulta &= " (SELECT TOP 1 PATHIMAGEN FROM FORMULAS WHERE IDCON=" & nombreTabla & ".IDUNI) AS pathImagen"
                consulta &= " FROM "
                consulta &= nombreTabla
                consulta &= " WHERE TIPO = '" & REPORTEADOR.Tipo.Titulo & "'"
                adapO = GetAdapter(conn, consulta)
                ' Clearing just before this Fill means the concept HP table ends with only the
                ' rows of the query above. The HP rows filled into it earlier in this method are
                ' replaced.
                ReporteConceptoDataset1.HP.Rows.Clear()
                adapO.Fill(ReporteConceptoDataset1.HP)
                'Seleccionamos los conceptos incluidos en el reporte de reporte fotografico
                ReporteFotograficoDataset1.HP.Rows.Clear()
                ' The photo report adds one condition to the same query. A concept is kept only
                ' when REPFOT has at least one row with this IDCAT, HANDLE 'CONCEPTO' and IDCON
                ' equal to the concept's IDUNI. idCat is written as quoted text, so 3 becomes
                ' IDCAT='3'.
                consulta = consulta & " and (SELECT count(idcat) FROM REPFOT WHERE IDCAT='" & idCat & "' and HANDLE = 'CONCEPTO' and IDCON =" & nombreTabla & ".[IDUNI]) > 0"
                adapO = GetAdapter(conn, consulta)
                adapO.Fill(ReporteFotograficoDataset1.HP)

                'Consulta el Generador
                consulta = "SELECT * FROM GENERADO WHERE "
                ' GENERADO is filtered here by both catalog and scenario. FillGenerador later
                ' replaces these rows in both datasets with its own joined query.
                consulta &= " idcat='" & idCat & "'"
                consulta &= " and idesc='" & idesc & "'"
                adapO = GetAdapter(conn, consulta)

                ReporteConceptoDataset1.GENERADOR.Rows.Clear()
                ReporteFotograficoDataset1.GENERADOR.Rows.Clear()
                adapO.Fill(ReporteConceptoDataset1.GENERADOR)
                adapO.Fill(ReporteFotograficoDataset1.GENERADOR)
                'reporte fotografico

                Try
                    ' An error here is caught locally, so it never reaches the outer message box
                    ' and the connection below is still closed. Photos are ordered by IDFOTO in
                    ' ascending order.
                    consulta = "SELECT * FROM REPFOT WHERE IDCAT='" & idCat & "'and HANDLE='CONCEPTO' ORDER BY IDFOTO ASC"
                    adapO = GetAdapter(conn, consulta)
                    ReporteFotograficoDataset1.REPFOT.Rows.Clear()
                    adapO.Fill(ReporteFotograficoDataset1.REPFOT)
                Catch ex As Exception
                End Try
                conn.Close()

                conn.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Ocurrió el siguiente error: {0}", ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Replaces the GENERADOR rows of three datasets with generator rows joined to their FORMULAS
    ''' NF1 to NF10 columns. The first part of the UNION takes rows whose formula HANDLE is not
    ''' 'CONCEPTO'. The second takes 'CONCEPTO' rows only for concepts with no such row. So each
    ''' concept contributes either its detail rows or its concept-level rows. Both parts keep only
    ''' concepts listed in the scenario's HP table and entities listed in ENTENESC for the catalog.
    ''' </summary>
    Private Sub FillGenerador(ByVal conn As DbConnection, ByVal idCat As Integer, ByVal idesc As Integer)
        ' The sort field and direction are read through the connection. Ordering is applied only
        ' when both are non-empty.
        Dim campoAOrdenar As String = ObtenerCampoaOrdenar(conn)
        Dim ordenOrdenar As String = ObtenerOrdenOrdenar(conn)

        Dim nombreHPTabla As String = String.Format("HP{0}-{1}", idCat, idesc)
        Dim sqlGenerador As String = ""

        ' When ordering is used, the whole UNION is wrapped as a derived table so that ORDER BY
        ' applies to the combined result. A field of IDCON with order ASC ends the text with ") AS
        ' GENERADOR ORDER BY IDCON ASC".
        If Not String.IsNullOrEmpty(campoAOrdenar) AndAlso Not String.IsNullOrEmpty(ordenOrdenar) Then
            sqlGenerador &= " SELECT * FROM ("
        End If
        sqlGenerador &= " SELECT GENERADO.*, FORMULAS.NF1, FORMULAS.NF2, FORMULAS.NF3, FORMULAS.NF4, FORMULAS.NF5, FORMULAS.NF6, FORMULAS.NF7, FORMULAS.NF8, FORMULAS.NF9, FORMULAS.NF10 "
        sqlGenerador &= " FROM GENERADO"
        sqlGenerador &= "   INNER JOIN FORMULAS ON GENERADO.IDCON = FORMULAS.IDCON AND GENERADO.IDCAT = FORMULAS.IDCAT"
        ' Values are embedded as double-quoted literals, so idCat 3 gives GENERADO.IDCAT = "3".
        sqlGenerador &= " WHERE GENERADO.IDCAT = """ & idCat & """"
        sqlGenerador &= " AND FORMULAS.HANDLE <> ""CONCEPTO"" AND GENERADO.IDCON IN (SELECT IDUNI FROM [" & nombreHPTabla & "]) "
        sqlGenerador &= " AND GENERADO.HANENT IN (SELECT ENTENESC.HANENT FROM ENTENESC WHERE ENTENESC.IDCAT= """ & idCat & """"
        ' An idesc of -1 drops the scenario condition, so entities from every scenario of the
        ' catalog qualify. The same test is repeated in all three ENTENESC subqueries.
        If idesc <> -1 Then
            sqlGenerador &= " AND ENTENESC.IDESC= """ & idesc & """"
        End If
        sqlGenerador &= " )"
        ' UNION also removes exact duplicate rows, both between and within the two parts.
        sqlGenerador &= " UNION"
        sqlGenerador &= " SELECT GENERADO.*, FORMULAS.NF1, FORMULAS.NF2, FORMULAS.NF3, FORMULAS.NF4, FORMULAS.NF5, FORMULAS.NF6, FORMULAS.NF7, FORMULAS.NF8, FORMULAS.NF9, FORMULAS.NF10 FROM "
        sqlGenerador &= " GENERADO"
        sqlGenerador &= "    INNER JOIN FORMULAS ON GENERADO.IDCON=FORMULAS.IDCON AND GENERADO.IDCAT=FORMULAS.IDCAT"
        sqlGenerador &= " WHERE GENERADO.IDCAT= """ & idCat & """"
        sqlGenerador &= " AND FORMULAS.HANDLE = ""CONCEPTO"""
        ' This NOT IN subquery repeats the first part's filters to list the concepts that already
        ' have non-concept rows, so their concept-level rows are left out.
        sqlGenerador &= " AND GENERADO.IDCON NOT IN ("
        sqlGenerador &= " SELECT GENERADO.IDCON FROM "
        sqlGenerador &= " GENERADO"
        sqlGenerador &= "    INNER JOIN FORMULAS ON GENERADO.IDCON=FORMULAS.IDCON AND GENERADO.IDCAT=FORMULAS.IDCAT"
        sqlGenerador &= " WHERE GENERADO.IDCAT= """ & idCat & """"
        sqlGenerador &= " AND FORMULAS.HANDLE <> ""CONCEPTO"""
        sqlGenerador &= " AND "
        sqlGenerador &= " GENERADO.IDCON IN (SELECT IDUNI FROM [" & nombreHPTabla & "]) "
        sqlGenerador &= " AND GENERADO.HANENT IN (SELECT ENTENESC.HANENT FROM ENTENESC WHERE ENTENESC.IDCAT= """ & idCat & """"
        If idesc <> -1 Then
            sqlGenerador &= " AND ENTENESC.IDESC = """ & idesc & """"
        End If
        sqlGenerador &= " )"
        sqlGenerador &= " )"
        sqlGenerador &= " AND "
        sqlGenerador &= " GENERADO.IDCON IN (SELECT IDUNI FROM [" & nombreHPTabla & "]) "
        sqlGenerador &= " AND GENERADO.HANENT IN (SELECT ENTENESC.HANENT FROM ENTENESC WHERE ENTENESC.IDCAT= """ & idCat & """"
        If idesc <> -1 Then
            sqlGenerador &= " AND ENTENESC.IDESC= """ & idesc & """"
        End If
        sqlGenerador &= " )"

        If Not String.IsNullOrEmpty(campoAOrdenar) AndAlso Not String.IsNullOrEmpty(ordenOrdenar) Then
            sqlGenerador &= " ) AS GENERADOR ORDER BY " & campoAOrdenar & " " & ordenOrdenar
        End If

        Dim adap As DbDataAdapter = GetAdapter(conn, sqlGenerador)
        ' Fill does not clear a table first, so these are emptied here. This replaces the GENERADO
        ' rows that fillDataset loaded into the concept and photo datasets.
        DataSet1.GENERADOR.Rows.Clear()
        ReporteConceptoDataset1.GENERADOR.Rows.Clear()
        ReporteFotograficoDataset1.GENERADOR.Rows.Clear()
        ' DataSet1.GENERADOR is filled only here; fillDataset does not fill it.
        adap.Fill(Me.DataSet1.GENERADOR)
        adap.Fill(Me.ReporteConceptoDataset1.GENERADOR)
        adap.Fill(Me.ReporteFotograficoDataset1.GENERADOR)
    End Sub

#End Region

    ''' <summary>
    ''' Clearing comes first so that Inicialize starts from empty tables, unbound combos and an
    ''' empty tree.
    ''' </summary>
    Private Sub cmdActualizar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdActualizar.ItemClick
        LimpiarTablas()
        LimpiarCombos()
        LimpiarTreeView()
        Inicialize()
    End Sub


#Region "Proveedor"
    ''' <summary>
    ''' Clears the catalog, plan and scenario rows and unbinds the three selection combos. If these
    ''' changes raise SelectedValueChanged, the catalog handler finds no selected item and disables
    ''' the scenario combo.
    ''' </summary>
    Private Sub LimpiarCombos()
        DataSet1.CATALOGOS.Rows.Clear()
        DataSet1.PLANOS.Rows.Clear()
        DataSet1.ESCENARIO.Rows.Clear()
        cboObras.DataSource = Nothing
        cboObras.SelectedValue = Nothing
        cboObras.SelectedItem = Nothing

        cboCatalogo.DataSource = Nothing
        cboCatalogo.SelectedValue = Nothing
        cboCatalogo.SelectedItem = Nothing

        cboEscenario.DataSource = Nothing
        cboEscenario.SelectedItem = Nothing
        cboEscenario.SelectedValue = Nothing
    End Sub

    Private Sub LimpiarTreeView()
        TreeViewObras.Nodes.Clear()
    End Sub

    ''' <summary>
    ''' Replaces DataSet1 and three of the report datasets with new empty instances;
    ''' ReporteFotograficoDataset1 is kept as it is.
    ''' </summary>
    Private Sub LimpiarDataset()
        DataSet1 = Nothing
        DataSet1 = New DataSetCubicador
        ReporteBibliotecaDataset1 = Nothing
        ReporteBibliotecaDataset1 = New ReporteBibliotecaDataset
        ReporteConceptoDataset1 = Nothing
        ReporteConceptoDataset1 = New ReporteConceptoDataset
        ReportePresupuestoDataset1 = Nothing
        ReportePresupuestoDataset1 = New ReportePresupuestoDataset
    End Sub


    ''' <summary>
    ''' When a work and a catalog with a non-null idcat are both selected, returns the work's iddwg
    ''' value as text and sets connValida to True. Otherwise it returns an empty string and leaves
    ''' connValida unchanged. Callers therefore reset connValida before the call and test it
    ''' afterwards.
    ''' </summary>
    Private Function GenerarPathDB() As String
        If Not IsNullValue(Me.cboObras.SelectedItem) AndAlso Not IsNullValue(Me.cboCatalogo.SelectedItem) Then
            Dim rowObra As DataRow = DirectCast(cboObras.SelectedItem, DataRowView).Row
            Dim rowcat As DataRow = DirectCast(cboCatalogo.SelectedItem, DataRowView).Row
            If Not IsNullValue(rowObra) AndAlso Not IsNullValue(rowObra!iddwg) AndAlso Not IsNullValue(rowcat) AndAlso Not IsNullValue(rowcat!idcat) Then
                Dim pathBD As String = String.Format("{0}", rowObra!iddwg)
                connValida = True
                Return pathBD
            End If
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Reads the scenarios of the new catalog from the work's data folder, rebinds the scenario
    ''' combo and selects one scenario. Cambiocatalogo stays True during the rebuild so that
    ''' cboEscenario_ValueChanged returns at once. It is set to False just before each final
    ''' SelectedValue assignment, so that assignment loads the scenario's data. Exceptions are
    ''' caught and not shown.
    ''' </summary>
    Private Sub cboCatalogo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCatalogo.SelectedValueChanged
        Try
            Cambiocatalogo = True
            cboEscenario.Text = String.Empty
            cboEscenario.Enabled = True
            If Not Iniciando AndAlso Not IsNullValue(Me.cboCatalogo.SelectedItem) Then
                Dim rowObra As DataRow = DirectCast(Me.cboObras.SelectedItem, DataRowView).Row
                'obtiene el objeto de la fila actual
                Dim rowcat As DataRow = DirectCast(Me.cboCatalogo.SelectedItem, DataRowView).Row
                'Obtiene el catalogo
                If Not IsNullValue(rowObra) AndAlso Not IsNullValue(rowObra!iddwg) AndAlso Not IsNullValue(rowcat) AndAlso Not IsNullValue(rowcat!idcat) Then

                    Dim pathBD As String = rowObra!iddwg
                    Dim conn As DbConnection = Nothing
                    ' A missing data folder stops here with an error message, before any table is
                    ' cleared or any connection is opened.
                    If Not Directory.Exists(pathBD) Then
                        MessageBox.Show(String.Format("No existe el directorio de datos en: {0}", pathBD), "Consulta de Escenarios", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' LimpiarTablas also empties ESCENARIO, so the Fill below does not add this
                    ' catalog's scenarios to those of the previous catalog.
                    LimpiarTablas()

                    conn = AdministradorConexciones.ObtenerConexion(ConnexionString(pathBD, True))
                    conn.Open()
                    DataSet1.EnforceConstraints = False
                    Dim adapt As DbDataAdapter = GetAdapter(conn, "SELECT * FROM ESCENARI WHERE IDCAT = '" & rowcat!idcat & "'")
                    adapt.Fill(DataSet1.ESCENARIO)

                    Me.cboEscenario.DataBindings.Clear()
                    ' The combo is rebound while Cambiocatalogo is True and left with no
                    ' selection, so the scenario chosen below is the one whose data is loaded.
                    Me.cboEscenario.DataSource = Nothing
                    Me.cboEscenario.DataSource = DataSet1.ESCENARIO.DefaultView
                    Me.cboEscenario.DisplayMember = "descripcio"
                    Me.cboEscenario.ValueMember = "idesc"
                    Me.cboEscenario.SelectedIndex = -1
                    ' Llena con la lista de escenarios del catalogo
                    obraSeleccionada = rowcat!pathcat
                    ' After AsignarEscenarioActual runs on the open connection, EscenarioActual
                    ' decides the selection: the matching idesc, otherwise the first scenario,
                    ' otherwise none. Scenarios 1, 2 and 5 with EscenarioActual 5 select 5; with 7
                    ' they select 1. An empty EscenarioActual also selects the first scenario, if
                    ' there is one.
                    AsignarEscenarioActual(conn)
                    If Not String.IsNullOrEmpty(EscenarioActual) Then
                        Cambiocatalogo = False
                        Dim EsActual As Boolean = False
                        For Each row As DataRow In DataSet1.ESCENARIO.Rows
                            If Not IsNullValue(row!idesc) AndAlso row!idesc = EscenarioActual Then
                                EsActual = True
                                Exit For
                            End If
                        Next
                        If EsActual Then
                            Cambiocatalogo = False
                            cboEscenario.SelectedValue = EscenarioActual
                        Else
                            If DataSet1.ESCENARIO.Rows.Count > 0 Then
                                Cambiocatalogo = False
                                cboEscenario.SelectedValue = DataSet1.ESCENARIO.Rows(0)!idesc
                            Else
                                Cambiocatalogo = False
                                cboEscenario.SelectedValue = Nothing
                            End If
                        End If
                    Else
                        If DataSet1.ESCENARIO.Rows.Count > 0 Then
                            Cambiocatalogo = False
                            cboEscenario.SelectedValue = DataSet1.ESCENARIO.Rows(0)!idesc
                        End If
                    End If
                    conn.Close()
                    conn.Dispose()

                End If
            Else
                ' Without a catalog, or during start-up, the scenario combo is disabled and
                ' emptied.
                Me.cboEscenario.Enabled = False
                Me.cboEscenario.Text = String.Empty
                Me.cboEscenario.SelectedItem = Nothing
            End If

            ' After a catalog change the view button is disabled and the guard flag is reset.
            Me.DesactivarBotones(False)
            Cambiocatalogo = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets RowFilter on DataSet1 default views, where 0 means the argument was not given. Both
    ''' non-zero filters CONENESC, ENTENESC and GENERADOR, so idcat 3 with idesc 2 gives "idcat=3
    ''' and idesc=2". Only idcat non-zero filters CONENENT, FORMULAS, GRUPOS and VINCULOS by
    ''' catalog. Only idesc non-zero changes nothing. Nothing happens unless a work, a catalog and a
    ''' scenario are all selected.
    ''' </summary>
    Private Sub AplicarFiltros(Optional ByVal idcat As Double = 0, Optional ByVal idesc As Double = 0)
        If Not IsNullValue(Me.cboObras.SelectedItem) AndAlso Not IsNullValue(Me.cboCatalogo.SelectedItem) _
            AndAlso Not IsNullValue(Me.cboEscenario.SelectedItem) Then
            If idcat <> 0 OrElse idesc <> 0 Then


                If idcat <> 0 AndAlso idesc <> 0 Then
                    DataSet1.CONENESC.DefaultView.RowFilter = String.Format("idcat={0} and idesc={1}", idcat, idesc)
                    DataSet1.ENTENESC.DefaultView.RowFilter = String.Format("idcat={0} and idesc={1}", idcat, idesc)
                    DataSet1.GENERADOR.DefaultView.RowFilter = String.Format("idcat={0} and idesc={1}", idcat, idesc)
                ElseIf idcat <> 0 Then
                    DataSet1.CONENENT.DefaultView.RowFilter = String.Format("idcat={0}", idcat)
                    DataSet1.FORMULAS.DefaultView.RowFilter = String.Format("idcat={0}", idcat)
                    DataSet1.GRUPOS.DefaultView.RowFilter = String.Format("idcat={0}", idcat)
                    DataSet1.VINCULOS.DefaultView.RowFilter = String.Format("idcat={0}", idcat)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the data for the scenario just chosen. It returns at once while the catalog handler is
    ''' rebuilding the combo, or during start-up.
    ''' </summary>
    Private Sub cboEscenario_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEscenario.SelectedValueChanged
        If Cambiocatalogo Then
            Exit Sub
        End If
        If Not Iniciando AndAlso Not IsNullValue(Me.cboEscenario.SelectedItem) Then
            Dim rowEsc As DataRow = DirectCast(Me.cboEscenario.SelectedItem, DataRowView).Row
            ' The filters are set before the tables are refilled. A DefaultView keeps its
            ' RowFilter through Clear and Fill, so the filters apply to the new rows.
            AplicarFiltros(rowEsc!idcat, rowEsc!idesc)
            Try

                connValida = False
                Dim pathBD As String = GenerarPathDB()
                ' fillDataset must run before FillGenerador, because it also fills GENERADOR in
                ' two datasets and FillGenerador clears and replaces those rows. Each call opens
                ' its own connection from the same connection string.
                If connValida Then
                    Dim cadenaConexion As String = ConnexionString(pathBD, True)
                    fillDataset(pathBD, CInt(rowEsc!idcat), CInt(rowEsc!idesc))
                    Dim conn As DbConnection = AdministradorConexciones.ObtenerConexion(cadenaConexion)
                    conn.Open()
                    FillGenerador(conn, CInt(rowEsc!idcat), CInt(rowEsc!idesc))
                    conn.Close()
                    conn.Dispose()

                    ' Clearing the tree selection and disabling the buttons leaves no report
                    ' selected against the newly loaded data.
                    TreeViewObras.SelectedNode = Nothing
                    Me.DesactivarBotones(False)
                End If
            Catch ex As Exception
                MessageBox.Show("Ocurrio el sisguiente error al obtener los datos para el generador." & vbNewLine & ex.Message, "Consulta de Generador", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Hides the standard report buttons, disables copy, and enables the view button only when
    ''' Visualizar is True. Both callers shown pass False.
    ''' </summary>
    Private Sub DesactivarBotones(ByVal Visualizar As Boolean)
        OcultaBotonesReportesEstandar()
        cmdCopiar.Enabled = False
        VisualizarBarButton.Enabled = Visualizar
    End Sub
#End Region
End Class
