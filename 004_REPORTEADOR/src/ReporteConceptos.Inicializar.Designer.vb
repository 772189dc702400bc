Partial Class ReporteConceptos
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the ReportDesigner
    'It can be modified using the ReportDesigner.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea34 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea35 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea32 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea33 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea38 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea39 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea36 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea37 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea30 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea26 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea41 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea31 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea25 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea28 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea40 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea24 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblTitulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFecha = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFecha1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblElaboro1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFormula = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblUbicacion1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblElaboro = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line7 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCantidadConcepto1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line23 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblEtiqueta1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHoja = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblHoja1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFormula1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblConcepto = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea3 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblConcepto1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblClave = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblClave1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProyecto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlano1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlano = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProyecto1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnidad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContrato1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContrato = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line9 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblF2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEje1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDe1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblA1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFormulaConcepto1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line13 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line14 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line15 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line12 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line8 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line10 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line11 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line16 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line21 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line22 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea5 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line20 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line17 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line18 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line19 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblResponsableEmpresa1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDireccionEmpresa1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCargoEmpresa1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDireccionEmpresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEmpresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea46 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea44 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea43 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblEmpresa1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea45 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCargo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDireccionCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCargoCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblResponsableCliente = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCargoEmpresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblResponsableEmpresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCliente1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblResponsableCliente1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDireccionCliente1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReporteConceptoDataset1 = New REPORTEADOR.ReporteConceptoDataset()
        CType(Me.ReporteConceptoDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLine2, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.XrLine14, Me.XrLine8, Me.Linea34, Me.Linea35, Me.Linea32, Me.Linea33, Me.Linea38, Me.Linea39, Me.Linea36, Me.Linea37, Me.Linea30, Me.Linea26, Me.Linea41, Me.Linea31, Me.Linea25, Me.Linea28, Me.Linea40, Me.Linea24, Me.XrLine1})
        Me.Detail.HeightF = 42.875!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.CANTIDAD")})
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(956.0!, 10.49995!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(49.50012!, 23.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "XrLabel16"
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.FORMULA")})
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(865.0002!, 2.083319!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(84.7915!, 36.41666!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF9")})
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(730.7101!, 10.50001!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(67.29004!, 23.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "XrLabel14"
        '
        'XrLine2
        '
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(800.0001!, 2.000028!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(2.500061!, 38.79166!)
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF8")})
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(668.4128!, 10.49995!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(57.5!, 23.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF7")})
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(604.5833!, 10.49994!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(59.99982!, 23.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF6")})
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(542.5001!, 10.49994!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(59.58319!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLabel10
        '
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF5")})
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(480.0001!, 10.49994!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(57.08313!, 23.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF4")})
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(417.5001!, 10.49994!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(57.49988!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF3")})
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(355.0001!, 10.50001!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(59.99991!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF2")})
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(292.5001!, 10.49994!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(56.83319!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF10")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(802.5002!, 10.49998!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(59.99994!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF1")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(227.5!, 10.49995!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(59.99998!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.A")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(178.0!, 10.49994!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(45.41667!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.DE")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(121.8846!, 10.50001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(53.11542!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.EJE")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(64.5!, 10.49997!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(51.95898!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.ETIQUETA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(2.500032!, 10.49997!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(59.99997!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLine14
        '
        Me.XrLine14.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine14.LocationFloat = New DevExpress.Utils.PointFloat(1008.5!, 1.083327!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(2.5!, 39.54168!)
        '
        'XrLine8
        '
        Me.XrLine8.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(862.5001!, 2.000017!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(2.500061!, 38.79166!)
        '
        'Linea34
        '
        Me.Linea34.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea34.LocationFloat = New DevExpress.Utils.PointFloat(290.0!, 0.9999924!)
        Me.Linea34.Name = "Linea34"
        Me.Linea34.SizeF = New System.Drawing.SizeF(2.500031!, 39.54169!)
        '
        'Linea35
        '
        Me.Linea35.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea35.LocationFloat = New DevExpress.Utils.PointFloat(352.5!, 0.9999924!)
        Me.Linea35.Name = "Linea35"
        Me.Linea35.SizeF = New System.Drawing.SizeF(2.500061!, 39.54169!)
        '
        'Linea32
        '
        Me.Linea32.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea32.LocationFloat = New DevExpress.Utils.PointFloat(175.0!, 0.9999924!)
        Me.Linea32.Name = "Linea32"
        Me.Linea32.SizeF = New System.Drawing.SizeF(2.500031!, 39.5417!)
        '
        'Linea33
        '
        Me.Linea33.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea33.LocationFloat = New DevExpress.Utils.PointFloat(225.0!, 0.9999924!)
        Me.Linea33.Name = "Linea33"
        Me.Linea33.SizeF = New System.Drawing.SizeF(2.500031!, 39.54169!)
        '
        'Linea38
        '
        Me.Linea38.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea38.LocationFloat = New DevExpress.Utils.PointFloat(540.0001!, 0.9999924!)
        Me.Linea38.Name = "Linea38"
        Me.Linea38.SizeF = New System.Drawing.SizeF(2.500061!, 40.62503!)
        '
        'Linea39
        '
        Me.Linea39.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea39.LocationFloat = New DevExpress.Utils.PointFloat(602.0833!, 0.9999924!)
        Me.Linea39.Name = "Linea39"
        Me.Linea39.SizeF = New System.Drawing.SizeF(2.500061!, 40.62502!)
        '
        'Linea36
        '
        Me.Linea36.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea36.LocationFloat = New DevExpress.Utils.PointFloat(415.0!, 0.9999924!)
        Me.Linea36.Name = "Linea36"
        Me.Linea36.SizeF = New System.Drawing.SizeF(2.500061!, 39.54169!)
        '
        'Linea37
        '
        Me.Linea37.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea37.LocationFloat = New DevExpress.Utils.PointFloat(477.5!, 0.9999924!)
        Me.Linea37.Name = "Linea37"
        Me.Linea37.SizeF = New System.Drawing.SizeF(2.500061!, 38.54167!)
        '
        'Linea30
        '
        Me.Linea30.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea30.LocationFloat = New DevExpress.Utils.PointFloat(62.5!, 4.083327!)
        Me.Linea30.Name = "Linea30"
        Me.Linea30.SizeF = New System.Drawing.SizeF(2.0!, 34.41665!)
        '
        'Linea26
        '
        Me.Linea26.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.9999924!)
        Me.Linea26.Name = "Linea26"
        Me.Linea26.SizeF = New System.Drawing.SizeF(2.500033!, 38.54167!)
        '
        'Linea41
        '
        Me.Linea41.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea41.LocationFloat = New DevExpress.Utils.PointFloat(725.9127!, 0.9999924!)
        Me.Linea41.Name = "Linea41"
        Me.Linea41.SizeF = New System.Drawing.SizeF(2.500061!, 38.79166!)
        '
        'Linea31
        '
        Me.Linea31.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea31.LocationFloat = New DevExpress.Utils.PointFloat(116.459!, 2.000017!)
        Me.Linea31.Name = "Linea31"
        Me.Linea31.SizeF = New System.Drawing.SizeF(2.500031!, 38.54168!)
        '
        'Linea25
        '
        Me.Linea25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 38.49998!)
        Me.Linea25.Name = "Linea25"
        Me.Linea25.SizeF = New System.Drawing.SizeF(1011.0!, 4.375019!)
        '
        'Linea28
        '
        Me.Linea28.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.9999924!)
        Me.Linea28.Name = "Linea28"
        Me.Linea28.SizeF = New System.Drawing.SizeF(2.500015!, 40.87499!)
        '
        'Linea40
        '
        Me.Linea40.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea40.LocationFloat = New DevExpress.Utils.PointFloat(664.5831!, 0.9999924!)
        Me.Linea40.Name = "Linea40"
        Me.Linea40.SizeF = New System.Drawing.SizeF(2.500122!, 40.62502!)
        '
        'Linea24
        '
        Me.Linea24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Linea24.Name = "Linea24"
        Me.Linea24.SizeF = New System.Drawing.SizeF(1011.0!, 2.083312!)
        '
        'XrLine1
        '
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(950.0001!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2.5!, 39.54168!)
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 21.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BottomMargin.HeightF = 15.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseFont = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo2, Me.lblTitulo1, Me.lblFecha, Me.lblFecha1, Me.lblElaboro1, Me.lblFormula, Me.Line6, Me.lblUbicacion1, Me.Linea4, Me.lblElaboro, Me.Line7, Me.lblCantidadConcepto1, Me.Line23, Me.lblEtiqueta1, Me.lblHoja, Me.lblHoja1, Me.lblFormula1, Me.lblConcepto, Me.Linea3, Me.Linea2, Me.lblConcepto1, Me.Linea1, Me.lblClave, Me.lblClave1, Me.lblUnidad1, Me.lblProyecto, Me.lblPlano1, Me.lblPlano, Me.lblProyecto1, Me.lblUnidad, Me.lblContrato1, Me.lblContrato, Me.Line9, Me.lblF2, Me.lblF3, Me.lblF4, Me.lblF1, Me.lblEje1, Me.lblDe1, Me.lblA1, Me.lblF5, Me.lblF10, Me.lblFormulaConcepto1, Me.lblF9, Me.lblF6, Me.lblF7, Me.lblF8, Me.Line13, Me.Line14, Me.Line15, Me.Line12, Me.Line8, Me.Line10, Me.Line11, Me.Line16, Me.Line21, Me.Line22, Me.Linea5, Me.Line20, Me.Line17, Me.Line18, Me.Line19})
        Me.PageHeader.HeightF = 224.7396!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitulo2
        '
        Me.lblTitulo2.Font = New System.Drawing.Font("Arial", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo2.LocationFloat = New DevExpress.Utils.PointFloat(628.6251!, 12.91666!)
        Me.lblTitulo2.Name = "lblTitulo2"
        Me.lblTitulo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitulo2.SizeF = New System.Drawing.SizeF(382.375!, 27.16666!)
        Me.lblTitulo2.StylePriority.UseFont = False
        Me.lblTitulo2.StylePriority.UseTextAlignment = False
        Me.lblTitulo2.Text = "Cuantificación por concepto"
        Me.lblTitulo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitulo1
        '
        Me.lblTitulo1.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo1.LocationFloat = New DevExpress.Utils.PointFloat(2.500037!, 0.0!)
        Me.lblTitulo1.Name = "lblTitulo1"
        Me.lblTitulo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitulo1.SizeF = New System.Drawing.SizeF(301.0416!, 40.08332!)
        Me.lblTitulo1.StylePriority.UseFont = False
        Me.lblTitulo1.StylePriority.UseTextAlignment = False
        Me.lblTitulo1.Text = "CubiCADor"
        Me.lblTitulo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFecha
        '
        Me.lblFecha.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFecha.LocationFloat = New DevExpress.Utils.PointFloat(895.3046!, 108.0729!)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFecha.SizeF = New System.Drawing.SizeF(99.99982!, 23.0!)
        Me.lblFecha.StylePriority.UseBorders = False
        Me.lblFecha.StylePriority.UseTextAlignment = False
        Me.lblFecha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFecha1
        '
        Me.lblFecha1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha1.LocationFloat = New DevExpress.Utils.PointFloat(823.5275!, 108.0729!)
        Me.lblFecha1.Name = "lblFecha1"
        Me.lblFecha1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFecha1.SizeF = New System.Drawing.SizeF(69.79!, 18.0!)
        Me.lblFecha1.StylePriority.UseFont = False
        Me.lblFecha1.StylePriority.UseTextAlignment = False
        Me.lblFecha1.Text = "FECHA:"
        Me.lblFecha1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblElaboro1
        '
        Me.lblElaboro1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElaboro1.LocationFloat = New DevExpress.Utils.PointFloat(823.5275!, 83.07291!)
        Me.lblElaboro1.Name = "lblElaboro1"
        Me.lblElaboro1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblElaboro1.SizeF = New System.Drawing.SizeF(69.79!, 18.0!)
        Me.lblElaboro1.StylePriority.UseFont = False
        Me.lblElaboro1.StylePriority.UseTextAlignment = False
        Me.lblElaboro1.Text = "ELABORÓ:"
        Me.lblElaboro1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFormula
        '
        Me.lblFormula.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFormula.LocationFloat = New DevExpress.Utils.PointFloat(802.2919!, 138.5729!)
        Me.lblFormula.Name = "lblFormula"
        Me.lblFormula.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFormula.SizeF = New System.Drawing.SizeF(197.0!, 32.0!)
        Me.lblFormula.StylePriority.UseBorders = False
        Me.lblFormula.StylePriority.UseTextAlignment = False
        Me.lblFormula.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Line6
        '
        Me.Line6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 220.5729!)
        Me.Line6.Name = "Line6"
        Me.Line6.SizeF = New System.Drawing.SizeF(1011.0!, 2.083328!)
        '
        'lblUbicacion1
        '
        Me.lblUbicacion1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUbicacion1.LocationFloat = New DevExpress.Utils.PointFloat(414.3785!, 58.07293!)
        Me.lblUbicacion1.Name = "lblUbicacion1"
        Me.lblUbicacion1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUbicacion1.SizeF = New System.Drawing.SizeF(85.41333!, 18.0!)
        Me.lblUbicacion1.StylePriority.UseFont = False
        Me.lblUbicacion1.StylePriority.UseTextAlignment = False
        Me.lblUbicacion1.Text = "UBICACIÓN:"
        Me.lblUbicacion1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Linea4
        '
        Me.Linea4.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea4.LocationFloat = New DevExpress.Utils.PointFloat(1010.792!, 45.57292!)
        Me.Linea4.Name = "Linea4"
        Me.Linea4.SizeF = New System.Drawing.SizeF(2.083374!, 130.125!)
        '
        'lblElaboro
        '
        Me.lblElaboro.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblElaboro.LocationFloat = New DevExpress.Utils.PointFloat(895.3046!, 83.07291!)
        Me.lblElaboro.Name = "lblElaboro"
        Me.lblElaboro.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblElaboro.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblElaboro.StylePriority.UseBorders = False
        Me.lblElaboro.StylePriority.UseTextAlignment = False
        Me.lblElaboro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Line7
        '
        Me.Line7.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 195.5729!)
        Me.Line7.Name = "Line7"
        Me.Line7.SizeF = New System.Drawing.SizeF(2.500033!, 25.0!)
        '
        'lblCantidadConcepto1
        '
        Me.lblCantidadConcepto1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadConcepto1.LocationFloat = New DevExpress.Utils.PointFloat(952.2919!, 200.6736!)
        Me.lblCantidadConcepto1.Name = "lblCantidadConcepto1"
        Me.lblCantidadConcepto1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCantidadConcepto1.SizeF = New System.Drawing.SizeF(56.62506!, 16.79851!)
        Me.lblCantidadConcepto1.StylePriority.UseFont = False
        Me.lblCantidadConcepto1.StylePriority.UseTextAlignment = False
        Me.lblCantidadConcepto1.Text = "Cantidad"
        Me.lblCantidadConcepto1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line23
        '
        Me.Line23.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line23.LocationFloat = New DevExpress.Utils.PointFloat(1008.917!, 197.5729!)
        Me.Line23.Name = "Line23"
        Me.Line23.SizeF = New System.Drawing.SizeF(2.083374!, 23.0!)
        '
        'lblEtiqueta1
        '
        Me.lblEtiqueta1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtiqueta1.LocationFloat = New DevExpress.Utils.PointFloat(2.500057!, 201.941!)
        Me.lblEtiqueta1.Name = "lblEtiqueta1"
        Me.lblEtiqueta1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEtiqueta1.SizeF = New System.Drawing.SizeF(59.79177!, 16.53116!)
        Me.lblEtiqueta1.StylePriority.UseFont = False
        Me.lblEtiqueta1.StylePriority.UseTextAlignment = False
        Me.lblEtiqueta1.Text = "Etiqueta"
        Me.lblEtiqueta1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblHoja
        '
        Me.lblHoja.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblHoja.LocationFloat = New DevExpress.Utils.PointFloat(895.3046!, 58.07293!)
        Me.lblHoja.Name = "lblHoja"
        Me.lblHoja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHoja.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblHoja.StylePriority.UseBorders = False
        Me.lblHoja.StylePriority.UseTextAlignment = False
        Me.lblHoja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblHoja1
        '
        Me.lblHoja1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoja1.LocationFloat = New DevExpress.Utils.PointFloat(845.3046!, 58.07293!)
        Me.lblHoja1.Name = "lblHoja1"
        Me.lblHoja1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHoja1.SizeF = New System.Drawing.SizeF(47.92!, 18.0!)
        Me.lblHoja1.StylePriority.UseFont = False
        Me.lblHoja1.StylePriority.UseTextAlignment = False
        Me.lblHoja1.Text = "HOJA:"
        Me.lblHoja1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFormula1
        '
        Me.lblFormula1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula1.LocationFloat = New DevExpress.Utils.PointFloat(732.5019!, 145.5729!)
        Me.lblFormula1.Name = "lblFormula1"
        Me.lblFormula1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFormula1.SizeF = New System.Drawing.SizeF(69.79!, 18.0!)
        Me.lblFormula1.StylePriority.UseFont = False
        Me.lblFormula1.StylePriority.UseTextAlignment = False
        Me.lblFormula1.Text = "FÓRMULA:"
        Me.lblFormula1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblConcepto
        '
        Me.lblConcepto.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblConcepto.LocationFloat = New DevExpress.Utils.PointFloat(99.79177!, 138.5729!)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblConcepto.SizeF = New System.Drawing.SizeF(614.9985!, 32.00001!)
        Me.lblConcepto.StylePriority.UseBorders = False
        Me.lblConcepto.StylePriority.UseTextAlignment = False
        Me.lblConcepto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'Linea3
        '
        Me.Linea3.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.57292!)
        Me.Linea3.Name = "Linea3"
        Me.Linea3.SizeF = New System.Drawing.SizeF(2.500034!, 130.5!)
        '
        'Linea2
        '
        Me.Linea2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 175.6979!)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.SizeF = New System.Drawing.SizeF(1011.0!, 5.500008!)
        '
        'lblConcepto1
        '
        Me.lblConcepto1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConcepto1.LocationFloat = New DevExpress.Utils.PointFloat(9.791772!, 145.5729!)
        Me.lblConcepto1.Name = "lblConcepto1"
        Me.lblConcepto1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblConcepto1.SizeF = New System.Drawing.SizeF(90.0!, 17.99999!)
        Me.lblConcepto1.StylePriority.UseFont = False
        Me.lblConcepto1.StylePriority.UseTextAlignment = False
        Me.lblConcepto1.Text = "CONCEPTO:"
        Me.lblConcepto1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Linea1
        '
        Me.Linea1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.57292!)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.SizeF = New System.Drawing.SizeF(1011.0!, 2.0!)
        '
        'lblClave
        '
        Me.lblClave.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblClave.LocationFloat = New DevExpress.Utils.PointFloat(99.79177!, 108.0729!)
        Me.lblClave.Multiline = True
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClave.SizeF = New System.Drawing.SizeF(255.2083!, 23.0!)
        Me.lblClave.StylePriority.UseBorders = False
        Me.lblClave.StylePriority.UseTextAlignment = False
        Me.lblClave.Text = vbCrLf
        Me.lblClave.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblClave1
        '
        Me.lblClave1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClave1.LocationFloat = New DevExpress.Utils.PointFloat(9.791772!, 108.0729!)
        Me.lblClave1.Name = "lblClave1"
        Me.lblClave1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClave1.SizeF = New System.Drawing.SizeF(90.00001!, 18.0!)
        Me.lblClave1.StylePriority.UseFont = False
        Me.lblClave1.StylePriority.UseTextAlignment = False
        Me.lblClave1.Text = "CLAVE:"
        Me.lblClave1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUnidad1
        '
        Me.lblUnidad1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidad1.LocationFloat = New DevExpress.Utils.PointFloat(414.3785!, 108.0729!)
        Me.lblUnidad1.Name = "lblUnidad1"
        Me.lblUnidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnidad1.SizeF = New System.Drawing.SizeF(85.41339!, 17.99999!)
        Me.lblUnidad1.StylePriority.UseFont = False
        Me.lblUnidad1.StylePriority.UseTextAlignment = False
        Me.lblUnidad1.Text = "UNIDAD:"
        Me.lblUnidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblProyecto
        '
        Me.lblProyecto.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblProyecto.LocationFloat = New DevExpress.Utils.PointFloat(99.79177!, 58.07293!)
        Me.lblProyecto.Multiline = True
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProyecto.SizeF = New System.Drawing.SizeF(255.2083!, 23.0!)
        Me.lblProyecto.StylePriority.UseBorders = False
        Me.lblProyecto.StylePriority.UseTextAlignment = False
        Me.lblProyecto.Text = vbCrLf
        Me.lblProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPlano1
        '
        Me.lblPlano1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlano1.LocationFloat = New DevExpress.Utils.PointFloat(414.3785!, 83.07291!)
        Me.lblPlano1.Name = "lblPlano1"
        Me.lblPlano1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlano1.SizeF = New System.Drawing.SizeF(85.41333!, 18.0!)
        Me.lblPlano1.StylePriority.UseFont = False
        Me.lblPlano1.StylePriority.UseTextAlignment = False
        Me.lblPlano1.Text = "PLANO:"
        Me.lblPlano1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPlano
        '
        Me.lblPlano.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPlano.LocationFloat = New DevExpress.Utils.PointFloat(499.7918!, 83.07291!)
        Me.lblPlano.Name = "lblPlano"
        Me.lblPlano.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlano.SizeF = New System.Drawing.SizeF(212.5001!, 23.0!)
        Me.lblPlano.StylePriority.UseBorders = False
        Me.lblPlano.StylePriority.UseTextAlignment = False
        Me.lblPlano.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblProyecto1
        '
        Me.lblProyecto1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProyecto1.LocationFloat = New DevExpress.Utils.PointFloat(9.791772!, 58.07293!)
        Me.lblProyecto1.Name = "lblProyecto1"
        Me.lblProyecto1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProyecto1.SizeF = New System.Drawing.SizeF(89.99999!, 18.0!)
        Me.lblProyecto1.StylePriority.UseFont = False
        Me.lblProyecto1.StylePriority.UseTextAlignment = False
        Me.lblProyecto1.Text = "PROYECTO:"
        Me.lblProyecto1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUnidad
        '
        Me.lblUnidad.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblUnidad.LocationFloat = New DevExpress.Utils.PointFloat(499.7918!, 108.0729!)
        Me.lblUnidad.Name = "lblUnidad"
        Me.lblUnidad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnidad.SizeF = New System.Drawing.SizeF(212.5001!, 23.0!)
        Me.lblUnidad.StylePriority.UseBorders = False
        Me.lblUnidad.StylePriority.UseTextAlignment = False
        Me.lblUnidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblContrato1
        '
        Me.lblContrato1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContrato1.LocationFloat = New DevExpress.Utils.PointFloat(9.791772!, 83.07291!)
        Me.lblContrato1.Name = "lblContrato1"
        Me.lblContrato1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContrato1.SizeF = New System.Drawing.SizeF(90.00001!, 18.0!)
        Me.lblContrato1.StylePriority.UseFont = False
        Me.lblContrato1.StylePriority.UseTextAlignment = False
        Me.lblContrato1.Text = "CONTRATO:"
        Me.lblContrato1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblContrato
        '
        Me.lblContrato.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblContrato.LocationFloat = New DevExpress.Utils.PointFloat(99.79177!, 83.07291!)
        Me.lblContrato.Multiline = True
        Me.lblContrato.Name = "lblContrato"
        Me.lblContrato.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContrato.SizeF = New System.Drawing.SizeF(255.2083!, 23.0!)
        Me.lblContrato.StylePriority.UseBorders = False
        Me.lblContrato.StylePriority.UseTextAlignment = False
        Me.lblContrato.Text = vbCrLf
        Me.lblContrato.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Line9
        '
        Me.Line9.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line9.LocationFloat = New DevExpress.Utils.PointFloat(116.2508!, 198.6563!)
        Me.Line9.Name = "Line9"
        Me.Line9.SizeF = New System.Drawing.SizeF(2.0!, 19.91661!)
        '
        'lblF2
        '
        Me.lblF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf2", "F2 {0}")})
        Me.lblF2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2.LocationFloat = New DevExpress.Utils.PointFloat(289.7917!, 200.941!)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF2.SizeF = New System.Drawing.SizeF(59.33328!, 17.6319!)
        Me.lblF2.StylePriority.UseFont = False
        Me.lblF2.StylePriority.UseTextAlignment = False
        Me.lblF2.Text = "lblF2"
        Me.lblF2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF3
        '
        Me.lblF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf3", "F3 {0}")})
        Me.lblF3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF3.LocationFloat = New DevExpress.Utils.PointFloat(352.2918!, 200.6736!)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF3.SizeF = New System.Drawing.SizeF(59.99997!, 18.79851!)
        Me.lblF3.StylePriority.UseFont = False
        Me.lblF3.StylePriority.UseTextAlignment = False
        Me.lblF3.Text = "lblF3"
        Me.lblF3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF4
        '
        Me.lblF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf4", "F4 {0}")})
        Me.lblF4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF4.LocationFloat = New DevExpress.Utils.PointFloat(414.7918!, 200.6736!)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF4.SizeF = New System.Drawing.SizeF(59.99997!, 16.79851!)
        Me.lblF4.StylePriority.UseFont = False
        Me.lblF4.StylePriority.UseTextAlignment = False
        Me.lblF4.Text = "lblF4"
        Me.lblF4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF1
        '
        Me.lblF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf1", "F1 {0}")})
        Me.lblF1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF1.LocationFloat = New DevExpress.Utils.PointFloat(227.2918!, 200.941!)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF1.SizeF = New System.Drawing.SizeF(59.99998!, 18.53191!)
        Me.lblF1.StylePriority.UseFont = False
        Me.lblF1.StylePriority.UseTextAlignment = False
        Me.lblF1.Text = "lblF1"
        Me.lblF1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEje1
        '
        Me.lblEje1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEje1.LocationFloat = New DevExpress.Utils.PointFloat(64.79176!, 200.941!)
        Me.lblEje1.Name = "lblEje1"
        Me.lblEje1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEje1.SizeF = New System.Drawing.SizeF(51.45895!, 19.61452!)
        Me.lblEje1.StylePriority.UseFont = False
        Me.lblEje1.StylePriority.UseTextAlignment = False
        Me.lblEje1.Text = "Eje"
        Me.lblEje1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDe1
        '
        Me.lblDe1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDe1.LocationFloat = New DevExpress.Utils.PointFloat(121.6764!, 200.941!)
        Me.lblDe1.Name = "lblDe1"
        Me.lblDe1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDe1.SizeF = New System.Drawing.SizeF(45.2509!, 19.63193!)
        Me.lblDe1.StylePriority.UseFont = False
        Me.lblDe1.StylePriority.UseTextAlignment = False
        Me.lblDe1.Text = "De"
        Me.lblDe1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblA1
        '
        Me.lblA1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.LocationFloat = New DevExpress.Utils.PointFloat(177.7918!, 200.941!)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblA1.SizeF = New System.Drawing.SizeF(45.41666!, 18.6319!)
        Me.lblA1.StylePriority.UseFont = False
        Me.lblA1.StylePriority.UseTextAlignment = False
        Me.lblA1.Text = "A"
        Me.lblA1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblF5
        '
        Me.lblF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf5", "F5 {0}")})
        Me.lblF5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF5.LocationFloat = New DevExpress.Utils.PointFloat(477.2918!, 200.6736!)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF5.SizeF = New System.Drawing.SizeF(59.58322!, 18.79849!)
        Me.lblF5.StylePriority.UseFont = False
        Me.lblF5.StylePriority.UseTextAlignment = False
        Me.lblF5.Text = "lblF5"
        Me.lblF5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF10
        '
        Me.lblF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf10", "F10 {0}")})
        Me.lblF10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF10.LocationFloat = New DevExpress.Utils.PointFloat(807.2789!, 200.941!)
        Me.lblF10.Name = "lblF10"
        Me.lblF10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF10.SizeF = New System.Drawing.SizeF(48.01288!, 16.79854!)
        Me.lblF10.StylePriority.UseFont = False
        Me.lblF10.StylePriority.UseTextAlignment = False
        Me.lblF10.Text = "lblF10"
        Me.lblF10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFormulaConcepto1
        '
        Me.lblFormulaConcepto1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormulaConcepto1.LocationFloat = New DevExpress.Utils.PointFloat(864.7917!, 200.6736!)
        Me.lblFormulaConcepto1.Name = "lblFormulaConcepto1"
        Me.lblFormulaConcepto1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFormulaConcepto1.SizeF = New System.Drawing.SizeF(85.00006!, 16.79852!)
        Me.lblFormulaConcepto1.StylePriority.UseFont = False
        Me.lblFormulaConcepto1.StylePriority.UseTextAlignment = False
        Me.lblFormulaConcepto1.Text = "Fórmula"
        Me.lblFormulaConcepto1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF9
        '
        Me.lblF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf9", "F9 {0}")})
        Me.lblF9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF9.LocationFloat = New DevExpress.Utils.PointFloat(732.5019!, 200.6736!)
        Me.lblF9.Name = "lblF9"
        Me.lblF9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF9.SizeF = New System.Drawing.SizeF(59.57953!, 16.79858!)
        Me.lblF9.StylePriority.UseFont = False
        Me.lblF9.StylePriority.UseTextAlignment = False
        Me.lblF9.Text = "lblF9"
        Me.lblF9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF6
        '
        Me.lblF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf6", "F6 {0}")})
        Me.lblF6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF6.LocationFloat = New DevExpress.Utils.PointFloat(539.7919!, 200.6736!)
        Me.lblF6.Name = "lblF6"
        Me.lblF6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF6.SizeF = New System.Drawing.SizeF(62.08319!, 17.89926!)
        Me.lblF6.StylePriority.UseFont = False
        Me.lblF6.StylePriority.UseTextAlignment = False
        Me.lblF6.Text = "lblF6"
        Me.lblF6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF7
        '
        Me.lblF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf7", "F7 {0}")})
        Me.lblF7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF7.LocationFloat = New DevExpress.Utils.PointFloat(604.3751!, 200.6736!)
        Me.lblF7.Name = "lblF7"
        Me.lblF7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF7.SizeF = New System.Drawing.SizeF(59.99982!, 16.79851!)
        Me.lblF7.StylePriority.UseFont = False
        Me.lblF7.StylePriority.UseTextAlignment = False
        Me.lblF7.Text = "lblF7"
        Me.lblF7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF8
        '
        Me.lblF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.nf8", "F8 {0}")})
        Me.lblF8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF8.LocationFloat = New DevExpress.Utils.PointFloat(667.4128!, 201.941!)
        Me.lblF8.Name = "lblF8"
        Me.lblF8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF8.SizeF = New System.Drawing.SizeF(57.29175!, 16.53108!)
        Me.lblF8.StylePriority.UseFont = False
        Me.lblF8.StylePriority.UseTextAlignment = False
        Me.lblF8.Text = "lblF8"
        Me.lblF8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line13
        '
        Me.Line13.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line13.LocationFloat = New DevExpress.Utils.PointFloat(349.7918!, 195.5729!)
        Me.Line13.Name = "Line13"
        Me.Line13.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line14
        '
        Me.Line14.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line14.LocationFloat = New DevExpress.Utils.PointFloat(412.2918!, 195.5729!)
        Me.Line14.Name = "Line14"
        Me.Line14.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line15
        '
        Me.Line15.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line15.LocationFloat = New DevExpress.Utils.PointFloat(474.7918!, 195.5729!)
        Me.Line15.Name = "Line15"
        Me.Line15.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line12
        '
        Me.Line12.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line12.LocationFloat = New DevExpress.Utils.PointFloat(287.2918!, 195.5729!)
        Me.Line12.Name = "Line12"
        Me.Line12.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line8
        '
        Me.Line8.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line8.LocationFloat = New DevExpress.Utils.PointFloat(62.29179!, 198.6563!)
        Me.Line8.Name = "Line8"
        Me.Line8.SizeF = New System.Drawing.SizeF(2.500019!, 23.99995!)
        '
        'Line10
        '
        Me.Line10.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line10.LocationFloat = New DevExpress.Utils.PointFloat(174.7918!, 195.5729!)
        Me.Line10.Name = "Line10"
        Me.Line10.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line11
        '
        Me.Line11.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line11.LocationFloat = New DevExpress.Utils.PointFloat(224.7918!, 195.5729!)
        Me.Line11.Name = "Line11"
        Me.Line11.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line16
        '
        Me.Line16.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line16.LocationFloat = New DevExpress.Utils.PointFloat(537.2918!, 195.5729!)
        Me.Line16.Name = "Line16"
        Me.Line16.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line21
        '
        Me.Line21.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line21.LocationFloat = New DevExpress.Utils.PointFloat(862.2918!, 195.5729!)
        Me.Line21.Name = "Line21"
        Me.Line21.SizeF = New System.Drawing.SizeF(2.500061!, 24.16666!)
        '
        'Line22
        '
        Me.Line22.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line22.LocationFloat = New DevExpress.Utils.PointFloat(949.7918!, 195.5729!)
        Me.Line22.Name = "Line22"
        Me.Line22.SizeF = New System.Drawing.SizeF(2.500061!, 25.0!)
        '
        'Linea5
        '
        Me.Linea5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 195.5729!)
        Me.Linea5.Name = "Linea5"
        Me.Linea5.SizeF = New System.Drawing.SizeF(1011.0!, 5.100647!)
        '
        'Line20
        '
        Me.Line20.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line20.LocationFloat = New DevExpress.Utils.PointFloat(799.7918!, 195.5729!)
        Me.Line20.Name = "Line20"
        Me.Line20.SizeF = New System.Drawing.SizeF(2.500122!, 24.0!)
        '
        'Line17
        '
        Me.Line17.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line17.LocationFloat = New DevExpress.Utils.PointFloat(601.8751!, 195.5729!)
        Me.Line17.Name = "Line17"
        Me.Line17.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Line18
        '
        Me.Line18.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line18.LocationFloat = New DevExpress.Utils.PointFloat(664.3749!, 195.5729!)
        Me.Line18.Name = "Line18"
        Me.Line18.SizeF = New System.Drawing.SizeF(2.500061!, 25.25!)
        '
        'Line19
        '
        Me.Line19.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Line19.LocationFloat = New DevExpress.Utils.PointFloat(725.7045!, 195.5729!)
        Me.Line19.Name = "Line19"
        Me.Line19.SizeF = New System.Drawing.SizeF(2.5!, 24.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblResponsableEmpresa1, Me.lblDireccionEmpresa1, Me.lblCargoEmpresa1, Me.lblDireccionEmpresa, Me.lblEmpresa, Me.Linea46, Me.Linea44, Me.Linea43, Me.lblEmpresa1, Me.Linea45, Me.lblCliente, Me.lblCargo1, Me.lblDireccionCliente, Me.lblCargoCliente, Me.lblResponsableCliente, Me.lblCargoEmpresa, Me.lblResponsableEmpresa, Me.lblCliente1, Me.lblResponsableCliente1, Me.lblDireccionCliente1})
        Me.PageFooter.HeightF = 133.2916!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblResponsableEmpresa1
        '
        Me.lblResponsableEmpresa1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResponsableEmpresa1.LocationFloat = New DevExpress.Utils.PointFloat(9.999985!, 74.99998!)
        Me.lblResponsableEmpresa1.Name = "lblResponsableEmpresa1"
        Me.lblResponsableEmpresa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResponsableEmpresa1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblResponsableEmpresa1.StylePriority.UseFont = False
        Me.lblResponsableEmpresa1.StylePriority.UseTextAlignment = False
        Me.lblResponsableEmpresa1.Text = "RESPONSABLE:"
        Me.lblResponsableEmpresa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDireccionEmpresa1
        '
        Me.lblDireccionEmpresa1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDireccionEmpresa1.LocationFloat = New DevExpress.Utils.PointFloat(9.999985!, 29.79169!)
        Me.lblDireccionEmpresa1.Name = "lblDireccionEmpresa1"
        Me.lblDireccionEmpresa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDireccionEmpresa1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblDireccionEmpresa1.StylePriority.UseFont = False
        Me.lblDireccionEmpresa1.StylePriority.UseTextAlignment = False
        Me.lblDireccionEmpresa1.Text = "DIRECCIÓN:"
        Me.lblDireccionEmpresa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCargoEmpresa1
        '
        Me.lblCargoEmpresa1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargoEmpresa1.LocationFloat = New DevExpress.Utils.PointFloat(9.999985!, 97.16665!)
        Me.lblCargoEmpresa1.Name = "lblCargoEmpresa1"
        Me.lblCargoEmpresa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCargoEmpresa1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblCargoEmpresa1.StylePriority.UseFont = False
        Me.lblCargoEmpresa1.StylePriority.UseTextAlignment = False
        Me.lblCargoEmpresa1.Text = "CARGO:"
        Me.lblCargoEmpresa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDireccionEmpresa
        '
        Me.lblDireccionEmpresa.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDireccionEmpresa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDireccionEmpresa.LocationFloat = New DevExpress.Utils.PointFloat(127.8846!, 29.79169!)
        Me.lblDireccionEmpresa.Name = "lblDireccionEmpresa"
        Me.lblDireccionEmpresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDireccionEmpresa.SizeF = New System.Drawing.SizeF(226.4898!, 45.20832!)
        Me.lblDireccionEmpresa.StylePriority.UseBorders = False
        Me.lblDireccionEmpresa.StylePriority.UseFont = False
        Me.lblDireccionEmpresa.StylePriority.UseTextAlignment = False
        Me.lblDireccionEmpresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblEmpresa
        '
        Me.lblEmpresa.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblEmpresa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpresa.LocationFloat = New DevExpress.Utils.PointFloat(127.8846!, 3.205128!)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEmpresa.SizeF = New System.Drawing.SizeF(226.4897!, 22.16667!)
        Me.lblEmpresa.StylePriority.UseBorders = False
        Me.lblEmpresa.StylePriority.UseFont = False
        Me.lblEmpresa.StylePriority.UseTextAlignment = False
        Me.lblEmpresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Linea46
        '
        Me.Linea46.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea46.LocationFloat = New DevExpress.Utils.PointFloat(1008.917!, 0.0!)
        Me.Linea46.Name = "Linea46"
        Me.Linea46.SizeF = New System.Drawing.SizeF(2.083374!, 130.125!)
        '
        'Linea44
        '
        Me.Linea44.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 125.0!)
        Me.Linea44.Name = "Linea44"
        Me.Linea44.SizeF = New System.Drawing.SizeF(1008.917!, 8.291573!)
        '
        'Linea43
        '
        Me.Linea43.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Linea43.Name = "Linea43"
        Me.Linea43.SizeF = New System.Drawing.SizeF(1011.0!, 3.205128!)
        '
        'lblEmpresa1
        '
        Me.lblEmpresa1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpresa1.LocationFloat = New DevExpress.Utils.PointFloat(9.999985!, 3.205128!)
        Me.lblEmpresa1.Name = "lblEmpresa1"
        Me.lblEmpresa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEmpresa1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblEmpresa1.StylePriority.UseFont = False
        Me.lblEmpresa1.StylePriority.UseTextAlignment = False
        Me.lblEmpresa1.Text = "EMPRESA:"
        Me.lblEmpresa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Linea45
        '
        Me.Linea45.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea45.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Linea45.Name = "Linea45"
        Me.Linea45.SizeF = New System.Drawing.SizeF(2.500034!, 131.0!)
        '
        'lblCliente
        '
        Me.lblCliente.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.LocationFloat = New DevExpress.Utils.PointFloat(664.5831!, 3.205128!)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCliente.SizeF = New System.Drawing.SizeF(326.9231!, 22.16667!)
        Me.lblCliente.StylePriority.UseBorders = False
        Me.lblCliente.StylePriority.UseFont = False
        Me.lblCliente.StylePriority.UseTextAlignment = False
        Me.lblCliente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblCargo1
        '
        Me.lblCargo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargo1.LocationFloat = New DevExpress.Utils.PointFloat(549.7083!, 100.0!)
        Me.lblCargo1.Name = "lblCargo1"
        Me.lblCargo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCargo1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblCargo1.StylePriority.UseFont = False
        Me.lblCargo1.StylePriority.UseTextAlignment = False
        Me.lblCargo1.Text = "CARGO:"
        Me.lblCargo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDireccionCliente
        '
        Me.lblDireccionCliente.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDireccionCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDireccionCliente.LocationFloat = New DevExpress.Utils.PointFloat(664.5831!, 29.79169!)
        Me.lblDireccionCliente.Name = "lblDireccionCliente"
        Me.lblDireccionCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDireccionCliente.SizeF = New System.Drawing.SizeF(326.9231!, 45.20829!)
        Me.lblDireccionCliente.StylePriority.UseBorders = False
        Me.lblDireccionCliente.StylePriority.UseFont = False
        Me.lblDireccionCliente.StylePriority.UseTextAlignment = False
        Me.lblDireccionCliente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCargoCliente
        '
        Me.lblCargoCliente.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCargoCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargoCliente.LocationFloat = New DevExpress.Utils.PointFloat(664.5831!, 99.99999!)
        Me.lblCargoCliente.Name = "lblCargoCliente"
        Me.lblCargoCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCargoCliente.SizeF = New System.Drawing.SizeF(326.9231!, 22.16667!)
        Me.lblCargoCliente.StylePriority.UseBorders = False
        Me.lblCargoCliente.StylePriority.UseFont = False
        Me.lblCargoCliente.StylePriority.UseTextAlignment = False
        Me.lblCargoCliente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblResponsableCliente
        '
        Me.lblResponsableCliente.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblResponsableCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResponsableCliente.LocationFloat = New DevExpress.Utils.PointFloat(664.5831!, 74.99998!)
        Me.lblResponsableCliente.Name = "lblResponsableCliente"
        Me.lblResponsableCliente.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResponsableCliente.SizeF = New System.Drawing.SizeF(326.9231!, 22.16666!)
        Me.lblResponsableCliente.StylePriority.UseBorders = False
        Me.lblResponsableCliente.StylePriority.UseFont = False
        Me.lblResponsableCliente.StylePriority.UseTextAlignment = False
        Me.lblResponsableCliente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblCargoEmpresa
        '
        Me.lblCargoEmpresa.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCargoEmpresa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargoEmpresa.LocationFloat = New DevExpress.Utils.PointFloat(127.8846!, 99.99999!)
        Me.lblCargoEmpresa.Name = "lblCargoEmpresa"
        Me.lblCargoEmpresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCargoEmpresa.SizeF = New System.Drawing.SizeF(226.4897!, 22.16667!)
        Me.lblCargoEmpresa.StylePriority.UseBorders = False
        Me.lblCargoEmpresa.StylePriority.UseFont = False
        Me.lblCargoEmpresa.StylePriority.UseTextAlignment = False
        Me.lblCargoEmpresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblResponsableEmpresa
        '
        Me.lblResponsableEmpresa.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblResponsableEmpresa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResponsableEmpresa.LocationFloat = New DevExpress.Utils.PointFloat(127.8846!, 74.99998!)
        Me.lblResponsableEmpresa.Name = "lblResponsableEmpresa"
        Me.lblResponsableEmpresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResponsableEmpresa.SizeF = New System.Drawing.SizeF(226.4898!, 22.16666!)
        Me.lblResponsableEmpresa.StylePriority.UseBorders = False
        Me.lblResponsableEmpresa.StylePriority.UseFont = False
        Me.lblResponsableEmpresa.StylePriority.UseTextAlignment = False
        Me.lblResponsableEmpresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblCliente1
        '
        Me.lblCliente1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente1.LocationFloat = New DevExpress.Utils.PointFloat(549.7083!, 3.205128!)
        Me.lblCliente1.Name = "lblCliente1"
        Me.lblCliente1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCliente1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblCliente1.StylePriority.UseFont = False
        Me.lblCliente1.StylePriority.UseTextAlignment = False
        Me.lblCliente1.Text = "CLIENTE:"
        Me.lblCliente1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblResponsableCliente1
        '
        Me.lblResponsableCliente1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResponsableCliente1.LocationFloat = New DevExpress.Utils.PointFloat(549.7083!, 75.0!)
        Me.lblResponsableCliente1.Name = "lblResponsableCliente1"
        Me.lblResponsableCliente1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResponsableCliente1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblResponsableCliente1.StylePriority.UseFont = False
        Me.lblResponsableCliente1.StylePriority.UseTextAlignment = False
        Me.lblResponsableCliente1.Text = "RESPONSABLE:"
        Me.lblResponsableCliente1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDireccionCliente1
        '
        Me.lblDireccionCliente1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDireccionCliente1.LocationFloat = New DevExpress.Utils.PointFloat(549.7083!, 29.79169!)
        Me.lblDireccionCliente1.Name = "lblDireccionCliente1"
        Me.lblDireccionCliente1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDireccionCliente1.SizeF = New System.Drawing.SizeF(114.8749!, 22.16667!)
        Me.lblDireccionCliente1.StylePriority.UseFont = False
        Me.lblDireccionCliente1.StylePriority.UseTextAlignment = False
        Me.lblDireccionCliente1.Text = "DIRECCIÓN:"
        Me.lblDireccionCliente1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReporteConceptoDataset1
        '
        Me.ReporteConceptoDataset1.DataSetName = "ReporteConceptoDataset"
        Me.ReporteConceptoDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReporteConceptos
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "GENERADOR"
        Me.DataSource = Me.ReporteConceptoDataset1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(36, 38, 21, 15)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "11.1"
        CType(Me.ReporteConceptoDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
