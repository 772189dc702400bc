<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReporteConceptos
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ReportDesigner
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblResponsableEmpresa1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDireccionEmpresa1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCargoEmpresa1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDireccionEmpresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEmpresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea46 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea44 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea43 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblEmpresa1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea45 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCargo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDireccionCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCargoCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblResponsableCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCargoEmpresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblResponsableEmpresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCliente1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblResponsableCliente1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDireccionCliente1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea34 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea35 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea32 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea33 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea38 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea39 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea36 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea37 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea30 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea26 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea41 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea31 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea25 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea28 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea40 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea24 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ReporteConceptoDataset1 As ReporteConceptoDataset
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFecha As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFecha1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblElaboro1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFormula As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblUbicacion1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblElaboro As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCantidadConcepto1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line23 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblEtiqueta1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHoja As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblHoja1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFormula1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblConcepto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblConcepto1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblClave As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClave1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlano1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProyecto1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnidad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContrato1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContrato As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblF2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEje1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDe1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblA1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFormulaConcepto1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line16 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line21 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line22 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line20 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line17 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line18 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line19 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblTitulo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo2 As DevExpress.XtraReports.UI.XRLabel
End Class
