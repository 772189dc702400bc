<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReporteEntidad
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Reporte = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblIdAutoCAD = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblA = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDe = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEtiqueta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEstado = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEntidad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFecha1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIdAutoCAD1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblA1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDe1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEje1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEtiqueta1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEstado1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea14 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea13 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea12 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea11 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea10 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea9 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblEntidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea7 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea15 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea5 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea8 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblHoja1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFecha = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblElaboro = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHoja = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.Linea4 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblUnidad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblElaboro1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblClave1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblClave = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescripcion = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescripcion1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea3 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea1 = New DevExpress.XtraReports.UI.XRLine()
        Me.TablaEsquema = New DevExpress.XtraReports.UI.XRTable()
        Me.rowEsquema = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblEsquema = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblImagen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Imagen = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblResultadoEntidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFormulaEntidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TablaFormula = New DevExpress.XtraReports.UI.XRTable()
        Me.rowFormula = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblFormulaEntidad = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblResultadoEntidad = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblFactores = New DevExpress.XtraReports.UI.XRLabel()
        Me.TablaFactores = New DevExpress.XtraReports.UI.XRTable()
        Me.RowTitulos = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblFactor = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNombreFactor = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTipoMedicion = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblValor = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowF10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTituloF10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblNF10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTF10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblVF10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MargenSuperior = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.lblTitulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MargenInferior = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblTiposMedicion = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReporteEntidadDataSet1 = New REPORTEADOR.ReporteEntidadDataSet()
        CType(Me.TablaEsquema, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablaFormula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablaFactores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReporteEntidadDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Reporte
        '
        Me.Reporte.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblIdAutoCAD, Me.lblA, Me.lblDe, Me.lblEje, Me.lblEtiqueta, Me.lblEstado, Me.lblEntidad, Me.lblFecha1, Me.lblIdAutoCAD1, Me.lblA1, Me.lblDe1, Me.lblEje1, Me.lblEtiqueta1, Me.lblEstado1, Me.Linea14, Me.Linea13, Me.Linea12, Me.Linea11, Me.Linea10, Me.Linea9, Me.Linea6, Me.lblEntidad1, Me.Linea7, Me.Linea15, Me.Linea5, Me.Linea8, Me.lblHoja1, Me.lblFecha, Me.lblElaboro, Me.lblHoja, Me.Linea4, Me.lblUnidad, Me.lblUnidad1, Me.lblElaboro1, Me.lblClave1, Me.lblClave, Me.lblDescripcion, Me.lblDescripcion1, Me.Linea2, Me.Linea3, Me.Linea1, Me.TablaEsquema, Me.lblResultadoEntidad1, Me.lblFormulaEntidad1, Me.TablaFormula, Me.lblFactores, Me.TablaFactores})
        Me.Reporte.HeightF = 716.1251!
        Me.Reporte.Name = "Reporte"
        Me.Reporte.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100!)
        Me.Reporte.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        Me.Reporte.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblIdAutoCAD
        '
        Me.lblIdAutoCAD.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdAutoCAD.LocationFloat = New DevExpress.Utils.PointFloat(974.7149!, 126.8751!)
        Me.lblIdAutoCAD.Name = "lblIdAutoCAD"
        Me.lblIdAutoCAD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblIdAutoCAD.SizeF = New System.Drawing.SizeF(91.61798!, 27.83329!)
        Me.lblIdAutoCAD.StylePriority.UseFont = False
        Me.lblIdAutoCAD.StylePriority.UseTextAlignment = False
        Me.lblIdAutoCAD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblA
        '
        Me.lblA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_ENTIDADES.a")})
        Me.lblA.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.LocationFloat = New DevExpress.Utils.PointFloat(876.7983!, 126.8751!)
        Me.lblA.Name = "lblA"
        Me.lblA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblA.SizeF = New System.Drawing.SizeF(91.24664!, 27.83331!)
        Me.lblA.StylePriority.UseFont = False
        Me.lblA.StylePriority.UseTextAlignment = False
        Me.lblA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDe
        '
        Me.lblDe.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_ENTIDADES.de")})
        Me.lblDe.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDe.LocationFloat = New DevExpress.Utils.PointFloat(772.4234!, 126.8751!)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblDe.SizeF = New System.Drawing.SizeF(97.70483!, 27.83331!)
        Me.lblDe.StylePriority.UseFont = False
        Me.lblDe.StylePriority.UseTextAlignment = False
        Me.lblDe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEje
        '
        Me.lblEje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_ENTIDADES.eje")})
        Me.lblEje.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEje.LocationFloat = New DevExpress.Utils.PointFloat(680.3399!, 126.8751!)
        Me.lblEje.Name = "lblEje"
        Me.lblEje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEje.SizeF = New System.Drawing.SizeF(85.41351!, 27.83331!)
        Me.lblEje.StylePriority.UseFont = False
        Me.lblEje.StylePriority.UseTextAlignment = False
        Me.lblEje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEtiqueta
        '
        Me.lblEtiqueta.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_ENTIDADES.etiqueta")})
        Me.lblEtiqueta.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtiqueta.LocationFloat = New DevExpress.Utils.PointFloat(530.625!, 126.8751!)
        Me.lblEtiqueta.Name = "lblEtiqueta"
        Me.lblEtiqueta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEtiqueta.SizeF = New System.Drawing.SizeF(143.0449!, 27.83329!)
        Me.lblEtiqueta.StylePriority.UseFont = False
        Me.lblEtiqueta.StylePriority.UseTextAlignment = False
        Me.lblEtiqueta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEstado
        '
        Me.lblEstado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_ENTIDADES.mca1")})
        Me.lblEstado.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.LocationFloat = New DevExpress.Utils.PointFloat(345.2049!, 126.8751!)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEstado.SizeF = New System.Drawing.SizeF(178.7533!, 27.83331!)
        Me.lblEstado.StylePriority.UseFont = False
        Me.lblEstado.StylePriority.UseTextAlignment = False
        Me.lblEstado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEntidad
        '
        Me.lblEntidad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_ENTIDADES.elemento")})
        Me.lblEntidad.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntidad.LocationFloat = New DevExpress.Utils.PointFloat(42.62962!, 126.8751!)
        Me.lblEntidad.Name = "lblEntidad"
        Me.lblEntidad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEntidad.SizeF = New System.Drawing.SizeF(295.9086!, 27.83329!)
        Me.lblEntidad.StylePriority.UseFont = False
        Me.lblEntidad.StylePriority.UseTextAlignment = False
        Me.lblEntidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFecha1
        '
        Me.lblFecha1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha1.LocationFloat = New DevExpress.Utils.PointFloat(629.1632!, 8.000024!)
        Me.lblFecha1.Name = "lblFecha1"
        Me.lblFecha1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblFecha1.SizeF = New System.Drawing.SizeF(69.79!, 18.0!)
        Me.lblFecha1.StylePriority.UseFont = False
        Me.lblFecha1.StylePriority.UseTextAlignment = False
        Me.lblFecha1.Text = "FECHA:"
        Me.lblFecha1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblIdAutoCAD1
        '
        Me.lblIdAutoCAD1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdAutoCAD1.LocationFloat = New DevExpress.Utils.PointFloat(974.715!, 106.0417!)
        Me.lblIdAutoCAD1.Name = "lblIdAutoCAD1"
        Me.lblIdAutoCAD1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblIdAutoCAD1.SizeF = New System.Drawing.SizeF(91.61786!, 18.83334!)
        Me.lblIdAutoCAD1.StylePriority.UseFont = False
        Me.lblIdAutoCAD1.StylePriority.UseTextAlignment = False
        Me.lblIdAutoCAD1.Text = "Id- AutoCAD"
        Me.lblIdAutoCAD1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblA1
        '
        Me.lblA1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.LocationFloat = New DevExpress.Utils.PointFloat(876.7983!, 104.9167!)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblA1.SizeF = New System.Drawing.SizeF(91.24664!, 18.83334!)
        Me.lblA1.StylePriority.UseFont = False
        Me.lblA1.StylePriority.UseTextAlignment = False
        Me.lblA1.Text = "A"
        Me.lblA1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDe1
        '
        Me.lblDe1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDe1.LocationFloat = New DevExpress.Utils.PointFloat(772.4234!, 104.9167!)
        Me.lblDe1.Name = "lblDe1"
        Me.lblDe1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblDe1.SizeF = New System.Drawing.SizeF(97.70483!, 18.83334!)
        Me.lblDe1.StylePriority.UseFont = False
        Me.lblDe1.StylePriority.UseTextAlignment = False
        Me.lblDe1.Text = "De"
        Me.lblDe1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEje1
        '
        Me.lblEje1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEje1.LocationFloat = New DevExpress.Utils.PointFloat(680.3399!, 104.9167!)
        Me.lblEje1.Name = "lblEje1"
        Me.lblEje1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEje1.SizeF = New System.Drawing.SizeF(85.41351!, 18.83334!)
        Me.lblEje1.StylePriority.UseFont = False
        Me.lblEje1.StylePriority.UseTextAlignment = False
        Me.lblEje1.Text = "Eje"
        Me.lblEje1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEtiqueta1
        '
        Me.lblEtiqueta1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtiqueta1.LocationFloat = New DevExpress.Utils.PointFloat(530.625!, 104.9167!)
        Me.lblEtiqueta1.Name = "lblEtiqueta1"
        Me.lblEtiqueta1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEtiqueta1.SizeF = New System.Drawing.SizeF(143.0449!, 18.83334!)
        Me.lblEtiqueta1.StylePriority.UseFont = False
        Me.lblEtiqueta1.StylePriority.UseTextAlignment = False
        Me.lblEtiqueta1.Text = "Etiqueta"
        Me.lblEtiqueta1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblEstado1
        '
        Me.lblEstado1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado1.LocationFloat = New DevExpress.Utils.PointFloat(345.2049!, 104.9167!)
        Me.lblEstado1.Name = "lblEstado1"
        Me.lblEstado1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEstado1.SizeF = New System.Drawing.SizeF(178.7534!, 19.95834!)
        Me.lblEstado1.StylePriority.UseFont = False
        Me.lblEstado1.StylePriority.UseTextAlignment = False
        Me.lblEstado1.Text = "Estado"
        Me.lblEstado1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Linea14
        '
        Me.Linea14.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea14.LocationFloat = New DevExpress.Utils.PointFloat(968.045!, 103.7084!)
        Me.Linea14.Name = "Linea14"
        Me.Linea14.SizeF = New System.Drawing.SizeF(6.67!, 51.0!)
        '
        'Linea13
        '
        Me.Linea13.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea13.LocationFloat = New DevExpress.Utils.PointFloat(870.1283!, 103.7084!)
        Me.Linea13.Name = "Linea13"
        Me.Linea13.SizeF = New System.Drawing.SizeF(6.67!, 51.0!)
        '
        'Linea12
        '
        Me.Linea12.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea12.LocationFloat = New DevExpress.Utils.PointFloat(765.7534!, 103.7084!)
        Me.Linea12.Name = "Linea12"
        Me.Linea12.SizeF = New System.Drawing.SizeF(6.67!, 51.0!)
        '
        'Linea11
        '
        Me.Linea11.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea11.LocationFloat = New DevExpress.Utils.PointFloat(673.6699!, 103.7084!)
        Me.Linea11.Name = "Linea11"
        Me.Linea11.SizeF = New System.Drawing.SizeF(6.67!, 51.0!)
        '
        'Linea10
        '
        Me.Linea10.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea10.LocationFloat = New DevExpress.Utils.PointFloat(523.9583!, 104.7084!)
        Me.Linea10.Name = "Linea10"
        Me.Linea10.SizeF = New System.Drawing.SizeF(6.666695!, 51.0!)
        '
        'Linea9
        '
        Me.Linea9.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea9.LocationFloat = New DevExpress.Utils.PointFloat(338.5382!, 104.7084!)
        Me.Linea9.Name = "Linea9"
        Me.Linea9.SizeF = New System.Drawing.SizeF(6.666695!, 51.0!)
        '
        'Linea6
        '
        Me.Linea6.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 124.8751!)
        Me.Linea6.Name = "Linea6"
        Me.Linea6.SizeF = New System.Drawing.SizeF(1028.0!, 2.0!)
        '
        'lblEntidad1
        '
        Me.lblEntidad1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntidad1.LocationFloat = New DevExpress.Utils.PointFloat(42.62962!, 104.9167!)
        Me.lblEntidad1.Name = "lblEntidad1"
        Me.lblEntidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblEntidad1.SizeF = New System.Drawing.SizeF(295.9086!, 19.95834!)
        Me.lblEntidad1.StylePriority.UseFont = False
        Me.lblEntidad1.StylePriority.UseTextAlignment = False
        Me.lblEntidad1.Text = "Entidad"
        Me.lblEntidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Linea7
        '
        Me.Linea7.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 154.7084!)
        Me.Linea7.Name = "Linea7"
        Me.Linea7.SizeF = New System.Drawing.SizeF(1028.0!, 2.0!)
        '
        'Linea15
        '
        Me.Linea15.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea15.LocationFloat = New DevExpress.Utils.PointFloat(1066.333!, 104.0!)
        Me.Linea15.Name = "Linea15"
        Me.Linea15.SizeF = New System.Drawing.SizeF(2.17!, 51.0!)
        '
        'Linea5
        '
        Me.Linea5.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 102.9167!)
        Me.Linea5.Name = "Linea5"
        Me.Linea5.SizeF = New System.Drawing.SizeF(1028.0!, 2.0!)
        '
        'Linea8
        '
        Me.Linea8.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea8.LocationFloat = New DevExpress.Utils.PointFloat(39.0!, 104.0!)
        Me.Linea8.Name = "Linea8"
        Me.Linea8.SizeF = New System.Drawing.SizeF(3.629623!, 51.0!)
        '
        'lblHoja1
        '
        Me.lblHoja1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoja1.LocationFloat = New DevExpress.Utils.PointFloat(880.8299!, 8.000024!)
        Me.lblHoja1.Name = "lblHoja1"
        Me.lblHoja1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblHoja1.SizeF = New System.Drawing.SizeF(47.92!, 18.0!)
        Me.lblHoja1.StylePriority.UseFont = False
        Me.lblHoja1.StylePriority.UseTextAlignment = False
        Me.lblHoja1.Text = "HOJA:"
        Me.lblHoja1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFecha
        '
        Me.lblFecha.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFecha.LocationFloat = New DevExpress.Utils.PointFloat(710.4116!, 8.000024!)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblFecha.SizeF = New System.Drawing.SizeF(133.3334!, 23.0!)
        Me.lblFecha.StylePriority.UseBorders = False
        Me.lblFecha.StylePriority.UseTextAlignment = False
        Me.lblFecha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblElaboro
        '
        Me.lblElaboro.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblElaboro.LocationFloat = New DevExpress.Utils.PointFloat(419.3699!, 8.000024!)
        Me.lblElaboro.Name = "lblElaboro"
        Me.lblElaboro.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblElaboro.SizeF = New System.Drawing.SizeF(182.2917!, 23.0!)
        Me.lblElaboro.StylePriority.UseBorders = False
        Me.lblElaboro.StylePriority.UseTextAlignment = False
        Me.lblElaboro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblHoja
        '
        Me.lblHoja.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblHoja.LocationFloat = New DevExpress.Utils.PointFloat(930.8299!, 8.000024!)
        Me.lblHoja.Name = "lblHoja"
        Me.lblHoja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblHoja.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblHoja.StylePriority.UseBorders = False
        Me.lblHoja.StylePriority.UseTextAlignment = False
        Me.lblHoja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Linea4
        '
        Me.Linea4.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea4.LocationFloat = New DevExpress.Utils.PointFloat(1068.0!, 3.0!)
        Me.Linea4.Name = "Linea4"
        Me.Linea4.SizeF = New System.Drawing.SizeF(2.294434!, 83.0!)
        '
        'lblUnidad
        '
        Me.lblUnidad.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblUnidad.LocationFloat = New DevExpress.Utils.PointFloat(932.9099!, 48.00002!)
        Me.lblUnidad.Name = "lblUnidad"
        Me.lblUnidad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblUnidad.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblUnidad.StylePriority.UseBorders = False
        Me.lblUnidad.StylePriority.UseTextAlignment = False
        Me.lblUnidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblUnidad1
        '
        Me.lblUnidad1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidad1.LocationFloat = New DevExpress.Utils.PointFloat(880.8299!, 48.00002!)
        Me.lblUnidad1.Name = "lblUnidad1"
        Me.lblUnidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblUnidad1.SizeF = New System.Drawing.SizeF(52.08!, 18.0!)
        Me.lblUnidad1.StylePriority.UseFont = False
        Me.lblUnidad1.StylePriority.UseTextAlignment = False
        Me.lblUnidad1.Text = "UNIDAD:"
        Me.lblUnidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblElaboro1
        '
        Me.lblElaboro1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElaboro1.LocationFloat = New DevExpress.Utils.PointFloat(338.5382!, 8.000024!)
        Me.lblElaboro1.Name = "lblElaboro1"
        Me.lblElaboro1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblElaboro1.SizeF = New System.Drawing.SizeF(69.79!, 18.0!)
        Me.lblElaboro1.StylePriority.UseFont = False
        Me.lblElaboro1.StylePriority.UseTextAlignment = False
        Me.lblElaboro1.Text = "ELABORÓ:"
        Me.lblElaboro1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblClave1
        '
        Me.lblClave1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClave1.LocationFloat = New DevExpress.Utils.PointFloat(93.32987!, 8.000024!)
        Me.lblClave1.Name = "lblClave1"
        Me.lblClave1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblClave1.SizeF = New System.Drawing.SizeF(65.0!, 18.0!)
        Me.lblClave1.StylePriority.UseFont = False
        Me.lblClave1.StylePriority.UseTextAlignment = False
        Me.lblClave1.Text = "CLAVE:"
        Me.lblClave1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblClave
        '
        Me.lblClave.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblClave.LocationFloat = New DevExpress.Utils.PointFloat(158.3299!, 8.000024!)
        Me.lblClave.Multiline = True
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblClave.SizeF = New System.Drawing.SizeF(132.2916!, 23.0!)
        Me.lblClave.StylePriority.UseBorders = False
        Me.lblClave.StylePriority.UseTextAlignment = False
        Me.lblClave.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblClave.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDescripcion.LocationFloat = New DevExpress.Utils.PointFloat(155.8299!, 48.00002!)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblDescripcion.SizeF = New System.Drawing.SizeF(699.3734!, 23.00001!)
        Me.lblDescripcion.StylePriority.UseBorders = False
        Me.lblDescripcion.StylePriority.UseTextAlignment = False
        Me.lblDescripcion.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDescripcion1
        '
        Me.lblDescripcion1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcion1.LocationFloat = New DevExpress.Utils.PointFloat(55.82988!, 48.00002!)
        Me.lblDescripcion1.Name = "lblDescripcion1"
        Me.lblDescripcion1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblDescripcion1.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblDescripcion1.StylePriority.UseFont = False
        Me.lblDescripcion1.StylePriority.UseTextAlignment = False
        Me.lblDescripcion1.Text = "DESCRIPCIÓN:"
        Me.lblDescripcion1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Linea2
        '
        Me.Linea2.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 84.0!)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.SizeF = New System.Drawing.SizeF(1028.0!, 3.000008!)
        '
        'Linea3
        '
        Me.Linea3.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Linea3.LocationFloat = New DevExpress.Utils.PointFloat(39.0!, 3.999996!)
        Me.Linea3.Name = "Linea3"
        Me.Linea3.SizeF = New System.Drawing.SizeF(2.466404!, 82.0!)
        '
        'Linea1
        '
        Me.Linea1.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 2.0!)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.SizeF = New System.Drawing.SizeF(1028.0!, 2.083333!)
        '
        'TablaEsquema
        '
        Me.TablaEsquema.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TablaEsquema.LocationFloat = New DevExpress.Utils.PointFloat(40.32987!, 172.7084!)
        Me.TablaEsquema.Name = "TablaEsquema"
        Me.TablaEsquema.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowEsquema})
        Me.TablaEsquema.SizeF = New System.Drawing.SizeF(608.3318!, 533.4166!)
        Me.TablaEsquema.StylePriority.UseBorders = False
        '
        'rowEsquema
        '
        Me.rowEsquema.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblEsquema, Me.lblImagen})
        Me.rowEsquema.Name = "rowEsquema"
        Me.rowEsquema.Weight = 1.3412221582962311R
        '
        'lblEsquema
        '
        Me.lblEsquema.Angle = 90.0!
        Me.lblEsquema.Name = "lblEsquema"
        Me.lblEsquema.StylePriority.UseTextAlignment = False
        Me.lblEsquema.Text = "ESQUEMA"
        Me.lblEsquema.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblEsquema.Weight = 0.3396226645415684R
        '
        'lblImagen
        '
        Me.lblImagen.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Imagen})
        Me.lblImagen.Name = "lblImagen"
        Me.lblImagen.Weight = 5.169797294184847R
        '
        'Imagen
        '
        Me.Imagen.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Imagen.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("ImageUrl", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.handle")})
        Me.Imagen.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.577637E-05!)
        Me.Imagen.Name = "Imagen"
        Me.Imagen.SizeF = New System.Drawing.SizeF(570.8318!, 533.4167!)
        Me.Imagen.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Imagen.StylePriority.UseBorders = False
        '
        'lblResultadoEntidad1
        '
        Me.lblResultadoEntidad1.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.lblResultadoEntidad1.LocationFloat = New DevExpress.Utils.PointFloat(871.17!, 541.0417!)
        Me.lblResultadoEntidad1.Name = "lblResultadoEntidad1"
        Me.lblResultadoEntidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblResultadoEntidad1.SizeF = New System.Drawing.SizeF(103.5416!, 23.0!)
        Me.lblResultadoEntidad1.StylePriority.UseFont = False
        Me.lblResultadoEntidad1.StylePriority.UseTextAlignment = False
        Me.lblResultadoEntidad1.Text = "RESULTADO:"
        Me.lblResultadoEntidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFormulaEntidad1
        '
        Me.lblFormulaEntidad1.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.lblFormulaEntidad1.LocationFloat = New DevExpress.Utils.PointFloat(673.6699!, 541.0417!)
        Me.lblFormulaEntidad1.Name = "lblFormulaEntidad1"
        Me.lblFormulaEntidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblFormulaEntidad1.SizeF = New System.Drawing.SizeF(78.125!, 23.0!)
        Me.lblFormulaEntidad1.StylePriority.UseFont = False
        Me.lblFormulaEntidad1.StylePriority.UseTextAlignment = False
        Me.lblFormulaEntidad1.Text = "FÓRMULA:"
        Me.lblFormulaEntidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TablaFormula
        '
        Me.TablaFormula.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TablaFormula.LocationFloat = New DevExpress.Utils.PointFloat(673.6699!, 564.0417!)
        Me.TablaFormula.Name = "TablaFormula"
        Me.TablaFormula.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowFormula})
        Me.TablaFormula.SizeF = New System.Drawing.SizeF(396.8749!, 137.5!)
        Me.TablaFormula.StylePriority.UseBorders = False
        '
        'rowFormula
        '
        Me.rowFormula.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblFormulaEntidad, Me.lblResultadoEntidad})
        Me.rowFormula.Name = "rowFormula"
        Me.rowFormula.Weight = 1.0R
        '
        'lblFormulaEntidad
        '
        Me.lblFormulaEntidad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.formula")})
        Me.lblFormulaEntidad.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.lblFormulaEntidad.Name = "lblFormulaEntidad"
        Me.lblFormulaEntidad.StylePriority.UseFont = False
        Me.lblFormulaEntidad.StylePriority.UseTextAlignment = False
        Me.lblFormulaEntidad.Text = "lblFormulaEntidad"
        Me.lblFormulaEntidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblFormulaEntidad.Weight = 1.4850399444881803R
        '
        'lblResultadoEntidad
        '
        Me.lblResultadoEntidad.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.lblResultadoEntidad.Name = "lblResultadoEntidad"
        Me.lblResultadoEntidad.StylePriority.UseFont = False
        Me.lblResultadoEntidad.StylePriority.UseTextAlignment = False
        Me.lblResultadoEntidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblResultadoEntidad.Weight = 1.5149600555118197R
        '
        'lblFactores
        '
        Me.lblFactores.LocationFloat = New DevExpress.Utils.PointFloat(675.0!, 172.7084!)
        Me.lblFactores.Name = "lblFactores"
        Me.lblFactores.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblFactores.SizeF = New System.Drawing.SizeF(88.54163!, 23.0!)
        Me.lblFactores.StylePriority.UseTextAlignment = False
        Me.lblFactores.Text = "FACTORES:"
        Me.lblFactores.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TablaFactores
        '
        Me.TablaFactores.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.TablaFactores.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.TablaFactores.LocationFloat = New DevExpress.Utils.PointFloat(673.6701!, 195.7084!)
        Me.TablaFactores.Name = "TablaFactores"
        Me.TablaFactores.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.RowTitulos, Me.rowF1, Me.rowF2, Me.rowF3, Me.rowF4, Me.rowF5, Me.rowF6, Me.rowF7, Me.rowF8, Me.rowF9, Me.rowF10})
        Me.TablaFactores.SizeF = New System.Drawing.SizeF(395.0001!, 314.5833!)
        Me.TablaFactores.StylePriority.UseBorders = False
        Me.TablaFactores.StylePriority.UseFont = False
        Me.TablaFactores.StylePriority.UseTextAlignment = False
        Me.TablaFactores.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RowTitulos
        '
        Me.RowTitulos.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblFactor, Me.lblNombreFactor, Me.lblTipoMedicion, Me.lblValor})
        Me.RowTitulos.Name = "RowTitulos"
        Me.RowTitulos.StylePriority.UseTextAlignment = False
        Me.RowTitulos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.RowTitulos.Weight = 0.18828449256592297R
        '
        'lblFactor
        '
        Me.lblFactor.Name = "lblFactor"
        Me.lblFactor.Text = "FACTOR"
        Me.lblFactor.Weight = 0.7499999780765196R
        '
        'lblNombreFactor
        '
        Me.lblNombreFactor.Name = "lblNombreFactor"
        Me.lblNombreFactor.Text = "NOMBRE FACTOR"
        Me.lblNombreFactor.Weight = 0.7500000088220132R
        '
        'lblTipoMedicion
        '
        Me.lblTipoMedicion.Name = "lblTipoMedicion"
        Me.lblTipoMedicion.Text = "TIPO MEDICION"
        Me.lblTipoMedicion.Weight = 0.7500000144581198R
        '
        'lblValor
        '
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Text = "VALOR"
        Me.lblValor.Weight = 0.7499999986433472R
        '
        'rowF1
        '
        Me.rowF1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF1, Me.lblNF1, Me.lblTF1, Me.lblVF1})
        Me.rowF1.Name = "rowF1"
        Me.rowF1.Weight = 0.188284506930892R
        '
        'lblTituloF1
        '
        Me.lblTituloF1.Name = "lblTituloF1"
        Me.lblTituloF1.Text = "F1"
        Me.lblTituloF1.Weight = 0.7499999780765196R
        '
        'lblNF1
        '
        Me.lblNF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf1")})
        Me.lblNF1.Name = "lblNF1"
        Me.lblNF1.Weight = 0.7500000088220132R
        '
        'lblTF1
        '
        Me.lblTF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf1")})
        Me.lblTF1.Name = "lblTF1"
        Me.lblTF1.Weight = 0.7500000144581198R
        '
        'lblVF1
        '
        Me.lblVF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf1")})
        Me.lblVF1.Name = "lblVF1"
        Me.lblVF1.Weight = 0.7499999986433472R
        '
        'rowF2
        '
        Me.rowF2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF2, Me.lblNF2, Me.lblTF2, Me.lblVF2})
        Me.rowF2.Name = "rowF2"
        Me.rowF2.Weight = 0.18828448538343742R
        '
        'lblTituloF2
        '
        Me.lblTituloF2.Name = "lblTituloF2"
        Me.lblTituloF2.Text = "F2"
        Me.lblTituloF2.Weight = 0.7499999780765196R
        '
        'lblNF2
        '
        Me.lblNF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf2")})
        Me.lblNF2.Name = "lblNF2"
        Me.lblNF2.Weight = 0.7500000088220132R
        '
        'lblTF2
        '
        Me.lblTF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf2")})
        Me.lblTF2.Name = "lblTF2"
        Me.lblTF2.Weight = 0.7500000144581198R
        '
        'lblVF2
        '
        Me.lblVF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf2")})
        Me.lblVF2.Name = "lblVF2"
        Me.lblVF2.Weight = 0.7499999986433472R
        '
        'rowF3
        '
        Me.rowF3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF3, Me.lblNF3, Me.lblTF3, Me.lblVF3})
        Me.rowF3.Name = "rowF3"
        Me.rowF3.Weight = 0.1882844853834374R
        '
        'lblTituloF3
        '
        Me.lblTituloF3.Name = "lblTituloF3"
        Me.lblTituloF3.Text = "F3"
        Me.lblTituloF3.Weight = 0.7499999780765196R
        '
        'lblNF3
        '
        Me.lblNF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf3")})
        Me.lblNF3.Name = "lblNF3"
        Me.lblNF3.Weight = 0.7500000088220132R
        '
        'lblTF3
        '
        Me.lblTF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf3")})
        Me.lblTF3.Name = "lblTF3"
        Me.lblTF3.Weight = 0.7500000144581198R
        '
        'lblVF3
        '
        Me.lblVF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf3")})
        Me.lblVF3.Name = "lblVF3"
        Me.lblVF3.Weight = 0.7499999986433472R
        '
        'rowF4
        '
        Me.rowF4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF4, Me.lblNF4, Me.lblTF4, Me.lblVF4})
        Me.rowF4.Name = "rowF4"
        Me.rowF4.Weight = 0.18828451411337138R
        '
        'lblTituloF4
        '
        Me.lblTituloF4.Name = "lblTituloF4"
        Me.lblTituloF4.Text = "F4"
        Me.lblTituloF4.Weight = 0.7499999780765196R
        '
        'lblNF4
        '
        Me.lblNF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf4")})
        Me.lblNF4.Name = "lblNF4"
        Me.lblNF4.StylePriority.UseTextAlignment = False
        Me.lblNF4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblNF4.Weight = 0.7500000088220132R
        '
        'lblTF4
        '
        Me.lblTF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf4")})
        Me.lblTF4.Name = "lblTF4"
        Me.lblTF4.Weight = 0.7500000144581198R
        '
        'lblVF4
        '
        Me.lblVF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf4")})
        Me.lblVF4.Name = "lblVF4"
        Me.lblVF4.Weight = 0.7499999986433472R
        '
        'rowF5
        '
        Me.rowF5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF5, Me.lblNF5, Me.lblTF5, Me.lblVF5})
        Me.rowF5.Name = "rowF5"
        Me.rowF5.Weight = 0.1882844853834365R
        '
        'lblTituloF5
        '
        Me.lblTituloF5.Name = "lblTituloF5"
        Me.lblTituloF5.Text = "F5"
        Me.lblTituloF5.Weight = 0.7499999780765196R
        '
        'lblNF5
        '
        Me.lblNF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf5")})
        Me.lblNF5.Name = "lblNF5"
        Me.lblNF5.Weight = 0.7500000088220132R
        '
        'lblTF5
        '
        Me.lblTF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf5")})
        Me.lblTF5.Name = "lblTF5"
        Me.lblTF5.Weight = 0.7500000144581198R
        '
        'lblVF5
        '
        Me.lblVF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf5")})
        Me.lblVF5.Name = "lblVF5"
        Me.lblVF5.Weight = 0.7499999986433472R
        '
        'rowF6
        '
        Me.rowF6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF6, Me.lblNF6, Me.lblTF6, Me.lblVF6})
        Me.rowF6.Name = "rowF6"
        Me.rowF6.Weight = 0.18828448538343656R
        '
        'lblTituloF6
        '
        Me.lblTituloF6.Name = "lblTituloF6"
        Me.lblTituloF6.Text = "F6"
        Me.lblTituloF6.Weight = 0.7499999780765196R
        '
        'lblNF6
        '
        Me.lblNF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf6")})
        Me.lblNF6.Name = "lblNF6"
        Me.lblNF6.Weight = 0.7500000088220132R
        '
        'lblTF6
        '
        Me.lblTF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf6")})
        Me.lblTF6.Name = "lblTF6"
        Me.lblTF6.Weight = 0.7500000144581198R
        '
        'lblVF6
        '
        Me.lblVF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf6")})
        Me.lblVF6.Name = "lblVF6"
        Me.lblVF6.Weight = 0.7499999986433472R
        '
        'rowF7
        '
        Me.rowF7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF7, Me.lblNF7, Me.lblTF7, Me.lblVF7})
        Me.rowF7.Name = "rowF7"
        Me.rowF7.Weight = 0.18828448538343645R
        '
        'lblTituloF7
        '
        Me.lblTituloF7.Name = "lblTituloF7"
        Me.lblTituloF7.Text = "F7"
        Me.lblTituloF7.Weight = 0.7499999780765196R
        '
        'lblNF7
        '
        Me.lblNF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf7")})
        Me.lblNF7.Name = "lblNF7"
        Me.lblNF7.Weight = 0.7500000088220132R
        '
        'lblTF7
        '
        Me.lblTF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf7")})
        Me.lblTF7.Name = "lblTF7"
        Me.lblTF7.Weight = 0.7500000144581198R
        '
        'lblVF7
        '
        Me.lblVF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf7")})
        Me.lblVF7.Name = "lblVF7"
        Me.lblVF7.Weight = 0.7499999986433472R
        '
        'rowF8
        '
        Me.rowF8.BackColor = System.Drawing.Color.Empty
        Me.rowF8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF8, Me.lblNF8, Me.lblTF8, Me.lblVF8})
        Me.rowF8.Name = "rowF8"
        Me.rowF8.StylePriority.UseBackColor = False
        Me.rowF8.Weight = 0.18828448538343656R
        '
        'lblTituloF8
        '
        Me.lblTituloF8.Name = "lblTituloF8"
        Me.lblTituloF8.Text = "F8"
        Me.lblTituloF8.Weight = 0.7499999780765196R
        '
        'lblNF8
        '
        Me.lblNF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf8")})
        Me.lblNF8.Name = "lblNF8"
        Me.lblNF8.Weight = 0.7500000088220132R
        '
        'lblTF8
        '
        Me.lblTF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf8")})
        Me.lblTF8.Name = "lblTF8"
        Me.lblTF8.Weight = 0.7500000144581198R
        '
        'lblVF8
        '
        Me.lblVF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf8")})
        Me.lblVF8.Name = "lblVF8"
        Me.lblVF8.Weight = 0.7499999986433472R
        '
        'rowF9
        '
        Me.rowF9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF9, Me.lblNF9, Me.lblTF9, Me.lblVF9})
        Me.rowF9.Name = "rowF9"
        Me.rowF9.Weight = 0.18828448538343634R
        '
        'lblTituloF9
        '
        Me.lblTituloF9.Name = "lblTituloF9"
        Me.lblTituloF9.Text = "F9"
        Me.lblTituloF9.Weight = 0.7499999780765196R
        '
        'lblNF9
        '
        Me.lblNF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf9")})
        Me.lblNF9.Name = "lblNF9"
        Me.lblNF9.Weight = 0.7500000088220132R
        '
        'lblTF9
        '
        Me.lblTF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf9")})
        Me.lblTF9.Name = "lblTF9"
        Me.lblTF9.Weight = 0.7500000144581198R
        '
        'lblVF9
        '
        Me.lblVF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf9")})
        Me.lblVF9.Name = "lblVF9"
        Me.lblVF9.Weight = 0.7499999986433472R
        '
        'rowF10
        '
        Me.rowF10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF10, Me.lblNF10, Me.lblTF10, Me.lblVF10})
        Me.rowF10.Name = "rowF10"
        Me.rowF10.Weight = 0.18828454284330465R
        '
        'lblTituloF10
        '
        Me.lblTituloF10.Name = "lblTituloF10"
        Me.lblTituloF10.Text = "F10"
        Me.lblTituloF10.Weight = 0.7499999780765196R
        '
        'lblNF10
        '
        Me.lblNF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.nf10")})
        Me.lblNF10.Name = "lblNF10"
        Me.lblNF10.Weight = 0.7500000088220132R
        '
        'lblTF10
        '
        Me.lblTF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.tf10")})
        Me.lblTF10.Name = "lblTF10"
        Me.lblTF10.Weight = 0.7500000144581198R
        '
        'lblVF10
        '
        Me.lblVF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "GENERADOR.GENERADOR_CONENENT.CONENENT_FORMULAS.vf10")})
        Me.lblVF10.Name = "lblVF10"
        Me.lblVF10.Weight = 0.7499999986433472R
        '
        'MargenSuperior
        '
        Me.MargenSuperior.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo2, Me.lblTitulo1})
        Me.MargenSuperior.HeightF = 78.0!
        Me.MargenSuperior.Name = "MargenSuperior"
        Me.MargenSuperior.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100!)
        Me.MargenSuperior.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitulo2
        '
        Me.lblTitulo2.Font = New System.Drawing.Font("Arial", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo2.LocationFloat = New DevExpress.Utils.PointFloat(634.2019!, 12.08334!)
        Me.lblTitulo2.Name = "lblTitulo2"
        Me.lblTitulo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblTitulo2.SizeF = New System.Drawing.SizeF(432.5449!, 27.16666!)
        Me.lblTitulo2.StylePriority.UseFont = False
        Me.lblTitulo2.StylePriority.UseTextAlignment = False
        Me.lblTitulo2.Text = "Cuantificación detallada por entidad"
        Me.lblTitulo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitulo1
        '
        Me.lblTitulo1.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo1.LocationFloat = New DevExpress.Utils.PointFloat(40.32987!, 12.08334!)
        Me.lblTitulo1.Name = "lblTitulo1"
        Me.lblTitulo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblTitulo1.SizeF = New System.Drawing.SizeF(301.0416!, 40.08332!)
        Me.lblTitulo1.StylePriority.UseFont = False
        Me.lblTitulo1.StylePriority.UseTextAlignment = False
        Me.lblTitulo1.Text = "CubiCADor"
        Me.lblTitulo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MargenInferior
        '
        Me.MargenInferior.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTiposMedicion})
        Me.MargenInferior.HeightF = 32.0!
        Me.MargenInferior.Name = "MargenInferior"
        Me.MargenInferior.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100!)
        Me.MargenInferior.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTiposMedicion
        '
        Me.lblTiposMedicion.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTiposMedicion.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 5.0!)
        Me.lblTiposMedicion.Name = "lblTiposMedicion"
        Me.lblTiposMedicion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.lblTiposMedicion.SizeF = New System.Drawing.SizeF(570.8318!, 23.0!)
        Me.lblTiposMedicion.StylePriority.UseFont = False
        Me.lblTiposMedicion.Text = "TIPOS DE MEDICIÓN: Valor de usuario - Lineal - Pieza - Altura -Grosor - Módulo -" & _
            " Circunferencia - Radio - Diámetro - Extrudo"
        '
        'ReporteEntidadDataSet1
        '
        Me.ReporteEntidadDataSet1.DataSetName = "ReporteEntidadDataSet"
        Me.ReporteEntidadDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReporteEntidad
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Reporte, Me.MargenSuperior, Me.MargenInferior})
        Me.DataMember = "GENERADOR"
        Me.DataSource = Me.ReporteEntidadDataSet1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 29, 78, 32)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "11.1"
        CType(Me.TablaEsquema, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablaFormula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablaFactores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReporteEntidadDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Reporte As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents MargenSuperior As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents MargenInferior As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblTitulo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTiposMedicion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblHoja1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFecha As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblElaboro As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHoja As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents Linea4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblUnidad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblElaboro1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClave1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClave As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescripcion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescripcion1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents TablaEsquema As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowEsquema As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblEsquema As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblImagen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Imagen As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblResultadoEntidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFormulaEntidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TablaFormula As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowFormula As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblFormulaEntidad As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblResultadoEntidad As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFactores As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TablaFactores As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents RowTitulos As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblFactor As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNombreFactor As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTipoMedicion As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowF10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTituloF10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNF10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTF10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblVF10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblIdAutoCAD1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblA1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDe1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEje1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEtiqueta1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEstado1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblEntidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFecha1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIdAutoCAD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEtiqueta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEstado As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEntidad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReporteEntidadDataSet1 As REPORTEADOR.ReporteEntidadDataSet
End Class
