' Not a stand-in: the demo's databases, with the tables and columns the reporting program's SQL
' and typed datasets name. Column types are chosen so that Mono's SQLite provider returns the
' types the typed datasets declare: TEXT for strings, DOUBLE for Double, INT for Integer.

Imports System.IO
Imports Mono.Data.Sqlite

Module Datos

    ''' <summary>One work: its catalogs, scenarios, entities and configuration.</summary>
    Public Class Obra
        Public Descripcion As String
        Public Ubicacion As String
        ''' <summary>Current catalog and scenario (CONFIGUR.ACTCAT / ACTESC).</summary>
        Public CatalogoActual As String
        Public EscenarioActual As String
        ''' <summary>idcat, folder name of the catalog (its last path part names it).</summary>
        Public Catalogos As New List(Of String())
        ''' <summary>idcat, idesc, description, quantity factor.</summary>
        Public Escenarios As New List(Of Object())
    End Class

    ''' <summary>idcon, description, unit, unit price, TIPO, formula handle (CONCEPTO or own).</summary>
    Private ReadOnly ConceptosCatalogo1 As Object()() = {
        New Object() {"C01", "Excavación a mano en terreno tipo II", "m3", 85.5, "1", "F-EXC"},
        New Object() {"C02", "Muro de block de concreto de 15 cm", "m2", 320.0, "1", "F-MUR"},
        New Object() {"C03", "Losa de concreto armado de 10 cm", "m2", 950.0, "1", "F-LOS"},
        New Object() {"C04", "Aplanado de mezcla en muros", "m2", 145.0, "1", "CONCEPTO"},
        New Object() {"C05", "Limpieza y trazo del terreno", "m2", 12.5, "2", "F-LIM"}}

    Private ReadOnly ConceptosCatalogo2 As Object()() = {
        New Object() {"M01", "Cemento gris", "ton", 3200.0, "1", "F-CEM"},
        New Object() {"M02", "Varilla corrugada de 3/8", "ton", 18500.0, "1", "CONCEPTO"},
        New Object() {"M03", "Block de concreto 15x20x40", "pza", 14.0, "2", "F-BLK"}}

    Public Function Edificio() As Obra
        Dim o As New Obra With {.Descripcion = "Edificio de oficinas", .Ubicacion = "Av. Reforma 100", .CatalogoActual = "1", .EscenarioActual = "2"}
        o.Catalogos.Add({"1", "PRECIOS-2024"})
        o.Catalogos.Add({"2", "MATERIALES"})
        o.Escenarios.Add(New Object() {"1", "1", "Proyecto base", 1.0})
        o.Escenarios.Add(New Object() {"1", "2", "Ampliación planta alta", 1.5})
        o.Escenarios.Add(New Object() {"2", "1", "Insumos", 0.8})
        Return o
    End Function

    Public Function Bodega() As Obra
        Dim o As New Obra With {.Descripcion = "Bodega industrial", .Ubicacion = "Parque industrial norte", .CatalogoActual = "1", .EscenarioActual = "1"}
        o.Catalogos.Add({"1", "PRECIOS-2024"})
        o.Escenarios.Add(New Object() {"1", "1", "Nave principal", 2.0})
        Return o
    End Function

    ''' <summary>
    ''' The system database: PARGENSI with the current project's name and BIBFOR,
    ''' the formula library tree: Tipo 1 and 2 rows are folders, Tipo 3 rows formulas, linked by
    ''' Key / ParentKey. Key holds whole numbers (the library preview filters on "Key = n").
    ''' </summary>
    Public Sub CrearSistema(ByVal archivo As String, ByVal proyecto As String)
        Using conn = Abrir(archivo)
            Ejecutar(conn, "CREATE TABLE PARGENSI (VARIABLE TEXT, VALOR TEXT)")
            Insertar(conn, "PARGENSI", {"VARIABLE", "VALOR"}, {"PROYECTO", proyecto})
            Insertar(conn, "PARGENSI", {"VARIABLE", "VALOR"}, {"VERSION", "1"})

            Dim columnas As New List(Of String) From {"Tipo", "ParentKey", "Key", "Formula", "TextoNodo", "Descripcio", "Descripcion", "Unidad"}
            Dim tipos As New List(Of String) From {"TEXT", "TEXT", "TEXT", "TEXT", "TEXT", "TEXT", "TEXT", "TEXT"}
            For i = 1 To 10
                columnas.AddRange({"TF" & i, "NF" & i, "VF" & i})
                tipos.AddRange({"TEXT", "TEXT", "DOUBLE"})
            Next
            columnas.Add("PATHIMAGEN")
            tipos.Add("TEXT")
            Crear(conn, "BIBFOR", columnas, tipos)

            ' Folders: Tipo, Key, ParentKey, text.
            For Each f In {({"1", "1", "", "1-Generico"}), ({"1", "2", "", "2-Estructura"}),
                           ({"2", "3", "2", "Muros"}), ({"2", "4", "2", "Losas"})}
                Insertar(conn, "BIBFOR", {"Tipo", "Key", "ParentKey", "TextoNodo"}, {f(0), f(1), If(f(2) = "", CObj(DBNull.Value), f(2)), f(3)})
            Next
            ' Formulas: Key, ParentKey, text, formula, unit, variable names and values.
            Dim formulas = {
                New Object() {"10", "1", "Área de rectángulo", "L*A", "m2", New String() {"Largo", "Ancho"}, New Double() {4, 3}},
                New Object() {"11", "1", "Longitud lineal", "L", "m", New String() {"Largo"}, New Double() {12}},
                New Object() {"12", "3", "Muro de block", "L*H", "m2", New String() {"Largo", "Alto"}, New Double() {6, 2.5}},
                New Object() {"13", "4", "Volumen de losa", "L*A*E", "m3", New String() {"Largo", "Ancho", "Espesor"}, New Double() {8, 5, 0.1}}}
            For Each f In formulas
                Dim nombres = DirectCast(f(5), String()), valores = DirectCast(f(6), Double())
                Dim cols As New List(Of String) From {"Tipo", "Key", "ParentKey", "TextoNodo", "Formula", "Unidad", "Descripcio", "Descripcion", "PATHIMAGEN"}
                Dim vals As New List(Of Object) From {"3", f(0), f(1), f(2), f(3), f(4), f(2), f(2), RutaPrograma("Imagenes/formula-" & CStr(f(0)) & ".png")}
                For i = 0 To nombres.Length - 1
                    cols.AddRange({"TF" & (i + 1), "NF" & (i + 1), "VF" & (i + 1)})
                    vals.AddRange({"1", nombres(i), valores(i)})
                Next
                Insertar(conn, "BIBFOR", cols.ToArray(), vals.ToArray())
            Next
        End Using
    End Sub

    ''' <summary>
    ''' A works database: CATALOGO, ESCENARI, CONFIGUR, one HP&lt;idcat&gt;-&lt;idesc&gt; table per
    ''' scenario, ENTENESC, GPOCON, GENERADO, FORMULAS and REPFOT. A concept's IDUNI equals its
    ''' IDCON, which the other tables' IDCON refer to. HP.CANTIDAD is the sum of the concept's
    ''' GENERADO quantities in that scenario.
    ''' </summary>
    Public Sub CrearObra(ByVal archivo As String, ByVal obra As Obra)
        Directory.CreateDirectory(Path.GetDirectoryName(archivo))
        Using conn = Abrir(archivo)
            Ejecutar(conn, "CREATE TABLE CATALOGO (IDCAT TEXT, NOMCAT TEXT, PATHCAT TEXT, TIPCAT TEXT)")
            For Each c In obra.Catalogos
                Insertar(conn, "CATALOGO", {"IDCAT", "NOMCAT", "PATHCAT", "TIPCAT"}, {c(0), c(1), "C:\CubiCADor\Catalogos\" & c(1), "0"})
            Next

            Ejecutar(conn, "CREATE TABLE ESCENARI (IDCAT TEXT, IDESC TEXT, DESCRIPCIO TEXT, CAMUSU1 TEXT, CAMUSU2 TEXT, CAMUSU3 TEXT, CAMUSU4 TEXT, CAMUSU5 TEXT)")
            For Each e In obra.Escenarios
                Insertar(conn, "ESCENARI", {"IDCAT", "IDESC", "DESCRIPCIO"}, {e(0), e(1), e(2)})
            Next

            CrearConfiguracion(conn, obra)

            Dim generado As New List(Of String) From {"IDCAT", "IDESC", "IDCON", "HANENT", "MACA1", "ETIQUETA", "EJE", "DE", "A", "TIPOFOR", "FORMULA", "DESCRIPCIO"}
            Dim tiposGenerado As New List(Of String)(Enumerable.Repeat("TEXT", generado.Count))
            For i = 1 To 10
                generado.Add("VF" & i)
                tiposGenerado.Add("DOUBLE")
            Next
            generado.AddRange({"CANTIDAD", "VISTA", "PATHIMAGEN"})
            tiposGenerado.AddRange({"DOUBLE", "TEXT", "TEXT"})
            Crear(conn, "GENERADO", generado, tiposGenerado)

            Ejecutar(conn, "CREATE TABLE ENTENESC (IDCAT TEXT, IDESC TEXT, HANENT TEXT, MCA1 TEXT)")
            Ejecutar(conn, "CREATE TABLE GPOCON (IDGPO TEXT, IDUNI TEXT)")
            Ejecutar(conn, "CREATE TABLE REPFOT (IDCAT TEXT, IDCON TEXT, HANDLE TEXT, IDFOTO INT, PATHIMAGEN TEXT, TIPOIMAGEN TEXT, COMENTARIO TEXT)")
            Dim formulas As New List(Of String) From {"IDCAT", "IDCON", "FORMULA", "COLOR", "DESCRIPCIO"}
            Dim tiposFormulas As New List(Of String) From {"TEXT", "TEXT", "TEXT", "INT", "TEXT"}
            For i = 1 To 10
                formulas.AddRange({"TF" & i, "NF" & i, "VF" & i})
                tiposFormulas.AddRange({"TEXT", "TEXT", "DOUBLE"})
            Next
            formulas.AddRange({"HANDLE", "PATHIMAGEN"})
            tiposFormulas.AddRange({"TEXT", "TEXT"})
            Crear(conn, "FORMULAS", formulas, tiposFormulas)

            For Each c In obra.Catalogos
                Dim conceptos = If(c(0) = "1", ConceptosCatalogo1, ConceptosCatalogo2)
                Dim grupo = 0
                For Each k In conceptos
                    Dim idcon = CStr(k(0))
                    Insertar(conn, "FORMULAS", {"IDCAT", "IDCON", "FORMULA", "COLOR", "DESCRIPCIO", "TF1", "NF1", "VF1", "TF2", "NF2", "VF2", "HANDLE", "PATHIMAGEN"},
                             {c(0), idcon, "L*A", 3, k(1), "1", "Largo", 1.0, "1", "Ancho", 1.0, k(5), RutaPrograma("Imagenes/formula-" & idcon & ".png")})
                    grupo += 1
                    Insertar(conn, "GPOCON", {"IDGPO", "IDUNI"}, {"G" & c(0) & "-" & ((grupo + 1) \ 2), idcon})
                Next
                ' Photos of the first two concepts of the catalog.
                For n = 0 To 1
                    For foto = 1 To 2
                        Insertar(conn, "REPFOT", {"IDCAT", "IDCON", "HANDLE", "IDFOTO", "PATHIMAGEN", "TIPOIMAGEN", "COMENTARIO"},
                                 {c(0), conceptos(n)(0), "CONCEPTO", n * 2 + foto, RutaPrograma("Imagenes/foto-" & foto & ".png"), "png", "Avance de " & CStr(conceptos(n)(1)).ToLower() & ", vista " & foto})
                    Next
                Next

                For Each e In obra.Escenarios.Where(Function(x) CStr(x(0)) = c(0))
                    CrearEscenario(conn, c(0), CStr(e(1)), CDbl(e(3)), conceptos)
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' One scenario: three entities in ENTENESC, two GENERADO rows per TIPO 1 concept (one per
    ''' entity, the first marked MACA1='1'), and the HP table with every concept, the first two
    ''' marked MCA='1'.
    ''' </summary>
    Private Sub CrearEscenario(ByVal conn As SqliteConnection, ByVal idcat As String, ByVal idesc As String, ByVal factor As Double, ByVal conceptos As Object()())
        Dim entidades = Enumerable.Range(1, 3).Select(Function(n) String.Format("{0}A{1}{2}", idcat, idesc, n)).ToArray()
        For n = 0 To entidades.Length - 1
            Insertar(conn, "ENTENESC", {"IDCAT", "IDESC", "HANENT", "MCA1"}, {idcat, idesc, entidades(n), If(n = 0, "1", "0")})
        Next

        Dim tabla = String.Format("HP{0}-{1}", idcat, idesc)
        Ejecutar(conn, "CREATE TABLE [" & tabla & "] (IDUNI TEXT, IDCAT TEXT, IDCON TEXT, DESCRIPCIO TEXT, UNIDAD TEXT, CANTIDAD DOUBLE, PRECIO DOUBLE, IMPORTE DOUBLE, MCA TEXT, TIPO TEXT)")
        Dim orden = 0
        For Each k In conceptos
            Dim idcon = CStr(k(0))
            Dim cantidad = 0.0
            If CStr(k(4)) = "1" Then
                For n = 0 To 1
                    Dim largo = Math.Round((4 + orden + n) * factor, 2), ancho = 2.5 + n
                    Insertar(conn, "GENERADO", {"IDCAT", "IDESC", "IDCON", "HANENT", "MACA1", "ETIQUETA", "EJE", "DE", "A", "TIPOFOR", "FORMULA", "DESCRIPCIO", "VF1", "VF2", "CANTIDAD", "VISTA", "PATHIMAGEN"},
                             {idcat, idesc, idcon, entidades(n), If(n = 0, "1", "0"), idcon & "-" & (n + 1), CStr(ChrW(AscW("A"c) + orden)), CStr(n + 1), CStr(n + 2), "1", "L*A", k(1), largo, ancho, largo * ancho, "PLANTA", RutaPrograma("Imagenes/formula-" & idcon & ".png")})
                    cantidad += largo * ancho
                Next
            End If
            Insertar(conn, "[" & tabla & "]", {"IDUNI", "IDCAT", "IDCON", "DESCRIPCIO", "UNIDAD", "CANTIDAD", "PRECIO", "IMPORTE", "MCA", "TIPO"},
                     {idcon, idcat, idcon, k(1), k(2), cantidad, k(3), cantidad * CDbl(k(3)), If(orden < 2, "1", "0"), k(4)})
            orden += 1
        Next
    End Sub

    ''' <summary>
    ''' CONFIGUR: the columns of the typed datasets' CONFIGURACION tables, plus COLORD / ORDORD,
    ''' the field and direction the generator rows are sorted by. One row.
    ''' </summary>
    Private Sub CrearConfiguracion(ByVal conn As SqliteConnection, ByVal obra As Obra)
        Dim columnas = {"ACTCAT", "ACTCON", "ACTESC", "CAMUSU1", "CAMUSU2", "CAMUSU3", "CAMUSU4", "CARRESCTE", "CARRESEMP",
                        "CONCAT", "CONCUA", "CONESC", "CONFOR", "CONGPO", "DESPRO", "DIRCTE", "DIREMP", "ELAPRO", "ENC1", "ENC2",
                        "ENC3", "FECHACON", "FECHAPRO", "GUID", "NUMCONPRO", "PLAPRO", "PP1", "PP2", "PP3", "RAZSOCCTE",
                        "RAZSOCEMP", "RESCTE", "RESEMP", "UBIPRO", "COLORD", "ORDORD"}
        Crear(conn, "CONFIGUR", columnas, Enumerable.Repeat("TEXT", columnas.Length))
        Dim valores As New Dictionary(Of String, Object) From {
            {"ACTCAT", obra.CatalogoActual}, {"ACTESC", obra.EscenarioActual}, {"ACTCON", "C01"},
            {"DESPRO", obra.Descripcion}, {"UBIPRO", obra.Ubicacion}, {"ELAPRO", "Ing. Laura Méndez"},
            {"FECHAPRO", "15/03/2024"}, {"FECHACON", "01/04/2024"}, {"NUMCONPRO", "OB-2024-017"}, {"PLAPRO", "120 días"},
            {"RAZSOCEMP", "Constructora del Valle S.A. de C.V."}, {"DIREMP", "Calle Juárez 45"}, {"RESEMP", "Arq. Pedro Ruiz"},
            {"CARRESEMP", "Director de obra"}, {"RAZSOCCTE", "Inmobiliaria Centro S.A."}, {"DIRCTE", "Av. Hidalgo 300"},
            {"RESCTE", "Lic. Ana Torres"}, {"CARRESCTE", "Apoderada"}, {"ENC1", "Presupuesto de obra"},
            {"ENC2", obra.Descripcion}, {"ENC3", ""}, {"GUID", Guid.NewGuid().ToString()},
            {"COLORD", "ETIQUETA"}, {"ORDORD", "ASC"}}
        Insertar(conn, "CONFIGUR", valores.Keys.ToArray(), valores.Values.ToArray())
    End Sub

    Private Function Abrir(ByVal archivo As String) As SqliteConnection
        If File.Exists(archivo) Then File.Delete(archivo)
        Dim conn As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = archivo}.ConnectionString)
        conn.Open()
        Return conn
    End Function

    Private Sub Ejecutar(ByVal conn As SqliteConnection, ByVal sql As String)
        Using cmd As New SqliteCommand(sql, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Crear(ByVal conn As SqliteConnection, ByVal tabla As String, ByVal columnas As IEnumerable(Of String), ByVal tipos As IEnumerable(Of String))
        Ejecutar(conn, "CREATE TABLE " & tabla & " (" & String.Join(", ", columnas.Zip(tipos, Function(c, t) "[" & c & "] " & t)) & ")")
    End Sub

    ''' <summary>One row; the values go in as parameters.</summary>
    Private Sub Insertar(ByVal conn As SqliteConnection, ByVal tabla As String, ByVal columnas As String(), ByVal valores As Object())
        Dim sql = String.Format("INSERT INTO {0} ({1}) VALUES ({2})", tabla,
                                String.Join(", ", columnas.Select(Function(c) "[" & c & "]")),
                                String.Join(", ", columnas.Select(Function(c, i) "@p" & i)))
        Using cmd As New SqliteCommand(sql, conn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
