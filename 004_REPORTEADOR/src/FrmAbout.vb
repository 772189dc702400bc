''' <summary>
''' The about box that Ayuda opens: the program's name and version.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = String.Format("Acerca de {0}", My.Application.Info.Title)
        lblProducto.Text = My.Application.Info.ProductName
        lblVersion.Text = String.Format("Versión {0}", My.Application.Info.Version)
    End Sub

End Class
