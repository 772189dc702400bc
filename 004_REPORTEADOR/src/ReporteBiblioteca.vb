' Attaches a handler to its own BeforePrint event; the handler takes no action.
Imports DevExpress.XtraReports.UI
Public Class ReporteBiblioteca


    Private Sub ReporteBiblioteca_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

    End Sub


End Class
