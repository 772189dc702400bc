Partial Class AdminReport
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdminReport))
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
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'PrintPreviewBarItem12
        '
        SuperToolTip19.FixedTooltipWidth = True
        ToolTipTitleItem19.Text = "Lupa."
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Invoca la herramienta Lupa."
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        SuperToolTip19.MaxWidth = 210
        Me.PrintPreviewBarItem12.SuperTip = SuperToolTip19
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.Caption = "Alejar"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem13.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem13.Enabled = False
        Me.PrintPreviewBarItem13.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOut
        Me.PrintPreviewBarItem13.Id = 78
        Me.PrintPreviewBarItem13.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOutLarge
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        SuperToolTip20.FixedTooltipWidth = True
        ToolTipTitleItem20.Text = "Alejar."
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Alejar la imagen para ver más de la página a tamaño reducido."
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        SuperToolTip20.MaxWidth = 210
        Me.PrintPreviewBarItem13.SuperTip = SuperToolTip20
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.Caption = "Acercar"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem14.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomIn
        Me.PrintPreviewBarItem14.Id = 79
        Me.PrintPreviewBarItem14.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomInLarge
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        SuperToolTip21.FixedTooltipWidth = True
        ToolTipTitleItem21.Text = "Acercar."
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Captura para obtener una vista cercana del Reporte."
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        SuperToolTip21.MaxWidth = 210
        Me.PrintPreviewBarItem14.SuperTip = SuperToolTip21
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem15.Caption = "Zoom"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem15.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewBarItem15.Id = 80
        Me.PrintPreviewBarItem15.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomLarge
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        SuperToolTip22.FixedTooltipWidth = True
        ToolTipTitleItem22.Text = "Zoom"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Cambia el nivel de zoom de la vista preliminar del documento."
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        SuperToolTip22.MaxWidth = 210
        Me.PrintPreviewBarItem15.SuperTip = SuperToolTip22
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "Primera Página"
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem16.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem16.Enabled = False
        Me.PrintPreviewBarItem16.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPage
        Me.PrintPreviewBarItem16.Id = 81
        Me.PrintPreviewBarItem16.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPageLarge
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        SuperToolTip23.FixedTooltipWidth = True
        ToolTipTitleItem23.Text = "Primera página (Ctrl+Home)"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Vaya a la primera página del reporte."
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        SuperToolTip23.MaxWidth = 210
        Me.PrintPreviewBarItem16.SuperTip = SuperToolTip23
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.Caption = "Página Anterior"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem17.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPage
        Me.PrintPreviewBarItem17.Id = 82
        Me.PrintPreviewBarItem17.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPageLarge
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        ToolTipTitleItem24.Text = "Página anterior."
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Vaya a la página anterior del documento."
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.PrintPreviewBarItem17.SuperTip = SuperToolTip24
        '
        'PrintPreviewBarItem18
        '
        Me.PrintPreviewBarItem18.Caption = "Siguiente Página"
        Me.PrintPreviewBarItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem18.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem18.Enabled = False
        Me.PrintPreviewBarItem18.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPage
        Me.PrintPreviewBarItem18.Id = 83
        Me.PrintPreviewBarItem18.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPageLarge
        Me.PrintPreviewBarItem18.Name = "PrintPreviewBarItem18"
        SuperToolTip25.FixedTooltipWidth = True
        ToolTipTitleItem25.Text = "Siguiente página (PageDown)"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Vaya a la siguiente página del reporte."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        SuperToolTip25.MaxWidth = 210
        Me.PrintPreviewBarItem18.SuperTip = SuperToolTip25
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "Última Página"
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem19.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem19.Enabled = False
        Me.PrintPreviewBarItem19.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPage
        Me.PrintPreviewBarItem19.Id = 84
        Me.PrintPreviewBarItem19.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPageLarge
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        SuperToolTip26.FixedTooltipWidth = True
        ToolTipTitleItem26.Text = "Última página (Ctrl+End)"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Vaya a la última página del reporte."
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        SuperToolTip26.MaxWidth = 210
        Me.PrintPreviewBarItem19.SuperTip = SuperToolTip26
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem20.Caption = "Varias Páginas"
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem20.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem20.Enabled = False
        Me.PrintPreviewBarItem20.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePages
        Me.PrintPreviewBarItem20.Id = 85
        Me.PrintPreviewBarItem20.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePagesLarge
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        SuperToolTip27.FixedTooltipWidth = True
        ToolTipTitleItem27.Text = "Varias páginas."
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Elige el diseño de página para organizar las páginas del documento en la vista p" & _
    "revia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.MaxWidth = 210
        Me.PrintPreviewBarItem20.SuperTip = SuperToolTip27
        '
        'PrintPreviewBarItem21
        '
        Me.PrintPreviewBarItem21.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem21.Caption = "Fondo"
        Me.PrintPreviewBarItem21.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem21.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem21.Enabled = False
        Me.PrintPreviewBarItem21.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackground
        Me.PrintPreviewBarItem21.Id = 86
        Me.PrintPreviewBarItem21.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackgroundLarge
        Me.PrintPreviewBarItem21.Name = "PrintPreviewBarItem21"
        SuperToolTip28.FixedTooltipWidth = True
        ToolTipTitleItem28.Text = "Fondo"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Elije un color para el fondo de las páginas del reporte."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        SuperToolTip28.MaxWidth = 210
        Me.PrintPreviewBarItem21.SuperTip = SuperToolTip28
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.Caption = "Marca de Agua"
        Me.PrintPreviewBarItem22.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem22.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem22.Enabled = False
        Me.PrintPreviewBarItem22.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewBarItem22.Id = 87
        Me.PrintPreviewBarItem22.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_WatermarkLarge
        Me.PrintPreviewBarItem22.Name = "PrintPreviewBarItem22"
        SuperToolTip29.FixedTooltipWidth = True
        ToolTipTitleItem29.Text = "Marca de agua."
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Inserta texto o imagendetras del contenido de una página."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        SuperToolTip29.MaxWidth = 210
        Me.PrintPreviewBarItem22.SuperTip = SuperToolTip29
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem23.Caption = "Exportar A"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem23.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.Glyph = CType(resources.GetObject("PrintPreviewBarItem23.Glyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem23.Id = 88
        Me.PrintPreviewBarItem23.LargeGlyph = CType(resources.GetObject("PrintPreviewBarItem23.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        SuperToolTip30.FixedTooltipWidth = True
        ToolTipTitleItem30.Text = "Exportar a..."
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Exporta el reporte activo en uno de los formatos disponibles para guradarlo en di" & _
    "sco."
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        SuperToolTip30.MaxWidth = 210
        Me.PrintPreviewBarItem23.SuperTip = SuperToolTip30
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem24.Caption = "E-mail como"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem24.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.Glyph = CType(resources.GetObject("PrintPreviewBarItem24.Glyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem24.Id = 89
        Me.PrintPreviewBarItem24.LargeGlyph = CType(resources.GetObject("PrintPreviewBarItem24.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        SuperToolTip31.FixedTooltipWidth = True
        ToolTipTitleItem31.Text = "E-Mail como..."
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Exporta el reporte activo en uno de los formatos disponibles y la adjunta al corr" & _
    "eo."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        SuperToolTip31.MaxWidth = 210
        Me.PrintPreviewBarItem24.SuperTip = SuperToolTip31
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.Caption = "Cerrar Vista Previa"
        Me.PrintPreviewBarItem25.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem25.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem25.Enabled = False
        Me.PrintPreviewBarItem25.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreview
        Me.PrintPreviewBarItem25.Id = 90
        Me.PrintPreviewBarItem25.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreviewLarge
        Me.PrintPreviewBarItem25.Name = "PrintPreviewBarItem25"
        SuperToolTip32.FixedTooltipWidth = True
        ToolTipTitleItem32.Text = "Cerrar vista previa."
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Cierra la vista previa del reporte."
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        SuperToolTip32.MaxWidth = 210
        Me.PrintPreviewBarItem25.SuperTip = SuperToolTip32
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem26.Caption = "Orientación"
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem26.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem26.Enabled = False
        Me.PrintPreviewBarItem26.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientation
        Me.PrintPreviewBarItem26.Id = 91
        Me.PrintPreviewBarItem26.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientationLarge
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        SuperToolTip33.FixedTooltipWidth = True
        ToolTipTitleItem33.Text = "Orientación."
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Elige la orientación de las páginas del reporte."
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        SuperToolTip33.MaxWidth = 210
        Me.PrintPreviewBarItem26.SuperTip = SuperToolTip33
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem27.Caption = "Tamaño"
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PaperSize
        Me.PrintPreviewBarItem27.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem27.Enabled = False
        Me.PrintPreviewBarItem27.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSize
        Me.PrintPreviewBarItem27.Id = 92
        Me.PrintPreviewBarItem27.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSizeLarge
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        SuperToolTip34.FixedTooltipWidth = True
        ToolTipTitleItem34.Text = "Tamaño"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Elige el tamaño del papel del reporte."
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        SuperToolTip34.MaxWidth = 210
        Me.PrintPreviewBarItem27.SuperTip = SuperToolTip34
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem28.Caption = "Margénes"
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem28.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem28.Enabled = False
        Me.PrintPreviewBarItem28.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewBarItem28.Id = 93
        Me.PrintPreviewBarItem28.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMarginsLarge
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        SuperToolTip35.FixedTooltipWidth = True
        ToolTipTitleItem35.Text = "Márgenes."
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Selecciona el tamaño de los márgenes para el reporte."
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        SuperToolTip35.MaxWidth = 210
        Me.PrintPreviewBarItem28.SuperTip = SuperToolTip35
        '
        'cmdEnviarPDF
        '
        Me.cmdEnviarPDF.Caption = "Archivo PDF"
        Me.cmdEnviarPDF.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarPDF.Description = "Adobe Portable Document Format"
        Me.cmdEnviarPDF.Enabled = False
        Me.cmdEnviarPDF.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendPdf
        Me.cmdEnviarPDF.Id = 94
        Me.cmdEnviarPDF.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendPdfLarge
        Me.cmdEnviarPDF.Name = "cmdEnviarPDF"
        SuperToolTip36.FixedTooltipWidth = True
        ToolTipTitleItem36.Text = "E-Mail como PDF"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Exporta el reporte a PDF y lo adjunta al correo."
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        SuperToolTip36.Items.Add(ToolTipItem36)
        SuperToolTip36.MaxWidth = 210
        Me.cmdEnviarPDF.SuperTip = SuperToolTip36
        '
        'cmdEnviarTxt
        '
        Me.cmdEnviarTxt.Caption = "Archivo de Texto"
        Me.cmdEnviarTxt.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarTxt.Description = "Plain Text"
        Me.cmdEnviarTxt.Enabled = False
        Me.cmdEnviarTxt.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendTxt
        Me.cmdEnviarTxt.Id = 95
        Me.cmdEnviarTxt.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendTxtLarge
        Me.cmdEnviarTxt.Name = "cmdEnviarTxt"
        SuperToolTip37.FixedTooltipWidth = True
        ToolTipTitleItem37.Text = "E-Mail como archivo de texto."
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "Exporta el reporte a un archivo de texto y lo adjunta al correo."
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        SuperToolTip37.Items.Add(ToolTipItem37)
        SuperToolTip37.MaxWidth = 210
        Me.cmdEnviarTxt.SuperTip = SuperToolTip37
        '
        'cmdEnviarCSV
        '
        Me.cmdEnviarCSV.Caption = "Archivo CSV"
        Me.cmdEnviarCSV.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarCSV.Description = "Comma-Separated Values Text"
        Me.cmdEnviarCSV.Enabled = False
        Me.cmdEnviarCSV.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendCsv
        Me.cmdEnviarCSV.Id = 96
        Me.cmdEnviarCSV.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendCsvLarge
        Me.cmdEnviarCSV.Name = "cmdEnviarCSV"
        SuperToolTip38.FixedTooltipWidth = True
        ToolTipTitleItem38.Text = "E-Mail como CSV"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Exporta el reporte a CSV y lo adjunta al correo."
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        SuperToolTip38.Items.Add(ToolTipItem38)
        SuperToolTip38.MaxWidth = 210
        Me.cmdEnviarCSV.SuperTip = SuperToolTip38
        '
        'cmdEnviarMht
        '
        Me.cmdEnviarMht.Caption = "Archivo MHT"
        Me.cmdEnviarMht.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarMht.Description = "Single File Web Page"
        Me.cmdEnviarMht.Enabled = False
        Me.cmdEnviarMht.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendMht
        Me.cmdEnviarMht.Id = 97
        Me.cmdEnviarMht.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendMhtLarge
        Me.cmdEnviarMht.Name = "cmdEnviarMht"
        SuperToolTip39.FixedTooltipWidth = True
        ToolTipTitleItem39.Text = "E-Mail como MHT"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Exporta el reporte a MTH y lo adjunta al correo."
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        SuperToolTip39.Items.Add(ToolTipItem39)
        SuperToolTip39.MaxWidth = 210
        Me.cmdEnviarMht.SuperTip = SuperToolTip39
        '
        'cmdEnviarXLS
        '
        Me.cmdEnviarXLS.Caption = "Archivo XLS"
        Me.cmdEnviarXLS.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarXLS.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.cmdEnviarXLS.Enabled = False
        Me.cmdEnviarXLS.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXls
        Me.cmdEnviarXLS.Id = 98
        Me.cmdEnviarXLS.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXlsLarge
        Me.cmdEnviarXLS.Name = "cmdEnviarXLS"
        SuperToolTip40.FixedTooltipWidth = True
        ToolTipTitleItem40.Text = "E-Mail como XLS"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Exporta el reporte a XLS y lo adjunta al correo."
        SuperToolTip40.Items.Add(ToolTipTitleItem40)
        SuperToolTip40.Items.Add(ToolTipItem40)
        SuperToolTip40.MaxWidth = 210
        Me.cmdEnviarXLS.SuperTip = SuperToolTip40
        '
        'cmdEnviarXLSX
        '
        Me.cmdEnviarXLSX.Caption = "Archivo XLSX"
        Me.cmdEnviarXLSX.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarXLSX.Description = "Microsoft Excel 2007 Workbook"
        Me.cmdEnviarXLSX.Enabled = False
        Me.cmdEnviarXLSX.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXlsx
        Me.cmdEnviarXLSX.Id = 99
        Me.cmdEnviarXLSX.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXlsxLarge
        Me.cmdEnviarXLSX.Name = "cmdEnviarXLSX"
        SuperToolTip41.FixedTooltipWidth = True
        ToolTipTitleItem41.Text = "E-Mail como XLSX"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Exporta el reporte a XLSX y lo adjunta al correo."
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        SuperToolTip41.Items.Add(ToolTipItem41)
        SuperToolTip41.MaxWidth = 210
        Me.cmdEnviarXLSX.SuperTip = SuperToolTip41
        '
        'cmdEnviarRTF
        '
        Me.cmdEnviarRTF.Caption = "Archivo RTF"
        Me.cmdEnviarRTF.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarRTF.Description = "Rich Text Format"
        Me.cmdEnviarRTF.Enabled = False
        Me.cmdEnviarRTF.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendRtf
        Me.cmdEnviarRTF.Id = 100
        Me.cmdEnviarRTF.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendRtfLarge
        Me.cmdEnviarRTF.Name = "cmdEnviarRTF"
        SuperToolTip42.FixedTooltipWidth = True
        ToolTipTitleItem42.Text = "E-Mail como RTF"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Exporta el reporte a RTF y lo adjunta al correo."
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        SuperToolTip42.Items.Add(ToolTipItem42)
        SuperToolTip42.MaxWidth = 210
        Me.cmdEnviarRTF.SuperTip = SuperToolTip42
        '
        'cmdEnviarImagen
        '
        Me.cmdEnviarImagen.Caption = "Archivo Imagen"
        Me.cmdEnviarImagen.ContextSpecifier = Me.DesignRibbonController
        Me.cmdEnviarImagen.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.cmdEnviarImagen.Enabled = False
        Me.cmdEnviarImagen.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendGraphic
        Me.cmdEnviarImagen.Id = 101
        Me.cmdEnviarImagen.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendGraphicLarge
        Me.cmdEnviarImagen.Name = "cmdEnviarImagen"
        SuperToolTip43.FixedTooltipWidth = True
        ToolTipTitleItem43.Text = "E-Mail como Imagen"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Exporta el reporte a Imagen y lo adjunta al correo."
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        SuperToolTip43.Items.Add(ToolTipItem43)
        SuperToolTip43.MaxWidth = 210
        Me.cmdEnviarImagen.SuperTip = SuperToolTip43
        '
        'cmdExportarPDF
        '
        Me.cmdExportarPDF.Caption = "Archivo PDF"
        Me.cmdExportarPDF.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarPDF.Description = "Adobe Portable Document Format"
        Me.cmdExportarPDF.Enabled = False
        Me.cmdExportarPDF.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportPdf
        Me.cmdExportarPDF.Id = 102
        Me.cmdExportarPDF.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportPdfLarge
        Me.cmdExportarPDF.Name = "cmdExportarPDF"
        SuperToolTip44.FixedTooltipWidth = True
        ToolTipTitleItem44.Text = "Exportar a PDF"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Exporta el reporte a PDF para guardar en disco."
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        SuperToolTip44.Items.Add(ToolTipItem44)
        SuperToolTip44.MaxWidth = 210
        Me.cmdExportarPDF.SuperTip = SuperToolTip44
        '
        'cmdExportarHTML
        '
        Me.cmdExportarHTML.Caption = "Archivo HTML"
        Me.cmdExportarHTML.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarHTML.Description = "Web Page"
        Me.cmdExportarHTML.Enabled = False
        Me.cmdExportarHTML.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportHtm
        Me.cmdExportarHTML.Id = 103
        Me.cmdExportarHTML.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportHtmLarge
        Me.cmdExportarHTML.Name = "cmdExportarHTML"
        SuperToolTip45.FixedTooltipWidth = True
        ToolTipTitleItem45.Text = "Exportar a HTML"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Exporta el reporte a HTML para guardar en disco."
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        SuperToolTip45.MaxWidth = 210
        Me.cmdExportarHTML.SuperTip = SuperToolTip45
        '
        'cmdExportarTXT
        '
        Me.cmdExportarTXT.Caption = "Archivo de Texto"
        Me.cmdExportarTXT.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarTXT.Description = "Plain Text"
        Me.cmdExportarTXT.Enabled = False
        Me.cmdExportarTXT.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportTxt
        Me.cmdExportarTXT.Id = 104
        Me.cmdExportarTXT.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportTxtLarge
        Me.cmdExportarTXT.Name = "cmdExportarTXT"
        SuperToolTip46.FixedTooltipWidth = True
        ToolTipTitleItem46.Text = "Exportar a archivo de texto."
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Exporta el reporte a archivo de texto para guardar en disco."
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        SuperToolTip46.Items.Add(ToolTipItem46)
        SuperToolTip46.MaxWidth = 210
        Me.cmdExportarTXT.SuperTip = SuperToolTip46
        '
        'cmdExportarCSV
        '
        Me.cmdExportarCSV.Caption = "Archivo CSV"
        Me.cmdExportarCSV.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarCSV.Description = "Comma-Separated Values Text"
        Me.cmdExportarCSV.Enabled = False
        Me.cmdExportarCSV.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportCsv
        Me.cmdExportarCSV.Id = 105
        Me.cmdExportarCSV.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportCsvLarge
        Me.cmdExportarCSV.Name = "cmdExportarCSV"
        SuperToolTip47.FixedTooltipWidth = True
        ToolTipTitleItem47.Text = "Exportar a CSV"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Exporta el reporte a CSV para guardar en disco."
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        SuperToolTip47.Items.Add(ToolTipItem47)
        SuperToolTip47.MaxWidth = 210
        Me.cmdExportarCSV.SuperTip = SuperToolTip47
        '
        'cmdExportarMHT
        '
        Me.cmdExportarMHT.Caption = "Archivo MHT"
        Me.cmdExportarMHT.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarMHT.Description = "Single File Web Page"
        Me.cmdExportarMHT.Enabled = False
        Me.cmdExportarMHT.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportMht
        Me.cmdExportarMHT.Id = 106
        Me.cmdExportarMHT.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportMhtLarge
        Me.cmdExportarMHT.Name = "cmdExportarMHT"
        SuperToolTip48.FixedTooltipWidth = True
        ToolTipTitleItem48.Text = "Exportar a MHT"
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Exporta el reporte a MHT para guardar en disco."
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        SuperToolTip48.Items.Add(ToolTipItem48)
        SuperToolTip48.MaxWidth = 210
        Me.cmdExportarMHT.SuperTip = SuperToolTip48
        '
        'cmdExportarXLS
        '
        Me.cmdExportarXLS.Caption = "Archivo XLS"
        Me.cmdExportarXLS.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarXLS.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.cmdExportarXLS.Enabled = False
        Me.cmdExportarXLS.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXls
        Me.cmdExportarXLS.Id = 107
        Me.cmdExportarXLS.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsLarge
        Me.cmdExportarXLS.Name = "cmdExportarXLS"
        SuperToolTip49.FixedTooltipWidth = True
        ToolTipTitleItem49.Text = "Exportar a XLS"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Exporta el reporte a XLS para guardar en disco."
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        SuperToolTip49.MaxWidth = 210
        Me.cmdExportarXLS.SuperTip = SuperToolTip49
        '
        'cmdExportarXLSX
        '
        Me.cmdExportarXLSX.Caption = "Archivo XLSX"
        Me.cmdExportarXLSX.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarXLSX.Description = "Microsoft Excel 2007 Workbook"
        Me.cmdExportarXLSX.Enabled = False
        Me.cmdExportarXLSX.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsx
        Me.cmdExportarXLSX.Id = 108
        Me.cmdExportarXLSX.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsxLarge
        Me.cmdExportarXLSX.Name = "cmdExportarXLSX"
        SuperToolTip50.FixedTooltipWidth = True
        ToolTipTitleItem50.Text = "Exportar a XLSX"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Exporta el reporte a XLSX para guardar en disco."
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        SuperToolTip50.Items.Add(ToolTipItem50)
        SuperToolTip50.MaxWidth = 210
        Me.cmdExportarXLSX.SuperTip = SuperToolTip50
        '
        'cmdExportarRTF
        '
        Me.cmdExportarRTF.Caption = "Archivo RTF"
        Me.cmdExportarRTF.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarRTF.Description = "Rich Text Format"
        Me.cmdExportarRTF.Enabled = False
        Me.cmdExportarRTF.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportRtf
        Me.cmdExportarRTF.Id = 109
        Me.cmdExportarRTF.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportRtfLarge
        Me.cmdExportarRTF.Name = "cmdExportarRTF"
        SuperToolTip51.FixedTooltipWidth = True
        ToolTipTitleItem51.Text = "Exportar a RTF"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Exporta el reporte a RTF para guardar en disco."
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        SuperToolTip51.MaxWidth = 210
        Me.cmdExportarRTF.SuperTip = SuperToolTip51
        '
        'cmdExportarImagen
        '
        Me.cmdExportarImagen.Caption = "Imagen Archivo"
        Me.cmdExportarImagen.ContextSpecifier = Me.DesignRibbonController
        Me.cmdExportarImagen.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.cmdExportarImagen.Enabled = False
        Me.cmdExportarImagen.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphic
        Me.cmdExportarImagen.Id = 110
        Me.cmdExportarImagen.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphicLarge
        Me.cmdExportarImagen.Name = "cmdExportarImagen"
        SuperToolTip52.FixedTooltipWidth = True
        ToolTipTitleItem52.Text = "Exportar a Imagen"
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Exporta el reporte a Imagen para guardar en disco."
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        SuperToolTip52.Items.Add(ToolTipItem52)
        SuperToolTip52.MaxWidth = 210
        Me.cmdExportarImagen.SuperTip = SuperToolTip52
        '
        'PrintPreviewBarItem46
        '
        Me.PrintPreviewBarItem46.Caption = "Abrir"
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Open
        Me.PrintPreviewBarItem46.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem46.Enabled = False
        Me.PrintPreviewBarItem46.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Open
        Me.PrintPreviewBarItem46.Id = 111
        Me.PrintPreviewBarItem46.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_OpenLarge
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"
        SuperToolTip53.FixedTooltipWidth = True
        ToolTipTitleItem53.Text = "Abrir (Ctrl + O)"
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Abre un reporte."
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        SuperToolTip53.Items.Add(ToolTipItem53)
        SuperToolTip53.MaxWidth = 210
        Me.PrintPreviewBarItem46.SuperTip = SuperToolTip53
        '
        'PrintPreviewBarItem47
        '
        Me.PrintPreviewBarItem47.Caption = "Guardar"
        Me.PrintPreviewBarItem47.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Save
        Me.PrintPreviewBarItem47.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem47.Enabled = False
        Me.PrintPreviewBarItem47.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Save
        Me.PrintPreviewBarItem47.Id = 112
        Me.PrintPreviewBarItem47.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SaveLarge
        Me.PrintPreviewBarItem47.Name = "PrintPreviewBarItem47"
        SuperToolTip54.FixedTooltipWidth = True
        ToolTipTitleItem54.Text = "Guardar (Ctrl + S)"
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Guarda el reporte"
        SuperToolTip54.Items.Add(ToolTipTitleItem54)
        SuperToolTip54.Items.Add(ToolTipItem54)
        SuperToolTip54.MaxWidth = 210
        Me.PrintPreviewBarItem47.SuperTip = SuperToolTip54
        '
        'PrintPreviewBarItem50
        '
        Me.PrintPreviewBarItem50.Caption = "Buscar"
        Me.PrintPreviewBarItem50.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem50.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem50.Enabled = False
        Me.PrintPreviewBarItem50.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewBarItem50.Id = 115
        Me.PrintPreviewBarItem50.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_FindLarge
        Me.PrintPreviewBarItem50.Name = "PrintPreviewBarItem50"
    End Sub

End Class
