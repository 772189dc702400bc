' Keeps shared application state for the report tool and starts its user interface. Settings come
' from three places: the HKLM registry key (which key depends on a test flag parsed from the
' command line), the CONFIGUR and PARGENSI tables read through AdminConexionApp, and the
' clipboard, where folder and report objects are stored under custom format names. Most values are
' cached in shared fields and read back through properties that return an empty string when unset.
' The AsignarXxx methods must run against an open connection before the matching properties return
' anything.
Imports System.IO

Public Class ReporteadorAPP
    Inherits System.ComponentModel.Component

    Public Shared MessageCaption As String = "OPUS CAD PRO - Reporteador"

    Private Shared mModoTestCubiCADor As String = String.Empty

    Private Shared rCuantificaciones As String
    Private Shared mRutaReporteador As String
    Private Shared mCatalogo As String

    '//Variables Generales
    Private Shared mObra As String

    Private Shared mEscenario As String
    Private Shared mNombreProyecto As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTA: el Diseñador de componentes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de componentes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub

    ''' <summary>
    ''' Returns the cached path when set; otherwise it reads the PathCuantificaciones registry value
    ''' on every call without storing it.
    ''' </summary>
    Public Shared Function ObtenerRutaCuantificaciones() As String
        If String.IsNullOrEmpty(rCuantificaciones) Then
            Dim ruta As String = LeerRegistroWindows("PathCuantificaciones")
            Return ruta
        Else
            Return rCuantificaciones
        End If
    End Function

    ''' <summary>
    ''' Parses the command line once and caches the result as the text "True" or "False". The first
    ''' field before ";" must convert with CBool, so "True;x" gives True. A non-boolean first field
    ''' throws, returns False, and leaves the cache empty, so parsing is retried on the next call.
    ''' </summary>
    Public Shared Function ModoTestCubiCADor() As Boolean
        Dim modo As Boolean = False

        Try
            ' IsNullValue covers Nothing, so this test reduces to "cache is Nothing or empty".
            If IsNullValue(mModoTestCubiCADor) OrElse (Not IsNullValue(mModoTestCubiCADor) AndAlso String.IsNullOrEmpty(mModoTestCubiCADor)) Then
                Dim cmdLine As String = Command()
                If Not String.IsNullOrEmpty(cmdLine) Then
                    Dim carSplit As String = ";"
                    Dim params As String() = cmdLine.Split(carSplit.ToCharArray())
                    If Not params Is Nothing AndAlso carSplit.Length > 0 AndAlso params.Length > 0 Then
                        modo = CBool(params(0))
                    End If
                End If

                mModoTestCubiCADor = CStr(modo)
                Return CBool(mModoTestCubiCADor)
            Else
                Return CBool(mModoTestCubiCADor)
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads a named value from the HKLM key chosen by the test flag, opened read-only. A missing
    ''' key shows a warning and yields an empty string. A missing value also yields an empty string,
    ''' through the GetValue default.
    ''' </summary>
    Public Shared Function LeerRegistroWindows(ByVal subkey As String) As String
        Dim valor As String = String.Empty
        Dim path As String

        If ModoTestCubiCADor() Then
            path = "SOFTWARE\CubiCADor"
        Else
            path = "SOFTWARE\OpusCADPro"
        End If

        Dim keyRegistro As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(path, False)
        If Not IsNullValue(keyRegistro) Then
            valor = CStr(keyRegistro.GetValue(subkey, String.Empty))

            keyRegistro.Close()
            keyRegistro.Dispose()
        Else
            Dim mensaje As String = String.Format("No se encontro la llave {0} en el registro windows.", subkey)
            MessageBox.Show(mensaje, ReporteadorAPP.MessageCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return valor
    End Function

    ''' <summary>
    ''' Caches the ConGen registry value. An empty result is stored too, so the registry is read
    ''' again on the next call.
    ''' </summary>
    Public Shared ReadOnly Property RutaReporteador As Object
        Get
            Dim ruta As String = mRutaReporteador
            If ruta Is Nothing OrElse String.IsNullOrEmpty(ruta) Then
                ruta = ReporteadorAPP.LeerRegistroWindows("ConGen")
            End If
            mRutaReporteador = ruta
            Return ruta
        End Get
    End Property

    ''' <summary>
    ''' Puts the object on the clipboard under a format name that matches its type. If neither type
    ''' matches, an empty DataObject still replaces the clipboard contents. Any exception is
    ''' discarded.
    ''' </summary>
    Public Shared Sub AñadirObjetoPapelera(ByVal obj As Object)

        Try
            Dim dataObj As New DataObject()

            If obj.GetType().IsAssignableFrom(GetType(ReporteCubicador)) Then
                dataObj.SetData("ReporteCubicador", obj)
            ElseIf obj.GetType().IsAssignableFrom(GetType(CarpetaCubicador)) Then
                dataObj.SetData("CarpetaCubicador", obj)
            End If

            Clipboard.SetDataObject(dataObj)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the folder from the drive root of the system directory. For example,
    ''' C:\Windows\System32 gives "C:\", and escenario "2" gives
    ''' "C:\CubiCADor\Cuantificaciones\ccad2\", with a trailing backslash. The escenario value is
    ''' not checked.
    ''' </summary>
    Public Shared ReadOnly Property ObtenerRutaCatalogo(ByVal escenario As String) As Object
        Get
            Dim rutaArchivo As String = String.Empty

            Dim rutaOrigen As String = Path.GetPathRoot(Environment.SystemDirectory)

            If Not rutaOrigen Is Nothing Then
                rutaArchivo = String.Format("{0}CubiCADor\Cuantificaciones\ccad{1}\", rutaOrigen, escenario)
            End If

            Return rutaArchivo
        End Get
    End Property

    ''' <summary>
    ''' Reads back what AñadirObjetoPapelera stored. The folder format wins when both are present.
    ''' If the folder format is present but holds another type, the result is Nothing without
    ''' checking for a report. Any clipboard error also yields Nothing.
    ''' </summary>
    Public Shared Function ObtenerTagPapelera() As Object
        Try
            Dim dataObj As IDataObject
            dataObj = Clipboard.GetDataObject

            Dim carpetad As CarpetaCubicador = Nothing
            Dim reportec As ReporteCubicador = Nothing

            If dataObj.GetDataPresent("CarpetaCubicador") Then
                carpetad = CType(dataObj.GetData("CarpetaCubicador"), CarpetaCubicador)
                If dataObj.GetData("CarpetaCubicador").GetType.IsAssignableFrom(GetType(CarpetaCubicador)) Then
                    carpetad = CType(dataObj.GetData("CarpetaCubicador"), CarpetaCubicador)
                    Return carpetad
                End If
            ElseIf dataObj.GetDataPresent("ReporteCubicador") Then
                Dim datar As ReporteCubicador = CType(dataObj.GetData("ReporteCubicador"), ReporteCubicador)

                If dataObj.GetData("ReporteCubicador").GetType.IsAssignableFrom(GetType(ReporteCubicador)) Then
                    reportec = CType(dataObj.GetData("ReporteCubicador"), ReporteCubicador)

                    Return reportec
                End If
            End If
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds an ACE OLEDB 12.0 string. The path is wrapped in double quotes so spaces survive. For
    ''' example, C:\a b\x.mdb gives Data Source = "C:\a b\x.mdb".
    ''' </summary>
    Public Shared ReadOnly Property ConnectionStringAcces(ByVal ruta As String) As Object
        Get
            Dim cn As String = String.Format("Provider=Microsoft.ACE.OLEDB.12.0; Data Source = ""{0}""", ruta)
            Return cn
        End Get
    End Property

    ''' <summary>
    ''' Devuelve true si el objeto obj es null
    ''' </summary>
    ''' <param name="obj"> Objeto a comprobar </param>
    ''' <returns>Un valor boolean indicado si "obj" es null o no</returns>
    ''' <remarks></remarks>
    Public Shared Function IsNullValue(ByVal obj As Object) As Boolean
        ' True for Nothing or DBNull.Value; an empty string counts as not null.
        Dim nulo As Boolean = False

        If obj Is Nothing Then
            nulo = True
        End If

        If (IsDBNull(obj)) Then
            nulo = True
        End If

        Return nulo
    End Function

    ''' <summary>
    ''' Runs on the STA thread from Main. The splash stays up while AdminReport's constructor runs.
    ''' Application.Run then blocks until the main form closes. Startup errors are shown with their
    ''' stack trace instead of ending the process unhandled.
    ''' </summary>
    Public Shared Sub Initialize()
        Try
            Dim mainReportform As AdminReport

            Dim splash As New SplashScreenCubicador
            splash.Show()
            ' DoEvents paints the splash now (Update alone paints nothing under Mono), before the
            ' main form's constructor runs on this same thread.
            Application.DoEvents()

            mainReportform = New AdminReport

            mainReportform.Show()
            splash.Close()
            splash.Dispose()

            Application.Run(mainReportform)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    Public Shared ReadOnly Property CatalagoActual As Object
        Get
            If Not String.IsNullOrEmpty(mCatalogo) Then
                Return mCatalogo
            Else
                Return ""
            End If
        End Get
    End Property

    Public Shared Sub AsignarCatalogoActual(ByVal conn As Common.DbConnection)
        Try
            ' Cleared first, so a failed or empty query leaves the catalog as "" rather than the
            ' previous value.
            mCatalogo = String.Empty
            Dim dt As New DataTable
            Dim sql As String = "SELECT ACTCAT FROM CONFIGUR"
            ' Only the first row of CONFIGUR is used. A missing table or column lands in the empty
            ' Catch.
            Dim adapter As Common.DbDataAdapter = AdminConexionApp.GetAdapter(conn, sql)
            adapter.Fill(dt)

            If Not IsNullValue(dt) AndAlso dt.Rows.Count > 0 Then
                If Not IsNullValue(dt.Rows(0).Item("ACTCAT")) Then
                    mCatalogo = CStr(dt.Rows(0).Item("ACTCAT"))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the first row's COLORD as text, or an empty string on no rows, DBNull or any error.
    ''' The inner Catch already swallows query failures, so the outer one only covers the return.
    ''' </summary>
    Public Shared Function ObtenerCampoaOrdenar(ByVal conn As Common.DbConnection) As String
        Try
            Dim NombreOrdenar As String = String.Empty
            Try
                Dim dt As New DataTable
                Dim sql As String = "SELECT COLORD FROM CONFIGUR"
                Dim adapter As Common.DbDataAdapter = AdminConexionApp.GetAdapter(conn, sql)
                adapter.Fill(dt)

                If Not IsNullValue(dt) AndAlso dt.Rows.Count > 0 Then
                    If Not IsNullValue(dt.Rows(0).Item("COLORD")) Then
                        NombreOrdenar = CStr(dt.Rows(0).Item("COLORD"))
                    End If
                End If
                adapter.Dispose()
            Catch ex As Exception

            End Try
            Return NombreOrdenar
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as ObtenerCampoaOrdenar, reading ORDORD, and likewise empty on no rows, DBNull
    ''' or error.
    ''' </summary>
    Public Shared Function ObtenerOrdenOrdenar(ByVal conn As Common.DbConnection) As String
        Try
            Dim OrdenaOrdenar As String = String.Empty
            Try
                Dim dt As New DataTable
                Dim sql As String = "SELECT ORDORD FROM CONFIGUR"
                Dim adapter As Common.DbDataAdapter = AdminConexionApp.GetAdapter(conn, sql)
                adapter.Fill(dt)
                If Not IsNullValue(dt) AndAlso dt.Rows.Count > 0 Then
                    If Not IsNullValue(dt.Rows(0).Item("ORDORD")) Then
                        OrdenaOrdenar = CStr(dt.Rows(0).Item("ORDORD"))
                    End If
                End If
                adapter.Dispose()
            Catch ex As Exception

            End Try
            Return OrdenaOrdenar
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    Public Shared ReadOnly Property EscenarioActual As String
        Get
            If Not String.IsNullOrEmpty(mEscenario) Then
                Return mEscenario
            Else
                Return ""
            End If
        End Get
    End Property

    ''' <summary>
    ''' Cleared first, like the catalog, so EscenarioActual is "" after any failure. The escenario
    ''' it stores is the value ObtenerRutaCatalogo expects.
    ''' </summary>
    Public Shared Sub AsignarEscenarioActual(ByVal conn As Common.DbConnection)
        Try
            mEscenario = String.Empty
            Dim dt As New DataTable
            Dim sql As String = "SELECT ACTESC  FROM CONFIGUR"
            Dim adapter As Common.DbDataAdapter = AdminConexionApp.GetAdapter(conn, sql)
            adapter.Fill(dt)

            If Not IsNullValue(dt) AndAlso dt.Rows.Count > 0 Then
                If Not IsNullValue(dt.Rows(0).Item("ACTESC")) Then
                    mEscenario = CStr(dt.Rows(0).Item("ACTESC"))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Shared ReadOnly Property NombreProyectoActual As String
        Get
            If Not String.IsNullOrEmpty(mNombreProyecto) Then
                Return mNombreProyecto
            Else
                Return ""
            End If
        End Get
    End Property

    ''' <summary>
    ''' Queries only while the cached name is empty, so after the first non-null result later calls
    ''' skip the database even for a different connection. A null or DBNull result leaves it empty
    ''' and the query repeats next time. There is no Try here, so command errors reach the caller.
    ''' </summary>
    Public Shared Sub AsignarNombreProyectoActual(ByVal conn As Common.DbConnection)
        Dim nombre As String = ""

        If String.IsNullOrEmpty(mNombreProyecto) Then
            Dim sql As String = "SELECT VALOR FROM PARGENSI WHERE VARIABLE='PROYECTO'"
            Dim cmdSelect As Common.DbCommand = CType(AdminConexionApp.GetCommand(conn, sql), Common.DbCommand)
            ' ExecuteScalar returns the first column of the first row, so duplicate PROYECTO rows
            ' resolve to whichever comes first.
            Dim res As Object = cmdSelect.ExecuteScalar()
            If Not IsNullValue(res) Then
                mNombreProyecto = CStr(res)
            End If
        End If
    End Sub
End Class
