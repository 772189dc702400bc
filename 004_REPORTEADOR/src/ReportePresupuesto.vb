''' <summary>
''' Creates the report and runs its component setup when constructed.
''' </summary>
Public Class ReportePresupuesto

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
