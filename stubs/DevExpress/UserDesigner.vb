' Stands in for the vendor's end-user report designer: the design panel, its dock manager, the designer ribbon controller with its bar items, pages and groups.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.UserDesigner

    ''' <summary>Whether the report in a design panel has unsaved changes.</summary>
    Public Enum ReportState
        None
        Opened
        Changed
        Saved
    End Enum

    ''' <summary>The commands of the report designer, as bound to its bar items.</summary>
    Public Enum ReportCommand
        None
        NewReportWizard
        OpenFile
        SaveFile
        SaveFileAs
        Cut
        Copy
        Paste
        Undo
        Redo
        FontBold
        FontItalic
        FontUnderline
        ForeColor
        BackColor
        JustifyLeft
        JustifyCenter
        JustifyRight
        JustifyJustify
        AlignToGrid
        AlignLeft
        AlignVerticalCenters
        AlignRight
        AlignTop
        AlignHorizontalCenters
        AlignBottom
        SizeToControlWidth
        SizeToGrid
        SizeToControlHeight
        SizeToControl
        HorizSpaceMakeEqual
        HorizSpaceIncrease
        HorizSpaceDecrease
        HorizSpaceConcatenate
        VertSpaceMakeEqual
        VertSpaceIncrease
        VertSpaceDecrease
        VertSpaceConcatenate
        CenterHorizontally
        CenterVertically
        BringToFront
        SendToBack
        Zoom
        ZoomIn
        ZoomOut
        Scripts
        HtmlBackward
        HtmlForward
        HtmlHome
        HtmlRefresh
        HtmlFind
        ShowDesignerTab
        ShowPreviewTab
    End Enum

    ''' <summary>Where a designer command is offered.</summary>
    Public Enum CommandVisibility
        None
        All
    End Enum

    ''' <summary>
    ''' The surface a report is designed on. Holds the open report, the file it came from and
    ''' whether it changed; the editing surface itself is not drawn yet.
    ''' </summary>
    Public Class XRDesignPanel
        Inherits System.Windows.Forms.Control

        Private ReadOnly _visibility As New Dictionary(Of ReportCommand, CommandVisibility)()
        Private _report As XtraReport

        Public Sub New()
            BackColor = SystemColors.AppWorkspace
        End Sub

        Public ReadOnly Property Report As XtraReport
            Get
                Return _report
            End Get
        End Property

        Public Property ReportState As ReportState = ReportState.None

        ''' <summary>The file SaveReport writes to.</summary>
        Public Property FileName As String = String.Empty

        Public Sub OpenReport(report As XtraReport)
            _report = report
            ReportState = ReportState.Opened
            Invalidate()
        End Sub

        Public Sub CloseReport()
            _report = Nothing
            ReportState = ReportState.None
            Invalidate()
        End Sub

        ''' <summary>Writes the open report's layout to FileName.</summary>
        Public Sub SaveReport()
            If _report Is Nothing OrElse String.IsNullOrEmpty(FileName) Then Return
            _report.SaveLayout(FileName)
            ReportState = ReportState.Saved
        End Sub

        ''' <summary>Runs a designer command. Not done yet.</summary>
        Public Sub ExecCommand(command As ReportCommand)
        End Sub

        Public Function GetCommandVisibility(command As ReportCommand) As CommandVisibility
            Dim v As CommandVisibility
            If _visibility.TryGetValue(command, v) Then Return v
            Return CommandVisibility.All
        End Function

        Public Sub SetCommandVisibility(command As ReportCommand, visibility As CommandVisibility)
            _visibility(command) = visibility
        End Sub
    End Class

    ''' <summary>Arranges the designer's tool windows around a design panel.</summary>
    Public Class XRDesignDockManager
        Inherits DevExpress.XtraBars.Docking.DockManager

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property XRDesignPanel As XRDesignPanel
    End Class

    ''' <summary>Runs the designer commands of a ribbon on a design panel.</summary>
    Public Class XRDesignRibbonController
        Inherits DevExpress.XtraPrinting.Preview.RibbonControllerBase

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property XRDesignPanel As XRDesignPanel
        Public Property XRDesignDockManager As XRDesignDockManager
    End Class

    ''' <summary>A designer button bound to a report command.</summary>
    Public Class CommandBarItem
        Inherits DevExpress.XtraBars.BarButtonItem

        Public Property Command As ReportCommand = ReportCommand.None
    End Class

    ''' <summary>A designer button with a color drop-down (fore and back color).</summary>
    Public Class CommandColorBarItem
        Inherits CommandBarItem

        Public Property CloseSubMenuOnClick As Boolean = True
    End Class

    ''' <summary>Opens the script editor of the designer.</summary>
    Public Class ScriptsCommandBarItem
        Inherits CommandBarItem
    End Class

    ''' <summary>A drop-down listing the designer's tool windows to show or hide.</summary>
    Public Class BarDockPanelsListItem
        Inherits DevExpress.XtraBars.BarSubItem

        Public Property ShowCustomizationItem As Boolean = True
        Public Property ShowDockPanels As Boolean = True
        Public Property ShowToolbars As Boolean = True
    End Class

    ''' <summary>Designer buttons shown side by side in a ribbon group.</summary>
    Public Class XRDesignBarButtonGroup
        Inherits DevExpress.XtraBars.BarButtonGroup
    End Class

    ''' <summary>The editor of the font name box of the designer.</summary>
    Public Class RecentlyUsedItemsComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit

        ''' <summary>How the drop-down list looks.</summary>
        Public ReadOnly Property AppearanceDropDown As New DevExpress.Utils.AppearanceObject()
    End Class

    ''' <summary>The editor of the font size box of the designer.</summary>
    Public Class DesignRepositoryItemComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    End Class

    Public Class XRDesignRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Class XRHtmlRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Enum XRDesignRibbonPageGroupKind
        Report
        Edit
        Font
        Alignment
        SizeAndLayout
        Zoom
        View
        Scripts
        HtmlNavigation
    End Enum

    Public Class XRDesignRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup

        Public Property Kind As XRDesignRibbonPageGroupKind
    End Class

End Namespace
