Partial Class AdminReport
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim SuperToolTip111 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem221 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem221 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip112 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem222 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem222 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip113 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem223 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem223 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip114 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem224 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem224 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip115 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem225 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem225 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip116 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem226 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem226 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip117 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem227 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem227 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip118 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem228 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem228 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip119 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem229 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem229 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip120 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem230 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem230 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip121 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem231 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem231 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip122 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem232 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem232 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip123 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem233 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem233 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip124 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem234 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem234 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip125 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem235 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem235 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip126 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem236 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem236 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip127 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem237 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem237 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip128 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem238 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem238 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip129 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem239 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem239 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip130 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem240 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem240 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip131 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem241 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem241 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip132 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem242 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem242 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip133 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem243 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem243 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip134 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem244 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem244 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip135 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem245 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem245 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip136 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem246 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem246 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip137 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem247 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem247 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip138 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem248 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem248 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip139 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem249 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem249 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip140 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem250 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem250 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip141 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem251 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem251 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()

        '
        'NuevoReporteDiseñador
        '
        Me.NuevoReporteDiseñador.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys))
        Me.NuevoReporteDiseñador.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportLarge
        Me.NuevoReporteDiseñador.Name = "NuevoReporteDiseñador"
        SuperToolTip111.FixedTooltipWidth = True
        ToolTipTitleItem221.Text = "Nuevo Reporte (Ctrl+N)"
        ToolTipItem221.LeftIndent = 6
        ToolTipItem221.Text = "Crea un nuevo reporte"
        SuperToolTip111.Items.Add(ToolTipTitleItem221)
        SuperToolTip111.Items.Add(ToolTipItem221)
        SuperToolTip111.MaxWidth = 210
        Me.NuevoReporteDiseñador.SuperTip = SuperToolTip111
        Me.NuevoReporteDiseñador.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'CommandBarItem34
        '
        Me.CommandBarItem34.Caption = "Nuevo Reporte Con Diseñador"
        Me.CommandBarItem34.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReportWizard
        Me.CommandBarItem34.Description = "Launch the report wizard to create a new report."
        Me.CommandBarItem34.Enabled = False
        Me.CommandBarItem34.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportWizard
        Me.CommandBarItem34.Id = 36
        Me.CommandBarItem34.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys))
        Me.CommandBarItem34.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportWizardLarge
        Me.CommandBarItem34.Name = "CommandBarItem34"
        SuperToolTip112.FixedTooltipWidth = True
        ToolTipTitleItem222.Text = "Asistente de reportes (Ctrl+W)"
        ToolTipItem222.LeftIndent = 6
        ToolTipItem222.Text = "Inicia el asistente que le ayuda a crear reportes simples, personalizados."
        SuperToolTip112.Items.Add(ToolTipTitleItem222)
        SuperToolTip112.Items.Add(ToolTipItem222)
        SuperToolTip112.MaxWidth = 210
        Me.CommandBarItem34.SuperTip = SuperToolTip112
        '
        'CommandBarItem36
        '
        Me.CommandBarItem36.Caption = "Guardar"
        Me.CommandBarItem36.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem36.Description = "Save the current report."
        Me.CommandBarItem36.Enabled = False
        Me.CommandBarItem36.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFile
        Me.CommandBarItem36.Id = 38
        Me.CommandBarItem36.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.CommandBarItem36.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileLarge
        Me.CommandBarItem36.Name = "CommandBarItem36"
        SuperToolTip113.FixedTooltipWidth = True
        ToolTipTitleItem223.Text = "Guardar (Ctrl+S)"
        ToolTipItem223.LeftIndent = 6
        ToolTipItem223.Text = "Guarda el reporte."
        SuperToolTip113.Items.Add(ToolTipTitleItem223)
        SuperToolTip113.Items.Add(ToolTipItem223)
        SuperToolTip113.MaxWidth = 210
        Me.CommandBarItem36.SuperTip = SuperToolTip113
        '
        'CommandBarItem37
        '
        Me.CommandBarItem37.Caption = "Guardar como..."
        Me.CommandBarItem37.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFileAs
        Me.CommandBarItem37.Description = "Save the current report with a new name."
        Me.CommandBarItem37.Enabled = False
        Me.CommandBarItem37.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileAs
        Me.CommandBarItem37.Id = 39
        Me.CommandBarItem37.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileAsLarge
        Me.CommandBarItem37.Name = "CommandBarItem37"
        SuperToolTip114.FixedTooltipWidth = True
        ToolTipTitleItem224.Text = "Guardar como..."
        ToolTipItem224.LeftIndent = 6
        ToolTipItem224.Text = "Guarda el reporte con un nuevo nombre."
        SuperToolTip114.Items.Add(ToolTipTitleItem224)
        SuperToolTip114.Items.Add(ToolTipItem224)
        SuperToolTip114.MaxWidth = 210
        Me.CommandBarItem37.SuperTip = SuperToolTip114
        '
        'CommandBarItem38
        '
        Me.CommandBarItem38.Caption = "Cortar"
        Me.CommandBarItem38.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Cut
        Me.CommandBarItem38.Enabled = False
        Me.CommandBarItem38.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Cut
        Me.CommandBarItem38.Id = 40
        Me.CommandBarItem38.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.CommandBarItem38.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_CutLarge
        Me.CommandBarItem38.Name = "CommandBarItem38"
        SuperToolTip115.FixedTooltipWidth = True
        ToolTipTitleItem225.Text = "Cortar (Ctrl+X)"
        ToolTipItem225.LeftIndent = 6
        ToolTipItem225.Text = "Corta el control seleccionado del reporte y lo coloca en el portapapeles."
        SuperToolTip115.Items.Add(ToolTipTitleItem225)
        SuperToolTip115.Items.Add(ToolTipItem225)
        SuperToolTip115.MaxWidth = 210
        Me.CommandBarItem38.SuperTip = SuperToolTip115
        '
        'CommandBarItem39
        '
        Me.CommandBarItem39.Caption = "Copiar"
        Me.CommandBarItem39.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Copy
        Me.CommandBarItem39.Enabled = False
        Me.CommandBarItem39.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Copy
        Me.CommandBarItem39.Id = 41
        Me.CommandBarItem39.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys))
        Me.CommandBarItem39.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_CopyLarge
        Me.CommandBarItem39.Name = "CommandBarItem39"
        SuperToolTip116.FixedTooltipWidth = True
        ToolTipTitleItem226.Text = "Copiar (Ctrl+C)"
        ToolTipItem226.LeftIndent = 6
        ToolTipItem226.Text = "Copia el control seleccionado y lo coloca en el portapapeles."
        SuperToolTip116.Items.Add(ToolTipTitleItem226)
        SuperToolTip116.Items.Add(ToolTipItem226)
        SuperToolTip116.MaxWidth = 210
        Me.CommandBarItem39.SuperTip = SuperToolTip116
        '
        'CommandBarItem40
        '
        Me.CommandBarItem40.Caption = "Pegar"
        Me.CommandBarItem40.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Paste
        Me.CommandBarItem40.Enabled = False
        Me.CommandBarItem40.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Paste
        Me.CommandBarItem40.Id = 42
        Me.CommandBarItem40.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys))
        Me.CommandBarItem40.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_PasteLarge
        Me.CommandBarItem40.Name = "CommandBarItem40"
        SuperToolTip117.FixedTooltipWidth = True
        ToolTipTitleItem227.Text = "Pegar (Ctrl+V)"
        ToolTipItem227.LeftIndent = 6
        ToolTipItem227.Text = "Pega el contenido del portapapeles."
        SuperToolTip117.Items.Add(ToolTipTitleItem227)
        SuperToolTip117.Items.Add(ToolTipItem227)
        SuperToolTip117.MaxWidth = 210
        Me.CommandBarItem40.SuperTip = SuperToolTip117
        '
        'CommandBarItem41
        '
        Me.CommandBarItem41.Caption = "Atras"
        Me.CommandBarItem41.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Undo
        Me.CommandBarItem41.Enabled = False
        Me.CommandBarItem41.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Undo
        Me.CommandBarItem41.Id = 43
        Me.CommandBarItem41.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys))
        Me.CommandBarItem41.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_UndoLarge
        Me.CommandBarItem41.Name = "CommandBarItem41"
        SuperToolTip118.FixedTooltipWidth = True
        ToolTipTitleItem228.Text = "Deshacer (Ctrl+Z)"
        ToolTipItem228.LeftIndent = 6
        ToolTipItem228.Text = "Deshace la última operación."
        SuperToolTip118.Items.Add(ToolTipTitleItem228)
        SuperToolTip118.Items.Add(ToolTipItem228)
        SuperToolTip118.MaxWidth = 210
        Me.CommandBarItem41.SuperTip = SuperToolTip118
        '
        'CommandBarItem42
        '
        Me.CommandBarItem42.Caption = "Adelante"
        Me.CommandBarItem42.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Redo
        Me.CommandBarItem42.Enabled = False
        Me.CommandBarItem42.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Redo
        Me.CommandBarItem42.Id = 44
        Me.CommandBarItem42.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys))
        Me.CommandBarItem42.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_RedoLarge
        Me.CommandBarItem42.Name = "CommandBarItem42"
        SuperToolTip119.FixedTooltipWidth = True
        ToolTipTitleItem229.Text = "Rehacer (Ctrl+Y)"
        ToolTipItem229.LeftIndent = 6
        ToolTipItem229.Text = "Rehace la última operación."
        SuperToolTip119.Items.Add(ToolTipTitleItem229)
        SuperToolTip119.Items.Add(ToolTipItem229)
        SuperToolTip119.MaxWidth = 210
        Me.CommandBarItem42.SuperTip = SuperToolTip119
        '
        'CommandBarItem43
        '
        Me.CommandBarItem43.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem43.Caption = "Zoom"
        Me.CommandBarItem43.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Zoom
        Me.CommandBarItem43.Enabled = False
        Me.CommandBarItem43.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Zoom
        Me.CommandBarItem43.Id = 45
        Me.CommandBarItem43.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomLarge
        Me.CommandBarItem43.Name = "CommandBarItem43"
        SuperToolTip120.FixedTooltipWidth = True
        ToolTipTitleItem230.Text = "Zoom"
        ToolTipItem230.LeftIndent = 6
        ToolTipItem230.Text = "Cambiar el nivel de zoom del diseñador de reportes."
        SuperToolTip120.Items.Add(ToolTipTitleItem230)
        SuperToolTip120.Items.Add(ToolTipItem230)
        SuperToolTip120.MaxWidth = 210
        Me.CommandBarItem43.SuperTip = SuperToolTip120
        '
        'CommandBarItem44
        '
        Me.CommandBarItem44.Caption = "Acercar"
        Me.CommandBarItem44.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomIn
        Me.CommandBarItem44.Enabled = False
        Me.CommandBarItem44.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomIn
        Me.CommandBarItem44.Id = 46
        Me.CommandBarItem44.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Add), System.Windows.Forms.Keys))
        Me.CommandBarItem44.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomInLarge
        Me.CommandBarItem44.Name = "CommandBarItem44"
        SuperToolTip121.FixedTooltipWidth = True
        ToolTipTitleItem231.Text = "Acercar (Ctrl+Add)"
        ToolTipItem231.LeftIndent = 6
        ToolTipItem231.Text = "Captura para obtener una vista cercana del informe."
        SuperToolTip121.Items.Add(ToolTipTitleItem231)
        SuperToolTip121.Items.Add(ToolTipItem231)
        SuperToolTip121.MaxWidth = 210
        Me.CommandBarItem44.SuperTip = SuperToolTip121
        '
        'CommandBarItem45
        '
        Me.CommandBarItem45.Caption = "Alejar"
        Me.CommandBarItem45.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomOut
        Me.CommandBarItem45.Enabled = False
        Me.CommandBarItem45.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomOut
        Me.CommandBarItem45.Id = 47
        Me.CommandBarItem45.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Subtract), System.Windows.Forms.Keys))
        Me.CommandBarItem45.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomOutLarge
        Me.CommandBarItem45.Name = "CommandBarItem45"
        SuperToolTip122.FixedTooltipWidth = True
        ToolTipTitleItem232.Text = "Alejar (Ctrl+Subtract)"
        ToolTipItem232.LeftIndent = 6
        ToolTipItem232.Text = "Aleja la imagen para ver más de el informe en un tamaño reducido."
        SuperToolTip122.Items.Add(ToolTipTitleItem232)
        SuperToolTip122.Items.Add(ToolTipItem232)
        SuperToolTip122.MaxWidth = 210
        Me.CommandBarItem45.SuperTip = SuperToolTip122
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Edit = Me.RecentlyUsedItemsComboBox1
        Me.BarEditItem1.Id = 48
        Me.BarEditItem1.Name = "BarEditItem1"
        SuperToolTip123.FixedTooltipWidth = True
        ToolTipTitleItem233.Text = "Fuente"
        ToolTipItem233.LeftIndent = 6
        ToolTipItem233.Text = "Cambia el estilo de fuente."
        SuperToolTip123.Items.Add(ToolTipTitleItem233)
        SuperToolTip123.Items.Add(ToolTipItem233)
        SuperToolTip123.MaxWidth = 210
        Me.BarEditItem1.SuperTip = SuperToolTip123
        Me.BarEditItem1.Width = 140
        '
        'RecentlyUsedItemsComboBox1
        '
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Options.UseFont = True
        Me.RecentlyUsedItemsComboBox1.AutoHeight = False
        Me.RecentlyUsedItemsComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RecentlyUsedItemsComboBox1.Name = "RecentlyUsedItemsComboBox1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Me.DesignRepositoryItemComboBox1
        Me.BarEditItem2.Id = 49
        Me.BarEditItem2.Name = "BarEditItem2"
        SuperToolTip124.FixedTooltipWidth = True
        ToolTipTitleItem234.Text = "Tamaño de fuente"
        ToolTipItem234.LeftIndent = 6
        ToolTipItem234.Text = "Cambia el tamaño del texto seleccionado."
        SuperToolTip124.Items.Add(ToolTipTitleItem234)
        SuperToolTip124.Items.Add(ToolTipItem234)
        SuperToolTip124.MaxWidth = 210
        Me.BarEditItem2.SuperTip = SuperToolTip124
        '
        'DesignRepositoryItemComboBox1
        '
        Me.DesignRepositoryItemComboBox1.AutoHeight = False
        Me.DesignRepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DesignRepositoryItemComboBox1.Name = "DesignRepositoryItemComboBox1"
        '
        'BarDockPanelsListItem1
        '
        Me.BarDockPanelsListItem1.Caption = "Ventanas"
        Me.BarDockPanelsListItem1.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_Windows
        Me.BarDockPanelsListItem1.Id = 50
        Me.BarDockPanelsListItem1.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_WindowsLarge
        Me.BarDockPanelsListItem1.Name = "BarDockPanelsListItem1"
        Me.BarDockPanelsListItem1.ShowCustomizationItem = False
        Me.BarDockPanelsListItem1.ShowDockPanels = True
        Me.BarDockPanelsListItem1.ShowToolbars = False
        SuperToolTip125.FixedTooltipWidth = True
        ToolTipTitleItem235.Text = "Muestra/Oculta ventanas."
        ToolTipItem235.LeftIndent = 6
        ToolTipItem235.Text = "Muestra/Oculta ventanas (Herramientas, Explorador de Reportes, Orígenes de Datos" & _
