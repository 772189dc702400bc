Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports REPORTEADOR.Administrador_de_reportes
Imports DevExpress.XtraReports.Localization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Extensions
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraBars
Imports DevExpress.XtraTabbedMdi

Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inicializa los controles principales para el administrador de reportes
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdminReport))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.CommandBarItem1, Me.CommandBarItem2, Me.CommandBarItem3, Me.CommandBarItem4, Me.CommandBarItem5, Me.CommandBarItem6, Me.CommandBarItem7, Me.CommandBarItem8, Me.CommandBarItem9, Me.CommandBarItem10, Me.CommandBarItem11, Me.CommandBarItem12, Me.CommandBarItem13, Me.CommandBarItem14, Me.CommandBarItem15, Me.CommandBarItem16, Me.CommandBarItem17, Me.CommandBarItem18, Me.CommandBarItem19, Me.CommandBarItem20, Me.CommandBarItem21, Me.CommandBarItem22, Me.CommandBarItem23, Me.CommandBarItem24, Me.CommandBarItem25, Me.CommandBarItem26, Me.CommandColorBarItem1, Me.CommandColorBarItem2, Me.CommandBarItem27, Me.CommandBarItem28, Me.CommandBarItem29, Me.CommandBarItem30, Me.CommandBarItem32, Me.NuevoReporteDiseñador, Me.CommandBarItem34, Me.CommandBarItem36, Me.CommandBarItem37, Me.CommandBarItem38, Me.CommandBarItem39, Me.CommandBarItem40, Me.CommandBarItem41, Me.CommandBarItem42, Me.CommandBarItem43, Me.CommandBarItem44, Me.CommandBarItem45, Me.BarEditItem1, Me.BarEditItem2, Me.BarDockPanelsListItem1, Me.CommandBarItem46, Me.CommandBarItem47, Me.CommandBarItem48, Me.CommandBarItem49, Me.CommandBarItem50, Me.XrDesignBarButtonGroup1, Me.XrDesignBarButtonGroup2, Me.XrDesignBarButtonGroup3, Me.XrDesignBarButtonGroup4, Me.XrDesignBarButtonGroup5, Me.XrDesignBarButtonGroup6, Me.XrDesignBarButtonGroup7, Me.XrDesignBarButtonGroup8, Me.XrDesignBarButtonGroup9, Me.PrintPreviewBarItem1, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem18, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem21, Me.PrintPreviewBarItem22, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem25, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.cmdEnviarPDF, Me.cmdEnviarTxt, Me.cmdEnviarCSV, Me.cmdEnviarMht, Me.cmdEnviarXLS, Me.cmdEnviarXLSX, Me.cmdEnviarRTF, Me.cmdEnviarImagen, Me.cmdExportarPDF, Me.cmdExportarHTML, Me.cmdExportarTXT, Me.cmdExportarCSV, Me.cmdExportarMHT, Me.cmdExportarXLS, Me.cmdExportarXLSX, Me.cmdExportarRTF, Me.cmdExportarImagen, Me.PrintPreviewBarItem46, Me.PrintPreviewBarItem47, Me.PrintPreviewBarItem50, Me.cmdOpciones, Me.PrintPreviewBarItem52, Me.PrintPreviewBarItem53, Me.PrintPreviewBarItem54, Me.PrintPreviewBarItem56, Me.PrintPreviewBarItem57, Me.PrintPreviewBarItem58, Me.PrintPreviewBarItem59, Me.PrintPreviewBarItem60, Me.PrintPreviewBarItem61, Me.PrintPreviewBarItem62, Me.PrintPreviewBarItem63, Me.PrintPreviewBarItem64, Me.PrintPreviewBarItem65, Me.PrintPreviewBarItem66, Me.PrintPreviewBarItem67, Me.PrintPreviewBarItem68, Me.PrintPreviewBarItem69, Me.PrintPreviewBarItem73, Me.PrintPreviewBarItem74, Me.PrintPreviewBarItem75, Me.PrintPreviewBarItem94, Me.PrintPreviewStaticItem1, Me.BarStaticItem1, Me.ProgressBarEditItem1, Me.PrintPreviewBarItem95, Me.BarButtonItem1, Me.PrintPreviewStaticItem2, Me.ZoomTrackBarEditItem1, Me.CloseDesignBarButton, Me.ClosePreviewBarButton, Me.VisualizarBarButton, Me.AyudaBarButton, Me.BarButtonSalir, Me.BarButtonItem3, Me.BarButtonItem6, Me.ViewExplorerReportBtn, Me.MenuOpciones, Me.NuevoReportebarbutton, Me.BorrarReporteBarButton, Me.GuardarBarButton, Me.CrearCarpeta, Me.BorrarCarpeta, Me.BarButtonGroupExportar, Me.BarButtonGroup1, Me.btnPlantillas, Me.VisualizarDiseño, Me.DiseñoDiseño, Me.btnDiseñar, Me.BarSubItem3, Me.BarButtonItem2, Me.BarButtonItem4, Me.MenuReportes, Me.BarButtonItem7, Me.Nuevo_Menu, Me.Menu_Plantillas, Me.GrupoExportar, Me.GrupoEnviar, Me.ListaExportar, Me.ListaEnviar, Me.cmdEnviarHtml, Me.cmdZoom, Me.cmdZommAcercar, Me.cmdZoomAlejar, Me.cmdImprimir, Me.cmdImprimirRapido, Me.cmdConfirgurarPagina, Me.cmdEscala, Me.cmdMano, Me.btnPrimeraPagina, Me.cmdPaginaAnterior, Me.cmdSiguientePagina, Me.cmdUltimaPagina, Me.GrupoZoom, Me.GrupoNavegacion, Me.GrupoConfigurar, Me.cmdRenombrarCarpeta, Me.cmdRenombrar, Me.cmdCopiar, Me.BarEditItem3, Me.cmdCortar, Me.cmdPegar, Me.cmdBibliotecaReportes, Me.cmdReportesdelProyecto, Me.cmdActualizar, Me.ScriptsCommandBarItem1, Me.RadioMarcados})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 309
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.FilePage, Me.AdminReportPage, Me.DesignerRibbonPage, Me.PreviewRibbonPage})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RecentlyUsedItemsComboBox1, Me.DesignRepositoryItemComboBox1, Me.RepositoryItemProgressBar1, Me.RepositoryItemZoomTrackBar1, Me.RepositoryItemImageEdit1, Me.RepositoryItemRadioGroup1, Me.RepositoryItemFontEdit1, Me.RepositoryItemLineSpacing1, Me.RepositoryItemRadioGroup2, Me.RepositoryItemRadioGroup3, Me.RepositoryItemRadioGroup4, Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3, Me.RepositoryItemRadioGroup5, Me.RepositoryItemCheckEdit4, Me.RepositoryItemRadioGroup6})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowCategoryInCaption = False
        Me.RibbonControl.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(1184, 117)
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        Me.RibbonControl.TransparentEditors = True

        '
        'ImageListContextMenu
        '
        Me.ImageListContextMenu.ImageStream = CType(resources.GetObject("ImageListContextMenu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListContextMenu.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListContextMenu.Images.SetKeyName(0, "Closed folder.png")
        Me.ImageListContextMenu.Images.SetKeyName(1, "Corrupt text.png")
        Me.ImageListContextMenu.Images.SetKeyName(2, "Delete folder.png")
        Me.ImageListContextMenu.Images.SetKeyName(3, "New document.png")
        Me.ImageListContextMenu.Images.SetKeyName(4, "Preview document.png")
        Me.ImageListContextMenu.Images.SetKeyName(5, "RibbonPrintPreview_CustomizeLarge.png")
        Me.ImageListContextMenu.Images.SetKeyName(6, "Save as.png")
        Me.ImageListContextMenu.Images.SetKeyName(7, "Copy.png")
        Me.ImageListContextMenu.Images.SetKeyName(8, "Paste from clipboard.png")
        '
        'CommandBarItem1
        '
        Me.CommandBarItem1.Caption = "Alinear al Cuadro"
        Me.CommandBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignToGrid
        Me.CommandBarItem1.Enabled = False
        Me.CommandBarItem1.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_AlignToGrid
        Me.CommandBarItem1.Id = 1
        Me.CommandBarItem1.Name = "CommandBarItem1"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem1.Text = "Alinear al cuadro."
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Alinea al cuadro al control seleccionado."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 210
        Me.CommandBarItem1.SuperTip = SuperToolTip1
        '
        'CommandBarItem2
        '
        Me.CommandBarItem2.Caption = "Alinear a la Izquierda"
        Me.CommandBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignLeft
        Me.CommandBarItem2.Enabled = False
        Me.CommandBarItem2.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_AlignLeft
        Me.CommandBarItem2.Id = 2
        Me.CommandBarItem2.Name = "CommandBarItem2"
        SuperToolTip2.FixedTooltipWidth = True
        ToolTipTitleItem2.Text = "Alinear a la Izquierda."
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Alinea a la izquierda al control seleccionado."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.MaxWidth = 210
        Me.CommandBarItem2.SuperTip = SuperToolTip2
        '
        'CommandBarItem3
        '
        Me.CommandBarItem3.Caption = "Alinear al Centro"
        Me.CommandBarItem3.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignVerticalCenters
        Me.CommandBarItem3.Enabled = False
        Me.CommandBarItem3.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_AlignVerticalCenters
        Me.CommandBarItem3.Id = 3
        Me.CommandBarItem3.Name = "CommandBarItem3"
        SuperToolTip3.FixedTooltipWidth = True
        ToolTipTitleItem3.Text = "Alinear al centro."
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Alinea al centro verticalmente al control seleccionado."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.MaxWidth = 210
        Me.CommandBarItem3.SuperTip = SuperToolTip3
        '
        'CommandBarItem4
        '
        Me.CommandBarItem4.Caption = "Alinear a la Derecha"
        Me.CommandBarItem4.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignRight
        Me.CommandBarItem4.Enabled = False
        Me.CommandBarItem4.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_AlignRight
        Me.CommandBarItem4.Id = 4
        Me.CommandBarItem4.Name = "CommandBarItem4"
        SuperToolTip4.FixedTooltipWidth = True
        ToolTipTitleItem4.Text = "Alinerar a la derecha."
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Alinea a la derecha al control seleccionado."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.MaxWidth = 210
        Me.CommandBarItem4.SuperTip = SuperToolTip4
        '
        'CommandBarItem5
        '
        Me.CommandBarItem5.Caption = "Alinear Arriba"
        Me.CommandBarItem5.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignTop
        Me.CommandBarItem5.Enabled = False
        Me.CommandBarItem5.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_AlignTop
        Me.CommandBarItem5.Id = 5
        Me.CommandBarItem5.Name = "CommandBarItem5"
        SuperToolTip5.FixedTooltipWidth = True
        ToolTipTitleItem5.Text = "Alinear hacia arriba."
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Align the tops of the selected controls." & vbCrLf & "Alinea hacia arriba al control seleccionado."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.MaxWidth = 210
        Me.CommandBarItem5.SuperTip = SuperToolTip5
        '
        'CommandBarItem6
        '
        Me.CommandBarItem6.Caption = "Alinear al Centro"
        Me.CommandBarItem6.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignHorizontalCenters
        Me.CommandBarItem6.Enabled = False
        Me.CommandBarItem6.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_AlignHorizontalCenters
        Me.CommandBarItem6.Id = 6
        Me.CommandBarItem6.Name = "CommandBarItem6"
        SuperToolTip6.FixedTooltipWidth = True
        ToolTipTitleItem6.Text = "Alinear al centro."
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Alinea al centro horizontalmente el control seleccionado."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.MaxWidth = 210
        Me.CommandBarItem6.SuperTip = SuperToolTip6
        '
        'CommandBarItem7
        '
        Me.CommandBarItem7.Caption = "Alinear Abajo"
        Me.CommandBarItem7.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignBottom
        Me.CommandBarItem7.Enabled = False
        Me.CommandBarItem7.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_AlignBottom
        Me.CommandBarItem7.Id = 7
        Me.CommandBarItem7.Name = "CommandBarItem7"
        SuperToolTip7.FixedTooltipWidth = True
        ToolTipTitleItem7.Text = "Alinear abajo."
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Alinea hacia abajo a los controles seleccionados."
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.MaxWidth = 210
        Me.CommandBarItem7.SuperTip = SuperToolTip7
        '
        'CommandBarItem8
        '
        Me.CommandBarItem8.Caption = "Mismo Ancho"
        Me.CommandBarItem8.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToControlWidth
        Me.CommandBarItem8.Enabled = False
        Me.CommandBarItem8.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToControlWidth
        Me.CommandBarItem8.Id = 8
        Me.CommandBarItem8.Name = "CommandBarItem8"
        SuperToolTip8.FixedTooltipWidth = True
        ToolTipTitleItem8.Text = "Mismo ancho."
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Aplica el mismo ancho a los controles seleccionados."
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.MaxWidth = 210
        Me.CommandBarItem8.SuperTip = SuperToolTip8
        '
        'CommandBarItem9
        '
        Me.CommandBarItem9.Caption = "Tamaño del Cuadro"
        Me.CommandBarItem9.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToGrid
        Me.CommandBarItem9.Enabled = False
        Me.CommandBarItem9.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToGrid
        Me.CommandBarItem9.Id = 9
        Me.CommandBarItem9.Name = "CommandBarItem9"
        SuperToolTip9.FixedTooltipWidth = True
        ToolTipTitleItem9.Text = "Tamaño del cuadro."
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Aplica el tamaño del cuadro al control seleccionado."
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.MaxWidth = 210
        Me.CommandBarItem9.SuperTip = SuperToolTip9
        '
        'CommandBarItem10
        '
        Me.CommandBarItem10.Caption = "Misma Altura"
        Me.CommandBarItem10.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToControlHeight
        Me.CommandBarItem10.Enabled = False
        Me.CommandBarItem10.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToControlHeight
        Me.CommandBarItem10.Id = 10
        Me.CommandBarItem10.Name = "CommandBarItem10"
        SuperToolTip10.FixedTooltipWidth = True
        ToolTipTitleItem10.Text = "Misma altura."
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Aplica la misma altura a los controles seleccionados."
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        SuperToolTip10.MaxWidth = 210
        Me.CommandBarItem10.SuperTip = SuperToolTip10
        '
        'CommandBarItem11
        '
        Me.CommandBarItem11.Caption = "Mismo Tamaño"
        Me.CommandBarItem11.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToControl
        Me.CommandBarItem11.Enabled = False
        Me.CommandBarItem11.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToControl
        Me.CommandBarItem11.Id = 11
        Me.CommandBarItem11.Name = "CommandBarItem11"
        SuperToolTip11.FixedTooltipWidth = True
        ToolTipTitleItem11.Text = "Mismo tamaño."
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Aplica el mismo tamaño a los controles seleccionados."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        SuperToolTip11.MaxWidth = 210
        Me.CommandBarItem11.SuperTip = SuperToolTip11
        '
        'CommandBarItem12
        '
        Me.CommandBarItem12.Caption = "Igualar Espacio Horizontal"
        Me.CommandBarItem12.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceMakeEqual
        Me.CommandBarItem12.Enabled = False
        Me.CommandBarItem12.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceMakeEqual
        Me.CommandBarItem12.Id = 12
        Me.CommandBarItem12.Name = "CommandBarItem12"
        SuperToolTip12.FixedTooltipWidth = True
        ToolTipTitleItem12.Text = "Igualar espacio horizontal."
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Iguala el espacio horrizontal entre los controles seleccionados."
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        SuperToolTip12.MaxWidth = 210
        Me.CommandBarItem12.SuperTip = SuperToolTip12
        '
        'CommandBarItem13
        '
        Me.CommandBarItem13.Caption = "Incrementar Espacio Horizontal"
        Me.CommandBarItem13.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceIncrease
        Me.CommandBarItem13.Enabled = False
        Me.CommandBarItem13.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceIncrease
        Me.CommandBarItem13.Id = 13
        Me.CommandBarItem13.Name = "CommandBarItem13"
        SuperToolTip13.FixedTooltipWidth = True
        ToolTipTitleItem13.Text = "Increase Horizontal Spacing"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Incrementa el espacio horizontal entre los controles seleccionados."
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        SuperToolTip13.MaxWidth = 210
        Me.CommandBarItem13.SuperTip = SuperToolTip13
        '
        'CommandBarItem14
        '
        Me.CommandBarItem14.Caption = "Disminuir Espacio Horizontal"
        Me.CommandBarItem14.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceDecrease
        Me.CommandBarItem14.Enabled = False
        Me.CommandBarItem14.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceDecrease
        Me.CommandBarItem14.Id = 14
        Me.CommandBarItem14.Name = "CommandBarItem14"
        SuperToolTip14.FixedTooltipWidth = True
        ToolTipTitleItem14.Text = "Disminuir el espacio horizontal."
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Disminuye el espacio horizontal entre los controles seleccionados."
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        SuperToolTip14.MaxWidth = 210
        Me.CommandBarItem14.SuperTip = SuperToolTip14
        '
        'CommandBarItem15
        '
        Me.CommandBarItem15.Caption = "Quitar Espacio Horizontal"
        Me.CommandBarItem15.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceConcatenate
        Me.CommandBarItem15.Enabled = False
        Me.CommandBarItem15.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceConcatenate
        Me.CommandBarItem15.Id = 15
        Me.CommandBarItem15.Name = "CommandBarItem15"
        SuperToolTip15.FixedTooltipWidth = True
        ToolTipTitleItem15.Text = "Quitar espacio horizontal."
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Quita el espacio horizontal entre los controles seleccionados."
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        SuperToolTip15.MaxWidth = 210
        Me.CommandBarItem15.SuperTip = SuperToolTip15
        '
        'CommandBarItem16
        '
        Me.CommandBarItem16.Caption = "Igualar Espacio Vertical"
        Me.CommandBarItem16.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceMakeEqual
        Me.CommandBarItem16.Enabled = False
        Me.CommandBarItem16.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceMakeEqual
        Me.CommandBarItem16.Id = 16
        Me.CommandBarItem16.Name = "CommandBarItem16"
        SuperToolTip16.FixedTooltipWidth = True
        ToolTipTitleItem16.Text = "Igualar espacio vertical."
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Iguala el espacio vertical entre los controles seleccionados."
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        SuperToolTip16.MaxWidth = 210
        Me.CommandBarItem16.SuperTip = SuperToolTip16
        '
        'CommandBarItem17
        '
        Me.CommandBarItem17.Caption = "Incrementar Espacio Vertical"
        Me.CommandBarItem17.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceIncrease
        Me.CommandBarItem17.Enabled = False
        Me.CommandBarItem17.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceIncrease
        Me.CommandBarItem17.Id = 17
        Me.CommandBarItem17.Name = "CommandBarItem17"
        SuperToolTip17.FixedTooltipWidth = True
        ToolTipTitleItem17.Text = "Incrementar espacio horizontal."
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Incrementa el espacio horizontal entre los controles seleccionados."
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        SuperToolTip17.MaxWidth = 210
        Me.CommandBarItem17.SuperTip = SuperToolTip17
        '
        'CommandBarItem18
        '
        Me.CommandBarItem18.Caption = "Disminuir Espacio Vertical"
        Me.CommandBarItem18.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceDecrease
        Me.CommandBarItem18.Enabled = False
        Me.CommandBarItem18.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceDecrease
        Me.CommandBarItem18.Id = 18
        Me.CommandBarItem18.Name = "CommandBarItem18"
        SuperToolTip18.FixedTooltipWidth = True
        ToolTipTitleItem18.Text = "Disminuir espacio vertical."
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Disminuye el espacio vertical entre los controles seleccionados."
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        SuperToolTip18.MaxWidth = 210
        Me.CommandBarItem18.SuperTip = SuperToolTip18
        '
        'CommandBarItem19
        '
        Me.CommandBarItem19.Caption = "Quitar Espacio Vertical"
        Me.CommandBarItem19.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceConcatenate
        Me.CommandBarItem19.Enabled = False
        Me.CommandBarItem19.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceConcatenate
        Me.CommandBarItem19.Id = 19
        Me.CommandBarItem19.Name = "CommandBarItem19"
        SuperToolTip19.FixedTooltipWidth = True
        ToolTipTitleItem19.Text = "Remover espacio vertical."
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Remueve el espacio vertical entre los controles seleccionados."
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        SuperToolTip19.MaxWidth = 210
        Me.CommandBarItem19.SuperTip = SuperToolTip19
        '
        'CommandBarItem20
        '
        Me.CommandBarItem20.Caption = "Centrar Horizontalmente"
        Me.CommandBarItem20.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterHorizontally
        Me.CommandBarItem20.Enabled = False
        Me.CommandBarItem20.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_CenterHorizontally
        Me.CommandBarItem20.Id = 20
        Me.CommandBarItem20.Name = "CommandBarItem20"
        SuperToolTip20.FixedTooltipWidth = True
        ToolTipTitleItem20.Text = "Centrar horizontalmente."
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Centra horizontalmente los controles seleccionados."
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        SuperToolTip20.MaxWidth = 210
        Me.CommandBarItem20.SuperTip = SuperToolTip20
        '
        'CommandBarItem21
        '
        Me.CommandBarItem21.Caption = "Centrar Verticalmente"
        Me.CommandBarItem21.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterVertically
        Me.CommandBarItem21.Enabled = False
        Me.CommandBarItem21.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_CenterVertically
        Me.CommandBarItem21.Id = 21
        Me.CommandBarItem21.Name = "CommandBarItem21"
        SuperToolTip21.FixedTooltipWidth = True
        ToolTipTitleItem21.Text = "Centrar verticalmente."
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Centra verticalment los controles seleccionados."
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        SuperToolTip21.MaxWidth = 210
        Me.CommandBarItem21.SuperTip = SuperToolTip21
        '
        'CommandBarItem22
        '
        Me.CommandBarItem22.Caption = "Traer al Frente"
        Me.CommandBarItem22.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BringToFront
        Me.CommandBarItem22.Enabled = False
        Me.CommandBarItem22.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_BringToFront
        Me.CommandBarItem22.Id = 22
        Me.CommandBarItem22.Name = "CommandBarItem22"
        SuperToolTip22.FixedTooltipWidth = True
        ToolTipTitleItem22.Text = "Traer al frente."
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Trae al frente los controles seleccionados."
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        SuperToolTip22.MaxWidth = 210
        Me.CommandBarItem22.SuperTip = SuperToolTip22
        '
        'CommandBarItem23
        '
        Me.CommandBarItem23.Caption = "Enviar al Atrás"
        Me.CommandBarItem23.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SendToBack
        Me.CommandBarItem23.Enabled = False
        Me.CommandBarItem23.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_SendToBack
        Me.CommandBarItem23.Id = 23
        Me.CommandBarItem23.Name = "CommandBarItem23"
        SuperToolTip23.FixedTooltipWidth = True
        ToolTipTitleItem23.Text = "Enviar atrás."
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Mueve hacia atrás a los controles seleccionados."
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        SuperToolTip23.MaxWidth = 210
        Me.CommandBarItem23.SuperTip = SuperToolTip23
        '
        'CommandBarItem24
        '
        Me.CommandBarItem24.Caption = "Negrita"
        Me.CommandBarItem24.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontBold
        Me.CommandBarItem24.Enabled = False
        Me.CommandBarItem24.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_FontBold
        Me.CommandBarItem24.Id = 24
        Me.CommandBarItem24.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B)
        Me.CommandBarItem24.Name = "CommandBarItem24"
        SuperToolTip24.FixedTooltipWidth = True
        ToolTipTitleItem24.Text = "Negritas (Ctrl+B)"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Marca en negritas al texto seleccionado."
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        SuperToolTip24.MaxWidth = 210
        Me.CommandBarItem24.SuperTip = SuperToolTip24
        '
        'CommandBarItem25
        '
        Me.CommandBarItem25.Caption = "Cursiva"
        Me.CommandBarItem25.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontItalic
        Me.CommandBarItem25.Enabled = False
        Me.CommandBarItem25.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_FontItalic
        Me.CommandBarItem25.Id = 25
        Me.CommandBarItem25.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I)
        Me.CommandBarItem25.Name = "CommandBarItem25"
        SuperToolTip25.FixedTooltipWidth = True
        ToolTipTitleItem25.Text = "Cursiva (Ctrl+I)"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Colóca al texto seleccionado en cursiva."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        SuperToolTip25.MaxWidth = 210
        Me.CommandBarItem25.SuperTip = SuperToolTip25
        '
        'CommandBarItem26
        '
        Me.CommandBarItem26.Caption = "Subrayar"
        Me.CommandBarItem26.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontUnderline
        Me.CommandBarItem26.Enabled = False
        Me.CommandBarItem26.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_FontUnderline
        Me.CommandBarItem26.Id = 26
        Me.CommandBarItem26.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U)
        Me.CommandBarItem26.Name = "CommandBarItem26"
        SuperToolTip26.FixedTooltipWidth = True
        ToolTipTitleItem26.Text = "Subrayar (Ctrl+U)"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Subraya el texto seleccionado."
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        SuperToolTip26.MaxWidth = 210
        Me.CommandBarItem26.SuperTip = SuperToolTip26
        '
        'CommandColorBarItem1
        '
        Me.CommandColorBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem1.Caption = "Color de Letra"
        Me.CommandColorBarItem1.CloseSubMenuOnClick = False
        Me.CommandColorBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ForeColor
        Me.CommandColorBarItem1.Enabled = False
        Me.CommandColorBarItem1.Id = 27
        Me.CommandColorBarItem1.Name = "CommandColorBarItem1"
        SuperToolTip27.FixedTooltipWidth = True
        ToolTipTitleItem27.Text = "Color de letra."
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Cambia el color del texto seleccionado."
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.MaxWidth = 210
        Me.CommandColorBarItem1.SuperTip = SuperToolTip27
        '
        'CommandColorBarItem2
        '
        Me.CommandColorBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem2.Caption = "Color de Fondo"
        Me.CommandColorBarItem2.CloseSubMenuOnClick = False
        Me.CommandColorBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BackColor
        Me.CommandColorBarItem2.Enabled = False
        Me.CommandColorBarItem2.Id = 28
        Me.CommandColorBarItem2.Name = "CommandColorBarItem2"
        SuperToolTip28.FixedTooltipWidth = True
        ToolTipTitleItem28.Text = "Color de fondo."
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Cambia el color de fondo del texto seleccionado."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        SuperToolTip28.MaxWidth = 210
        Me.CommandColorBarItem2.SuperTip = SuperToolTip28
        '
        'CommandBarItem27
        '
        Me.CommandBarItem27.Caption = "Alinear a la Izquierda"
        Me.CommandBarItem27.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyLeft
        Me.CommandBarItem27.Enabled = False
        Me.CommandBarItem27.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyLeft
        Me.CommandBarItem27.Id = 29
        Me.CommandBarItem27.Name = "CommandBarItem27"
        SuperToolTip29.FixedTooltipWidth = True
        ToolTipTitleItem29.Text = "Alinear a la izquierda."
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Alinea a la izquierda al texto seleccionado."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        SuperToolTip29.MaxWidth = 210
        Me.CommandBarItem27.SuperTip = SuperToolTip29
        '
        'CommandBarItem28
        '
        Me.CommandBarItem28.Caption = "Centrar"
        Me.CommandBarItem28.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyCenter
        Me.CommandBarItem28.Enabled = False
        Me.CommandBarItem28.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyCenter
        Me.CommandBarItem28.Id = 30
        Me.CommandBarItem28.Name = "CommandBarItem28"
        SuperToolTip30.FixedTooltipWidth = True
        ToolTipTitleItem30.Text = "Centrar."
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Centra el texto seleccionado."
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        SuperToolTip30.MaxWidth = 210
        Me.CommandBarItem28.SuperTip = SuperToolTip30
        '
        'CommandBarItem29
        '
        Me.CommandBarItem29.Caption = "Alinear a la Derecha"
        Me.CommandBarItem29.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyRight
        Me.CommandBarItem29.Enabled = False
        Me.CommandBarItem29.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyRight
        Me.CommandBarItem29.Id = 31
        Me.CommandBarItem29.Name = "CommandBarItem29"
        SuperToolTip31.FixedTooltipWidth = True
        ToolTipTitleItem31.Text = "Alinear a la derecha."
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Alinea a la derecha el texto seleccionado."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        SuperToolTip31.MaxWidth = 210
        Me.CommandBarItem29.SuperTip = SuperToolTip31
        '
        'CommandBarItem30
        '
        Me.CommandBarItem30.Caption = "Justificar"
        Me.CommandBarItem30.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyJustify
        Me.CommandBarItem30.Enabled = False
        Me.CommandBarItem30.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyJustify
        Me.CommandBarItem30.Id = 32
        Me.CommandBarItem30.Name = "CommandBarItem30"
        SuperToolTip32.FixedTooltipWidth = True
        ToolTipTitleItem32.Text = "Justificar."
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Alinea el texto a ambos los lados izquierdo y derecho, añadiendo espacio adicional entre las palabras como sea necesario."
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        SuperToolTip32.MaxWidth = 210
        Me.CommandBarItem30.SuperTip = SuperToolTip32
        '
        'CommandBarItem32
        '
        Me.CommandBarItem32.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem32.Caption = "Guardar"
        Me.CommandBarItem32.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem32.Description = "Save the current report."
        Me.CommandBarItem32.Enabled = False
        Me.CommandBarItem32.Glyph = XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFile
        Me.CommandBarItem32.Id = 34
        Me.CommandBarItem32.LargeGlyph = XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileLarge
        Me.CommandBarItem32.Name = "CommandBarItem32"
        SuperToolTip33.FixedTooltipWidth = True
        ToolTipTitleItem33.Text = "Guardar."
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Guarda el reporte."
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        SuperToolTip33.MaxWidth = 210
        Me.CommandBarItem32.SuperTip = SuperToolTip33
        '
        'NuevoReporteDiseñador
        '
        Me.NuevoReporteDiseñador.Caption = "Nuevo Reporte"
        Me.NuevoReporteDiseñador.Enabled = False
        Me.NuevoReporteDiseñador.Id = 35
    End Sub

End Class
