Partial Class AdminReport
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'RepositoryItemRadioGroup1
        '
        Me.RepositoryItemRadioGroup1.Name = "RepositoryItemRadioGroup1"
        '
        'RepositoryItemLineSpacing1
        '
        Me.RepositoryItemLineSpacing1.AutoHeight = False
        Me.RepositoryItemLineSpacing1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLineSpacing1.Name = "RepositoryItemLineSpacing1"
        '
        'RepositoryItemRadioGroup2
        '
        Me.RepositoryItemRadioGroup2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemRadioGroup2.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Seleccionados"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Todos")})
        Me.RepositoryItemRadioGroup2.LookAndFeel.SkinName = "Office 2013"
        Me.RepositoryItemRadioGroup2.Name = "RepositoryItemRadioGroup2"
        '
        'RepositoryItemRadioGroup3
        '
        Me.RepositoryItemRadioGroup3.Name = "RepositoryItemRadioGroup3"
        '
        'RepositoryItemRadioGroup4
        '
        Me.RepositoryItemRadioGroup4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemRadioGroup4.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Marcados")})
        Me.RepositoryItemRadioGroup4.Name = "RepositoryItemRadioGroup4"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.LookAndFeel.SkinName = "Office 2013"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RepositoryItemRadioGroup5
        '
        Me.RepositoryItemRadioGroup5.Name = "RepositoryItemRadioGroup5"
        '
        'RepositoryItemRadioGroup6
        '
        Me.RepositoryItemRadioGroup6.Name = "RepositoryItemRadioGroup6"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommandBarItem31
        '
        Me.CommandBarItem31.Caption = "Nuevo"
        Me.CommandBarItem31.Glyph = Global.REPORTEADOR.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReport
        Me.CommandBarItem31.Id = 33
        Me.CommandBarItem31.LargeGlyph = Global.REPORTEADOR.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportLarge
        Me.CommandBarItem31.Name = "CommandBarItem31"
        '
        'ToolTipTitleItem27
        '
        ToolTipTitleItem27.Text = "Nuevo reporte"
        '
        'ToolTipItem27
        '
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Crea un nuevo reporte."
        '
        'SuperToolTip25
        '
        SuperToolTip25.FixedTooltipWidth = True
        SuperToolTip25.Items.Add(ToolTipTitleItem27)
        SuperToolTip25.Items.Add(ToolTipItem27)
        SuperToolTip25.MaxWidth = 210
        Me.CommandBarItem31.SuperTip = SuperToolTip25
        Me.CommandBarItem31.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonExit
        '
        Me.BarButtonExit.Caption = "Salir"
        Me.BarButtonExit.Id = 179
        Me.BarButtonExit.Name = "BarButtonExit"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Id = -1
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'ReporteBibliotecaDataset1
        '
        Me.ReporteBibliotecaDataset1.DataSetName = "ReporteBibliotecaDataset"
        Me.ReporteBibliotecaDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReporteConceptoDataset1
        '
        Me.ReporteConceptoDataset1.DataSetName = "ReporteConceptoDataset"
        Me.ReporteConceptoDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportePresupuestoDataset1
        '
        Me.ReportePresupuestoDataset1.DataSetName = "ReportePresupuestoDataset"
        Me.ReportePresupuestoDataset1.EnforceConstraints = False
        Me.ReportePresupuestoDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Reportes del Proyecto"
        Me.BarButtonItem8.Id = 277
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'PanelReportContent
        '
        Me.PanelReportContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelReportContent.Location = New System.Drawing.Point(0, 0)
        Me.PanelReportContent.Name = "PanelReportContent"
        Me.PanelReportContent.Size = New System.Drawing.Size(931, 545)
        Me.PanelReportContent.TabIndex = 0
        '
        'PanelReportContentEx
        '
        Me.PanelReportContentEx.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PanelReportContentEx.AppearanceCaption.Options.UseFont = True
        Me.PanelReportContentEx.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelReportContentEx.Controls.Add(Me.PanelReportContent)
        Me.PanelReportContentEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelReportContentEx.Location = New System.Drawing.Point(253, 117)
        Me.PanelReportContentEx.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.PanelReportContentEx.Name = "PanelReportContentEx"
        Me.PanelReportContentEx.Size = New System.Drawing.Size(931, 545)
        Me.PanelReportContentEx.TabIndex = 4
        Me.PanelReportContentEx.Text = "Administrador de Reportes"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Archivo"
        Me.BarSubItem1.Glyph = Global.REPORTEADOR.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Document
        Me.BarSubItem1.Id = 185
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MenuReportes), New DevExpress.XtraBars.LinkPersistInfo(Me.MenuOpciones), New DevExpress.XtraBars.LinkPersistInfo(Me.AyudaBarButton), New DevExpress.XtraBars.LinkPersistInfo(CType(16, DevExpress.XtraBars.BarLinkUserDefines), Me.BarButtonItem3, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "", "")})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'ReporteFotograficoDataset1
        '
        Me.ReporteFotograficoDataset1.DataSetName = "ReporteFotograficoDataset"
        Me.ReporteFotograficoDataset1.EnforceConstraints = False
        Me.ReporteFotograficoDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AdminReport
        '
        Me.ClientSize = New System.Drawing.Size(1184, 662)
        Me.Controls.Add(Me.PanelReportContentEx)
        Me.Controls.Add(Me.PanelExploradorReportes)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "AdminReport"
        Me.Text = "OPUS CAD PRO  - Reporteador"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelExploradorReportes.ResumeLayout(False)
        Me.PanelReportesPorObra.ResumeLayout(False)
        Me.DockPanel3_Container.ResumeLayout(False)
        CType(Me.GroupReportes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupReportes.ResumeLayout(False)
        CType(Me.uiGroupCatalogoObras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiGroupCatalogoObras.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.PanelBibliotecaReportes.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.DesignRibbonController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintRibbonController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLineSpacing1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReporteBibliotecaDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReporteConceptoDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportePresupuestoDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelReportContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelReportContentEx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelReportContentEx.ResumeLayout(False)
        CType(Me.ReporteFotograficoDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