", Propiedades. "
        SuperToolTip125.Items.Add(ToolTipTitleItem235)
        SuperToolTip125.Items.Add(ToolTipItem235)
        SuperToolTip125.MaxWidth = 210
        Me.BarDockPanelsListItem1.SuperTip = SuperToolTip125
        '
        'CommandBarItem46
        '
        Me.CommandBarItem46.Caption = "Atras"
        Me.CommandBarItem46.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlBackward
        Me.CommandBarItem46.Enabled = False
        Me.CommandBarItem46.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlBackward
        Me.CommandBarItem46.Id = 52
        Me.CommandBarItem46.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlBackwardLarge
        Me.CommandBarItem46.Name = "CommandBarItem46"
        SuperToolTip126.FixedTooltipWidth = True
        ToolTipTitleItem236.Text = "Atrás."
        ToolTipItem236.LeftIndent = 6
        ToolTipItem236.Text = "Regresa hacia la página anterior."
        SuperToolTip126.Items.Add(ToolTipTitleItem236)
        SuperToolTip126.Items.Add(ToolTipItem236)
        SuperToolTip126.MaxWidth = 210
        Me.CommandBarItem46.SuperTip = SuperToolTip126
        '
        'CommandBarItem47
        '
        Me.CommandBarItem47.Caption = "Siguiente"
        Me.CommandBarItem47.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlForward
        Me.CommandBarItem47.Enabled = False
        Me.CommandBarItem47.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlForward
        Me.CommandBarItem47.Id = 53
        Me.CommandBarItem47.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlForwardLarge
        Me.CommandBarItem47.Name = "CommandBarItem47"
        SuperToolTip127.FixedTooltipWidth = True
        ToolTipTitleItem237.Text = "Siguiente."
        ToolTipItem237.LeftIndent = 6
        ToolTipItem237.Text = "Mueve hacia la siguiente página."
        SuperToolTip127.Items.Add(ToolTipTitleItem237)
        SuperToolTip127.Items.Add(ToolTipItem237)
        SuperToolTip127.MaxWidth = 210
        Me.CommandBarItem47.SuperTip = SuperToolTip127
        '
        'CommandBarItem48
        '
        Me.CommandBarItem48.Caption = "Inicio"
        Me.CommandBarItem48.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlHome
        Me.CommandBarItem48.Enabled = False
        Me.CommandBarItem48.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlHome
        Me.CommandBarItem48.Id = 54
        Me.CommandBarItem48.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlHomeLarge
        Me.CommandBarItem48.Name = "CommandBarItem48"
        SuperToolTip128.FixedTooltipWidth = True
        ToolTipTitleItem238.Text = "Inicio."
        ToolTipItem238.LeftIndent = 6
        ToolTipItem238.Text = "Muestra la página de inicio."
        SuperToolTip128.Items.Add(ToolTipTitleItem238)
        SuperToolTip128.Items.Add(ToolTipItem238)
        SuperToolTip128.MaxWidth = 210
        Me.CommandBarItem48.SuperTip = SuperToolTip128
        '
        'CommandBarItem49
        '
        Me.CommandBarItem49.Caption = "Actualizar"
        Me.CommandBarItem49.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlRefresh
        Me.CommandBarItem49.Enabled = False
        Me.CommandBarItem49.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlRefresh
        Me.CommandBarItem49.Id = 55
        Me.CommandBarItem49.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlRefreshLarge
        Me.CommandBarItem49.Name = "CommandBarItem49"
        SuperToolTip129.FixedTooltipWidth = True
        ToolTipTitleItem239.Text = "Actualizar."
        ToolTipItem239.LeftIndent = 6
        ToolTipItem239.Text = "Actualiza la página."
        SuperToolTip129.Items.Add(ToolTipTitleItem239)
        SuperToolTip129.Items.Add(ToolTipItem239)
        SuperToolTip129.MaxWidth = 210
        Me.CommandBarItem49.SuperTip = SuperToolTip129
        '
        'CommandBarItem50
        '
        Me.CommandBarItem50.Caption = "Buscar"
        Me.CommandBarItem50.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlFind
        Me.CommandBarItem50.Enabled = False
        Me.CommandBarItem50.Glyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlFind
        Me.CommandBarItem50.Id = 56
        Me.CommandBarItem50.LargeGlyph = Global.REPORTEADOR.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlFindLarge
        Me.CommandBarItem50.Name = "CommandBarItem50"
        SuperToolTip130.FixedTooltipWidth = True
        ToolTipTitleItem240.Text = "Buscar."
        ToolTipItem240.LeftIndent = 6
        ToolTipItem240.Text = "Buca texto dentro del reporte."
        SuperToolTip130.Items.Add(ToolTipTitleItem240)
        SuperToolTip130.Items.Add(ToolTipItem240)
        SuperToolTip130.MaxWidth = 210
        Me.CommandBarItem50.SuperTip = SuperToolTip130
        '
        'XrDesignBarButtonGroup1
        '
        Me.XrDesignBarButtonGroup1.Id = 57
        Me.XrDesignBarButtonGroup1.ItemLinks.Add(Me.CommandColorBarItem2)
        Me.XrDesignBarButtonGroup1.ItemLinks.Add(Me.CommandColorBarItem1)
        Me.XrDesignBarButtonGroup1.Name = "XrDesignBarButtonGroup1"
        '
        'XrDesignBarButtonGroup2
        '
        Me.XrDesignBarButtonGroup2.Id = 58
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem24)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem25)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem26)
        Me.XrDesignBarButtonGroup2.Name = "XrDesignBarButtonGroup2"
        '
        'XrDesignBarButtonGroup3
        '
        Me.XrDesignBarButtonGroup3.Id = 59
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem27)
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem28)
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem29)
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem30)
        Me.XrDesignBarButtonGroup3.Name = "XrDesignBarButtonGroup3"
        '
        'XrDesignBarButtonGroup4
        '
        Me.XrDesignBarButtonGroup4.Id = 60
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem1)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem2)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem3)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem4)
        Me.XrDesignBarButtonGroup4.Name = "XrDesignBarButtonGroup4"
        '
        'XrDesignBarButtonGroup5
        '
        Me.XrDesignBarButtonGroup5.Id = 61
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem5)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem6)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem7)
        Me.XrDesignBarButtonGroup5.Name = "XrDesignBarButtonGroup5"
        '
        'XrDesignBarButtonGroup6
        '
        Me.XrDesignBarButtonGroup6.Id = 62
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem9)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem8)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem10)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem11)
        Me.XrDesignBarButtonGroup6.Name = "XrDesignBarButtonGroup6"
        '
        'XrDesignBarButtonGroup7
        '
        Me.XrDesignBarButtonGroup7.Id = 63
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem12)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem13)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem14)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem15)
        Me.XrDesignBarButtonGroup7.Name = "XrDesignBarButtonGroup7"
        '
        'XrDesignBarButtonGroup8
        '
        Me.XrDesignBarButtonGroup8.Id = 64
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem16)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem17)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem18)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem19)
        Me.XrDesignBarButtonGroup8.Name = "XrDesignBarButtonGroup8"
        '
        'XrDesignBarButtonGroup9
        '
        Me.XrDesignBarButtonGroup9.Id = 65
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem20)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem21)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem22)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem23)
        Me.XrDesignBarButtonGroup9.Name = "XrDesignBarButtonGroup9"
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem1.Caption = "Jerarquías"
        Me.PrintPreviewBarItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem1.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem1.Enabled = False
        Me.PrintPreviewBarItem1.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_DocumentMap
        Me.PrintPreviewBarItem1.Id = 66
        Me.PrintPreviewBarItem1.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_DocumentMapLarge
        Me.PrintPreviewBarItem1.Name = "PrintPreviewBarItem1"
        SuperToolTip131.FixedTooltipWidth = True
        ToolTipTitleItem241.Text = "Mapa del reporte."
        ToolTipItem241.LeftIndent = 6
        ToolTipItem241.Text = "Abre el Mapa del reporte, que le permite navegar a través de una visión estructur" & _
