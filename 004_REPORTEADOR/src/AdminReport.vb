' Declares the controls and working state of a Windows Forms window built around the DevExpress
' end-user report designer and print preview ribbon. The ribbon pages, page groups, command items
' and editors below are the pieces the designer lays out. Each is `Friend WithEvents`, so any
' method in the class can react to its events through a `Handles` clause, and other code in the
' assembly can reach it. The plain fields at the end are state that the class's methods share
' between events. Object fields start as `Nothing`, and `DialogR` starts as `DialogResult.None`,
' so each must be assigned before it is read.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UserDesigner

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AdminReport
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Ribbon pages come in two kinds. `XRDesignRibbonPage` fields hold the report designer tabs.
    ''' `PrintPreviewRibbonPage` fields hold the preview tabs.
    ''' </summary>
    Friend WithEvents XrDesignRibbonPage1 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
    Friend WithEvents PrintPreviewRibbonPage1 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents XrDesignRibbonPage2 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
    Friend WithEvents PrintPreviewRibbonPage2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents XrDesignRibbonPage3 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
    Friend WithEvents PrintPreviewRibbonPage3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    ''' <summary>
    ''' Preview ribbon page groups gather related preview buttons inside a preview page. Each group
    ''' shows only the items placed in it.
    ''' </summary>
    Friend WithEvents PrintPreviewRibbonPageGroup3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPage4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPage5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPage6 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    ''' <summary>
    ''' Each `CommandBarItem` is a designer ribbon button tied to one report designer command. The
    ''' designer enables or disables the button along with its command, so nothing here has to track
    ''' button state.
    ''' </summary>
    Friend WithEvents CommandBarItem1 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem3 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem4 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem5 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem6 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem7 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem8 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem9 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem10 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem11 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem12 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem13 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem14 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem15 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem16 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem17 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem18 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem19 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem20 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem21 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem22 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem23 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem24 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem25 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem26 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    ''' <summary>
    ''' Color picker items for designer commands that take a color value rather than a plain click.
    ''' </summary>
    Friend WithEvents CommandColorBarItem1 As DevExpress.XtraReports.UserDesigner.CommandColorBarItem
    Friend WithEvents CommandColorBarItem2 As DevExpress.XtraReports.UserDesigner.CommandColorBarItem
    Friend WithEvents CommandBarItem27 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem28 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem29 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem30 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem32 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    ''' <summary>
    ''' A designer command button that, unlike its neighbours, carries a descriptive name. Handlers
    ''' elsewhere in the class can therefore find it with `Handles NuevoReporteDiseñador.ItemClick`
    ''' without relying on a numbered field.
    ''' </summary>
    Friend WithEvents NuevoReporteDiseñador As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem34 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem36 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem37 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem38 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem39 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem40 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem41 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem42 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem43 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem44 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem45 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    ''' <summary>
    ''' A bar edit item shows a repository editor inside the ribbon. The repository item assigned to
    ''' its `Edit` property decides what kind of editor appears.
    ''' </summary>
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Combo box repository item that keeps recently chosen entries near the top of its list.
    ''' </summary>
    Friend WithEvents RecentlyUsedItemsComboBox1 As DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Designer-aware combo box repository item used by the second bar edit item.
    ''' </summary>
    Friend WithEvents DesignRepositoryItemComboBox1 As DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox
    ''' <summary>
    ''' Ribbon item that lists the designer's dock panels, so the user can show or hide each panel.
    ''' </summary>
    Friend WithEvents BarDockPanelsListItem1 As DevExpress.XtraReports.UserDesigner.BarDockPanelsListItem
    Friend WithEvents CommandBarItem46 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem47 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem48 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem49 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem50 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    ''' <summary>
    ''' Button groups cluster several designer command items so they render together as one compact
    ''' block in a ribbon group.
    ''' </summary>
    Friend WithEvents XrDesignBarButtonGroup1 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup2 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup3 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup4 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup5 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup6 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup7 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup8 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup9 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    ''' <summary>
    ''' Each `PrintPreviewBarItem` is bound to one printing system command, such as navigation, zoom
    ''' or export. The preview enables each item only while its command is available for the
    ''' document shown.
    ''' </summary>
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem


    ''' <summary>
    ''' Bar edit item that shows a repository editor in the ribbon. Because it is `WithEvents`, a
    ''' handler can react to its `EditValueChanged` event whenever the selection changes.
    ''' </summary>
    Friend WithEvents RadioMarcados As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Check box repository item that a bar edit item can use as its in-ribbon editor.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' Radio group repository items. Each holds its own list of choices and can serve as the editor
    ''' of a bar edit item.
    ''' </summary>
    Friend WithEvents RepositoryItemRadioGroup5 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemRadioGroup6 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    ''' <summary>
    ''' Component field of the project's own `ReporteFotograficoDataset` type, kept with the form's
    ''' other components so the form holds one shared instance.
    ''' </summary>
    Friend WithEvents ReporteFotograficoDataset1 As REPORTEADOR.ReporteFotograficoDataset

    ''' <summary>
    ''' `Protected` rather than private, so classes that inherit from this form can read and replace
    ''' the list. Its elements are typed `Object`, so any consumer must cast each item before use.
    ''' </summary>
    Protected listaobras As List(Of Object)
    ''' <summary>
    ''' Holds the last dialog result the form stored. A `Dim` field inside a class is private. It
    ''' reads as `DialogResult.None` (value 0) until it is assigned.
    ''' </summary>
    Dim DialogR As DialogResult
    ''' <summary>
    ''' Private reference to a `DesignView` instance shared across the class's methods. It stays
    ''' `Nothing` until assigned, so any access before assignment throws a `NullReferenceException`.
    ''' </summary>
    Dim DesignControl As DesignView
    ''' <summary>
    ''' Private reference to a `RunTimeView` instance, with the same `Nothing`-until-assigned rule
    ''' as `DesignControl`.
    ''' </summary>
    Dim viewControl As RunTimeView

    ''' <summary>
    ''' Report currently held by the form, typed as the base `XtraReport` so any report subclass
    ''' fits. It is `Nothing` until a report is assigned, so callers must check it before use.
    ''' </summary>
    Dim Reporte As DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Private tree view reference kept as a field, so a method that stores it lets later event
    ''' handlers reach the same tree.
    ''' </summary>
    Dim treeObraEdit As System.Windows.Forms.TreeView
    ''' <summary>
    ''' Tree node paired with `treeObraEdit`. It lets one handler record a node and a later one act
    ''' on that same node, and it is `Nothing` until set.
    ''' </summary>
    Dim nodoedit As TreeNode

End Class
