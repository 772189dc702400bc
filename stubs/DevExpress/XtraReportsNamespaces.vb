' Stands in for the vendor's report parameter, localization, extension and design-time namespaces; the program imports them without using their members, so each holds one empty type.

Namespace DevExpress.XtraReports.Parameters

    ''' <summary>A value asked from the user when a report is shown. Not used yet.</summary>
    Public Class Parameter
    End Class

End Namespace

Namespace DevExpress.XtraReports.Localization

    ''' <summary>Supplies the texts of the report user interface. Not used yet.</summary>
    Public Class ReportLocalizer
    End Class

End Namespace

Namespace DevExpress.XtraReports.Extensions

    ''' <summary>Extends the report designer. Not used yet.</summary>
    Public Class ReportDesignExtension
    End Class

End Namespace

Namespace DevExpress.XtraReports.Design

    ''' <summary>Design-time services of the report designer. Not used yet.</summary>
    Public Class XRDesignerHost
    End Class

End Namespace
