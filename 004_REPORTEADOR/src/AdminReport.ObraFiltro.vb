' Handles the work (obra) selection on the report form and filters marked rows. Choosing a work
' clears the catalog and scenario lists, opens a connection to the work's data directory and loads
' its CATALOGO table into DataSet1.CATALOGOS. ProcesarTablaCatalogos derives the catalog names,
' cboCatalogo is rebound to them, and either CatalagoActual or the first catalog is preselected.
' PuedeVisualizar requires a value in all three combos. FiltrarSeleccionados sets or clears the
' MCA='1' filter on the HP views of the three report datasets together, based on RadioMarcados.
Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Edits the given table in place and returns the same instance. Each row's nomcat becomes the
    ''' last backslash segment of pathcat, so "Obra\Cat\Precios" gives "Precios". A path ending in
    ''' "\" gives an empty name. Rows with a null pathcat keep their current nomcat.
    ''' </summary>
    Private Function ProcesarTablaCatalogos(ByVal tablaCatalogos As DataTable) As DataTable
        Dim pathcat As String
        Dim fila As DataRow
        Dim valores() As String

        For Each fila In tablaCatalogos.Rows
            If IsNullValue(fila.Item("pathcat")) Then Continue For

            pathcat = CType(fila.Item("pathcat"), String)
            valores = Split(pathcat, "\")
            If IsNullValue(valores) Then Continue For
            If valores.Length <= 0 Then Continue For

            'ultimo valor, es el nombre del catálogo
            fila.BeginEdit()
            fila.Item("nomcat") = valores(valores.Length - 1)
            fila.EndEdit()
        Next

        Return tablaCatalogos
    End Function

    Private Sub cboObras_ValueChanged(sender As Object, e As EventArgs) Handles cboObras.SelectedValueChanged
        Dim fila As DataRow
        Dim valor As String
        Dim conex As System.Data.Common.DbConnection = Nothing
        Dim adaptadorDatos As System.Data.Common.DbDataAdapter
        Dim tablaCatalogos As DataTable

        Try
            ' Iniciando blocks this handler while the form is still starting up. With no work
            ' selected, the else branch disables cboCatalogo and blanks both combos.
            If (Not Iniciando) AndAlso (Not IsNullValue(cboObras.SelectedItem)) Then

                ' Catalogs and scenarios belong to the previous work, so both lists are cleared
                ' before anything new is loaded.
                DataSet1.CATALOGOS.Rows.Clear()
                cboCatalogo.SelectedItem = Nothing
                cboCatalogo.Text = String.Empty

                DataSet1.ESCENARIO.Rows.Clear()
                cboEscenario.SelectedItem = Nothing
                cboEscenario.Text = String.Empty

                fila = CType(cboObras.SelectedItem, DataRowView).Row
                If (Not IsNullValue(fila)) AndAlso (Not IsNullValue(fila("iddwg"))) AndAlso (Not IsNullValue(fila("nomdwg"))) Then
                    ' iddwg holds a directory path. It is used both for the existence check and to
                    ' build the connection string.
                    valor = CStr(fila("iddwg"))
                    'VALIDAR EXISTENCIA DEL DIRECTORIO
                    If IO.Directory.Exists(valor) Then
                        'OBTENER CONEXCIÓN
                        conex = CType(AdministradorConexciones.ObtenerConexion(AdminConexionApp.ConnexionString(valor, True)), System.Data.Common.DbConnection)
                        conex.Open()
                        adaptadorDatos = AdminConexionApp.GetAdapter(conex, "SELECT * FROM CATALOGO")
                        adaptadorDatos.Fill(DataSet1.CATALOGOS)
                        tablaCatalogos = ProcesarTablaCatalogos(DataSet1.CATALOGOS)

                        ' Bindings and DataSource are reset first, so cboCatalogo binds fresh to
                        ' the new table's view.
                        cboCatalogo.DataBindings.Clear()
                        cboCatalogo.DataSource = Nothing
                        cboCatalogo.DataSource = tablaCatalogos.DefaultView

                        ' Receives the still-open connection, so this call has to come before
                        ' conex.Close below.
                        AsignarCatalogoActual(conex)

                        If Not String.IsNullOrEmpty(CStr(CatalagoActual)) Then
                            cboCatalogo.SelectedValue = CatalagoActual
                        Else
                            ' Without a current catalog, the first loaded row's idcat is selected.
                            ' An empty CATALOGO table leaves nothing selected.
                            If tablaCatalogos.Rows.Count > 0 Then cboCatalogo.SelectedValue = tablaCatalogos.Rows.Item(0).Item("idcat")
                        End If

                        conex.Close()
                        conex.Dispose()
                        cboCatalogo.Enabled = True
                    Else
                        cboCatalogo.Enabled = False
                        MessageBox.Show("No se encontró el directorio de datos de la obra en: " & vbNewLine & valor, "Consulta de Obras", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Returning here skips DesactivarBotones and the ValueMember/DisplayMember
                        ' setup further down.
                        Return
                    End If
                End If
            Else
                cboCatalogo.Enabled = False
                cboCatalogo.SelectedItem = Nothing
                cboCatalogo.Text = String.Empty
                cboEscenario.SelectedItem = Nothing
                cboEscenario.Text = String.Empty
            End If

            DesactivarBotones(False)

            ' Set on every path that reaches this point, including the one where no work is
            ' selected. This keeps SelectedValue reading idcat while the list shows nomcat.
            cboCatalogo.ValueMember = "idcat"
            cboCatalogo.DisplayMember = "nomcat"

        Catch ex As Exception
            ' conex is only assigned once the directory exists. The Nothing check covers failures
            ' that happen before that point.
            If conex IsNot Nothing Then conex.Dispose()
            DesactivarBotones(False)
            MessageBox.Show(ex.Message, "Consulta de Obras", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' All three selections are needed. If cboObras, cboCatalogo or cboEscenario has a null
    ''' SelectedValue, the result is False.
    ''' </summary>
    Private Function PuedeVisualizar() As Boolean
        If IsNullValue(cboObras.SelectedValue) Then
            Return False
        End If

        If IsNullValue(cboCatalogo.SelectedValue) Then
            Return False
        End If

        If IsNullValue(cboEscenario.SelectedValue) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' A null EditValue clears all three filters. When invertido is True, the filter applies only
    ''' if EditValue is False. When it is False, the filter applies only if EditValue is True. For
    ''' example, with invertido True and EditValue True, all filters are cleared.
    ''' </summary>
    Private Sub FiltrarSeleccionados(ByVal invertido As Boolean)
        If IsNullValue(RadioMarcados.EditValue) Then
            ReportePresupuestoDataset1.HP.DefaultView.RowFilter = ""
            ReporteConceptoDataset1.HP.DefaultView.RowFilter = ""
            ReporteFotograficoDataset1.HP.DefaultView.RowFilter = ""
        Else
            If invertido Then
                If RadioMarcados.EditValue = False Then
                    ReportePresupuestoDataset1.HP.DefaultView.RowFilter = "MCA='1'"
                    ReporteConceptoDataset1.HP.DefaultView.RowFilter = "MCA='1'"
                    ReporteFotograficoDataset1.HP.DefaultView.RowFilter = "MCA='1'"
                Else
                    ReportePresupuestoDataset1.HP.DefaultView.RowFilter = ""
                    ReporteConceptoDataset1.HP.DefaultView.RowFilter = ""
                    ReporteFotograficoDataset1.HP.DefaultView.RowFilter = ""
                End If
            Else
                If RadioMarcados.EditValue = True Then
                    ReportePresupuestoDataset1.HP.DefaultView.RowFilter = "MCA='1'"
                    ReporteConceptoDataset1.HP.DefaultView.RowFilter = "MCA='1'"
                    ReporteFotograficoDataset1.HP.DefaultView.RowFilter = "MCA='1'"
                Else
                    ReportePresupuestoDataset1.HP.DefaultView.RowFilter = ""
                    ReporteConceptoDataset1.HP.DefaultView.RowFilter = ""
                    ReporteFotograficoDataset1.HP.DefaultView.RowFilter = ""
                End If
            End If
        End If
    End Sub

    Private Sub RadioMarcados_ItemPress(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RadioMarcados.ItemPress
        ' Passes True, so the filter follows the opposite of the EditValue read during the press.
        FiltrarSeleccionados(True)
    End Sub
End Class
