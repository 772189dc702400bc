<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportePresupuesto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Conceptos = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrecio = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblImporte = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescripcion = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCantidad = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MargenSuperior = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.lblTitulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MargenInferior = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportePresupuestoDataset1 = New REPORTEADOR.ReportePresupuestoDataset()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblImporte1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrecio1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescripcion1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCantidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        CType(Me.ReportePresupuestoDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Conceptos
        '
        Me.Conceptos.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.lblPrecio, Me.lblImporte, Me.lblDescripcion, Me.lblCantidad, Me.XrLabel1})
        Me.Conceptos.HeightF = 27.86458!
        Me.Conceptos.Name = "Conceptos"
        Me.Conceptos.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Conceptos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "HP.idcon")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(5.208333!, 2.000014!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(62.5!, 23.0!)
        Me.XrLabel2.Text = "XrLabel2"
        '
        'lblPrecio
        '
        Me.lblPrecio.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "HP.precio", "{0:$0.00}")})
        Me.lblPrecio.LocationFloat = New DevExpress.Utils.PointFloat(548.0!, 2.0!)
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrecio.SizeF = New System.Drawing.SizeF(106.917!, 23.0!)
        Me.lblPrecio.StylePriority.UseTextAlignment = False
        Me.lblPrecio.Text = "lblPrecio"
        Me.lblPrecio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblImporte
        '
        Me.lblImporte.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "HP.importe", "{0:$0.00}")})
        Me.lblImporte.LocationFloat = New DevExpress.Utils.PointFloat(657.0!, 2.0!)
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblImporte.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblImporte.StylePriority.UseTextAlignment = False
        Me.lblImporte.Text = "lblImporte"
        Me.lblImporte.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblDescripcion.CanGrow = False
        Me.lblDescripcion.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "HP.descripcio")})
        Me.lblDescripcion.LocationFloat = New DevExpress.Utils.PointFloat(75.0!, 1.999982!)
        Me.lblDescripcion.Multiline = True
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescripcion.SizeF = New System.Drawing.SizeF(334.7917!, 23.0!)
        Me.lblDescripcion.Text = "lblDescripcion"
        '
        'lblCantidad
        '
        Me.lblCantidad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "HP.cantidad")})
        Me.lblCantidad.LocationFloat = New DevExpress.Utils.PointFloat(485.5!, 2.000014!)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCantidad.SizeF = New System.Drawing.SizeF(62.5!, 23.0!)
        Me.lblCantidad.StylePriority.UseTextAlignment = False
        Me.lblCantidad.Text = "lblCantidad"
        Me.lblCantidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "HP.unidad")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(420.2083!, 1.999982!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(59.375!, 23.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'MargenSuperior
        '
        Me.MargenSuperior.HeightF = 0.9999911!
        Me.MargenSuperior.Name = "MargenSuperior"
        Me.MargenSuperior.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.MargenSuperior.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitulo2
        '
        Me.lblTitulo2.Font = New System.Drawing.Font("Arial", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo2.LocationFloat = New DevExpress.Utils.PointFloat(455.0417!, 0.0!)
        Me.lblTitulo2.Name = "lblTitulo2"
        Me.lblTitulo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitulo2.SizeF = New System.Drawing.SizeF(271.9583!, 27.16666!)
        Me.lblTitulo2.StylePriority.UseFont = False
        Me.lblTitulo2.StylePriority.UseTextAlignment = False
        Me.lblTitulo2.Text = "Reporte Presupuesto"
        Me.lblTitulo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitulo1
        '
        Me.lblTitulo1.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitulo1.Name = "lblTitulo1"
        Me.lblTitulo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitulo1.SizeF = New System.Drawing.SizeF(301.0416!, 40.08332!)
        Me.lblTitulo1.StylePriority.UseFont = False
        Me.lblTitulo1.StylePriority.UseTextAlignment = False
        Me.lblTitulo1.Text = "CubiCADor"
        Me.lblTitulo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MargenInferior
        '
        Me.MargenInferior.HeightF = 61.08335!
        Me.MargenInferior.Name = "MargenInferior"
        Me.MargenInferior.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.MargenInferior.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportePresupuestoDataset1
        '
        Me.ReportePresupuestoDataset1.DataSetName = "ReportePresupuestoDataset"
        Me.ReportePresupuestoDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabel4
        '
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(417.0832!, 69.04185!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(62.5!, 23.0!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Unidad"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(5.208333!, 69.04185!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(62.5!, 23.0!)
        Me.XrLabel3.Text = "Clave"
        '
        'Linea1
        '
        Me.Linea1.LocationFloat = New DevExpress.Utils.PointFloat(5.208333!, 92.04187!)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.SizeF = New System.Drawing.SizeF(751.7918!, 2.0!)
        '
        'lblImporte1
        '
        Me.lblImporte1.LocationFloat = New DevExpress.Utils.PointFloat(657.0001!, 69.04185!)
        Me.lblImporte1.Name = "lblImporte1"
        Me.lblImporte1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblImporte1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblImporte1.StylePriority.UseTextAlignment = False
        Me.lblImporte1.Text = "Importe"
        Me.lblImporte1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPrecio1
        '
        Me.lblPrecio1.LocationFloat = New DevExpress.Utils.PointFloat(548.0!, 69.04185!)
        Me.lblPrecio1.Name = "lblPrecio1"
        Me.lblPrecio1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrecio1.SizeF = New System.Drawing.SizeF(106.917!, 23.0!)
        Me.lblPrecio1.StylePriority.UseTextAlignment = False
        Me.lblPrecio1.Text = "Precio"
        Me.lblPrecio1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDescripcion1
        '
        Me.lblDescripcion1.LocationFloat = New DevExpress.Utils.PointFloat(75.0!, 69.04185!)
        Me.lblDescripcion1.Name = "lblDescripcion1"
        Me.lblDescripcion1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescripcion1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblDescripcion1.Text = "Descripción"
        '
        'lblCantidad1
        '
        Me.lblCantidad1.LocationFloat = New DevExpress.Utils.PointFloat(479.5832!, 69.04185!)
        Me.lblCantidad1.Name = "lblCantidad1"
        Me.lblCantidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCantidad1.SizeF = New System.Drawing.SizeF(68.41678!, 23.0!)
        Me.lblCantidad1.StylePriority.UseTextAlignment = False
        Me.lblCantidad1.Text = "Cantidad"
        Me.lblCantidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDescripcion1, Me.lblCantidad1, Me.lblPrecio1, Me.lblImporte1, Me.Linea1, Me.XrLabel3, Me.XrLabel4, Me.lblTitulo1, Me.lblTitulo2})
        Me.PageHeader.HeightF = 94.04187!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.HeightF = 23.95833!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.HeightF = 13.54167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportePresupuesto
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Conceptos, Me.MargenSuperior, Me.MargenInferior, Me.PageHeader, Me.PageFooter, Me.ReportHeader})
        Me.DataMember = "PRESUPUESTO"
        Me.DataSource = Me.ReportePresupuestoDataset1
        Me.Margins = New System.Drawing.Printing.Margins(25, 35, 1, 61)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "11.1"
        CType(Me.ReportePresupuestoDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Conceptos As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents MargenSuperior As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents MargenInferior As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblTitulo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrecio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblImporte As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescripcion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCantidad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportePresupuestoDataset1 As REPORTEADOR.ReportePresupuestoDataset
    Friend WithEvents lblImporte1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrecio1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescripcion1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCantidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
End Class