"al de este."
        SuperToolTip131.Items.Add(ToolTipTitleItem241)
        SuperToolTip131.Items.Add(ToolTipItem241)
        SuperToolTip131.MaxWidth = 210
        Me.PrintPreviewBarItem1.SuperTip = SuperToolTip131
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem2.Caption = "Parámetros"
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Parameters
        Me.PrintPreviewBarItem2.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem2.Enabled = False
        Me.PrintPreviewBarItem2.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Parameters
        Me.PrintPreviewBarItem2.Id = 67
        Me.PrintPreviewBarItem2.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ParametersLarge
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        SuperToolTip132.FixedTooltipWidth = True
        ToolTipTitleItem242.Text = "Parámetros."
        ToolTipItem242.LeftIndent = 6
        ToolTipItem242.Text = "Abre el panel de parámetros, lo que le permite introducir los valores de los parám" & _
"etros del reporte."
        SuperToolTip132.Items.Add(ToolTipTitleItem242)
        SuperToolTip132.Items.Add(ToolTipItem242)
        SuperToolTip132.MaxWidth = 210
        Me.PrintPreviewBarItem2.SuperTip = SuperToolTip132
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.Caption = "Buscar"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem3.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewBarItem3.Id = 68
        Me.PrintPreviewBarItem3.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_FindLarge
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        SuperToolTip133.FixedTooltipWidth = True
        ToolTipTitleItem243.Text = "Buscar."
        ToolTipItem243.LeftIndent = 6
        ToolTipItem243.Text = "Muestra el diálogo buscar texto en el reporte."
        SuperToolTip133.Items.Add(ToolTipTitleItem243)
        SuperToolTip133.Items.Add(ToolTipItem243)
        SuperToolTip133.MaxWidth = 210
        Me.PrintPreviewBarItem3.SuperTip = SuperToolTip133
        '
        'PrintPreviewBarItem4
        '
        Me.PrintPreviewBarItem4.Caption = "Opciones"
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem4.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem4.Enabled = False
        Me.PrintPreviewBarItem4.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.PrintPreviewBarItem4.Id = 69
        Me.PrintPreviewBarItem4.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_CustomizeLarge
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        SuperToolTip134.FixedTooltipWidth = True
        ToolTipTitleItem244.Text = "Opciones."
        ToolTipItem244.LeftIndent = 6
        ToolTipItem244.Text = "Abre el dialogo de opciones de impresion."
        SuperToolTip134.Items.Add(ToolTipTitleItem244)
        SuperToolTip134.Items.Add(ToolTipItem244)
        SuperToolTip134.MaxWidth = 210
        Me.PrintPreviewBarItem4.SuperTip = SuperToolTip134
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.Caption = "Imprimir"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem5.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem5.Enabled = False
        Me.PrintPreviewBarItem5.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Print
        Me.PrintPreviewBarItem5.Id = 70
        Me.PrintPreviewBarItem5.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PrintLarge
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        SuperToolTip135.FixedTooltipWidth = True
        ToolTipTitleItem245.Text = "Imprimir (Ctrl+P)"
        ToolTipItem245.LeftIndent = 6
        ToolTipItem245.Text = "Selecciona una impresora, número de copias y otras opciones de impresión antes de" & _
