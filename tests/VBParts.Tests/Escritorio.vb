Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Microsoft.Win32
Imports Mono.Data.Sqlite
Imports REPORTEADOR

' The program keeps shared state and one registry per process: its tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the reporting program as its start does (ReporteadorAPP.Initialize) on a thread of its
''' own, answers the message boxes it shows and hands the main window to the test once the
''' program's message loop runs; then closes the window.
''' </summary>
Friend Class Escritorio

    ''' <summary>The texts of the message boxes shown, in order.</summary>
    Public ReadOnly Mensajes As New List(Of String)
    ''' <summary>Picks the answer to a message box from its text; OK when it returns None.</summary>
    Public Responder As Func(Of String, DialogResult) = Function(texto) DialogResult.None
    ''' <summary>Answers any other modal form the program shows (its own dialogs), on each tick while it is open and no box is. It runs in the box timer's tick, which does not tick again meanwhile: an answer that may open a box is posted with BeginInvoke.</summary>
    Public Dialogo As Action(Of Form)
    ''' <summary>Stands in for the command line's first argument True (test mode).</summary>
    Public ModoTest As Boolean
    Private falla As Exception

    Public Sub Ejecutar(ByVal accion As Action(Of AdminReport))
        ' Each run is a fresh start of the program: what ReporteadorAPP read before is forgotten.
        For Each campo In GetType(ReporteadorAPP).GetFields(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(String))
            campo.SetValue(Nothing, Nothing)
        Next
        GetType(ReporteadorAPP).GetField("mModoTestCubiCADor", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, If(ModoTest, "True", String.Empty))
        Dim hilo As New Thread(Sub() Correr(accion))
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.Start()
        If Not hilo.Join(TimeSpan.FromSeconds(90)) Then
            Throw New TimeoutException("The program did not close")
        End If
        If falla IsNot Nothing Then Throw New Exception(falla.Message, falla)
    End Sub

    Private Sub Correr(ByVal accion As Action(Of AdminReport))
        Dim hecho As Boolean = False
        ' Two timers: the boxes the test's own action opens are answered while it runs.
        Dim cajas As New System.Windows.Forms.Timer With {.Interval = 100}
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler cajas.Tick,
            Sub()
                Dim abiertas = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                For Each caja In abiertas
                    Dim texto As String = CStr(caja.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(caja))
                    Mensajes.Add(texto)
                    Dim respuesta As DialogResult = Responder(texto)
                    caja.DialogResult = If(respuesta = DialogResult.None, DialogResult.OK, respuesta)
                Next
                ' A dialog waits while a message box it opened is open.
                If abiertas.Count > 0 OrElse Dialogo Is Nothing Then Return
                For Each forma In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.GetType().Name <> "MessageBoxForm").ToList()
                    Dialogo(forma)
                Next
            End Sub
        AddHandler reloj.Tick,
            Sub()
                Dim formas = Application.OpenForms.Cast(Of Form)().ToList()
                Dim ventana = formas.OfType(Of AdminReport)().FirstOrDefault()
                ' Once the splash and the start's boxes are gone the main window is in
                ' Application.Run.
                If hecho OrElse ventana Is Nothing OrElse Not ventana.Visible OrElse formas.Any(Function(f) TypeOf f Is SplashScreenCubicador OrElse f.GetType().Name = "MessageBoxForm") Then Return
                hecho = True
                Try
                    accion(ventana)
                Catch ex As Exception
                    falla = ex
                End Try
                ventana.Close()
            End Sub
        cajas.Start()
        reloj.Start()
        ReporteadorAPP.Initialize()
        reloj.Dispose()
        cajas.Dispose()
    End Sub

End Class

''' <summary>
''' The demo installation (stubs/Demo) written into a temporary folder and its keys into this
''' process's registry (MONO_REGISTRY_PATH), as the start command has it.
''' </summary>
Friend Class Instalacion

    Public ReadOnly Carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        If Demo.Programa.Main({Carpeta}) <> 0 Then Throw New InvalidOperationException("demo installation")
    End Sub

    Public Function Ruta(ByVal relativa As String) As String
        Return Path.Combine(Carpeta, relativa)
    End Function

    ''' <summary>Runs one statement on a database of the installation; values go in as parameters.</summary>
    Public Sub Ejecutar(ByVal baseDatos As String, ByVal sql As String, ParamArray valores As Object())
        Using conn As New SqliteConnection("Data Source=" & Ruta(baseDatos)), cmd As New SqliteCommand(sql, conn)
            conn.Open()
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Removes both registry keys the program reads.</summary>
    Public Shared Sub BorrarRegistro()
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\OpusCADPro", False)
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\CubiCADor", False)
    End Sub

End Class
