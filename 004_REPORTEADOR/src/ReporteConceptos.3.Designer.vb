Partial Public Class ReporteConceptos
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
