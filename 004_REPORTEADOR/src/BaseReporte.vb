''' <summary>
''' What every report entry of the report list is, so a ReporteCubicador converts to it.
''' </summary>
<Serializable>
Public MustInherit Class BaseReporte

End Class
