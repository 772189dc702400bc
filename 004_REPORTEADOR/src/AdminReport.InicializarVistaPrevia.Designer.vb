Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdminReport))
        Dim superToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim superToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim superToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim superToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim toolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        superToolTip1.FixedTooltipWidth = True
        toolTipTitleItem1.Text = "Buscar."
        toolTipItem1.LeftIndent = 6
        toolTipItem1.Text = "Muestra un diálogo para buscar texto en el reporte."
        superToolTip1.Items.Add(toolTipTitleItem1)
        superToolTip1.Items.Add(toolTipItem1)
        superToolTip1.MaxWidth = 210
        Me.PrintPreviewBarItem50.SuperTip = superToolTip1
        Me.PrintRibbonController.PrintControl = Nothing
        Me.PrintRibbonController.RibbonControl = Me.RibbonControl
        Me.PrintRibbonController.RibbonStatusBar = Nothing
        Me.cmdOpciones.Caption = "Opciones"
        Me.cmdOpciones.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.cmdOpciones.ContextSpecifier = Me.PrintRibbonController
        Me.cmdOpciones.Enabled = False
        Me.cmdOpciones.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.cmdOpciones.Id = 116
        Me.cmdOpciones.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_CustomizeLarge
        Me.cmdOpciones.Name = "cmdOpciones"
        superToolTip2.FixedTooltipWidth = True
        toolTipTitleItem2.Text = "Opciones."
        toolTipItem2.LeftIndent = 6
        toolTipItem2.Text = "Abre el diálogo de opciones donde puede cambiar las opciones de impresión."
        superToolTip2.Items.Add(toolTipTitleItem2)
        superToolTip2.Items.Add(toolTipItem2)
        superToolTip2.MaxWidth = 210
        Me.cmdOpciones.SuperTip = superToolTip2
        Me.PrintPreviewBarItem52.Caption = "Imprimir"
        Me.PrintPreviewBarItem52.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem52.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem52.Enabled = False
        Me.PrintPreviewBarItem52.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Print
        Me.PrintPreviewBarItem52.Id = 117
        Me.PrintPreviewBarItem52.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PrintLarge
        Me.PrintPreviewBarItem52.Name = "PrintPreviewBarItem52"
        superToolTip3.FixedTooltipWidth = True
        toolTipTitleItem3.Text = "Imprimir (Ctrl+P)"
        toolTipItem3.LeftIndent = 6
        toolTipItem3.Text = "Selecciona una impresora, número de copias y otras opciones de impresión antes d" & _
            "e imprimir."
        superToolTip3.Items.Add(toolTipTitleItem3)
        superToolTip3.Items.Add(toolTipItem3)
        superToolTip3.MaxWidth = 210
        Me.PrintPreviewBarItem52.SuperTip = superToolTip3
        Me.PrintPreviewBarItem53.Caption = "Imprimir rápido"
        Me.PrintPreviewBarItem53.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem53.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem53.Enabled = False
        Me.PrintPreviewBarItem53.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewBarItem53.Id = 118
        Me.PrintPreviewBarItem53.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PrintDirectLarge
        Me.PrintPreviewBarItem53.Name = "PrintPreviewBarItem53"
        superToolTip4.FixedTooltipWidth = True
        toolTipTitleItem4.Text = "Imprimir rápido."
        toolTipItem4.LeftIndent = 6
        toolTipItem4.Text = "Envía el reporte directo a la impresora predeterminada."
        superToolTip4.Items.Add(toolTipTitleItem4)
        superToolTip4.Items.Add(toolTipItem4)
        superToolTip4.MaxWidth = 210
        Me.PrintPreviewBarItem53.SuperTip = superToolTip4
        Me.PrintPreviewBarItem54.Caption = "Configurar Margén"
        Me.PrintPreviewBarItem54.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem54.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem54.Enabled = False
        Me.PrintPreviewBarItem54.Id = 119
        Me.PrintPreviewBarItem54.Name = "PrintPreviewBarItem54"
        superToolTip5.FixedTooltipWidth = True
        toolTipTitleItem5.Text = "Configurar página."
        toolTipItem5.LeftIndent = 6
        toolTipItem5.Text = "Muestra el diálogo configurar página."
        superToolTip5.Items.Add(toolTipTitleItem5)
        superToolTip5.Items.Add(toolTipItem5)
        superToolTip5.MaxWidth = 210
        Me.PrintPreviewBarItem54.SuperTip = superToolTip5
        Me.PrintPreviewBarItem56.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem56.Caption = "Escala"
        Me.PrintPreviewBarItem56.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem56.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem56.Enabled = False
        Me.PrintPreviewBarItem56.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Scale
        Me.PrintPreviewBarItem56.Id = 121
        Me.PrintPreviewBarItem56.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ScaleLarge
        Me.PrintPreviewBarItem56.Name = "PrintPreviewBarItem56"
        superToolTip6.FixedTooltipWidth = True
        toolTipTitleItem6.Text = "Escala."
        toolTipItem6.LeftIndent = 6
        toolTipItem6.Text = "Amplia o reduce la salida de impresión a un porcentaje de su tamaño real."
        superToolTip6.Items.Add(toolTipTitleItem6)
        superToolTip6.Items.Add(toolTipItem6)
        superToolTip6.MaxWidth = 210
        Me.PrintPreviewBarItem56.SuperTip = superToolTip6
        Me.PrintPreviewBarItem57.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem57.Caption = "Puntero"
        Me.PrintPreviewBarItem57.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Pointer
        Me.PrintPreviewBarItem57.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem57.Down = True
        Me.PrintPreviewBarItem57.Enabled = False
        Me.PrintPreviewBarItem57.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Pointer
        Me.PrintPreviewBarItem57.GroupIndex = 1
        Me.PrintPreviewBarItem57.Id = 122
        Me.PrintPreviewBarItem57.Name = "PrintPreviewBarItem57"
        Me.PrintPreviewBarItem57.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        superToolTip7.FixedTooltipWidth = True
        toolTipTitleItem7.Text = "Puntero"
        toolTipItem7.LeftIndent = 6
        toolTipItem7.Text = "Muestra el puntero del mouse."
        superToolTip7.Items.Add(toolTipTitleItem7)
        superToolTip7.Items.Add(toolTipItem7)
        superToolTip7.MaxWidth = 210
        Me.PrintPreviewBarItem57.SuperTip = superToolTip7
        Me.PrintPreviewBarItem58.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem58.Caption = "Mano"
        Me.PrintPreviewBarItem58.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem58.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem58.Enabled = False
        Me.PrintPreviewBarItem58.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_HandTool
        Me.PrintPreviewBarItem58.GroupIndex = 1
        Me.PrintPreviewBarItem58.Id = 123
        Me.PrintPreviewBarItem58.Name = "PrintPreviewBarItem58"
        Me.PrintPreviewBarItem58.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        superToolTip8.FixedTooltipWidth = True
        toolTipTitleItem8.Text = "Herramienta mano"
        toolTipItem8.LeftIndent = 6
        toolTipItem8.Text = "Invoca la herramienta mano para desplazarse por las páginas de forma manual."
        superToolTip8.Items.Add(toolTipTitleItem8)
        superToolTip8.Items.Add(toolTipItem8)
        superToolTip8.MaxWidth = 210
        Me.PrintPreviewBarItem58.SuperTip = superToolTip8
        Me.PrintPreviewBarItem59.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem59.Caption = "Lupa"
        Me.PrintPreviewBarItem59.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem59.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem59.Enabled = False
        Me.PrintPreviewBarItem59.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Magnifier
        Me.PrintPreviewBarItem59.GroupIndex = 1
        Me.PrintPreviewBarItem59.Id = 124
        Me.PrintPreviewBarItem59.Name = "PrintPreviewBarItem59"
        Me.PrintPreviewBarItem59.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        superToolTip9.FixedTooltipWidth = True
        toolTipTitleItem9.Text = "Lupa"
        toolTipItem9.LeftIndent = 6
        toolTipItem9.Text = "Invoca la herramienta lupa."
        superToolTip9.Items.Add(toolTipTitleItem9)
        superToolTip9.Items.Add(toolTipItem9)
        superToolTip9.MaxWidth = 210
        Me.PrintPreviewBarItem59.SuperTip = superToolTip9
        Me.PrintPreviewBarItem60.Caption = "Alejar"
        Me.PrintPreviewBarItem60.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem60.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem60.Enabled = False
        Me.PrintPreviewBarItem60.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOut
        Me.PrintPreviewBarItem60.Id = 125
        Me.PrintPreviewBarItem60.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOutLarge
        Me.PrintPreviewBarItem60.Name = "PrintPreviewBarItem60"
        superToolTip10.FixedTooltipWidth = True
        toolTipTitleItem10.Text = "Alejar"
        toolTipItem10.LeftIndent = 6
        toolTipItem10.Text = "Aleja la imagen para ver más de la página a tamaño reducido."
        superToolTip10.Items.Add(toolTipTitleItem10)
        superToolTip10.Items.Add(toolTipItem10)
        superToolTip10.MaxWidth = 210
        Me.PrintPreviewBarItem60.SuperTip = superToolTip10
        Me.PrintPreviewBarItem61.Caption = "Acercar"
        Me.PrintPreviewBarItem61.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem61.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem61.Enabled = False
        Me.PrintPreviewBarItem61.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomIn
        Me.PrintPreviewBarItem61.Id = 126
        Me.PrintPreviewBarItem61.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomInLarge
        Me.PrintPreviewBarItem61.Name = "PrintPreviewBarItem61"
        superToolTip11.FixedTooltipWidth = True
        toolTipTitleItem11.Text = "Acercar."
        toolTipItem11.LeftIndent = 6
        toolTipItem11.Text = "Captura para obtener una vista cercana del documento."
        superToolTip11.Items.Add(toolTipTitleItem11)
        superToolTip11.Items.Add(toolTipItem11)
        superToolTip11.MaxWidth = 210
        Me.PrintPreviewBarItem61.SuperTip = superToolTip11
        Me.PrintPreviewBarItem62.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem62.Caption = "Zoom"
        Me.PrintPreviewBarItem62.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem62.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem62.Enabled = False
        Me.PrintPreviewBarItem62.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewBarItem62.Id = 127
        Me.PrintPreviewBarItem62.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomLarge
        Me.PrintPreviewBarItem62.Name = "PrintPreviewBarItem62"
        superToolTip12.FixedTooltipWidth = True
        toolTipTitleItem12.Text = "Zoom"
        toolTipItem12.LeftIndent = 6
        toolTipItem12.Text = "Cambia el nivel de zoom de vista previa del reporte."
        superToolTip12.Items.Add(toolTipTitleItem12)
        superToolTip12.Items.Add(toolTipItem12)
        superToolTip12.MaxWidth = 210
        Me.PrintPreviewBarItem62.SuperTip = superToolTip12
        Me.PrintPreviewBarItem63.Caption = "Primera Página"
        Me.PrintPreviewBarItem63.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem63.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem63.Enabled = False
        Me.PrintPreviewBarItem63.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPage
        Me.PrintPreviewBarItem63.Id = 128
        Me.PrintPreviewBarItem63.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPageLarge
        Me.PrintPreviewBarItem63.Name = "PrintPreviewBarItem63"
        superToolTip13.FixedTooltipWidth = True
        toolTipTitleItem13.Text = "Primera página (Ctrl+Home)"
        toolTipItem13.LeftIndent = 6
        toolTipItem13.Text = "Vaya a la primera página del reporte."
        superToolTip13.Items.Add(toolTipTitleItem13)
        superToolTip13.Items.Add(toolTipItem13)
        superToolTip13.MaxWidth = 210
        Me.PrintPreviewBarItem63.SuperTip = superToolTip13
        Me.PrintPreviewBarItem64.Caption = "Página Anterior"
        Me.PrintPreviewBarItem64.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem64.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem64.Enabled = False
        Me.PrintPreviewBarItem64.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPage
        Me.PrintPreviewBarItem64.Id = 129
        Me.PrintPreviewBarItem64.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPageLarge
        Me.PrintPreviewBarItem64.Name = "PrintPreviewBarItem64"
        superToolTip14.FixedTooltipWidth = True
        toolTipTitleItem14.Text = "Página anterior (PageUp)"
        toolTipItem14.LeftIndent = 6
        toolTipItem14.Text = "Vaya a la página anterior del reporte."
        superToolTip14.Items.Add(toolTipTitleItem14)
        superToolTip14.Items.Add(toolTipItem14)
        superToolTip14.MaxWidth = 210
        Me.PrintPreviewBarItem64.SuperTip = superToolTip14
        Me.PrintPreviewBarItem65.Caption = "Siguiente Página"
        Me.PrintPreviewBarItem65.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem65.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem65.Enabled = False
        Me.PrintPreviewBarItem65.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPage
        Me.PrintPreviewBarItem65.Id = 130
        Me.PrintPreviewBarItem65.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPageLarge
        Me.PrintPreviewBarItem65.Name = "PrintPreviewBarItem65"
        superToolTip15.FixedTooltipWidth = True
        toolTipTitleItem15.Text = "Siguiente página (PageDown)"
        toolTipItem15.LeftIndent = 6
        toolTipItem15.Text = "Vaya a la siguiente página del documento."
        superToolTip15.Items.Add(toolTipTitleItem15)
        superToolTip15.Items.Add(toolTipItem15)
        superToolTip15.MaxWidth = 210
        Me.PrintPreviewBarItem65.SuperTip = superToolTip15
        Me.PrintPreviewBarItem66.Caption = "Última Página"
        Me.PrintPreviewBarItem66.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem66.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem66.Enabled = False
        Me.PrintPreviewBarItem66.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPage
        Me.PrintPreviewBarItem66.Id = 131
        Me.PrintPreviewBarItem66.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPageLarge
        Me.PrintPreviewBarItem66.Name = "PrintPreviewBarItem66"
        superToolTip16.FixedTooltipWidth = True
        toolTipTitleItem16.Text = "Última página (Ctrl+End)"
        toolTipItem16.LeftIndent = 6
        toolTipItem16.Text = "Vaya a la última página del documento."
        superToolTip16.Items.Add(toolTipTitleItem16)
        superToolTip16.Items.Add(toolTipItem16)
        superToolTip16.MaxWidth = 210
        Me.PrintPreviewBarItem66.SuperTip = superToolTip16
        Me.PrintPreviewBarItem67.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem67.Caption = "Varias Páginas"
        Me.PrintPreviewBarItem67.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem67.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem67.Enabled = False
        Me.PrintPreviewBarItem67.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePages
        Me.PrintPreviewBarItem67.Id = 132
        Me.PrintPreviewBarItem67.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePagesLarge
        Me.PrintPreviewBarItem67.Name = "PrintPreviewBarItem67"
        superToolTip17.FixedTooltipWidth = True
        toolTipTitleItem17.Text = "Varias páginas"
        toolTipItem17.LeftIndent = 6
        toolTipItem17.Text = "Elige el diseño de página para organizar las páginas del documento en la vista pr" & _
            "evia."
        superToolTip17.Items.Add(toolTipTitleItem17)
        superToolTip17.Items.Add(toolTipItem17)
        superToolTip17.MaxWidth = 210
        Me.PrintPreviewBarItem67.SuperTip = superToolTip17
        Me.PrintPreviewBarItem68.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem68.Caption = "Fondo"
        Me.PrintPreviewBarItem68.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem68.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem68.Enabled = False
        Me.PrintPreviewBarItem68.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackground
        Me.PrintPreviewBarItem68.Id = 133
        Me.PrintPreviewBarItem68.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackgroundLarge
        Me.PrintPreviewBarItem68.Name = "PrintPreviewBarItem68"
        superToolTip18.FixedTooltipWidth = True
        toolTipTitleItem18.Text = "Fondo"
        toolTipItem18.LeftIndent = 6
        toolTipItem18.Text = "Elige un color de fondo para las páginas del reporte."
        superToolTip18.Items.Add(toolTipTitleItem18)
        superToolTip18.Items.Add(toolTipItem18)
        superToolTip18.MaxWidth = 210
        Me.PrintPreviewBarItem68.SuperTip = superToolTip18
        Me.PrintPreviewBarItem69.Caption = "Marca de Agua"
        Me.PrintPreviewBarItem69.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem69.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem69.Enabled = False
        Me.PrintPreviewBarItem69.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewBarItem69.Id = 134
        Me.PrintPreviewBarItem69.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_WatermarkLarge
        Me.PrintPreviewBarItem69.Name = "PrintPreviewBarItem69"
        superToolTip19.FixedTooltipWidth = True
        toolTipTitleItem19.Text = "Marca de agua"
        toolTipItem19.LeftIndent = 6
        toolTipItem19.Text = "Inserta texto o imagen detras del contenido del documento."
        superToolTip19.Items.Add(toolTipTitleItem19)
        superToolTip19.Items.Add(toolTipItem19)
        superToolTip19.MaxWidth = 210
        Me.PrintPreviewBarItem69.SuperTip = superToolTip19
        Me.PrintPreviewBarItem73.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem73.Caption = "Orientación"
        Me.PrintPreviewBarItem73.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem73.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem73.Enabled = False
        Me.PrintPreviewBarItem73.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientation
        Me.PrintPreviewBarItem73.Id = 138
        Me.PrintPreviewBarItem73.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientationLarge
        Me.PrintPreviewBarItem73.Name = "PrintPreviewBarItem73"
        superToolTip20.FixedTooltipWidth = True
        toolTipTitleItem20.Text = "Orientación"
        toolTipItem20.LeftIndent = 6
        toolTipItem20.Text = "Elige la orientación de las páginas del reporte."
        superToolTip20.Items.Add(toolTipTitleItem20)
        superToolTip20.Items.Add(toolTipItem20)
        superToolTip20.MaxWidth = 210
        Me.PrintPreviewBarItem73.SuperTip = superToolTip20
        Me.PrintPreviewBarItem74.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem74.Caption = "Tamaño"
        Me.PrintPreviewBarItem74.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PaperSize
        Me.PrintPreviewBarItem74.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem74.Enabled = False
        Me.PrintPreviewBarItem74.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSize
        Me.PrintPreviewBarItem74.Id = 139
        Me.PrintPreviewBarItem74.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSizeLarge
        Me.PrintPreviewBarItem74.Name = "PrintPreviewBarItem74"
        superToolTip21.FixedTooltipWidth = True
        toolTipTitleItem21.Text = "Tamaño"
        toolTipItem21.LeftIndent = 6
        toolTipItem21.Text = "Selecciona el tamaño del papel del documento."
        superToolTip21.Items.Add(toolTipTitleItem21)
        superToolTip21.Items.Add(toolTipItem21)
        superToolTip21.MaxWidth = 210
        Me.PrintPreviewBarItem74.SuperTip = superToolTip21
        Me.PrintPreviewBarItem75.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem75.Caption = "Márgenes"
        Me.PrintPreviewBarItem75.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem75.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem75.Enabled = False
        Me.PrintPreviewBarItem75.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewBarItem75.Id = 140
        Me.PrintPreviewBarItem75.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMarginsLarge
        Me.PrintPreviewBarItem75.Name = "PrintPreviewBarItem75"
        superToolTip22.FixedTooltipWidth = True
        toolTipTitleItem22.Text = "Márgenes"
        toolTipItem22.LeftIndent = 6
        toolTipItem22.Text = "Selecciona el tamaño de margen para todo el reporte."
        superToolTip22.Items.Add(toolTipTitleItem22)
        superToolTip22.Items.Add(toolTipItem22)
        superToolTip22.MaxWidth = 210
        Me.PrintPreviewBarItem75.SuperTip = superToolTip22
        Me.PrintPreviewBarItem94.Caption = "Guardar"
        Me.PrintPreviewBarItem94.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Save
        Me.PrintPreviewBarItem94.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem94.Enabled = False
        Me.PrintPreviewBarItem94.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Save
        Me.PrintPreviewBarItem94.Id = 159
        Me.PrintPreviewBarItem94.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SaveLarge
        Me.PrintPreviewBarItem94.Name = "PrintPreviewBarItem94"
        superToolTip23.FixedTooltipWidth = True
        toolTipTitleItem23.Text = "Guardar (Ctrl + S)"
        toolTipItem23.LeftIndent = 6
        toolTipItem23.Text = "Guarda el reporte."
        superToolTip23.Items.Add(toolTipTitleItem23)
        superToolTip23.Items.Add(toolTipItem23)
        superToolTip23.MaxWidth = 210
        Me.PrintPreviewBarItem94.SuperTip = superToolTip23
        Me.PrintPreviewStaticItem1.Caption = "Nothing"
        Me.PrintPreviewStaticItem1.Id = 160
        Me.PrintPreviewStaticItem1.LeftIndent = 1
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        Me.PrintPreviewStaticItem1.RightIndent = 1
        Me.PrintPreviewStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem1.Type = "PageOfPages"
        Me.BarStaticItem1.Id = 161
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.ProgressBarEditItem1.ContextSpecifier = Me.PrintRibbonController
        Me.ProgressBarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.ProgressBarEditItem1.EditHeight = 12
        Me.ProgressBarEditItem1.Id = 162
        Me.ProgressBarEditItem1.Name = "ProgressBarEditItem1"
        Me.ProgressBarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.ProgressBarEditItem1.Width = 150
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        Me.PrintPreviewBarItem95.Caption = "Alto"
        Me.PrintPreviewBarItem95.Command = DevExpress.XtraPrinting.PrintingSystemCommand.StopPageBuilding
        Me.PrintPreviewBarItem95.ContextSpecifier = Me.PrintRibbonController
        Me.PrintPreviewBarItem95.Enabled = False
        Me.PrintPreviewBarItem95.Hint = "Stop"
        Me.PrintPreviewBarItem95.Id = 163
        Me.PrintPreviewBarItem95.Name = "PrintPreviewBarItem95"
        Me.PrintPreviewBarItem95.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.BarButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarButtonItem1.Enabled = False
        Me.BarButtonItem1.Id = 164
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.PrintPreviewStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrintPreviewStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.PrintPreviewStaticItem2.Caption = "100%"
        Me.PrintPreviewStaticItem2.Id = 165
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        Me.PrintPreviewStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem2.Type = "ZoomFactorText"
        Me.PrintPreviewStaticItem2.Width = 42
        Me.ZoomTrackBarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ZoomTrackBarEditItem1.ContextSpecifier = Me.PrintRibbonController
        Me.ZoomTrackBarEditItem1.Edit = Me.RepositoryItemZoomTrackBar1
        Me.ZoomTrackBarEditItem1.EditValue = 90
        Me.ZoomTrackBarEditItem1.Enabled = False
        Me.ZoomTrackBarEditItem1.Id = 166
        Me.ZoomTrackBarEditItem1.Name = "ZoomTrackBarEditItem1"
        Me.ZoomTrackBarEditItem1.Range = New Integer() {10, 500}
        Me.ZoomTrackBarEditItem1.Width = 140
        Me.RepositoryItemZoomTrackBar1.AllowFocused = False
        Me.RepositoryItemZoomTrackBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar1.Maximum = 180
        Me.RepositoryItemZoomTrackBar1.Middle = 5
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        Me.RepositoryItemZoomTrackBar1.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        Me.CloseDesignBarButton.Caption = "Cerrar"
        Me.CloseDesignBarButton.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreviewLarge
        Me.CloseDesignBarButton.Id = 169
        Me.CloseDesignBarButton.Name = "CloseDesignBarButton"
        toolTipTitleItem24.Text = "Cerrar diseñador"
        superToolTip24.Items.Add(toolTipTitleItem24)
        Me.CloseDesignBarButton.SuperTip = superToolTip24
        Me.ClosePreviewBarButton.Caption = "Cerrar"
        Me.ClosePreviewBarButton.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreviewLarge
        Me.ClosePreviewBarButton.Id = 170
        Me.ClosePreviewBarButton.Name = "ClosePreviewBarButton"
        toolTipTitleItem25.Text = "Cerrar vista previa"
        superToolTip25.Items.Add(toolTipTitleItem25)
        Me.ClosePreviewBarButton.SuperTip = superToolTip25
        Me.VisualizarBarButton.Caption = "Visualizar"
        Me.VisualizarBarButton.Glyph = CType(resources.GetObject("VisualizarBarButton.Glyph"), System.Drawing.Image)
        Me.VisualizarBarButton.Id = 172
        Me.VisualizarBarButton.LargeGlyph = CType(resources.GetObject("VisualizarBarButton.LargeGlyph"), System.Drawing.Image)
        Me.VisualizarBarButton.Name = "VisualizarBarButton"
        toolTipTitleItem26.Text = "Visualizar"
        toolTipItem39.LeftIndent = 6
        toolTipItem39.Text = "Muestra en vista de visualización del reporte seleccionado."
        superToolTip26.Items.Add(toolTipTitleItem26)
        superToolTip26.Items.Add(toolTipItem39)
        Me.VisualizarBarButton.SuperTip = superToolTip26
        Me.AyudaBarButton.Caption = "Ayuda"
        Me.AyudaBarButton.Glyph = CType(resources.GetObject("AyudaBarButton.Glyph"), System.Drawing.Image)
        Me.AyudaBarButton.Id = 177
        Me.AyudaBarButton.LargeGlyph = CType(resources.GetObject("AyudaBarButton.LargeGlyph"), System.Drawing.Image)
        Me.AyudaBarButton.Name = "AyudaBarButton"
        Me.AyudaBarButton.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.BarButtonSalir.Caption = "Salir"
        Me.BarButtonSalir.Id = 180
        Me.BarButtonSalir.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreviewLarge
        Me.BarButtonSalir.Name = "BarButtonSalir"
        toolTipTitleItem27.Text = "Salir"
        toolTipItem40.LeftIndent = 6
        toolTipItem40.Text = "Salir del sistema."
        superToolTip27.Items.Add(toolTipTitleItem27)
        superToolTip27.Items.Add(toolTipItem40)
        Me.BarButtonSalir.SuperTip = superToolTip27
        Me.BarButtonItem3.Caption = "Salir"
        Me.BarButtonItem3.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreview
        Me.BarButtonItem3.Id = 187
        Me.BarButtonItem3.Name = "BarButtonItem3"
        toolTipTitleItem28.Text = "Salir"
        toolTipItem41.LeftIndent = 6
        toolTipItem41.Text = "Salir del sistema."
        superToolTip28.Items.Add(toolTipTitleItem28)
        superToolTip28.Items.Add(toolTipItem41)
        Me.BarButtonItem3.SuperTip = superToolTip28
        Me.BarButtonItem6.Caption = "Explorador de Reportes"
        Me.BarButtonItem6.Id = 199
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.ViewExplorerReportBtn.Caption = "Explorador"
        Me.ViewExplorerReportBtn.Glyph = CType(resources.GetObject("ViewExplorerReportBtn.Glyph"), System.Drawing.Image)
        Me.ViewExplorerReportBtn.Id = 201
        Me.ViewExplorerReportBtn.LargeGlyph = CType(resources.GetObject("ViewExplorerReportBtn.LargeGlyph"), System.Drawing.Image)
        Me.ViewExplorerReportBtn.Name = "ViewExplorerReportBtn"
        Me.ViewExplorerReportBtn.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.MenuOpciones.Caption = "Opciones"
        Me.MenuOpciones.Id = 202
        Me.MenuOpciones.Name = "MenuOpciones"
        Me.MenuOpciones.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.NuevoReportebarbutton.Caption = "Nuevo"
        Me.NuevoReportebarbutton.Id = 208
        Me.NuevoReportebarbutton.LargeGlyph = CType(resources.GetObject("NuevoReportebarbutton.LargeGlyph"), System.Drawing.Image)
        Me.NuevoReportebarbutton.Name = "NuevoReportebarbutton"
        toolTipTitleItem29.Text = "Nuevo Reporte"
        toolTipItem42.LeftIndent = 6
        toolTipItem42.Text = "Crea un nuevo reporte."
        superToolTip29.Items.Add(toolTipTitleItem29)
        superToolTip29.Items.Add(toolTipItem42)
        Me.NuevoReportebarbutton.SuperTip = superToolTip29
        Me.BorrarReporteBarButton.Caption = "Borrar"
        Me.BorrarReporteBarButton.Enabled = False
        Me.BorrarReporteBarButton.Glyph = CType(resources.GetObject("BorrarReporteBarButton.Glyph"), System.Drawing.Image)
        Me.BorrarReporteBarButton.Id = 209
        Me.BorrarReporteBarButton.Name = "BorrarReporteBarButton"
        toolTipTitleItem30.Text = "Borrar reporte."
        toolTipItem43.LeftIndent = 6
        toolTipItem43.Text = "Borra el reporte seleccionado permanentemente."
        superToolTip30.Items.Add(toolTipTitleItem30)
        superToolTip30.Items.Add(toolTipItem43)
        Me.BorrarReporteBarButton.SuperTip = superToolTip30
        Me.GuardarBarButton.Caption = "Guardar"
        Me.GuardarBarButton.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SaveLarge
        Me.GuardarBarButton.Id = 210
        Me.GuardarBarButton.Name = "GuardarBarButton"
        toolTipTitleItem31.Text = "Guardar"
        toolTipItem44.LeftIndent = 6
        toolTipItem44.Text = "Guarda los cambios realizados en el reporte."
        superToolTip31.Items.Add(toolTipTitleItem31)
        superToolTip31.Items.Add(toolTipItem44)
        Me.GuardarBarButton.SuperTip = superToolTip31
        Me.CrearCarpeta.Caption = "Nueva"
        Me.CrearCarpeta.Enabled = False
        Me.CrearCarpeta.Glyph = CType(resources.GetObject("CrearCarpeta.Glyph"), System.Drawing.Image)
        Me.CrearCarpeta.Id = 214
        Me.CrearCarpeta.LargeGlyph = CType(resources.GetObject("CrearCarpeta.LargeGlyph"), System.Drawing.Image)
        Me.CrearCarpeta.Name = "CrearCarpeta"
        toolTipTitleItem32.Text = "Nueva carpeta"
        toolTipItem45.LeftIndent = 6
        toolTipItem45.Text = "Crea una nueva carpeta."
        superToolTip32.Items.Add(toolTipTitleItem32)
        superToolTip32.Items.Add(toolTipItem45)
        Me.CrearCarpeta.SuperTip = superToolTip32
        Me.BorrarCarpeta.Caption = "Borrar"
        Me.BorrarCarpeta.Enabled = False
        Me.BorrarCarpeta.Glyph = CType(resources.GetObject("BorrarCarpeta.Glyph"), System.Drawing.Image)
        Me.BorrarCarpeta.Id = 215
        Me.BorrarCarpeta.Name = "BorrarCarpeta"
        toolTipTitleItem33.Text = "Borrar carpeta"
        toolTipItem46.LeftIndent = 6
        toolTipItem46.Text = "Borra la carpeta seleccionada."
        superToolTip33.Items.Add(toolTipTitleItem33)
        superToolTip33.Items.Add(toolTipItem46)
        Me.BorrarCarpeta.SuperTip = superToolTip33
        Me.BarButtonGroupExportar.Caption = "Exportar"
        Me.BarButtonGroupExportar.Id = 216
        Me.BarButtonGroupExportar.ItemLinks.Add(Me.cmdExportarPDF)
        Me.BarButtonGroupExportar.Name = "BarButtonGroupExportar"
        toolTipTitleItem34.Text = "Exportar"
        toolTipItem47.LeftIndent = 6
        toolTipItem47.Text = "Exporta el reporte activo en uno de los formatos disponibles para guardar en dis" & _
            "co."
        superToolTip34.Items.Add(toolTipTitleItem34)
        superToolTip34.Items.Add(toolTipItem47)
        Me.BarButtonGroupExportar.SuperTip = superToolTip34
        Me.BarButtonGroup1.Caption = "Enviar"
        Me.BarButtonGroup1.Id = 217
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        toolTipTitleItem35.Text = "Enviar"
        toolTipItem48.LeftIndent = 6
        toolTipItem48.Text = "Exporta el reporte activo a uno de los formatos disponibles y lo adjunta al corre" & _
            "o."
        superToolTip35.Items.Add(toolTipTitleItem35)
        superToolTip35.Items.Add(toolTipItem48)
        Me.BarButtonGroup1.SuperTip = superToolTip35
        Me.btnPlantillas.Caption = "Plantillas"
        Me.btnPlantillas.Id = 224
        Me.btnPlantillas.Name = "btnPlantillas"
        Me.VisualizarDiseño.Caption = "Visualizar"
    End Sub

End Class
