Imports System.Reflection
Imports System.Threading
Imports REPORTEADOR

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
    Private falla As Exception

    Public Sub Ejecutar(ByVal accion As Action(Of AdminReport))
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
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                Dim formas = Application.OpenForms.Cast(Of Form)().ToList()
                For Each caja In formas.Where(Function(f) f.GetType().Name = "MessageBoxForm")
                    Dim texto As String = CStr(caja.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(caja))
                    Mensajes.Add(texto)
                    Dim respuesta As DialogResult = Responder(texto)
                    caja.DialogResult = If(respuesta = DialogResult.None, DialogResult.OK, respuesta)
                    Return
                Next
                Dim ventana = formas.OfType(Of AdminReport)().FirstOrDefault()
                ' Once the splash is gone the main window is in Application.Run.
                If hecho OrElse ventana Is Nothing OrElse Not ventana.Visible OrElse formas.OfType(Of SplashScreenCubicador)().Any() Then Return
                hecho = True
                Try
                    accion(ventana)
                Catch ex As Exception
                    falla = ex
                End Try
                ventana.Close()
            End Sub
        reloj.Start()
        ReporteadorAPP.Initialize()
        reloj.Dispose()
    End Sub

End Class
