Class Program
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Punto de entrada principal de la aplicación.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(True)
        ' Blocks here, running the message loop until the main report window closes.
        ReporteadorAPP.Initialize()
    End Sub
End Class
