Partial Class AdminReport
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(REPORTEADOR.AdminReport))
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'VisualizarDiseño
        '
        Me.VisualizarDiseño.Id = 227
        Me.VisualizarDiseño.LargeGlyph = CType(resources.GetObject("VisualizarDiseño.LargeGlyph"), System.Drawing.Image)
        Me.VisualizarDiseño.Name = "VisualizarDiseño"
        '
        'DiseñoDiseño
        '
        Me.DiseñoDiseño.Caption = "Diseñar"
        Me.DiseñoDiseño.Id = 228
        Me.DiseñoDiseño.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_CustomizeLarge
        Me.DiseñoDiseño.Name = "DiseñoDiseño"
        '
        'btnDiseñar
        '
        Me.btnDiseñar.Caption = "Diseñar"
        Me.btnDiseñar.Enabled = False
        Me.btnDiseñar.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.btnDiseñar.Id = 229
        Me.btnDiseñar.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_CustomizeLarge
        Me.btnDiseñar.Name = "btnDiseñar"
        '
        'ToolTipTitleItem47
        '
        ToolTipTitleItem47.Text = "Diseñar:"
        '
        'ToolTipItem47
        '
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Muestra en vista de diseño al reporte seleccionado."
        '
        'SuperToolTip26
        '
        SuperToolTip26.Items.Add(ToolTipTitleItem47)
        SuperToolTip26.Items.Add(ToolTipItem47)
        Me.btnDiseñar.SuperTip = SuperToolTip26
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Reportes"
        Me.BarSubItem3.Id = 231
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Nuevo"
        Me.BarButtonItem2.Id = 232
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Plantillas"
        Me.BarButtonItem4.Id = 233
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'MenuReportes
        '
        Me.MenuReportes.Caption = "Reportes"
        Me.MenuReportes.Id = 234
        Me.MenuReportes.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Nuevo_Menu), New DevExpress.XtraBars.LinkPersistInfo(Me.Menu_Plantillas)})
        Me.MenuReportes.Name = "MenuReportes"
        '
        'Nuevo_Menu
        '
        Me.Nuevo_Menu.Caption = "Nuevo Reporte"
        Me.Nuevo_Menu.Id = 237
        Me.Nuevo_Menu.Name = "Nuevo_Menu"
        '
        'Menu_Plantillas
        '
        Me.Menu_Plantillas.Caption = "Plantillas"
        Me.Menu_Plantillas.Id = 238
        Me.Menu_Plantillas.Name = "Menu_Plantillas"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Reportes"
        Me.BarButtonItem7.Id = 236
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'GrupoExportar
        '
        Me.GrupoExportar.Caption = "Exportar"
        Me.GrupoExportar.Id = 239
        Me.GrupoExportar.Name = "GrupoExportar"
        '
        'GrupoEnviar
        '
        Me.GrupoEnviar.Caption = "Enviar"
        Me.GrupoEnviar.Id = 240
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarTxt)
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarCSV)
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarMht)
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarXLS)
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarXLSX)
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarRTF)
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarImagen)
        Me.GrupoEnviar.ItemLinks.Add(Me.cmdEnviarPDF)
        Me.GrupoEnviar.Name = "GrupoEnviar"
        '
        'ListaExportar
        '
        Me.ListaExportar.Caption = "Exportar"
        Me.ListaExportar.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ExportFile
        Me.ListaExportar.Id = 242
        Me.ListaExportar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarPDF), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarHTML), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarTXT), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarXLS), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarMHT), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarXLSX), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExportarImagen)})
        Me.ListaExportar.Name = "ListaExportar"
        '
        'ListaEnviar
        '
        Me.ListaEnviar.Caption = "Enviar"
        Me.ListaEnviar.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_SendFile
        Me.ListaEnviar.Id = 243
        Me.ListaEnviar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarPDF), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarTxt), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarMht), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarXLS), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarXLSX), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviarImagen)})
        Me.ListaEnviar.Name = "ListaEnviar"
        '
        'cmdEnviarHtml
        '
        Me.cmdEnviarHtml.Caption = "Archivo HTML"
        Me.cmdEnviarHtml.Id = 244
        Me.cmdEnviarHtml.Name = "cmdEnviarHtml"
        '
        'ToolTipTitleItem48
        '
        ToolTipTitleItem48.Text = "E-Mail como HTML"
        '
        'ToolTipItem48
        '
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Exporta el reporte a HTML y lo adjunta al correo."
        '
        'SuperToolTip27
        '
        SuperToolTip27.Items.Add(ToolTipTitleItem48)
        SuperToolTip27.Items.Add(ToolTipItem48)
        Me.cmdEnviarHtml.SuperTip = SuperToolTip27
        '
        'cmdZoom
        '
        Me.cmdZoom.Caption = "Zoom"
        Me.cmdZoom.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Zoom
        Me.cmdZoom.Id = 245
        Me.cmdZoom.Name = "cmdZoom"
        '
        'cmdZommAcercar
        '
        Me.cmdZommAcercar.Caption = "Alejar"
        Me.cmdZommAcercar.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomOut
        Me.cmdZommAcercar.Id = 246
        Me.cmdZommAcercar.Name = "cmdZommAcercar"
        '
        'cmdZoomAlejar
        '
        Me.cmdZoomAlejar.Caption = "Acercar"
        Me.cmdZoomAlejar.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomIn
        Me.cmdZoomAlejar.Id = 247
        Me.cmdZoomAlejar.Name = "cmdZoomAlejar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Caption = "Imprimir"
        Me.cmdImprimir.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Print
        Me.cmdImprimir.Id = 248
        Me.cmdImprimir.Name = "cmdImprimir"
        '
        'cmdImprimirRapido
        '
        Me.cmdImprimirRapido.Caption = "Imprimir Rápido"
        Me.cmdImprimirRapido.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirectLarge
        Me.cmdImprimirRapido.Id = 249
        Me.cmdImprimirRapido.Name = "cmdImprimirRapido"
        '
        'cmdConfirgurarPagina
        '
        Me.cmdConfirgurarPagina.Caption = "Configurar página"
        Me.cmdConfirgurarPagina.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.cmdConfirgurarPagina.Id = 250
        Me.cmdConfirgurarPagina.Name = "cmdConfirgurarPagina"
        '
        'cmdEscala
        '
        Me.cmdEscala.Caption = "Escala"
        Me.cmdEscala.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Scale
        Me.cmdEscala.Id = 251
        Me.cmdEscala.Name = "cmdEscala"
        '
        'cmdMano
        '
        Me.cmdMano.Caption = "Mano"
        Me.cmdMano.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_HandTool
        Me.cmdMano.Id = 252
        Me.cmdMano.Name = "cmdMano"
        '
        'btnPrimeraPagina
        '
        Me.btnPrimeraPagina.Caption = "Primera Página"
        Me.btnPrimeraPagina.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPage
        Me.btnPrimeraPagina.Id = 253
        Me.btnPrimeraPagina.Name = "btnPrimeraPagina"
        '
        'cmdPaginaAnterior
        '
        Me.cmdPaginaAnterior.Caption = "Anterior página"
        Me.cmdPaginaAnterior.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPage
        Me.cmdPaginaAnterior.Id = 254
        Me.cmdPaginaAnterior.Name = "cmdPaginaAnterior"
        '
        'cmdSiguientePagina
        '
        Me.cmdSiguientePagina.Caption = "Siguiente Página"
        Me.cmdSiguientePagina.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPage
        Me.cmdSiguientePagina.Id = 255
        Me.cmdSiguientePagina.Name = "cmdSiguientePagina"
        '
        'cmdUltimaPagina
        '
        Me.cmdUltimaPagina.Caption = "Ultima Página"
        Me.cmdUltimaPagina.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPage
        Me.cmdUltimaPagina.Id = 256
        Me.cmdUltimaPagina.Name = "cmdUltimaPagina"
        '
        'GrupoZoom
        '
        Me.GrupoZoom.Caption = "Zoom"
        Me.GrupoZoom.Id = 258
        Me.GrupoZoom.ItemLinks.Add(Me.cmdZoom)
        Me.GrupoZoom.ItemLinks.Add(Me.cmdZoomAlejar)
        Me.GrupoZoom.ItemLinks.Add(Me.cmdZommAcercar)
        Me.GrupoZoom.Name = "GrupoZoom"
        '
        'GrupoNavegacion
        '
        Me.GrupoNavegacion.Caption = "Navegar"
        Me.GrupoNavegacion.Id = 259
        Me.GrupoNavegacion.ItemLinks.Add(Me.cmdEscala)
        Me.GrupoNavegacion.ItemLinks.Add(Me.cmdMano)
        Me.GrupoNavegacion.ItemLinks.Add(Me.btnPrimeraPagina)
        Me.GrupoNavegacion.ItemLinks.Add(Me.cmdPaginaAnterior)
        Me.GrupoNavegacion.ItemLinks.Add(Me.cmdSiguientePagina)
        Me.GrupoNavegacion.ItemLinks.Add(Me.cmdUltimaPagina)
        Me.GrupoNavegacion.Name = "GrupoNavegacion"
        '
        'GrupoConfigurar
        '
        Me.GrupoConfigurar.Caption = "Configurar"
        Me.GrupoConfigurar.Id = 260
        Me.GrupoConfigurar.ItemLinks.Add(Me.cmdImprimir)
        Me.GrupoConfigurar.ItemLinks.Add(Me.cmdImprimirRapido)
        Me.GrupoConfigurar.ItemLinks.Add(Me.cmdConfirgurarPagina)
        Me.GrupoConfigurar.Name = "GrupoConfigurar"
        '
        'cmdRenombrarCarpeta
        '
        Me.cmdRenombrarCarpeta.Caption = "Renombrar"
        Me.cmdRenombrarCarpeta.Glyph = CType(resources.GetObject("cmdRenombrarCarpeta.Glyph"), System.Drawing.Image)
        Me.cmdRenombrarCarpeta.Id = 262
        Me.cmdRenombrarCarpeta.Name = "cmdRenombrarCarpeta"
        '
        'cmdRenombrar
        '
        Me.cmdRenombrar.Caption = "Renombrar"
        Me.cmdRenombrar.Glyph = CType(resources.GetObject("cmdRenombrar.Glyph"), System.Drawing.Image)
        Me.cmdRenombrar.Id = 263
        Me.cmdRenombrar.Name = "cmdRenombrar"
        '
        'cmdCopiar
        '
        Me.cmdCopiar.Caption = "Copiar"
        Me.cmdCopiar.Glyph = CType(resources.GetObject("cmdCopiar.Glyph"), System.Drawing.Image)
        Me.cmdCopiar.Id = 265
        Me.cmdCopiar.Name = "cmdCopiar"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Me.RepositoryItemFontEdit1
        Me.BarEditItem3.Id = 267
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'cmdCortar
        '
        Me.cmdCortar.Caption = "Cortar"
        Me.cmdCortar.Glyph = CType(resources.GetObject("cmdCortar.Glyph"), System.Drawing.Image)
        Me.cmdCortar.Id = 269
        Me.cmdCortar.Name = "cmdCortar"
        '
        'cmdPegar
        '
        Me.cmdPegar.Caption = "Pegar"
        Me.cmdPegar.Id = 270
        Me.cmdPegar.LargeGlyph = CType(resources.GetObject("cmdPegar.LargeGlyph"), System.Drawing.Image)
        Me.cmdPegar.Name = "cmdPegar"
        '
        'cmdBibliotecaReportes
        '
        Me.cmdBibliotecaReportes.Caption = "Biblioteca de Fórmulas"
        Me.cmdBibliotecaReportes.Glyph = CType(resources.GetObject("cmdBibliotecaReportes.Glyph"), System.Drawing.Image)
        Me.cmdBibliotecaReportes.Id = 276
        Me.cmdBibliotecaReportes.LargeGlyph = CType(resources.GetObject("cmdBibliotecaReportes.LargeGlyph"), System.Drawing.Image)
        Me.cmdBibliotecaReportes.Name = "cmdBibliotecaReportes"
        '
        'cmdReportesdelProyecto
        '
        Me.cmdReportesdelProyecto.Caption = "Reportes del Proyecto"
        Me.cmdReportesdelProyecto.Glyph = CType(resources.GetObject("cmdReportesdelProyecto.Glyph"), System.Drawing.Image)
        Me.cmdReportesdelProyecto.Id = 277
        Me.cmdReportesdelProyecto.LargeGlyph = CType(resources.GetObject("cmdReportesdelProyecto.LargeGlyph"), System.Drawing.Image)
        Me.cmdReportesdelProyecto.Name = "cmdReportesdelProyecto"
        '
        'cmdActualizar
        '
        Me.cmdActualizar.Caption = "Actualizar"
        Me.cmdActualizar.Glyph = CType(resources.GetObject("cmdActualizar.Glyph"), System.Drawing.Image)
        Me.cmdActualizar.Id = 278
        Me.cmdActualizar.LargeGlyph = CType(resources.GetObject("cmdActualizar.LargeGlyph"), System.Drawing.Image)
        Me.cmdActualizar.Name = "cmdActualizar"
        '
        'ScriptsCommandBarItem1
        '
        Me.ScriptsCommandBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.ScriptsCommandBarItem1.Caption = "Scripts"
        Me.ScriptsCommandBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Scripts
        Me.ScriptsCommandBarItem1.Enabled = False
        Me.ScriptsCommandBarItem1.Id = 279
        Me.ScriptsCommandBarItem1.Name = "ScriptsCommandBarItem1"
        '
        'RadioMarcados
        '
        Me.RadioMarcados.Caption = "Marcados   "
        Me.RadioMarcados.CaptionAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RadioMarcados.Edit = Me.RepositoryItemCheckEdit4
        Me.RadioMarcados.EditValue = False
        Me.RadioMarcados.Id = 30
        Me.RadioMarcados.Name = "RadioMarcados"
        Me.RadioMarcados.Width = 20
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.Caption = ""
        Me.RepositoryItemCheckEdit4.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCheckEdit4.LookAndFeel.SkinName = "Office 2013"
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'FilePage
        '
        Me.FilePage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FileGroup})
        Me.FilePage.Name = "FilePage"
        Me.FilePage.Text = "Archivo"
        '
        'FileGroup
        '
        Me.FileGroup.ItemLinks.Add(Me.BarButtonSalir)
        Me.FileGroup.ItemLinks.Add(Me.AyudaBarButton)
        Me.FileGroup.Name = "FileGroup"
        Me.FileGroup.ShowCaptionButton = False
        Me.FileGroup.Text = "Archivo"
        '
        'AdminReportPage
        '
        Me.AdminReportPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.GrupoVistaReportes, Me.GrupoProtaPapeles, Me.GrupoCarpetas, Me.ReportesRibbonGropup, Me.OptionsRibbonGroup})
        Me.AdminReportPage.Image = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Document
        Me.AdminReportPage.Name = "AdminReportPage"
        Me.AdminReportPage.Text = "-"
        '
        'GrupoVistaReportes
        '
        Me.GrupoVistaReportes.ItemLinks.Add(Me.ViewExplorerReportBtn)
        Me.GrupoVistaReportes.ItemLinks.Add(Me.cmdReportesdelProyecto)
        Me.GrupoVistaReportes.ItemLinks.Add(Me.cmdBibliotecaReportes)
        Me.GrupoVistaReportes.Name = "GrupoVistaReportes"
        Me.GrupoVistaReportes.ShowCaptionButton = False
        Me.GrupoVistaReportes.Text = "Ver"
        '
        'GrupoProtaPapeles
        '
        Me.GrupoProtaPapeles.ItemLinks.Add(Me.cmdPegar)
        Me.GrupoProtaPapeles.ItemLinks.Add(Me.cmdCortar)
        Me.GrupoProtaPapeles.ItemLinks.Add(Me.cmdCopiar)
        Me.GrupoProtaPapeles.Name = "GrupoProtaPapeles"
        Me.GrupoProtaPapeles.ShowCaptionButton = False
        Me.GrupoProtaPapeles.Text = "Portapapeles"
        '
        'GrupoCarpetas
        '
        Me.GrupoCarpetas.ItemLinks.Add(Me.CrearCarpeta)
        Me.GrupoCarpetas.ItemLinks.Add(Me.BorrarCarpeta)
        Me.GrupoCarpetas.ItemLinks.Add(Me.cmdRenombrarCarpeta)
        Me.GrupoCarpetas.Name = "GrupoCarpetas"
        Me.GrupoCarpetas.ShowCaptionButton = False
        Me.GrupoCarpetas.Text = "Carpetas"
        '
        'ReportesRibbonGropup
        '
        Me.ReportesRibbonGropup.ItemLinks.Add(Me.VisualizarBarButton)
        Me.ReportesRibbonGropup.ItemLinks.Add(Me.RadioMarcados)
        Me.ReportesRibbonGropup.ItemLinks.Add(Me.cmdRenombrar)
        Me.ReportesRibbonGropup.ItemLinks.Add(Me.BorrarReporteBarButton)
        Me.ReportesRibbonGropup.Name = "ReportesRibbonGropup"
        Me.ReportesRibbonGropup.ShowCaptionButton = False
        Me.ReportesRibbonGropup.Text = "Reporte"
        '
        'OptionsRibbonGroup
        '
        Me.OptionsRibbonGroup.ItemLinks.Add(Me.NuevoReportebarbutton)
        Me.OptionsRibbonGroup.ItemLinks.Add(Me.btnDiseñar)
        Me.OptionsRibbonGroup.ItemLinks.Add(Me.cmdActualizar)
        Me.OptionsRibbonGroup.Name = "OptionsRibbonGroup"
        Me.OptionsRibbonGroup.ShowCaptionButton = False
        Me.OptionsRibbonGroup.Text = "Diseño"
        '
        'DesignerRibbonPage
        '
        Me.DesignerRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.GrupoReporte, Me.GrupoCarpetasDiseyador, Me.GrupoVisualizar, Me.GrupoHerramientas, Me.GrupoEdicion, Me.GrupoFuentes, Me.GrupoAlineacion, Me.GrupoDiseño, Me.GRupoZoomm, Me.GrupoVer, Me.GrupoDiseyador, Me.XrDesignRibbonPageGroup1})
        Me.DesignerRibbonPage.Image = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.DesignerRibbonPage.Name = "DesignerRibbonPage"
        Me.DesignerRibbonPage.Text = "Diseñar"
        Me.DesignerRibbonPage.Visible = False
        '
        'GrupoReporte
        '
        Me.GrupoReporte.AllowMinimize = False
        Me.GrupoReporte.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Report
        Me.GrupoReporte.ItemLinks.Add(Me.NuevoReportebarbutton)
        Me.GrupoReporte.ItemLinks.Add(Me.BorrarReporteBarButton)
        Me.GrupoReporte.ItemLinks.Add(Me.GuardarBarButton)
        Me.GrupoReporte.ItemLinks.Add(Me.cmdRenombrar)
        Me.GrupoReporte.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Report
        Me.GrupoReporte.Name = "GrupoReporte"
        Me.GrupoReporte.ShowCaptionButton = False
        Me.GrupoReporte.Text = "Reporte"
        '
        'GrupoCarpetasDiseyador
        '
        Me.GrupoCarpetasDiseyador.ItemLinks.Add(Me.CrearCarpeta)
        Me.GrupoCarpetasDiseyador.ItemLinks.Add(Me.BorrarCarpeta)
        Me.GrupoCarpetasDiseyador.ItemLinks.Add(Me.cmdRenombrarCarpeta)
        Me.GrupoCarpetasDiseyador.Name = "GrupoCarpetasDiseyador"
        Me.GrupoCarpetasDiseyador.ShowCaptionButton = False
        Me.GrupoCarpetasDiseyador.Text = "Carpetas"
        '
        'GrupoVisualizar
        '
        Me.GrupoVisualizar.AllowMinimize = False
        Me.GrupoVisualizar.ItemLinks.Add(Me.VisualizarDiseño)
        Me.GrupoVisualizar.ItemLinks.Add(Me.DiseñoDiseño)
        Me.GrupoVisualizar.Name = "GrupoVisualizar"
        Me.GrupoVisualizar.ShowCaptionButton = False
        Me.GrupoVisualizar.Text = "Visualizar"
        '
        'GrupoHerramientas
        '
        Me.GrupoHerramientas.ItemLinks.Add(Me.GrupoNavegacion)
        Me.GrupoHerramientas.ItemLinks.Add(Me.GrupoZoom)
        Me.GrupoHerramientas.ItemLinks.Add(Me.GrupoConfigurar)
        Me.GrupoHerramientas.Name = "GrupoHerramientas"
        Me.GrupoHerramientas.Text = "Herramientas"
        '
        'GrupoEdicion
        '
        Me.GrupoEdicion.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Edit
        Me.GrupoEdicion.ItemLinks.Add(Me.CommandBarItem38)
        Me.GrupoEdicion.ItemLinks.Add(Me.CommandBarItem39)
        Me.GrupoEdicion.ItemLinks.Add(Me.CommandBarItem40)
        Me.GrupoEdicion.ItemLinks.Add(Me.CommandBarItem41, True)
        Me.GrupoEdicion.ItemLinks.Add(Me.CommandBarItem42)
        Me.GrupoEdicion.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Edit
        Me.GrupoEdicion.Name = "GrupoEdicion"
        Me.GrupoEdicion.ShowCaptionButton = False
        Me.GrupoEdicion.Text = "Editar"
        '
        'GrupoFuentes
        '
        Me.GrupoFuentes.AllowMinimize = False
        Me.GrupoFuentes.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Font
        Me.GrupoFuentes.ItemLinks.Add(Me.BarEditItem1, False, "", "", True)
        Me.GrupoFuentes.ItemLinks.Add(Me.XrDesignBarButtonGroup1)
        Me.GrupoFuentes.ItemLinks.Add(Me.BarEditItem2, False, "", "", True)
        Me.GrupoFuentes.ItemLinks.Add(Me.XrDesignBarButtonGroup2)
        Me.GrupoFuentes.ItemLinks.Add(Me.XrDesignBarButtonGroup3)
        Me.GrupoFuentes.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Font
        Me.GrupoFuentes.Name = "GrupoFuentes"
        Me.GrupoFuentes.ShowCaptionButton = False
        Me.GrupoFuentes.Text = "Fuente"
        '
        'GrupoAlineacion
        '
        Me.GrupoAlineacion.AllowMinimize = False
        Me.GrupoAlineacion.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignVerticalCenters
        Me.GrupoAlineacion.ItemLinks.Add(Me.XrDesignBarButtonGroup4)
        Me.GrupoAlineacion.ItemLinks.Add(Me.XrDesignBarButtonGroup5)
        Me.GrupoAlineacion.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Alignment
        Me.GrupoAlineacion.Name = "GrupoAlineacion"
        Me.GrupoAlineacion.ShowCaptionButton = False
        Me.GrupoAlineacion.Text = "Alineación"
        '
        'GrupoDiseño
        '
        Me.GrupoDiseño.AllowMinimize = False
        Me.GrupoDiseño.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToControl
        Me.GrupoDiseño.ItemLinks.Add(Me.XrDesignBarButtonGroup7)
        Me.GrupoDiseño.ItemLinks.Add(Me.XrDesignBarButtonGroup8)
        Me.GrupoDiseño.ItemLinks.Add(Me.XrDesignBarButtonGroup6)
        Me.GrupoDiseño.ItemLinks.Add(Me.XrDesignBarButtonGroup9)
        Me.GrupoDiseño.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.SizeAndLayout
        Me.GrupoDiseño.Name = "GrupoDiseño"
        Me.GrupoDiseño.ShowCaptionButton = False
        Me.GrupoDiseño.Text = "Diseño"
        '
        'GRupoZoomm
        '
        Me.GRupoZoomm.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Zoom
        Me.GRupoZoomm.ItemLinks.Add(Me.CommandBarItem45)
        Me.GRupoZoomm.ItemLinks.Add(Me.CommandBarItem43)
        Me.GRupoZoomm.ItemLinks.Add(Me.CommandBarItem44)
        Me.GRupoZoomm.ItemLinks.Add(Me.CommandBarItem45)
        Me.GRupoZoomm.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Zoom
        Me.GRupoZoomm.Name = "GRupoZoomm"
        Me.GRupoZoomm.ShowCaptionButton = False
        Me.GRupoZoomm.Text = "Zoom"
        '
        'GrupoVer
        '
        Me.GrupoVer.AllowMinimize = False
        Me.GrupoVer.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Windows
        Me.GrupoVer.ItemLinks.Add(Me.BarDockPanelsListItem1)
        Me.GrupoVer.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.View
        Me.GrupoVer.Name = "GrupoVer"
        Me.GrupoVer.ShowCaptionButton = False
        Me.GrupoVer.Text = "Ver"
        '
        'GrupoDiseyador
        '
        Me.GrupoDiseyador.AllowMinimize = False
        Me.GrupoDiseyador.ItemLinks.Add(Me.CloseDesignBarButton)
        Me.GrupoDiseyador.Name = "GrupoDiseyador"
        Me.GrupoDiseyador.ShowCaptionButton = False
        Me.GrupoDiseyador.Text = "Diseñador"
        '
        'XrDesignRibbonPageGroup1
        '
        Me.XrDesignRibbonPageGroup1.ItemLinks.Add(Me.ScriptsCommandBarItem1)
        Me.XrDesignRibbonPageGroup1.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Scripts
        Me.XrDesignRibbonPageGroup1.Name = "XrDesignRibbonPageGroup1"
        Me.XrDesignRibbonPageGroup1.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup1.Text = "Scripts"
        '
        'PreviewRibbonPage
        '
        Me.PreviewRibbonPage.ContextSpecifier = Me.PrintRibbonController
        Me.PreviewRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.GrupoImprimir, Me.GrupoConfigurarPagina, Me.GrupoNavegar, Me.GrupoZom, Me.GRupoFondoPagina, Me.GrupoEnviar2, Me.GrupoVisualizador})
        Me.PreviewRibbonPage.Name = "PreviewRibbonPage"
        Me.PreviewRibbonPage.Text = "Visualizar"
        Me.PreviewRibbonPage.Visible = False
        '
        'GrupoImprimir
        '
        Me.GrupoImprimir.AllowMinimize = False
        Me.GrupoImprimir.ContextSpecifier = Me.PrintRibbonController
        Me.GrupoImprimir.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.GrupoImprimir.ItemLinks.Add(Me.PrintPreviewBarItem52)
        Me.GrupoImprimir.ItemLinks.Add(Me.PrintPreviewBarItem53)
        Me.GrupoImprimir.ItemLinks.Add(Me.cmdOpciones)
        Me.GrupoImprimir.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Print
        Me.GrupoImprimir.Name = "GrupoImprimir"
        Me.GrupoImprimir.ShowCaptionButton = False
        Me.GrupoImprimir.Text = "Imprimir"
        '
        'GrupoConfigurarPagina
        '
        Me.GrupoConfigurarPagina.ContextSpecifier = Me.PrintRibbonController
        Me.GrupoConfigurarPagina.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.GrupoConfigurarPagina.ItemLinks.Add(Me.PrintPreviewBarItem56)
        Me.GrupoConfigurarPagina.ItemLinks.Add(Me.PrintPreviewBarItem75)
        Me.GrupoConfigurarPagina.ItemLinks.Add(Me.PrintPreviewBarItem73)
        Me.GrupoConfigurarPagina.ItemLinks.Add(Me.PrintPreviewBarItem74)
        Me.GrupoConfigurarPagina.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.GrupoConfigurarPagina.Name = "GrupoConfigurarPagina"
        ToolTipTitleItem49.Text = "Page Setup"
        ToolTipItem49.Appearance.Image = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog
        ToolTipItem49.Appearance.Options.UseImage = True
        ToolTipItem49.Image = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Show the Page Setup dialog."
        SuperToolTip28.FixedTooltipWidth = True
        SuperToolTip28.Items.Add(ToolTipTitleItem49)
        SuperToolTip28.Items.Add(ToolTipItem49)
        SuperToolTip28.MaxWidth = 318
        Me.GrupoConfigurarPagina.SuperTip = SuperToolTip28
        Me.GrupoConfigurarPagina.Text = "Configurar Página"
        '
        'GrupoNavegar
        '
        Me.GrupoNavegar.ContextSpecifier = Me.PrintRibbonController
        Me.GrupoNavegar.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.GrupoNavegar.ItemLinks.Add(Me.PrintPreviewBarItem50)
        Me.GrupoNavegar.ItemLinks.Add(Me.PrintPreviewBarItem63, True)
        Me.GrupoNavegar.ItemLinks.Add(Me.PrintPreviewBarItem64)
        Me.GrupoNavegar.ItemLinks.Add(Me.PrintPreviewBarItem65)
        Me.GrupoNavegar.ItemLinks.Add(Me.PrintPreviewBarItem66)
        Me.GrupoNavegar.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Navigation
        Me.GrupoNavegar.Name = "GrupoNavegar"
        Me.GrupoNavegar.ShowCaptionButton = False
        Me.GrupoNavegar.Text = "Navegación"
        '
        'GrupoZom
        '
        Me.GrupoZom.AllowMinimize = False
        Me.GrupoZom.ContextSpecifier = Me.PrintRibbonController
        Me.GrupoZom.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.GrupoZom.ItemLinks.Add(Me.PrintPreviewBarItem57)
        Me.GrupoZom.ItemLinks.Add(Me.PrintPreviewBarItem58)
        Me.GrupoZom.ItemLinks.Add(Me.PrintPreviewBarItem59)
        Me.GrupoZom.ItemLinks.Add(Me.PrintPreviewBarItem67)
        Me.GrupoZom.ItemLinks.Add(Me.PrintPreviewBarItem60)
        Me.GrupoZom.ItemLinks.Add(Me.PrintPreviewBarItem62)
        Me.GrupoZom.ItemLinks.Add(Me.PrintPreviewBarItem61)
        Me.GrupoZom.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Zoom
        Me.GrupoZom.Name = "GrupoZom"
        Me.GrupoZom.ShowCaptionButton = False
        Me.GrupoZom.Text = "Zoom"
        '
        'GRupoFondoPagina
        '
        Me.GRupoFondoPagina.ContextSpecifier = Me.PrintRibbonController
        Me.GRupoFondoPagina.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.GRupoFondoPagina.ItemLinks.Add(Me.PrintPreviewBarItem68)
        Me.GRupoFondoPagina.ItemLinks.Add(Me.PrintPreviewBarItem69)
        Me.GRupoFondoPagina.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Background
        Me.GRupoFondoPagina.Name = "GRupoFondoPagina"
        Me.GRupoFondoPagina.ShowCaptionButton = False
        Me.GRupoFondoPagina.Text = "Fondo de Página"
        '
        'GrupoEnviar2
        '
        Me.GrupoEnviar2.AllowMinimize = False
        Me.GrupoEnviar2.ContextSpecifier = Me.PrintRibbonController
        Me.GrupoEnviar2.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ExportFile
        Me.GrupoEnviar2.ItemLinks.Add(Me.ListaExportar)
        Me.GrupoEnviar2.ItemLinks.Add(Me.ListaEnviar)
        Me.GrupoEnviar2.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Export
        Me.GrupoEnviar2.Name = "GrupoEnviar2"
        Me.GrupoEnviar2.ShowCaptionButton = False
        Me.GrupoEnviar2.Text = "Exportar"
        '
        'GrupoVisualizador
        '
        Me.GrupoVisualizador.AllowMinimize = False
        Me.GrupoVisualizador.ItemLinks.Add(Me.ClosePreviewBarButton)
        Me.GrupoVisualizador.Name = "GrupoVisualizador"
        Me.GrupoVisualizador.ShowCaptionButton = False
        Me.GrupoVisualizador.Text = "Visualizador"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
    End Sub

End Class
