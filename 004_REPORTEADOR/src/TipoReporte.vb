''' <summary>
''' Dialog for a new report. After an OK result, callers read nombre, Tipo and descripcionTipo.
''' </summary>
Public Class TipoReporte

    ''' <summary>
    ''' String code copied from the Tipo column of the selected combo row: "0" Entidad, "1"
    ''' Concepto, "2" Presupuesto, "3" a template from the XML file, "5" Fotográfico.
    ''' </summary>
    Public Tipo As String = String.Empty
    Public nombre As String = String.Empty
    ''' <summary>
    ''' Path of the XML template list, read once in OnLoad, so it must be set before the form is
    ''' shown; if it is empty or names no existing file, only the four built-in rows appear.
    ''' </summary>
    Public DirPlantillas As String = String.Empty
    Public Plantilla As Boolean = False
    Public selectedPanel As Boolean
    Public descripcionTipo As String = String.Empty
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        Me.fillPlantillas()
    End Sub

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        ' An OK result closes only if validateData passes; Cancel always closes; any other result
        ' leaves e.Cancel as the base call set it.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            If Me.validateData Then
                nombre = txtnombre.Text
                ' Example: choosing the "Generador" row sets Tipo to "1", giving "Reporte
                ' Concepto". A code not listed here leaves descripcionTipo as it was.
                Select Case Tipo
                    Case "0"
                        descripcionTipo = "Reporte Entidad"
                    Case "1"
                        descripcionTipo = "Reporte Concepto"
                    Case "2"
                        descripcionTipo = "Reporte Presupuesto"
                    Case "3"
                        descripcionTipo = "Importado"
                    Case "5"
                        descripcionTipo = "Reporte Fotográfico"
                End Select

                e.Cancel = False
            Else
                e.Cancel = True
            End If
        ElseIf Me.DialogResult = Windows.Forms.DialogResult.Cancel Then
            e.Cancel = False
        End If
    End Sub

    ''' <summary>
    ''' Checks the name first, then the type, stopping at the first failure and moving focus to that
    ''' control.
    ''' </summary>
    Private Function validateData() As Boolean

        If String.IsNullOrWhiteSpace(txtnombre.Text) Then
            MessageBox.Show("Indique un nombre para el Reporte.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.txtnombre.Focus()
            Return False
        End If

        ' SelectedValue is converted to a string for the emptiness test; the inner check also
        ' requires a selected item.
        If Not (String.IsNullOrEmpty(cboTipo.SelectedValue)) Then
            If cboTipo.SelectedValue Is Nothing OrElse cboTipo.SelectedItem Is Nothing Then
                MessageBox.Show("Seleccione una opción para identificar el tipo de reporte.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.cboTipo.Focus()
                Return False
            End If
        Else
            MessageBox.Show("Seleccione una opción para identificar el tipo de reporte.", "Nuevo Reporte", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.cboTipo.Focus()
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Direccion holds a caption for the built-in rows but a file path for template rows.
    ''' </summary>
    Private Sub fillPlantillas()
        Try
            Dim _Document As New System.Xml.XmlDocument
            Dim _Tbl As New DataTable()
            _Tbl.Columns.Add("Nombre")
            _Tbl.Columns.Add("Direccion")
            _Tbl.Columns.Add("Tipo")
            With _Tbl.Rows
                .Add("Presupuesto", "Reporte Biblioteca", "2")
                .Add("Generador", "Reporte Concepto", "1")
                .Add("Entidad", "Reporte Entidad", "0")
                .Add("Fotografico", "Reporte Fotográfico", "5")
            End With

            ' Value and display columns are set before DataSource so the binding uses them from
            ' the start.
            cboTipo.ValueMember = "Tipo"
            cboTipo.DisplayMember = "Nombre"

            ' If the XML fails to load or a node lacks Nombre or Archivo, the catch below shows
            ' the error and DataSource is never set, leaving the combo empty.
            If Not String.IsNullOrEmpty(DirPlantillas) AndAlso IO.File.Exists(DirPlantillas) Then
                _Document.Load(DirPlantillas)
                Dim _Options As Xml.XmlNodeList = _Document.SelectNodes("//Reporte")
                For Each _Node As Xml.XmlNode In _Options
                    With _Node.Attributes
                        ' Reporte elements without a Plantilla attribute are skipped. Only entries
                        ' with Plantilla "1" are added, as Tipo 3.
                        If .GetNamedItem("Plantilla") IsNot Nothing AndAlso Not String.IsNullOrEmpty(.GetNamedItem("Plantilla").Value) Then
                            If .GetNamedItem("Plantilla").Value = "1" Then
                                _Tbl.Rows.Add(.GetNamedItem("Nombre").Value, .GetNamedItem("Archivo").Value, "3")
                            End If
                        End If
                    End With
                Next
            End If
            cboTipo.DataSource = _Tbl
        Catch ex As Exception
            MessageBox.Show(String.Format("Surgio el siguiente error: {0}.", ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboTipo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipo.SelectedValueChanged
        ' "TIPO" finds the Tipo column because DataTable column lookup falls back to a
        ' case-insensitive match.
        Dim _View As DataRowView = cboTipo.SelectedItem
        If Not IsDBNull(_View) AndAlso Not IsNothing(_View) Then
            Me.Tipo = _View("TIPO")
            ' Each selection overwrites the typed name with the row's display text, so the type
            ' should be chosen before editing the name.
            Me.txtnombre.Text = Me.cboTipo.Text
            ' A template (Tipo 3) is imported from its file, which the caller reads from txtArchivo.
            Me.txtArchivo.Text = CStr(_View("Direccion"))
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Setting DialogResult closes the modal dialog through OnClosing, which keeps it open when
        ' the data is refused; a Close() after a refusal would close it anyway.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Because OnClosing accepts a Cancel result without validating, this always closes the form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