" imprimir."
        SuperToolTip135.Items.Add(ToolTipTitleItem245)
        SuperToolTip135.Items.Add(ToolTipItem245)
        SuperToolTip135.MaxWidth = 210
        Me.PrintPreviewBarItem5.SuperTip = SuperToolTip135
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.Caption = "Impresión Rápida"
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem6.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewBarItem6.Id = 71
        Me.PrintPreviewBarItem6.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirectLarge
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        SuperToolTip136.FixedTooltipWidth = True
        ToolTipTitleItem246.Text = "Impresión rápida"
        ToolTipItem246.LeftIndent = 6
        ToolTipItem246.Text = "Envía el reporte directamente a la impresora predeterminada."
        SuperToolTip136.Items.Add(ToolTipTitleItem246)
        SuperToolTip136.Items.Add(ToolTipItem246)
        SuperToolTip136.MaxWidth = 210
        Me.PrintPreviewBarItem6.SuperTip = SuperToolTip136
        '
        'PrintPreviewBarItem7
        '
        Me.PrintPreviewBarItem7.Caption = "Configurar Mágen"
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem7.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem7.Enabled = False
        Me.PrintPreviewBarItem7.Id = 72
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        SuperToolTip137.FixedTooltipWidth = True
        ToolTipTitleItem247.Text = "Configurar página."
        ToolTipItem247.LeftIndent = 6
        ToolTipItem247.Text = "Muestra el diálogo de configuración de página."
        SuperToolTip137.Items.Add(ToolTipTitleItem247)
        SuperToolTip137.Items.Add(ToolTipItem247)
        SuperToolTip137.MaxWidth = 210
        Me.PrintPreviewBarItem7.SuperTip = SuperToolTip137
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.Caption = "Encabezado/Pie de Página"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem8.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_EditPageHF
        Me.PrintPreviewBarItem8.Id = 73
        Me.PrintPreviewBarItem8.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_EditPageHFLarge
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        SuperToolTip138.FixedTooltipWidth = True
        ToolTipTitleItem248.Text = "Encabezado/Pie de página."
        ToolTipItem248.LeftIndent = 6
        ToolTipItem248.Text = "Edita el encabezado y pie de página del reporte."
        SuperToolTip138.Items.Add(ToolTipTitleItem248)
        SuperToolTip138.Items.Add(ToolTipItem248)
        SuperToolTip138.MaxWidth = 210
        Me.PrintPreviewBarItem8.SuperTip = SuperToolTip138
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem9.Caption = "Escala"
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem9.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem9.Enabled = False
        Me.PrintPreviewBarItem9.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Scale
        Me.PrintPreviewBarItem9.Id = 74
        Me.PrintPreviewBarItem9.LargeGlyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_ScaleLarge
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        SuperToolTip139.FixedTooltipWidth = True
        ToolTipTitleItem249.Text = "Escala"
        ToolTipItem249.LeftIndent = 6
        ToolTipItem249.Text = "Ampliar o reducir la salida de impresión a un porcentaje de su tamaño real"
        SuperToolTip139.Items.Add(ToolTipTitleItem249)
        SuperToolTip139.Items.Add(ToolTipItem249)
        SuperToolTip139.MaxWidth = 210
        Me.PrintPreviewBarItem9.SuperTip = SuperToolTip139
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem10.Caption = "Puntero"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Pointer
        Me.PrintPreviewBarItem10.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Pointer
        Me.PrintPreviewBarItem10.GroupIndex = 1
        Me.PrintPreviewBarItem10.Id = 75
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        Me.PrintPreviewBarItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip140.FixedTooltipWidth = True
        ToolTipTitleItem250.Text = "Puntero."
        ToolTipItem250.LeftIndent = 6
        ToolTipItem250.Text = "Muestra el puntero del mouse."
        SuperToolTip140.Items.Add(ToolTipTitleItem250)
        SuperToolTip140.Items.Add(ToolTipItem250)
        SuperToolTip140.MaxWidth = 210
        Me.PrintPreviewBarItem10.SuperTip = SuperToolTip140
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem11.Caption = "Herramienta Mano"
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem11.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem11.Enabled = False
        Me.PrintPreviewBarItem11.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_HandTool
        Me.PrintPreviewBarItem11.GroupIndex = 1
        Me.PrintPreviewBarItem11.Id = 76
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        Me.PrintPreviewBarItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip141.FixedTooltipWidth = True
        ToolTipTitleItem251.Text = "Herramienta mano."
        ToolTipItem251.LeftIndent = 6
        ToolTipItem251.Text = "Invoca la herramienta Mano para desplazarse por las páginas de forma manual."
        SuperToolTip141.Items.Add(ToolTipTitleItem251)
        SuperToolTip141.Items.Add(ToolTipItem251)
        SuperToolTip141.MaxWidth = 210
        Me.PrintPreviewBarItem11.SuperTip = SuperToolTip141
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem12.Caption = "Lupa"
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem12.ContextSpecifier = Me.DesignRibbonController
        Me.PrintPreviewBarItem12.Enabled = False
        Me.PrintPreviewBarItem12.Glyph = Global.REPORTEADOR.PrintRibbonControllerResources.RibbonPrintPreview_Magnifier
        Me.PrintPreviewBarItem12.GroupIndex = 1
        Me.PrintPreviewBarItem12.Id = 77
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        Me.PrintPreviewBarItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
    End Sub

End Class
