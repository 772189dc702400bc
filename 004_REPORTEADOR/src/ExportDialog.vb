' Lets the user pick a folder and file name, writes the DevExpress report held in reporte there in
' the format chosen by comando, and opens the written file. Both fields must be set before an
' export. OK runs validateData, then ExportarReporte, which builds the path with getRutaArchivo,
' exports and launches the file. sendReport separately exports to the temp folder and hands that
' file to MAPI as an attachment.
Imports DevExpress.XtraPrinting
Imports REPORTEADOR.SendFileTo
Imports System.IO

Public Class ExportDialog
    ''' <summary>
    ''' Selects the format in ExportarReporte: 1 to 9 give PDF, HTML, MHT, RTF, XLS, XLSX, CSV, text
    ''' and JPEG; with the default 0 or any other value nothing is written.
    ''' </summary>
    Public comando As Integer = 0
    ''' <summary>
    ''' If this is Nothing, the resulting exception is caught by ExportarReporte or sendReport and
    ''' shown as an error.
    ''' </summary>
    Public reporte As PrintingSystemBase

    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing that field: empty folder, blank
    ''' name, then a folder that does not exist.
    ''' </summary>
    Private Function validateData() As Boolean
        If String.IsNullOrEmpty(EditDirectorio.Text) Then
            MessageBox.Show("Elige un directorio válido", "Exportar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EditDirectorio.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(editnombre.Text) Then
            MessageBox.Show("Escribe un nombre para el reporte", "Exportar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            editnombre.Focus()
            Return False
        End If
        If (Not Directory.Exists(EditDirectorio.Text)) Then
            MessageBox.Show(String.Format("El directorio {0}" + ControlChars.CrLf + "No existe. Elige un directorio válido.", EditDirectorio.Text), "Exportar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EditDirectorio.Focus()
            Return False
        End If
        Return True


    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim salida As Boolean = validateData()
        If (salida) Then
            ' Validation rejects a name of only spaces, so the trimmed name is never empty.
            Dim sal As Boolean = ExportarReporte(editnombre.Text.Trim, EditDirectorio.Text.Trim)
            ' A failed export leaves the dialog open so the user can change the folder or name and
            ' try again.
            If sal Then
                Me.Close()
            End If
        End If

    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True once the file is written and launched, and any exception from either step is
    ''' shown and gives False. With an unmatched comando, d stays the bare folder path, and that
    ''' folder is what gets opened.
    ''' </summary>
    Public Function ExportarReporte(ByVal nombre As String, ByVal d As String) As Boolean
        Try
            Select Case comando
                Case 1
                    d = getRutaArchivo(d, nombre, ".pdf")
                    reporte.ExportToPdf(d)
                Case 2
                    d = getRutaArchivo(d, nombre, ".html")
                    reporte.ExportToHtml(d)
                Case 3
                    d = getRutaArchivo(d, nombre, ".mht")
                    reporte.ExportToMht(d)
                Case 4
                    d = getRutaArchivo(d, nombre, ".rtf")
                    reporte.ExportToRtf(d)
                Case 5
                    d = getRutaArchivo(d, nombre, ".xls")
                    reporte.ExportToXls(d)
                Case 6
                    d = getRutaArchivo(d, nombre, ".xlsx")

                    Dim opciones As XlsxExportOptions = New XlsxExportOptions()
                    ' Writes one workbook with each report page on its own sheet.
                    opciones.ExportMode = XlsxExportMode.SingleFilePageByPage
                    opciones.TextExportMode = TextExportMode.Text ' Text string as text rather than number data
                    reporte.ExportToXlsx(d, opciones)
                Case 7
                    d = getRutaArchivo(d, nombre, ".csv")
                    reporte.ExportToCsv(d)
                Case 8
                    d = getRutaArchivo(d, nombre, ".txt")
                    reporte.ExportToText(d)
                Case 9
                    d = getRutaArchivo(d, nombre, ".jpg")
                    reporte.ExportToImage(d)
            End Select
            ' Opens the written file with its associated program. If this throws, False is
            ' returned and the dialog stays open, although the file already exists.
            ' Mono's shell execute only runs programs (a document gives "Access denied") and does
            ' not pass it on to the desktop's opener, so there the opener is called by name.
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                System.Diagnostics.Process.Start("xdg-open", """" & d.Replace("\", "/") & """")
            Else
                System.Diagnostics.Process.Start(d)
            End If

            Return True
        Catch ex As Exception
            MessageBox.Show(String.Format("Ocurrió el siguiente error: {0}", ex.Message), "Reporte de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Joins with a backslash on every platform, e.g. C:\Reportes, ventas and .pdf give
    ''' C:\Reportes\ventas.pdf. The Unix branch of ExportarReporte turns these backslashes into
    ''' slashes.
    ''' </summary>
    Private Function getRutaArchivo(ByVal dir As String, ByVal nombre As String, ByVal extencion As String)
        Return dir + "\" + nombre + extencion
    End Function
    Public Sub sendReport(ByVal extencion As String)
        Try

            Dim mail As New MAPI()
            ' The name is fixed as Reporte plus extencion in the temp folder, so each call
            ' overwrites the previous file, whose content always comes from ExportToPdf.
            Dim rutaFile As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, "Reporte" + extencion)
            reporte.ExportToPdf(rutaFile)
            mail.AddAttachment(rutaFile)
            mail.SendMailPopup("Reporte-Reporte", String.Empty)
        Catch ex As Exception
            ' Errors are shown in a message box owned by this dialog rather than rethrown.
            MessageBox.Show(Me, "Error al enviar el reporte." & vbLf & ex.Message, "Enviar Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    
    Private Sub EditDirectorio_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles EditDirectorio.ButtonClick
        Dim folderBrowserDialog As New System.Windows.Forms.FolderBrowserDialog
        ' Cancelling the folder browser leaves the current folder text unchanged.
        Dim dr As DialogResult = folderBrowserDialog.ShowDialog()
        If dr = DialogResult.OK Then
            EditDirectorio.Text = folderBrowserDialog.SelectedPath
        End If
    End Sub
End Class
