' Not a stand-in: the demo's report templates, made from the reporting program's own report
' classes, and the small pictures its databases name.

Imports System.Drawing
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports REPORTEADOR

Module Plantillas

    ''' <summary>
    ''' Reportes\Estandar\: the templates the program opens for a new report of each type and for
    ''' the formula library preview. The photographic one has no class of its own: a report bound
    ''' to ReporteFotograficoDataset (its HP rows, with a picture per concept).
    ''' </summary>
    Public Sub Crear(ByVal carpeta As String)
        Guardar(New ReporteEntidad(), carpeta & "/0Entidades.repx")
        Guardar(New ReporteConceptos(), carpeta & "/1GeneradorSI.repx")
        Guardar(New ReportePresupuesto(), carpeta & "/2Presupuesto.repx")
        Guardar(Fotografico(), carpeta & "/5Fotografico.repx")
        Guardar(New ReporteBiblioteca(), carpeta & "/Biblioteca.repx")
    End Sub

    Private Function Fotografico() As XtraReport
        Dim reporte As New XtraReport With {.Name = "ReporteFotografico", .DataSource = New ReporteFotograficoDataset(), .DataMember = "HP"}
        Dim detalle As New DetailBand With {.Name = "Detalle", .HeightF = 260}
        Dim concepto As New XRLabel With {.Name = "lblConcepto", .LocationFloat = New DevExpress.Utils.PointFloat(0, 0), .SizeF = New SizeF(650, 25)}
        concepto.DataBindings.Add(New XRBinding("Text", Nothing, "HP.descripcio"))
        Dim cantidad As New XRLabel With {.Name = "lblCantidad", .LocationFloat = New DevExpress.Utils.PointFloat(0, 25), .SizeF = New SizeF(650, 25)}
        cantidad.DataBindings.Add(New XRBinding("Text", Nothing, "HP.cantidad", "{0:N2}"))
        Dim imagen As New XRPictureBox With {.Name = "picConcepto", .LocationFloat = New DevExpress.Utils.PointFloat(0, 55), .SizeF = New SizeF(260, 200)}
        imagen.DataBindings.Add(New XRBinding("ImageUrl", Nothing, "HP.pathImagen"))
        detalle.Controls.AddRange({concepto, cantidad, imagen})
        reporte.Bands.Add(detalle)
        Return reporte
    End Function

    ''' <summary>
    ''' SaveLayout writes the layout; where the report stand-in does not write a file yet, an empty
    ''' one is left so that the program finds the template.
    ''' </summary>
    Private Sub Guardar(ByVal reporte As XtraReport, ByVal archivo As String)
        If File.Exists(archivo) Then File.Delete(archivo)
        reporte.SaveLayout(archivo)
        If Not File.Exists(archivo) Then File.WriteAllText(archivo, String.Empty)
        reporte.Dispose()
    End Sub

End Module

Module Imagenes

    ''' <summary>Imagenes\: a sketch per formula and concept, and two site photos.</summary>
    Public Sub Crear()
        For Each nombre In {"C01", "C02", "C03", "C04", "C05", "M01", "M02", "M03", "10", "11", "12", "13"}
            Dibujar("formula-" & nombre, Color.White, Color.SteelBlue, nombre)
        Next
        Dibujar("foto-1", Color.BurlyWood, Color.SaddleBrown, "Foto 1")
        Dibujar("foto-2", Color.LightGray, Color.DimGray, "Foto 2")
    End Sub

    Private Sub Dibujar(ByVal nombre As String, ByVal fondo As Color, ByVal trazo As Color, ByVal texto As String)
        Using imagen As New Bitmap(160, 120), g = Graphics.FromImage(imagen), pluma As New Pen(trazo, 3), pincel As New SolidBrush(trazo), letra As New Font(FontFamily.GenericSansSerif, 14)
            g.Clear(fondo)
            g.DrawRectangle(pluma, 20, 20, 120, 70)
            g.DrawString(texto, letra, pincel, 24, 94)
            imagen.Save(Local("Imagenes/" & nombre & ".png"), Imaging.ImageFormat.Png)
        End Using
    End Sub

End Module
