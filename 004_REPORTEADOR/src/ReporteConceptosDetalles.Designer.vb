<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReporteConceptosDetalles
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport reemplaza al método Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de informes de DevExpress
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de informes necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de informes de DevExpress.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Linea35 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea36 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea33 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea34 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea39 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea40 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea37 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea38 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea32 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblCantidadConcepto = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea27 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea24 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea26 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea30 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea31 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea29 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea28 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea41 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblVF7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFormulaConcepto = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea25 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblVF9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDe = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea42 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblEtiqueta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblA = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVF1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReporteConceptoDataset1 = New REPORTEADOR.ReporteConceptoDataset()
        CType(Me.ReporteConceptoDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Linea35, Me.Linea36, Me.Linea33, Me.Linea34, Me.Linea39, Me.Linea40, Me.Linea37, Me.Linea38, Me.Linea32, Me.lblCantidadConcepto, Me.Linea27, Me.Linea24, Me.Linea26, Me.Linea30, Me.Linea31, Me.Linea29, Me.Linea28, Me.Linea41, Me.lblVF7, Me.lblVF8, Me.lblVF5, Me.lblVF6, Me.lblFormulaConcepto, Me.Linea25, Me.lblVF9, Me.lblVF10, Me.lblVF4, Me.lblEje, Me.lblDe, Me.Linea42, Me.lblEtiqueta, Me.lblVF2, Me.lblVF3, Me.lblA, Me.lblVF1})
        Me.Detail.HeightF = 27.89706!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Linea35
        '
        Me.Linea35.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea35.LocationFloat = New DevExpress.Utils.PointFloat(528.375!, 1.647052!)
        Me.Linea35.Name = "Linea35"
        Me.Linea35.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea36
        '
        Me.Linea36.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea36.LocationFloat = New DevExpress.Utils.PointFloat(592.9583!, 1.647052!)
        Me.Linea36.Name = "Linea36"
        Me.Linea36.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea33
        '
        Me.Linea33.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea33.LocationFloat = New DevExpress.Utils.PointFloat(399.2085!, 1.81373!)
        Me.Linea33.Name = "Linea33"
        Me.Linea33.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea34
        '
        Me.Linea34.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea34.LocationFloat = New DevExpress.Utils.PointFloat(463.7918!, 1.81373!)
        Me.Linea34.Name = "Linea34"
        Me.Linea34.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea39
        '
        Me.Linea39.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea39.LocationFloat = New DevExpress.Utils.PointFloat(786.2479!, 1.64708!)
        Me.Linea39.Name = "Linea39"
        Me.Linea39.SizeF = New System.Drawing.SizeF(2.500061!, 25.25!)
        '
        'Linea40
        '
        Me.Linea40.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea40.LocationFloat = New DevExpress.Utils.PointFloat(850.8312!, 1.64708!)
        Me.Linea40.Name = "Linea40"
        Me.Linea40.SizeF = New System.Drawing.SizeF(2.500122!, 24.0!)
        '
        'Linea37
        '
        Me.Linea37.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea37.LocationFloat = New DevExpress.Utils.PointFloat(657.5416!, 1.81373!)
        Me.Linea37.Name = "Linea37"
        Me.Linea37.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea38
        '
        Me.Linea38.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea38.LocationFloat = New DevExpress.Utils.PointFloat(721.6647!, 1.64708!)
        Me.Linea38.Name = "Linea38"
        Me.Linea38.SizeF = New System.Drawing.SizeF(2.500061!, 25.25!)
        '
        'Linea32
        '
        Me.Linea32.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea32.LocationFloat = New DevExpress.Utils.PointFloat(334.6252!, 1.81373!)
        Me.Linea32.Name = "Linea32"
        Me.Linea32.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'lblCantidadConcepto
        '
        Me.lblCantidadConcepto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.CANTIDAD")})
        Me.lblCantidadConcepto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadConcepto.LocationFloat = New DevExpress.Utils.PointFloat(1003.832!, 2.647063!)
        Me.lblCantidadConcepto.Name = "lblCantidadConcepto"
        Me.lblCantidadConcepto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCantidadConcepto.SizeF = New System.Drawing.SizeF(89.1673!, 22.99995!)
        Me.lblCantidadConcepto.StylePriority.UseFont = False
        Me.lblCantidadConcepto.StylePriority.UseTextAlignment = False
        Me.lblCantidadConcepto.Text = "lblCantidadConcepto"
        Me.lblCantidadConcepto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Linea27
        '
        Me.Linea27.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea27.LocationFloat = New DevExpress.Utils.PointFloat(1094.0!, 1.647052!)
        Me.Linea27.Name = "Linea27"
        Me.Linea27.SizeF = New System.Drawing.SizeF(2.083374!, 25.0!)
        '
        'Linea24
        '
        Me.Linea24.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 0.0!)
        Me.Linea24.Name = "Linea24"
        Me.Linea24.SizeF = New System.Drawing.SizeF(1084.0!, 3.083344!)
        '
        'Linea26
        '
        Me.Linea26.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea26.LocationFloat = New DevExpress.Utils.PointFloat(8.916986!, 1.64707!)
        Me.Linea26.Name = "Linea26"
        Me.Linea26.SizeF = New System.Drawing.SizeF(2.500033!, 25.0!)
        '
        'Linea30
        '
        Me.Linea30.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea30.LocationFloat = New DevExpress.Utils.PointFloat(220.3752!, 1.64708!)
        Me.Linea30.Name = "Linea30"
        Me.Linea30.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea31
        '
        Me.Linea31.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea31.LocationFloat = New DevExpress.Utils.PointFloat(268.2919!, 1.81373!)
        Me.Linea31.Name = "Linea31"
        Me.Linea31.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea29
        '
        Me.Linea29.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea29.LocationFloat = New DevExpress.Utils.PointFloat(172.4586!, 1.64708!)
        Me.Linea29.Name = "Linea29"
        Me.Linea29.SizeF = New System.Drawing.SizeF(2.500031!, 24.16666!)
        '
        'Linea28
        '
        Me.Linea28.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea28.LocationFloat = New DevExpress.Utils.PointFloat(119.0002!, 1.64708!)
        Me.Linea28.Name = "Linea28"
        Me.Linea28.SizeF = New System.Drawing.SizeF(2.500015!, 25.24999!)
        '
        'Linea41
        '
        Me.Linea41.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea41.LocationFloat = New DevExpress.Utils.PointFloat(915.4145!, 1.64708!)
        Me.Linea41.Name = "Linea41"
        Me.Linea41.SizeF = New System.Drawing.SizeF(2.500061!, 24.16666!)
        '
        'lblVF7
        '
        Me.lblVF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF7")})
        Me.lblVF7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF7.LocationFloat = New DevExpress.Utils.PointFloat(660.0416!, 2.647063!)
        Me.lblVF7.Name = "lblVF7"
        Me.lblVF7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF7.SizeF = New System.Drawing.SizeF(61.62299!, 22.99998!)
        Me.lblVF7.StylePriority.UseFont = False
        Me.lblVF7.StylePriority.UseTextAlignment = False
        Me.lblVF7.Text = "lblVF7"
        Me.lblVF7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblVF8
        '
        Me.lblVF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF8")})
        Me.lblVF8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF8.LocationFloat = New DevExpress.Utils.PointFloat(724.1647!, 2.647063!)
        Me.lblVF8.Name = "lblVF8"
        Me.lblVF8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF8.SizeF = New System.Drawing.SizeF(62.08325!, 22.99997!)
        Me.lblVF8.StylePriority.UseFont = False
        Me.lblVF8.StylePriority.UseTextAlignment = False
        Me.lblVF8.Text = "lblVF8"
        Me.lblVF8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblVF5
        '
        Me.lblVF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF5")})
        Me.lblVF5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF5.LocationFloat = New DevExpress.Utils.PointFloat(530.8751!, 2.647063!)
        Me.lblVF5.Name = "lblVF5"
        Me.lblVF5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF5.SizeF = New System.Drawing.SizeF(62.08325!, 22.99999!)
        Me.lblVF5.StylePriority.UseFont = False
        Me.lblVF5.StylePriority.UseTextAlignment = False
        Me.lblVF5.Text = "lblVF5"
        Me.lblVF5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblVF6
        '
        Me.lblVF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF6")})
        Me.lblVF6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF6.LocationFloat = New DevExpress.Utils.PointFloat(595.4584!, 2.647063!)
        Me.lblVF6.Name = "lblVF6"
        Me.lblVF6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF6.SizeF = New System.Drawing.SizeF(62.08325!, 22.99998!)
        Me.lblVF6.StylePriority.UseFont = False
        Me.lblVF6.StylePriority.UseTextAlignment = False
        Me.lblVF6.Text = "lblVF6"
        Me.lblVF6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFormulaConcepto
        '
        Me.lblFormulaConcepto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.FORMULA")})
        Me.lblFormulaConcepto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormulaConcepto.LocationFloat = New DevExpress.Utils.PointFloat(917.9147!, 2.647063!)
        Me.lblFormulaConcepto.Name = "lblFormulaConcepto"
        Me.lblFormulaConcepto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFormulaConcepto.SizeF = New System.Drawing.SizeF(83.41766!, 22.99995!)
        Me.lblFormulaConcepto.StylePriority.UseFont = False
        Me.lblFormulaConcepto.StylePriority.UseTextAlignment = False
        Me.lblFormulaConcepto.Text = "lblFormulaConcepto"
        Me.lblFormulaConcepto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Linea25
        '
        Me.Linea25.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 25.81373!)
        Me.Linea25.Name = "Linea25"
        Me.Linea25.SizeF = New System.Drawing.SizeF(1085.083!, 2.083328!)
        '
        'lblVF9
        '
        Me.lblVF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF9")})
        Me.lblVF9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF9.LocationFloat = New DevExpress.Utils.PointFloat(788.748!, 2.647063!)
        Me.lblVF9.Name = "lblVF9"
        Me.lblVF9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF9.SizeF = New System.Drawing.SizeF(62.08313!, 22.99998!)
        Me.lblVF9.StylePriority.UseFont = False
        Me.lblVF9.StylePriority.UseTextAlignment = False
        Me.lblVF9.Text = "lblVF9"
        Me.lblVF9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblVF10
        '
        Me.lblVF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF10")})
        Me.lblVF10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF10.LocationFloat = New DevExpress.Utils.PointFloat(853.3312!, 2.647063!)
        Me.lblVF10.Name = "lblVF10"
        Me.lblVF10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF10.SizeF = New System.Drawing.SizeF(62.08325!, 22.99997!)
        Me.lblVF10.StylePriority.UseFont = False
        Me.lblVF10.StylePriority.UseTextAlignment = False
        Me.lblVF10.Text = "lblVF10"
        Me.lblVF10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblVF4
        '
        Me.lblVF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF4")})
        Me.lblVF4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF4.LocationFloat = New DevExpress.Utils.PointFloat(466.2918!, 2.647063!)
        Me.lblVF4.Name = "lblVF4"
        Me.lblVF4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF4.SizeF = New System.Drawing.SizeF(62.08319!, 23.16667!)
        Me.lblVF4.StylePriority.UseFont = False
        Me.lblVF4.StylePriority.UseTextAlignment = False
        Me.lblVF4.Text = "lblVF4"
        Me.lblVF4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEje
        '
        Me.lblEje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.EJE")})
        Me.lblEje.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEje.LocationFloat = New DevExpress.Utils.PointFloat(121.5002!, 2.647063!)
        Me.lblEje.Name = "lblEje"
        Me.lblEje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEje.SizeF = New System.Drawing.SizeF(50.95834!, 23.16666!)
        Me.lblEje.StylePriority.UseFont = False
        Me.lblEje.StylePriority.UseTextAlignment = False
        Me.lblEje.Text = "lblEje"
        Me.lblEje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDe
        '
        Me.lblDe.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.DE")})
        Me.lblDe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDe.LocationFloat = New DevExpress.Utils.PointFloat(174.9586!, 2.647063!)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDe.SizeF = New System.Drawing.SizeF(45.41664!, 23.0!)
        Me.lblDe.StylePriority.UseFont = False
        Me.lblDe.StylePriority.UseTextAlignment = False
        Me.lblDe.Text = "lblDe"
        Me.lblDe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Linea42
        '
        Me.Linea42.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea42.LocationFloat = New DevExpress.Utils.PointFloat(1001.332!, 1.64708!)
        Me.Linea42.Name = "Linea42"
        Me.Linea42.SizeF = New System.Drawing.SizeF(2.500061!, 25.0!)
        '
        'lblEtiqueta
        '
        Me.lblEtiqueta.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.ETIQUETA")})
        Me.lblEtiqueta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtiqueta.LocationFloat = New DevExpress.Utils.PointFloat(11.41701!, 2.647063!)
        Me.lblEtiqueta.Name = "lblEtiqueta"
        Me.lblEtiqueta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEtiqueta.SizeF = New System.Drawing.SizeF(107.5832!, 23.0!)
        Me.lblEtiqueta.StylePriority.UseFont = False
        Me.lblEtiqueta.StylePriority.UseTextAlignment = False
        Me.lblEtiqueta.Text = "lblEtiqueta"
        Me.lblEtiqueta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVF2
        '
        Me.lblVF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF2")})
        Me.lblVF2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF2.LocationFloat = New DevExpress.Utils.PointFloat(337.1253!, 2.647063!)
        Me.lblVF2.Name = "lblVF2"
        Me.lblVF2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF2.SizeF = New System.Drawing.SizeF(62.08325!, 22.99998!)
        Me.lblVF2.StylePriority.UseFont = False
        Me.lblVF2.StylePriority.UseTextAlignment = False
        Me.lblVF2.Text = "lblVF2"
        Me.lblVF2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblVF3
        '
        Me.lblVF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF3")})
        Me.lblVF3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF3.LocationFloat = New DevExpress.Utils.PointFloat(401.7086!, 2.647063!)
        Me.lblVF3.Name = "lblVF3"
        Me.lblVF3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF3.SizeF = New System.Drawing.SizeF(62.08325!, 23.16667!)
        Me.lblVF3.StylePriority.UseFont = False
        Me.lblVF3.StylePriority.UseTextAlignment = False
        Me.lblVF3.Text = "lblVF3"
        Me.lblVF3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblA
        '
        Me.lblA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.A")})
        Me.lblA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.LocationFloat = New DevExpress.Utils.PointFloat(222.8753!, 2.647063!)
        Me.lblA.Name = "lblA"
        Me.lblA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblA.SizeF = New System.Drawing.SizeF(45.41664!, 22.99998!)
        Me.lblA.StylePriority.UseFont = False
        Me.lblA.StylePriority.UseTextAlignment = False
        Me.lblA.Text = "lblA"
        Me.lblA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVF1
        '
        Me.lblVF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.VF1")})
        Me.lblVF1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVF1.LocationFloat = New DevExpress.Utils.PointFloat(270.792!, 2.647063!)
        Me.lblVF1.Name = "lblVF1"
        Me.lblVF1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVF1.SizeF = New System.Drawing.SizeF(63.83328!, 22.99998!)
        Me.lblVF1.StylePriority.UseFont = False
        Me.lblVF1.StylePriority.UseTextAlignment = False
        Me.lblVF1.Text = "lblVF1"
        Me.lblVF1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 31.25!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReporteConceptoDataset1
        '
        Me.ReporteConceptoDataset1.DataSetName = "ReporteConceptoDataset"
        Me.ReporteConceptoDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReporteConceptosDetalles
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "ConGen"
        Me.DataSource = Me.ReporteConceptoDataset1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 27, 0, 31)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "11.1"
        CType(Me.ReporteConceptoDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Linea35 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea36 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea33 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea34 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea39 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea40 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea37 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea38 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea32 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCantidadConcepto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea27 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea24 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea26 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea30 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea31 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea29 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea28 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea41 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblVF7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFormulaConcepto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea25 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblVF9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea42 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblEtiqueta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVF1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReporteConceptoDataset1 As REPORTEADOR.ReporteConceptoDataset
End Class
