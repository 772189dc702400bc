''' <summary>
''' What every report entry of the report list is, so a ReporteCubicador converts to it.
''' </summary>
Public MustInherit Class BaseReporte

End Class
