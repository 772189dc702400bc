Partial Class AdminReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdminReport))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.UiPanelManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.PanelExploradorReportes = New DevExpress.XtraBars.Docking.DockPanel
        Me.PanelReportesPorObra = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.GroupReportes = New DevExpress.XtraEditors.GroupControl
        Me.TreeViewObras = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.uiGroupCatalogoObras = New DevExpress.XtraEditors.GroupControl
        Me.UiGroupBox1 = New DevExpress.XtraEditors.GroupControl
        Me.cboEscenario = New System.Windows.Forms.ComboBox
        Me.cboCatalogo = New System.Windows.Forms.ComboBox
        Me.cboObras = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblCatalogo = New System.Windows.Forms.Label
        Me.lblObra = New System.Windows.Forms.Label
        Me.PanelBibliotecaReportes = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.TreeViewBiblioteca = New System.Windows.Forms.TreeView
        Me.XrDesignRibbonPage1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
        Me.PrintPreviewRibbonPage1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.XrDesignRibbonPage2 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
        Me.PrintPreviewRibbonPage2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.XrDesignRibbonPage3 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
        Me.PrintPreviewRibbonPage3 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.PrintPreviewRibbonPageGroup3 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPageGroup4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPageGroup5 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPage4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.PrintPreviewRibbonPage5 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.PrintPreviewRibbonPage6 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.DesignRibbonController = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonController(Me.components)
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.ImageListContextMenu = New System.Windows.Forms.ImageList(Me.components)
        Me.CommandBarItem1 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem2 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem3 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem4 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem5 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem6 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem7 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem8 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem9 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem10 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem11 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem12 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem13 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem14 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem15 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem16 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem17 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem18 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem19 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem20 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem21 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem22 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem23 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem24 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem25 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem26 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandColorBarItem1 = New DevExpress.XtraReports.UserDesigner.CommandColorBarItem
        Me.CommandColorBarItem2 = New DevExpress.XtraReports.UserDesigner.CommandColorBarItem
        Me.CommandBarItem27 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem28 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem29 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem30 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem32 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.NuevoReporteDiseñador = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem34 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem36 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem37 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem38 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem39 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem40 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem41 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem42 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem43 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem44 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem45 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem
        Me.RecentlyUsedItemsComboBox1 = New DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem
        Me.DesignRepositoryItemComboBox1 = New DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox
        Me.BarDockPanelsListItem1 = New DevExpress.XtraReports.UserDesigner.BarDockPanelsListItem
        Me.CommandBarItem46 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem47 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem48 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem49 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.CommandBarItem50 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.XrDesignBarButtonGroup1 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup2 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup3 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup4 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup5 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup6 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup7 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup8 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.XrDesignBarButtonGroup9 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem21 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem22 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem25 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem26 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem27 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem28 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarPDF = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarTxt = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarCSV = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarMht = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarXLS = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarXLSX = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarRTF = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdEnviarImagen = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarPDF = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarHTML = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarTXT = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarCSV = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarMHT = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarXLS = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarXLSX = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarRTF = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.cmdExportarImagen = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem46 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem47 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem50 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintRibbonController = New DevExpress.XtraPrinting.Preview.PrintRibbonController(Me.components)
        Me.cmdOpciones = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem52 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem53 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem54 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem56 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem57 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem58 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem59 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem60 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem61 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem62 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem63 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem64 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem65 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem66 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem67 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem68 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem69 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem73 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem74 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem75 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem94 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.ProgressBarEditItem1 = New DevExpress.XtraPrinting.Preview.ProgressBarEditItem
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.PrintPreviewBarItem95 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.ZoomTrackBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
        Me.CloseDesignBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.ClosePreviewBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.VisualizarBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.AyudaBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonSalir = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
        Me.ViewExplorerReportBtn = New DevExpress.XtraBars.BarCheckItem
        Me.MenuOpciones = New DevExpress.XtraBars.BarSubItem
        Me.NuevoReportebarbutton = New DevExpress.XtraBars.BarButtonItem
        Me.BorrarReporteBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.GuardarBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.CrearCarpeta = New DevExpress.XtraBars.BarButtonItem
        Me.BorrarCarpeta = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonGroupExportar = New DevExpress.XtraBars.BarButtonGroup
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup
        Me.btnPlantillas = New DevExpress.XtraBars.BarButtonItem
        Me.VisualizarDiseño = New DevExpress.XtraBars.BarCheckItem
        Me.DiseñoDiseño = New DevExpress.XtraBars.BarCheckItem
        Me.btnDiseñar = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.MenuReportes = New DevExpress.XtraBars.BarSubItem
        Me.Nuevo_Menu = New DevExpress.XtraBars.BarButtonItem
        Me.Menu_Plantillas = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem
        Me.GrupoExportar = New DevExpress.XtraBars.BarButtonGroup
        Me.GrupoEnviar = New DevExpress.XtraBars.BarButtonGroup
        Me.ListaExportar = New DevExpress.XtraBars.BarSubItem
        Me.ListaEnviar = New DevExpress.XtraBars.BarSubItem
        Me.cmdEnviarHtml = New DevExpress.XtraBars.BarButtonItem
        Me.cmdZoom = New DevExpress.XtraBars.BarButtonItem
        Me.cmdZommAcercar = New DevExpress.XtraBars.BarButtonItem
        Me.cmdZoomAlejar = New DevExpress.XtraBars.BarButtonItem
        Me.cmdImprimir = New DevExpress.XtraBars.BarButtonItem
        Me.cmdImprimirRapido = New DevExpress.XtraBars.BarButtonItem
        Me.cmdConfirgurarPagina = New DevExpress.XtraBars.BarButtonItem
        Me.cmdEscala = New DevExpress.XtraBars.BarButtonItem
        Me.cmdMano = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrimeraPagina = New DevExpress.XtraBars.BarButtonItem
        Me.cmdPaginaAnterior = New DevExpress.XtraBars.BarButtonItem
        Me.cmdSiguientePagina = New DevExpress.XtraBars.BarButtonItem
        Me.cmdUltimaPagina = New DevExpress.XtraBars.BarButtonItem
        Me.GrupoZoom = New DevExpress.XtraBars.BarButtonGroup
        Me.GrupoNavegacion = New DevExpress.XtraBars.BarButtonGroup
        Me.GrupoConfigurar = New DevExpress.XtraBars.BarButtonGroup
        Me.cmdRenombrarCarpeta = New DevExpress.XtraBars.BarButtonItem
        Me.cmdRenombrar = New DevExpress.XtraBars.BarButtonItem
        Me.cmdCopiar = New DevExpress.XtraBars.BarButtonItem
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
        Me.cmdCortar = New DevExpress.XtraBars.BarButtonItem
        Me.cmdPegar = New DevExpress.XtraBars.BarButtonItem
        Me.cmdBibliotecaReportes = New DevExpress.XtraBars.BarButtonItem
        Me.cmdReportesdelProyecto = New DevExpress.XtraBars.BarButtonItem
        Me.cmdActualizar = New DevExpress.XtraBars.BarButtonItem
        Me.ScriptsCommandBarItem1 = New DevExpress.XtraReports.UserDesigner.ScriptsCommandBarItem
        Me.RadioMarcados = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.FilePage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.FileGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.AdminReportPage = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.GrupoVistaReportes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.GrupoProtaPapeles = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.GrupoCarpetas = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.ReportesRibbonGropup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.OptionsRibbonGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.DesignerRibbonPage = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
        Me.GrupoReporte = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.GrupoCarpetasDiseyador = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.GrupoVisualizar = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.GrupoHerramientas = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.GrupoEdicion = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.GrupoFuentes = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.GrupoAlineacion = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.GrupoDiseño = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.GRupoZoomm = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.GrupoVer = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.GrupoDiseyador = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.XrDesignRibbonPageGroup1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
        Me.PreviewRibbonPage = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.GrupoImprimir = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.GrupoConfigurarPagina = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.GrupoNavegar = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.GrupoZom = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.GRupoFondoPagina = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.GrupoEnviar2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.GrupoVisualizador = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Me.RepositoryItemLineSpacing1 = New DevExpress.XtraRichEdit.Design.RepositoryItemLineSpacing
        Me.RepositoryItemRadioGroup2 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Me.RepositoryItemRadioGroup3 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Me.RepositoryItemRadioGroup4 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemRadioGroup5 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Me.RepositoryItemRadioGroup6 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
        Me.DataSet1 = New DataSetCubicador
        Me.CommandBarItem31 = New DevExpress.XtraReports.UserDesigner.CommandBarItem
        Me.BarButtonExit = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReporteBibliotecaDataset1 = New ReporteBibliotecaDataset
        Me.ReporteConceptoDataset1 = New ReporteConceptoDataset
        Me.ReportePresupuestoDataset1 = New ReportePresupuestoDataset
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem
        Me.PanelReportContent = New DevExpress.XtraEditors.PanelControl
        Me.PanelReportContentEx = New DevExpress.XtraEditors.GroupControl
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.ReporteFotograficoDataset1 = New ReporteFotograficoDataset
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelExploradorReportes.SuspendLayout()
        Me.PanelReportesPorObra.SuspendLayout()
        Me.DockPanel3_Container.SuspendLayout()
        CType(Me.GroupReportes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupReportes.SuspendLayout()
        CType(Me.uiGroupCatalogoObras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiGroupCatalogoObras.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.PanelBibliotecaReportes.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.DesignRibbonController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintRibbonController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLineSpacing1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReporteBibliotecaDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReporteConceptoDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportePresupuestoDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelReportContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelReportContentEx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelReportContentEx.SuspendLayout()
        CType(Me.ReporteFotograficoDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2013"
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.DockingOptions.CloseActiveTabOnly = False
        Me.UiPanelManager1.DockingOptions.FloatOnDblClick = False
        Me.UiPanelManager1.DockingOptions.ShowCloseButton = False
        Me.UiPanelManager1.Form = Me
        Me.UiPanelManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.PanelExploradorReportes})
        Me.UiPanelManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        Me.UiPanelManager1.ValidateFloatFormChildrenOnDeactivate = False
        '
        'PanelExploradorReportes
        '
        Me.PanelExploradorReportes.AccessibleName = ""
        Me.PanelExploradorReportes.ActiveChild = Me.PanelReportesPorObra
        Me.PanelExploradorReportes.Controls.Add(Me.PanelReportesPorObra)
        Me.PanelExploradorReportes.Controls.Add(Me.PanelBibliotecaReportes)
        Me.PanelExploradorReportes.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.PanelExploradorReportes.FloatVertical = True
        Me.PanelExploradorReportes.ID = New System.Guid("3d348d32-9a82-4b3c-a574-cc84b066f6c9")
        Me.PanelExploradorReportes.Location = New System.Drawing.Point(0, 117)
        Me.PanelExploradorReportes.Name = "PanelExploradorReportes"
        Me.PanelExploradorReportes.OriginalSize = New System.Drawing.Size(253, 200)
        Me.PanelExploradorReportes.Size = New System.Drawing.Size(253, 545)
        Me.PanelExploradorReportes.Tabbed = True
        Me.PanelExploradorReportes.Text = "Explorador de Reportes"
        '
        'PanelReportesPorObra
        '
        Me.PanelReportesPorObra.Controls.Add(Me.DockPanel3_Container)
        Me.PanelReportesPorObra.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.PanelReportesPorObra.FloatSize = New System.Drawing.Size(200, 245)
        Me.PanelReportesPorObra.FloatVertical = True
        Me.PanelReportesPorObra.ID = New System.Guid("fde249f1-1e1c-4a4d-b605-e586ce1a7ef3")
        Me.PanelReportesPorObra.Location = New System.Drawing.Point(4, 38)
        Me.PanelReportesPorObra.Name = "PanelReportesPorObra"
        Me.PanelReportesPorObra.OriginalSize = New System.Drawing.Size(245, 488)
        Me.PanelReportesPorObra.Size = New System.Drawing.Size(245, 476)
        Me.PanelReportesPorObra.Text = "Obras"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.GroupReportes)
        Me.DockPanel3_Container.Controls.Add(Me.uiGroupCatalogoObras)
        Me.DockPanel3_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3_Container.Size = New System.Drawing.Size(245, 476)
        Me.DockPanel3_Container.TabIndex = 0
        '
        'GroupReportes
        '
        Me.GroupReportes.Controls.Add(Me.TreeViewObras)
        Me.GroupReportes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupReportes.Location = New System.Drawing.Point(0, 98)
        Me.GroupReportes.Name = "GroupReportes"
        Me.GroupReportes.ShowCaption = False
        Me.GroupReportes.Size = New System.Drawing.Size(245, 378)
        Me.GroupReportes.TabIndex = 1
        '
        'TreeViewObras
        '
        Me.TreeViewObras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeViewObras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewObras.FullRowSelect = True
        Me.TreeViewObras.HideSelection = False
        Me.TreeViewObras.ImageIndex = 0
        Me.TreeViewObras.ImageList = Me.ImageList1
        Me.TreeViewObras.LabelEdit = True
        Me.TreeViewObras.Location = New System.Drawing.Point(2, 2)
        Me.TreeViewObras.Margin = New System.Windows.Forms.Padding(10)
        Me.TreeViewObras.Name = "TreeViewObras"
        Me.TreeViewObras.SelectedImageIndex = 0
        Me.TreeViewObras.Size = New System.Drawing.Size(241, 374)
        Me.TreeViewObras.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Carpeta.png")
        Me.ImageList1.Images.SetKeyName(1, "Book library.png")
        Me.ImageList1.Images.SetKeyName(2, "Carpeta.png")
        Me.ImageList1.Images.SetKeyName(3, "TipoConcepto1.PNG")
        Me.ImageList1.Images.SetKeyName(4, "TipoConcepto2.PNG")
        Me.ImageList1.Images.SetKeyName(5, "TipoEntidad.PNG")
        Me.ImageList1.Images.SetKeyName(6, "TipoPresupuesto.PNG")
        Me.ImageList1.Images.SetKeyName(7, "Book library.png")
        Me.ImageList1.Images.SetKeyName(8, "Retort.png")
        Me.ImageList1.Images.SetKeyName(9, "TipoReforteFotografico.png")
        '
        'uiGroupCatalogoObras
        '
        Me.uiGroupCatalogoObras.Controls.Add(Me.UiGroupBox1)
        Me.uiGroupCatalogoObras.Dock = System.Windows.Forms.DockStyle.Top
        Me.uiGroupCatalogoObras.Location = New System.Drawing.Point(0, 0)
        Me.uiGroupCatalogoObras.Name = "uiGroupCatalogoObras"
        Me.uiGroupCatalogoObras.ShowCaption = False
        Me.uiGroupCatalogoObras.Size = New System.Drawing.Size(245, 98)
        Me.uiGroupCatalogoObras.TabIndex = 0
        Me.uiGroupCatalogoObras.Text = "GroupControl1"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.AllowDrop = True
        Me.UiGroupBox1.Controls.Add(Me.cboEscenario)
        Me.UiGroupBox1.Controls.Add(Me.cboCatalogo)
        Me.UiGroupBox1.Controls.Add(Me.cboObras)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.lblCatalogo)
        Me.UiGroupBox1.Controls.Add(Me.lblObra)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.ShowCaption = False
        Me.UiGroupBox1.Size = New System.Drawing.Size(241, 94)
        Me.UiGroupBox1.TabIndex = 2
        '
        'cboEscenario
        '
        Me.cboEscenario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboEscenario.FormattingEnabled = True
        Me.cboEscenario.Location = New System.Drawing.Point(92, 59)
        Me.cboEscenario.Name = "cboEscenario"
        Me.cboEscenario.Size = New System.Drawing.Size(114, 21)
        Me.cboEscenario.TabIndex = 9
        '
        'cboCatalogo
        '
        Me.cboCatalogo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboCatalogo.FormattingEnabled = True
        Me.cboCatalogo.Location = New System.Drawing.Point(92, 35)
        Me.cboCatalogo.Name = "cboCatalogo"
        Me.cboCatalogo.Size = New System.Drawing.Size(114, 21)
        Me.cboCatalogo.TabIndex = 8
        '
        'cboObras
        '
        Me.cboObras.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboObras.FormattingEnabled = True
        Me.cboObras.Location = New System.Drawing.Point(92, 10)
        Me.cboObras.Name = "cboObras"
        Me.cboObras.Size = New System.Drawing.Size(114, 21)
        Me.cboObras.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Escenario:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCatalogo
        '
        Me.lblCatalogo.Location = New System.Drawing.Point(12, 37)
        Me.lblCatalogo.Name = "lblCatalogo"
        Me.lblCatalogo.Size = New System.Drawing.Size(76, 23)
        Me.lblCatalogo.TabIndex = 2
        Me.lblCatalogo.Text = "Catálogo:"
        Me.lblCatalogo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblObra
        '
        Me.lblObra.Location = New System.Drawing.Point(12, 13)
        Me.lblObra.Name = "lblObra"
        Me.lblObra.Size = New System.Drawing.Size(76, 23)
        Me.lblObra.TabIndex = 1
        Me.lblObra.Text = "Obra:"
        Me.lblObra.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelBibliotecaReportes
        '
        Me.PanelBibliotecaReportes.Controls.Add(Me.DockPanel2_Container)
        Me.PanelBibliotecaReportes.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.PanelBibliotecaReportes.FloatSize = New System.Drawing.Size(200, 245)
        Me.PanelBibliotecaReportes.ID = New System.Guid("989bddcc-568a-4292-bba5-e8959adbce61")
        Me.PanelBibliotecaReportes.Location = New System.Drawing.Point(4, 38)
        Me.PanelBibliotecaReportes.Name = "PanelBibliotecaReportes"
        Me.PanelBibliotecaReportes.OriginalSize = New System.Drawing.Size(245, 488)
        Me.PanelBibliotecaReportes.Size = New System.Drawing.Size(245, 476)
        Me.PanelBibliotecaReportes.Text = "Biblioteca de Formulas"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.TreeViewBiblioteca)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(245, 476)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'TreeViewBiblioteca
        '
        Me.TreeViewBiblioteca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeViewBiblioteca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewBiblioteca.FullRowSelect = True
        Me.TreeViewBiblioteca.HideSelection = False
        Me.TreeViewBiblioteca.ImageIndex = 0
        Me.TreeViewBiblioteca.ImageList = Me.ImageList1
        Me.TreeViewBiblioteca.Location = New System.Drawing.Point(0, 0)
        Me.TreeViewBiblioteca.Margin = New System.Windows.Forms.Padding(10)
        Me.TreeViewBiblioteca.Name = "TreeViewBiblioteca"
        Me.TreeViewBiblioteca.SelectedImageIndex = 0
        Me.TreeViewBiblioteca.Size = New System.Drawing.Size(245, 476)
        Me.TreeViewBiblioteca.StateImageList = Me.ImageList1
        Me.TreeViewBiblioteca.TabIndex = 8
        '
        'XrDesignRibbonPage1
        '
        Me.XrDesignRibbonPage1.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Customize, System.Drawing.Image)
        Me.XrDesignRibbonPage1.Name = "XrDesignRibbonPage1"
        Me.XrDesignRibbonPage1.Text = "Diseño de reporte"
        Me.XrDesignRibbonPage1.Visible = False
        '
        'PrintPreviewRibbonPage1
        '
        Me.PrintPreviewRibbonPage1.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Find, System.Drawing.Image)
        Me.PrintPreviewRibbonPage1.Name = "PrintPreviewRibbonPage1"
        Me.PrintPreviewRibbonPage1.Text = "Visualizar"
        Me.PrintPreviewRibbonPage1.Visible = False
        '
        'XrDesignRibbonPage2
        '
        Me.XrDesignRibbonPage2.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Customize, System.Drawing.Image)
        Me.XrDesignRibbonPage2.Name = "XrDesignRibbonPage2"
        Me.XrDesignRibbonPage2.Text = "Diseño de reporte"
        Me.XrDesignRibbonPage2.Visible = False
        '
        'PrintPreviewRibbonPage2
        '
        Me.PrintPreviewRibbonPage2.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Find, System.Drawing.Image)
        Me.PrintPreviewRibbonPage2.Name = "PrintPreviewRibbonPage2"
        Me.PrintPreviewRibbonPage2.Text = "Visualizar"
        Me.PrintPreviewRibbonPage2.Visible = False
        '
        'XrDesignRibbonPage3
        '
        Me.XrDesignRibbonPage3.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Customize, System.Drawing.Image)
        Me.XrDesignRibbonPage3.Name = "XrDesignRibbonPage3"
        Me.XrDesignRibbonPage3.Text = "Diseño de reporte"
        Me.XrDesignRibbonPage3.Visible = False
        '
        'PrintPreviewRibbonPage3
        '
        Me.PrintPreviewRibbonPage3.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Find, System.Drawing.Image)
        Me.PrintPreviewRibbonPage3.Name = "PrintPreviewRibbonPage3"
        Me.PrintPreviewRibbonPage3.Text = "Visualizar"
        Me.PrintPreviewRibbonPage3.Visible = False
        '
        'PrintPreviewRibbonPageGroup3
        '
        Me.PrintPreviewRibbonPageGroup3.Glyph = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageMargins, System.Drawing.Image)
        Me.PrintPreviewRibbonPageGroup3.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup3.Name = "PrintPreviewRibbonPageGroup3"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem7.Text = "Page Setup"
        ToolTipItem1.Appearance.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog, System.Drawing.Image)
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog, System.Drawing.Image)
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Show the Page Setup dialog."
        SuperToolTip1.Items.Add(ToolTipTitleItem7)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 318
        Me.PrintPreviewRibbonPageGroup3.SuperTip = SuperToolTip1
        Me.PrintPreviewRibbonPageGroup3.Text = "Configurar Página"
        '
        'PrintPreviewRibbonPageGroup4
        '
        Me.PrintPreviewRibbonPageGroup4.Glyph = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageMargins, System.Drawing.Image)
        Me.PrintPreviewRibbonPageGroup4.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup4.Name = "PrintPreviewRibbonPageGroup4"
        SuperToolTip2.FixedTooltipWidth = True
        ToolTipTitleItem8.Text = "Page Setup"
        ToolTipItem2.Appearance.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog, System.Drawing.Image)
        ToolTipItem2.Appearance.Options.UseImage = True
        ToolTipItem2.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog, System.Drawing.Image)
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Show the Page Setup dialog."
        SuperToolTip2.Items.Add(ToolTipTitleItem8)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.MaxWidth = 318
        Me.PrintPreviewRibbonPageGroup4.SuperTip = SuperToolTip2
        Me.PrintPreviewRibbonPageGroup4.Text = "Configurar Página"
        '
        'PrintPreviewRibbonPageGroup5
        '
        Me.PrintPreviewRibbonPageGroup5.Glyph = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageMargins, System.Drawing.Image)
        Me.PrintPreviewRibbonPageGroup5.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup5.Name = "PrintPreviewRibbonPageGroup5"
        SuperToolTip3.FixedTooltipWidth = True
        ToolTipTitleItem9.Text = "Page Setup"
        ToolTipItem3.Appearance.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog, System.Drawing.Image)
        ToolTipItem3.Appearance.Options.UseImage = True
        ToolTipItem3.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog, System.Drawing.Image)
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Show the Page Setup dialog."
        SuperToolTip3.Items.Add(ToolTipTitleItem9)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.MaxWidth = 318
        Me.PrintPreviewRibbonPageGroup5.SuperTip = SuperToolTip3
        Me.PrintPreviewRibbonPageGroup5.Text = "Configurar Página"
        '
        'PrintPreviewRibbonPage4
        '
        Me.PrintPreviewRibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup4, Me.PrintPreviewRibbonPageGroup5})
        Me.PrintPreviewRibbonPage4.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Find, System.Drawing.Image)
        Me.PrintPreviewRibbonPage4.Name = "PrintPreviewRibbonPage4"
        Me.PrintPreviewRibbonPage4.Text = "Visualizar"
        Me.PrintPreviewRibbonPage4.Visible = False
        '
        'PrintPreviewRibbonPage5
        '
        Me.PrintPreviewRibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup4, Me.PrintPreviewRibbonPageGroup5})
        Me.PrintPreviewRibbonPage5.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Find, System.Drawing.Image)
        Me.PrintPreviewRibbonPage5.Name = "PrintPreviewRibbonPage5"
        Me.PrintPreviewRibbonPage5.Text = "Visualizar"
        Me.PrintPreviewRibbonPage5.Visible = False
        '
        'PrintPreviewRibbonPage6
        '
        Me.PrintPreviewRibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup4, Me.PrintPreviewRibbonPageGroup5})
        Me.PrintPreviewRibbonPage6.Image = CType(PrintRibbonControllerResources.RibbonPrintPreview_Find, System.Drawing.Image)
        Me.PrintPreviewRibbonPage6.Name = "PrintPreviewRibbonPage6"
        Me.PrintPreviewRibbonPage6.Text = "Visualizar"
        Me.PrintPreviewRibbonPage6.Visible = False
        '
        'DesignRibbonController
        '
        Me.DesignRibbonController.RibbonControl = Me.RibbonControl
        Me.DesignRibbonController.RibbonStatusBar = Nothing
        Me.DesignRibbonController.XRDesignDockManager = Nothing
        Me.DesignRibbonController.XRDesignPanel = Nothing
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.BackColor = System.Drawing.Color.Silver
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.ForeColor = System.Drawing.Color.Silver
        Me.RibbonControl.Images = Me.ImageListContextMenu

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
