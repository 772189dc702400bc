<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReporteBiblioteca
    Inherits DevExpress.XtraReports.UI.XtraReport

    'UserControl1 reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TablaFormula = New DevExpress.XtraReports.UI.XRTable()
        Me.rowFormula = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblFormulaEntidad = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblResultadoEntidad = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblResultadoEntidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFormulaEntidad1 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.lblFactores = New DevExpress.XtraReports.UI.XRLabel()
        Me.TablaEsquema = New DevExpress.XtraReports.UI.XRTable()
        Me.rowEsquema = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblEsquema = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblImagen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Imagen = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.MargenSuperior = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.lblTitulo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitulo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MargenInferior = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblTiposMedicion = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReporteBibliotecaDataset1 = New REPORTEADOR.ReporteBibliotecaDataset()
        Me.EncabezadoReporte = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblDescripcion = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblClave = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblElaboro = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFecha = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnidad = New DevExpress.XtraReports.UI.XRLabel()
        Me.Linea4 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea3 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Linea1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblHoja = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblUnidad1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHoja1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFecha1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblElaboro1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDescripcion1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblClave1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.TablaFormula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablaFactores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablaEsquema, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReporteBibliotecaDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TablaFormula, Me.lblResultadoEntidad1, Me.lblFormulaEntidad1, Me.TablaFactores, Me.lblFactores, Me.TablaEsquema})
        Me.Detail.HeightF = 640.8127!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TablaFormula
        '
        Me.TablaFormula.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TablaFormula.LocationFloat = New DevExpress.Utils.PointFloat(644.7917!, 480.2083!)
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
        Me.lblFormulaEntidad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.Formula")})
        Me.lblFormulaEntidad.Name = "lblFormulaEntidad"
        Me.lblFormulaEntidad.StylePriority.UseTextAlignment = False
        Me.lblFormulaEntidad.Text = "lblFormulaEntidad"
        Me.lblFormulaEntidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblFormulaEntidad.Weight = 1.4850399444881803R
        '
        'lblResultadoEntidad
        '
        Me.lblResultadoEntidad.Name = "lblResultadoEntidad"
        Me.lblResultadoEntidad.StylePriority.UseTextAlignment = False
        Me.lblResultadoEntidad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblResultadoEntidad.Weight = 1.5149600555118197R
        '
        'lblResultadoEntidad1
        '
        Me.lblResultadoEntidad1.LocationFloat = New DevExpress.Utils.PointFloat(841.25!, 440.7294!)
        Me.lblResultadoEntidad1.Name = "lblResultadoEntidad1"
        Me.lblResultadoEntidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResultadoEntidad1.SizeF = New System.Drawing.SizeF(103.5416!, 23.0!)
        Me.lblResultadoEntidad1.StylePriority.UseTextAlignment = False
        Me.lblResultadoEntidad1.Text = "RESULTADO:"
        Me.lblResultadoEntidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFormulaEntidad1
        '
        Me.lblFormulaEntidad1.LocationFloat = New DevExpress.Utils.PointFloat(644.7917!, 440.7294!)
        Me.lblFormulaEntidad1.Name = "lblFormulaEntidad1"
        Me.lblFormulaEntidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFormulaEntidad1.SizeF = New System.Drawing.SizeF(78.125!, 23.0!)
        Me.lblFormulaEntidad1.StylePriority.UseTextAlignment = False
        Me.lblFormulaEntidad1.Text = "FÓRMULA:"
        Me.lblFormulaEntidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TablaFactores
        '
        Me.TablaFactores.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TablaFactores.LocationFloat = New DevExpress.Utils.PointFloat(643.75!, 44.79167!)
        Me.TablaFactores.Name = "TablaFactores"
        Me.TablaFactores.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.RowTitulos, Me.rowF1, Me.rowF2, Me.rowF3, Me.rowF4, Me.rowF5, Me.rowF6, Me.rowF7, Me.rowF8, Me.rowF9, Me.rowF10})
        Me.TablaFactores.SizeF = New System.Drawing.SizeF(395.0!, 385.0!)
        Me.TablaFactores.StylePriority.UseBorders = False
        Me.TablaFactores.StylePriority.UseTextAlignment = False
        Me.TablaFactores.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RowTitulos
        '
        Me.RowTitulos.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblFactor, Me.lblNombreFactor, Me.lblTipoMedicion, Me.lblValor})
        Me.RowTitulos.Name = "RowTitulos"
        Me.RowTitulos.StylePriority.UseTextAlignment = False
        Me.RowTitulos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.RowTitulos.Weight = 0.26359830526316447R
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
        Me.rowF1.Weight = 0.2635982908981994R
        '
        'lblTituloF1
        '
        Me.lblTituloF1.Name = "lblTituloF1"
        Me.lblTituloF1.Text = "F1"
        Me.lblTituloF1.Weight = 0.7499999780765196R
        '
        'lblNF1
        '
        Me.lblNF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF1")})
        Me.lblNF1.Name = "lblNF1"
        Me.lblNF1.Text = "lblNF1"
        Me.lblNF1.Weight = 0.7500000088220132R
        '
        'lblTF1
        '
        Me.lblTF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF1")})
        Me.lblTF1.Name = "lblTF1"
        Me.lblTF1.Text = "lblTF1"
        Me.lblTF1.Weight = 0.7500000144581198R
        '
        'lblVF1
        '
        Me.lblVF1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF1")})
        Me.lblVF1.Name = "lblVF1"
        Me.lblVF1.Text = "lblVF1"
        Me.lblVF1.Weight = 0.7499999986433472R
        '
        'rowF2
        '
        Me.rowF2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF2, Me.lblNF2, Me.lblTF2, Me.lblVF2})
        Me.rowF2.Name = "rowF2"
        Me.rowF2.Weight = 0.26359831244564597R
        '
        'lblTituloF2
        '
        Me.lblTituloF2.Name = "lblTituloF2"
        Me.lblTituloF2.Text = "F2"
        Me.lblTituloF2.Weight = 0.7499999780765196R
        '
        'lblNF2
        '
        Me.lblNF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF2")})
        Me.lblNF2.Name = "lblNF2"
        Me.lblNF2.Text = "lblNF2"
        Me.lblNF2.Weight = 0.7500000088220132R
        '
        'lblTF2
        '
        Me.lblTF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF2")})
        Me.lblTF2.Name = "lblTF2"
        Me.lblTF2.Text = "lblTF2"
        Me.lblTF2.Weight = 0.7500000144581198R
        '
        'lblVF2
        '
        Me.lblVF2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF2")})
        Me.lblVF2.Name = "lblVF2"
        Me.lblVF2.Text = "lblVF2"
        Me.lblVF2.Weight = 0.7499999986433472R
        '
        'rowF3
        '
        Me.rowF3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF3, Me.lblNF3, Me.lblTF3, Me.lblVF3})
        Me.rowF3.Name = "rowF3"
        Me.rowF3.Weight = 0.2635983124456459R
        '
        'lblTituloF3
        '
        Me.lblTituloF3.Name = "lblTituloF3"
        Me.lblTituloF3.Text = "F3"
        Me.lblTituloF3.Weight = 0.7499999780765196R
        '
        'lblNF3
        '
        Me.lblNF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF3")})
        Me.lblNF3.Name = "lblNF3"
        Me.lblNF3.Text = "lblNF3"
        Me.lblNF3.Weight = 0.7500000088220132R
        '
        'lblTF3
        '
        Me.lblTF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF3")})
        Me.lblTF3.Name = "lblTF3"
        Me.lblTF3.Text = "lblTF3"
        Me.lblTF3.Weight = 0.7500000144581198R
        '
        'lblVF3
        '
        Me.lblVF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF3")})
        Me.lblVF3.Name = "lblVF3"
        Me.lblVF3.Text = "lblVF3"
        Me.lblVF3.Weight = 0.7499999986433472R
        '
        'rowF4
        '
        Me.rowF4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF4, Me.lblNF4, Me.lblTF4, Me.lblVF4})
        Me.rowF4.Name = "rowF4"
        Me.rowF4.Weight = 0.2635983124456459R
        '
        'lblTituloF4
        '
        Me.lblTituloF4.Name = "lblTituloF4"
        Me.lblTituloF4.Text = "F4"
        Me.lblTituloF4.Weight = 0.7499999780765196R
        '
        'lblNF4
        '
        Me.lblNF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF4")})
        Me.lblNF4.Name = "lblNF4"
        Me.lblNF4.Text = "lblNF4"
        Me.lblNF4.Weight = 0.7500000088220132R
        '
        'lblTF4
        '
        Me.lblTF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF4")})
        Me.lblTF4.Name = "lblTF4"
        Me.lblTF4.Text = "lblTF4"
        Me.lblTF4.Weight = 0.7500000144581198R
        '
        'lblVF4
        '
        Me.lblVF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF4")})
        Me.lblVF4.Name = "lblVF4"
        Me.lblVF4.Text = "lblVF4"
        Me.lblVF4.Weight = 0.7499999986433472R
        '
        'rowF5
        '
        Me.rowF5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF5, Me.lblNF5, Me.lblTF5, Me.lblVF5})
        Me.rowF5.Name = "rowF5"
        Me.rowF5.Weight = 0.263598283715711R
        '
        'lblTituloF5
        '
        Me.lblTituloF5.Name = "lblTituloF5"
        Me.lblTituloF5.Text = "F5"
        Me.lblTituloF5.Weight = 0.7499999780765196R
        '
        'lblNF5
        '
        Me.lblNF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF5")})
        Me.lblNF5.Name = "lblNF5"
        Me.lblNF5.Text = "lblNF5"
        Me.lblNF5.Weight = 0.7500000088220132R
        '
        'lblTF5
        '
        Me.lblTF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF5")})
        Me.lblTF5.Name = "lblTF5"
        Me.lblTF5.Text = "lblTF5"
        Me.lblTF5.Weight = 0.7500000144581198R
        '
        'lblVF5
        '
        Me.lblVF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF5")})
        Me.lblVF5.Name = "lblVF5"
        Me.lblVF5.Text = "lblVF5"
        Me.lblVF5.Weight = 0.7499999986433472R
        '
        'rowF6
        '
        Me.rowF6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF6, Me.lblNF6, Me.lblTF6, Me.lblVF6})
        Me.rowF6.Name = "rowF6"
        Me.rowF6.Weight = 0.263598283715711R
        '
        'lblTituloF6
        '
        Me.lblTituloF6.Name = "lblTituloF6"
        Me.lblTituloF6.Text = "F6"
        Me.lblTituloF6.Weight = 0.7499999780765196R
        '
        'lblNF6
        '
        Me.lblNF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF6")})
        Me.lblNF6.Name = "lblNF6"
        Me.lblNF6.Text = "lblNF6"
        Me.lblNF6.Weight = 0.7500000088220132R
        '
        'lblTF6
        '
        Me.lblTF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF6")})
        Me.lblTF6.Name = "lblTF6"
        Me.lblTF6.Text = "lblTF6"
        Me.lblTF6.Weight = 0.7500000144581198R
        '
        'lblVF6
        '
        Me.lblVF6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF6")})
        Me.lblVF6.Name = "lblVF6"
        Me.lblVF6.Text = "lblVF6"
        Me.lblVF6.Weight = 0.7499999986433472R
        '
        'rowF7
        '
        Me.rowF7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF7, Me.lblNF7, Me.lblTF7, Me.lblVF7})
        Me.rowF7.Name = "rowF7"
        Me.rowF7.Weight = 0.263598283715711R
        '
        'lblTituloF7
        '
        Me.lblTituloF7.Name = "lblTituloF7"
        Me.lblTituloF7.Text = "F7"
        Me.lblTituloF7.Weight = 0.7499999780765196R
        '
        'lblNF7
        '
        Me.lblNF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF7")})
        Me.lblNF7.Name = "lblNF7"
        Me.lblNF7.Text = "lblNF7"
        Me.lblNF7.Weight = 0.7500000088220132R
        '
        'lblTF7
        '
        Me.lblTF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF7")})
        Me.lblTF7.Name = "lblTF7"
        Me.lblTF7.Text = "lblTF7"
        Me.lblTF7.Weight = 0.7500000144581198R
        '
        'lblVF7
        '
        Me.lblVF7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF7")})
        Me.lblVF7.Name = "lblVF7"
        Me.lblVF7.Text = "lblVF7"
        Me.lblVF7.Weight = 0.7499999986433472R
        '
        'rowF8
        '
        Me.rowF8.BackColor = System.Drawing.Color.Empty
        Me.rowF8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF8, Me.lblNF8, Me.lblTF8, Me.lblVF8})
        Me.rowF8.Name = "rowF8"
        Me.rowF8.StylePriority.UseBackColor = False
        Me.rowF8.Weight = 0.263598283715711R
        '
        'lblTituloF8
        '
        Me.lblTituloF8.Name = "lblTituloF8"
        Me.lblTituloF8.Text = "F8"
        Me.lblTituloF8.Weight = 0.7499999780765196R
        '
        'lblNF8
        '
        Me.lblNF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF8")})
        Me.lblNF8.Name = "lblNF8"
        Me.lblNF8.Text = "lblNF8"
        Me.lblNF8.Weight = 0.7500000088220132R
        '
        'lblTF8
        '
        Me.lblTF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF8")})
        Me.lblTF8.Name = "lblTF8"
        Me.lblTF8.Text = "lblTF8"
        Me.lblTF8.Weight = 0.7500000144581198R
        '
        'lblVF8
        '
        Me.lblVF8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF8")})
        Me.lblVF8.Name = "lblVF8"
        Me.lblVF8.Text = "lblVF8"
        Me.lblVF8.Weight = 0.7499999986433472R
        '
        'rowF9
        '
        Me.rowF9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF9, Me.lblNF9, Me.lblTF9, Me.lblVF9})
        Me.rowF9.Name = "rowF9"
        Me.rowF9.Weight = 0.263598283715711R
        '
        'lblTituloF9
        '
        Me.lblTituloF9.Name = "lblTituloF9"
        Me.lblTituloF9.Text = "F9"
        Me.lblTituloF9.Weight = 0.7499999780765196R
        '
        'lblNF9
        '
        Me.lblNF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF9")})
        Me.lblNF9.Name = "lblNF9"
        Me.lblNF9.Text = "lblNF9"
        Me.lblNF9.Weight = 0.7500000088220132R
        '
        'lblTF9
        '
        Me.lblTF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF9")})
        Me.lblTF9.Name = "lblTF9"
        Me.lblTF9.Text = "lblTF9"
        Me.lblTF9.Weight = 0.7500000144581198R
        '
        'lblVF9
        '
        Me.lblVF9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF9")})
        Me.lblVF9.Name = "lblVF9"
        Me.lblVF9.Text = "lblVF9"
        Me.lblVF9.Weight = 0.7499999986433472R
        '
        'rowF10
        '
        Me.rowF10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTituloF10, Me.lblNF10, Me.lblTF10, Me.lblVF10})
        Me.rowF10.Name = "rowF10"
        Me.rowF10.Weight = 0.263598283715711R
        '
        'lblTituloF10
        '
        Me.lblTituloF10.Name = "lblTituloF10"
        Me.lblTituloF10.Text = "F10"
        Me.lblTituloF10.Weight = 0.7499999780765196R
        '
        'lblNF10
        '
        Me.lblNF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.NF10")})
        Me.lblNF10.Name = "lblNF10"
        Me.lblNF10.Text = "lblNF10"
        Me.lblNF10.Weight = 0.7500000088220132R
        '
        'lblTF10
        '
        Me.lblTF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.TF10")})
        Me.lblTF10.Name = "lblTF10"
        Me.lblTF10.Text = "lblTF10"
        Me.lblTF10.Weight = 0.7500000144581198R
        '
        'lblVF10
        '
        Me.lblVF10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.VF10")})
        Me.lblVF10.Name = "lblVF10"
        Me.lblVF10.Text = "lblVF10"
        Me.lblVF10.Weight = 0.7499999986433472R
        '
        'lblFactores
        '
        Me.lblFactores.LocationFloat = New DevExpress.Utils.PointFloat(644.7918!, 12.99998!)
        Me.lblFactores.Name = "lblFactores"
        Me.lblFactores.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFactores.SizeF = New System.Drawing.SizeF(88.54163!, 23.0!)
        Me.lblFactores.StylePriority.UseTextAlignment = False
        Me.lblFactores.Text = "FACTORES:"
        Me.lblFactores.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TablaEsquema
        '
        Me.TablaEsquema.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TablaEsquema.LocationFloat = New DevExpress.Utils.PointFloat(14.58333!, 10.00001!)
        Me.TablaEsquema.Name = "TablaEsquema"
        Me.TablaEsquema.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowEsquema})
        Me.TablaEsquema.SizeF = New System.Drawing.SizeF(608.3318!, 607.8127!)
        Me.TablaEsquema.StylePriority.UseBorders = False
        '
        'rowEsquema
        '
        Me.rowEsquema.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblEsquema, Me.lblImagen})
        Me.rowEsquema.Name = "rowEsquema"
        Me.rowEsquema.Weight = 1.4033195658679123R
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
        Me.Imagen.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Imagen.Name = "Imagen"
        Me.Imagen.SizeF = New System.Drawing.SizeF(570.8318!, 607.8127!)
        Me.Imagen.StylePriority.UseBorders = False
        '
        'MargenSuperior
        '
        Me.MargenSuperior.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo3, Me.lblTitulo2, Me.lblTitulo1})
        Me.MargenSuperior.HeightF = 60.16668!
        Me.MargenSuperior.Name = "MargenSuperior"
        Me.MargenSuperior.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.MargenSuperior.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitulo3
        '
        Me.lblTitulo3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo3.LocationFloat = New DevExpress.Utils.PointFloat(725.0001!, 37.16668!)
        Me.lblTitulo3.Name = "lblTitulo3"
        Me.lblTitulo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitulo3.SizeF = New System.Drawing.SizeF(271.9584!, 23.0!)
        Me.lblTitulo3.StylePriority.UseFont = False
        Me.lblTitulo3.StylePriority.UseTextAlignment = False
        Me.lblTitulo3.Text = "HOJA DE CUANTIFICACIÓN DE FÓRMULAS"
        Me.lblTitulo3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitulo2
        '
        Me.lblTitulo2.Font = New System.Drawing.Font("Arial", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo2.LocationFloat = New DevExpress.Utils.PointFloat(725.0001!, 10.00001!)
        Me.lblTitulo2.Name = "lblTitulo2"
        Me.lblTitulo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitulo2.SizeF = New System.Drawing.SizeF(271.9583!, 27.16666!)
        Me.lblTitulo2.StylePriority.UseFont = False
        Me.lblTitulo2.StylePriority.UseTextAlignment = False
        Me.lblTitulo2.Text = "Biblioteca de Fórmulas"
        Me.lblTitulo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitulo1
        '
        Me.lblTitulo1.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo1.LocationFloat = New DevExpress.Utils.PointFloat(101.6667!, 10.08336!)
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
        Me.MargenInferior.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTiposMedicion})
        Me.MargenInferior.HeightF = 34.45833!
        Me.MargenInferior.Name = "MargenInferior"
        Me.MargenInferior.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.MargenInferior.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTiposMedicion
        '
        Me.lblTiposMedicion.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTiposMedicion.LocationFloat = New DevExpress.Utils.PointFloat(171.6681!, 5.0!)
        Me.lblTiposMedicion.Name = "lblTiposMedicion"
        Me.lblTiposMedicion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTiposMedicion.SizeF = New System.Drawing.SizeF(570.8318!, 23.0!)
        Me.lblTiposMedicion.StylePriority.UseFont = False
        Me.lblTiposMedicion.Text = "TIPOS DE MEDICIÓN: Valor de usuario - Lineal - Pieza - Altura -Grosor - Módulo - " & _
            "Circunferencia - Radio - Diámetro - Extrudo"
        '
        'ReporteBibliotecaDataset1
        '
        Me.ReporteBibliotecaDataset1.DataSetName = "ReporteBibliotecaDataset"
        Me.ReporteBibliotecaDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EncabezadoReporte
        '
        Me.EncabezadoReporte.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDescripcion, Me.lblClave, Me.lblElaboro, Me.lblFecha, Me.lblUnidad, Me.Linea4, Me.Linea3, Me.Linea2, Me.Linea1, Me.lblHoja, Me.lblUnidad1, Me.lblHoja1, Me.lblFecha1, Me.lblElaboro1, Me.lblDescripcion1, Me.lblClave1})
        Me.EncabezadoReporte.Name = "EncabezadoReporte"
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDescripcion.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.Formula")})
        Me.lblDescripcion.LocationFloat = New DevExpress.Utils.PointFloat(129.7917!, 66.58334!)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescripcion.SizeF = New System.Drawing.SizeF(699.3734!, 23.00001!)
        Me.lblDescripcion.StylePriority.UseBorders = False
        Me.lblDescripcion.Text = "lblDescripcion"
        '
        'lblClave
        '
        Me.lblClave.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblClave.LocationFloat = New DevExpress.Utils.PointFloat(129.7917!, 15.41665!)
        Me.lblClave.Multiline = True
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClave.SizeF = New System.Drawing.SizeF(132.2916!, 23.0!)
        Me.lblClave.StylePriority.UseBorders = False
        Me.lblClave.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblElaboro
        '
        Me.lblElaboro.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblElaboro.LocationFloat = New DevExpress.Utils.PointFloat(440.6234!, 15.41665!)
        Me.lblElaboro.Name = "lblElaboro"
        Me.lblElaboro.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblElaboro.SizeF = New System.Drawing.SizeF(182.2917!, 23.0!)
        Me.lblElaboro.StylePriority.UseBorders = False
        '
        'lblFecha
        '
        Me.lblFecha.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFecha.LocationFloat = New DevExpress.Utils.PointFloat(695.8317!, 15.41665!)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFecha.SizeF = New System.Drawing.SizeF(133.3334!, 23.0!)
        Me.lblFecha.StylePriority.UseBorders = False
        '
        'lblUnidad
        '
        Me.lblUnidad.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblUnidad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BIBLIOTECAGENERALDEFORMULAS.Unidad")})
        Me.lblUnidad.LocationFloat = New DevExpress.Utils.PointFloat(904.17!, 66.58334!)
        Me.lblUnidad.Name = "lblUnidad"
        Me.lblUnidad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnidad.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblUnidad.StylePriority.UseBorders = False
        '
        'Linea4
        '
        Me.Linea4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Linea4.LocationFloat = New DevExpress.Utils.PointFloat(1035.0!, 7.0!)
        Me.Linea4.Name = "Linea4"
        Me.Linea4.SizeF = New System.Drawing.SizeF(6.67!, 85.0!)
        '
        'Linea3
        '
        Me.Linea3.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Linea3.LocationFloat = New DevExpress.Utils.PointFloat(11.0!, 7.0!)
        Me.Linea3.Name = "Linea3"
        Me.Linea3.SizeF = New System.Drawing.SizeF(6.666699!, 85.0!)
        '
        'Linea2
        '
        Me.Linea2.LocationFloat = New DevExpress.Utils.PointFloat(14.58333!, 89.79166!)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.SizeF = New System.Drawing.SizeF(1023.417!, 5.208333!)
        '
        'Linea1
        '
        Me.Linea1.LocationFloat = New DevExpress.Utils.PointFloat(14.58333!, 5.208333!)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.SizeF = New System.Drawing.SizeF(1023.417!, 5.208333!)
        '
        'lblHoja
        '
        Me.lblHoja.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblHoja.LocationFloat = New DevExpress.Utils.PointFloat(904.17!, 15.41665!)
        Me.lblHoja.Name = "lblHoja"
        Me.lblHoja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHoja.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.lblHoja.StylePriority.UseBorders = False
        '
        'lblUnidad1
        '
        Me.lblUnidad1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidad1.LocationFloat = New DevExpress.Utils.PointFloat(852.0834!, 66.58334!)
        Me.lblUnidad1.Name = "lblUnidad1"
        Me.lblUnidad1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnidad1.SizeF = New System.Drawing.SizeF(52.08!, 18.0!)
        Me.lblUnidad1.StylePriority.UseFont = False
        Me.lblUnidad1.StylePriority.UseTextAlignment = False
        Me.lblUnidad1.Text = "UNIDAD:"
        Me.lblUnidad1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblHoja1
        '
        Me.lblHoja1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoja1.LocationFloat = New DevExpress.Utils.PointFloat(856.25!, 15.41665!)
        Me.lblHoja1.Name = "lblHoja1"
        Me.lblHoja1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHoja1.SizeF = New System.Drawing.SizeF(47.92!, 18.0!)
        Me.lblHoja1.StylePriority.UseFont = False
        Me.lblHoja1.StylePriority.UseTextAlignment = False
        Me.lblHoja1.Text = "HOJA:"
        Me.lblHoja1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFecha1
        '
        Me.lblFecha1.LocationFloat = New DevExpress.Utils.PointFloat(644.7917!, 15.41665!)
        Me.lblFecha1.Name = "lblFecha1"
        Me.lblFecha1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFecha1.SizeF = New System.Drawing.SizeF(51.04!, 18.0!)
        Me.lblFecha1.StylePriority.UseTextAlignment = False
        Me.lblFecha1.Text = "Fecha:"
        Me.lblFecha1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblElaboro1
        '
        Me.lblElaboro1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElaboro1.LocationFloat = New DevExpress.Utils.PointFloat(370.8333!, 15.41665!)
        Me.lblElaboro1.Name = "lblElaboro1"
        Me.lblElaboro1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblElaboro1.SizeF = New System.Drawing.SizeF(69.79!, 18.0!)
        Me.lblElaboro1.StylePriority.UseFont = False
        Me.lblElaboro1.StylePriority.UseTextAlignment = False
        Me.lblElaboro1.Text = "ELABORÓ:"
        Me.lblElaboro1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDescripcion1
        '
        Me.lblDescripcion1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcion1.LocationFloat = New DevExpress.Utils.PointFloat(29.79167!, 66.58334!)
        Me.lblDescripcion1.Name = "lblDescripcion1"
        Me.lblDescripcion1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDescripcion1.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblDescripcion1.StylePriority.UseFont = False
        Me.lblDescripcion1.StylePriority.UseTextAlignment = False
        Me.lblDescripcion1.Text = "DESCRIPCIÓN:"
        Me.lblDescripcion1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblClave1
        '
        Me.lblClave1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClave1.LocationFloat = New DevExpress.Utils.PointFloat(64.79168!, 15.41665!)
        Me.lblClave1.Name = "lblClave1"
        Me.lblClave1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblClave1.SizeF = New System.Drawing.SizeF(65.0!, 18.0!)
        Me.lblClave1.StylePriority.UseFont = False
        Me.lblClave1.StylePriority.UseTextAlignment = False
        Me.lblClave1.Text = "CLAVE:"
        Me.lblClave1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReporteBiblioteca
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.MargenSuperior, Me.MargenInferior, Me.EncabezadoReporte})
        Me.DataMember = "BIBLIOTECAGENERALDEFORMULAS"
        Me.DataSource = Me.ReporteBibliotecaDataset1
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(61, 60, 60, 34)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrinterName = "PDFCreator"
        Me.Version = "11.1"
        CType(Me.TablaFormula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablaFactores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablaEsquema, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReporteBibliotecaDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents MargenSuperior As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents MargenInferior As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReporteBibliotecaDataset1 As REPORTEADOR.ReporteBibliotecaDataset
    Friend WithEvents lblTitulo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents EncabezadoReporte As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblDescripcion1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClave1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblElaboro1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Linea1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblHoja As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblUnidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHoja1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFecha1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Linea4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblUnidad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFecha As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblClave As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblElaboro As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescripcion As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TablaEsquema As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowEsquema As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblEsquema As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblImagen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Imagen As DevExpress.XtraReports.UI.XRPictureBox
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
    Friend WithEvents lblResultadoEntidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFormulaEntidad1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TablaFormula As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowFormula As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblFormulaEntidad As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblResultadoEntidad As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTiposMedicion As DevExpress.XtraReports.UI.XRLabel
End Class
