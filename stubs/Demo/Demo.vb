' Not a stand-in: writes a demo installation of the reporting program into a folder, so that the
' program has data to show under Mono. Run it with MONO_REGISTRY_PATH set (make-demo.sh does): the
' registry keys go to Mono's file registry, never to a real one. The folder gets
'   registry\            the keys (when MONO_REGISTRY_PATH points there)
'   Sistema\             CubiCADor.mdb, the system database (current project, formula library)
'   Reportes\            CubiCADor.xml, the report index; Estandar\ the templates; Misreportes\
'   Cuantificaciones\    one folder per work, each with its works database ccadx.mdb
'   Imagenes\            the pictures the databases name
' The databases are SQLite files, as the database engine stand-in (stubs/DataEngine) reads them.

Imports System.IO
Imports System.Xml
Imports Microsoft.Win32

Public Module Programa

    ''' <summary>The demo folder, absolute, with '/' separators.</summary>
    Private raiz As String

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: mono Demo.exe DIR   (with MONO_REGISTRY_PATH=DIR/registry)")
            Return 2
        End If
        If String.IsNullOrEmpty(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")) Then
            Console.Error.WriteLine("MONO_REGISTRY_PATH is not set; the demo writes registry keys only to Mono's file registry.")
            Return 2
        End If
        raiz = Path.GetFullPath(args(0)).TrimEnd("/"c)

        For Each carpeta In {"Sistema", "Reportes/Estandar", "Reportes/Misreportes", "Cuantificaciones", "Imagenes"}
            Directory.CreateDirectory(Local(carpeta))
        Next

        ' The program joins "\ccadx.mdb", "\CubiCADor.xml"... to these values and reads them with
        ' MONO_IOMAP=all, so they are written Windows-style.
        EscribirRegistro(RutaPrograma("Sistema"), RutaPrograma("Reportes"), RutaPrograma("Cuantificaciones"))

        Imagenes.Crear()
        ' The current project is one of the two works.
        Datos.CrearSistema(Local("Sistema/CubiCADor.mdb"), "EDIFICIO")
        Datos.CrearObra(Local("Cuantificaciones/EDIFICIO/ccadx.mdb"), Datos.Edificio())
        Datos.CrearObra(Local("Cuantificaciones/BODEGA/ccadx.mdb"), Datos.Bodega())
        Plantillas.Crear(Local("Reportes/Estandar"))
        EscribirIndice()

        Console.WriteLine("Demo installation written to " & raiz)
        Return 0
    End Function

    ''' <summary>A path inside the demo folder, for this program's own file access.</summary>
    Public Function Local(ByVal relativa As String) As String
        Return raiz & "/" & relativa
    End Function

    ''' <summary>The same path as the program is given it: Windows-style, '\' separators.</summary>
    Public Function RutaPrograma(ByVal relativa As String) As String
        Return Local(relativa).Replace("/", "\")
    End Function

    ''' <summary>
    ''' The values ReporteadorAPP.LeerRegistroWindows reads, under HKEY_LOCAL_MACHINE: the normal key
    ''' and the test-mode key (first argument True).
    ''' </summary>
    Private Sub EscribirRegistro(ByVal sistema As String, ByVal conGen As String, ByVal cuantificaciones As String)
        For Each clave In {"SOFTWARE\OpusCADPro", "SOFTWARE\CubiCADor"}
            Using llave As RegistryKey = Registry.LocalMachine.CreateSubKey(clave)
                llave.SetValue("Sistema", sistema)
                llave.SetValue("ConGen", conGen)
                llave.SetValue("PathCuantificaciones", cuantificaciones)
                llave.Flush()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Reportes\CubiCADor.xml as ConfigurarArbolObra reads it: one root folder whose first child
    ''' holds the standard reports and whose second holds the user's reports. Each folder's
    ''' Direccion ends in its normalized name and each report file is
    ''' "&lt;folder&gt;\&lt;type&gt;&lt;normalized name&gt;.repx", as the program names new ones.
    ''' </summary>
    Private Sub EscribirIndice()
        Dim estandar = {({"Entidades", "0", "0Entidades.repx"}), ({"Generador SI", "1", "1GeneradorSI.repx"}),
                        ({"Presupuesto", "2", "2Presupuesto.repx"}), ({"Fotográfico", "5", "5Fotografico.repx"})}
        ' The user's reports start as copies of the templates; Generador de muros is itself a
        ' template (Plantilla 1), which the new report dialog lists.
        Dim usuario = {({"Presupuesto resumido", "2", "2Presupuestoresumido.repx", "2Presupuesto.repx"}),
                       ({"Generador de muros", "1", "1Generadordemuros.repx", "1GeneradorSI.repx", "1"})}
        For Each r In usuario
            File.Copy(Local("Reportes/Estandar/" & r(3)), Local("Reportes/Misreportes/" & r(2)), True)
        Next

        Dim ajustes As New XmlWriterSettings With {.Indent = True, .Encoding = New Text.UTF8Encoding(False)}
        Using xml As XmlWriter = XmlWriter.Create(Local("Reportes/CubiCADor.xml"), ajustes)
            xml.WriteStartElement("Reportes")
            xml.WriteStartElement("Carpeta")
            xml.WriteAttributeString("Nombre", "Reportes")
            xml.WriteAttributeString("Direccion", RutaPrograma("Reportes"))
            EscribirCarpeta(xml, "Estandar", "Estandar", "Estandar", estandar)
            EscribirCarpeta(xml, "Mis reportes", "Misreportes", "Usuario", usuario)
            xml.WriteEndElement()
            xml.WriteEndElement()
        End Using
    End Sub

    Private Sub EscribirCarpeta(ByVal xml As XmlWriter, ByVal nombre As String, ByVal carpeta As String, ByVal categoria As String, ByVal reportes As String()())
        xml.WriteStartElement("Carpeta")
        xml.WriteAttributeString("Nombre", nombre)
        xml.WriteAttributeString("Direccion", RutaPrograma("Reportes/" & carpeta))
        For Each r In reportes
            xml.WriteStartElement("Reporte")
            xml.WriteAttributeString("Nombre", r(0))
            xml.WriteAttributeString("Categoria", categoria)
            xml.WriteAttributeString("Archivo", RutaPrograma("Reportes/" & carpeta & "/" & r(2)))
            xml.WriteAttributeString("Plantilla", If(r.Length > 4, r(4), "0"))
            xml.WriteAttributeString("TipoReporte", r(1))
            xml.WriteEndElement()
        Next
        xml.WriteEndElement()
    End Sub

End Module
