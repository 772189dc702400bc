''' <summary>
''' Shown by ReporteadorAPP.Initialize while the main window is built.
''' </summary>
Public Class SplashScreenCubicador

    Private Sub SplashScreenCubicador_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblTitulo.Text = My.Application.Info.Title
        lblVersion.Text = String.Format("Versión {0}", My.Application.Info.Version)
    End Sub

End Class
