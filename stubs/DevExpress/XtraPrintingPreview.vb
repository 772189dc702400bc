' Stands in for the vendor's print preview ribbon: its controller, bar items, pages and groups, the print bar manager and the preview's ribbon images (blank placeholders).
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control

Namespace DevExpress.XtraPrinting.Preview

    ''' <summary>Connects a ribbon to the thing its commands act on; base of the preview and designer controllers.</summary>
    Public Class RibbonControllerBase
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Runs the print preview commands of a ribbon on a print control. Attaching a print control
    ''' enables the ribbon's preview items of this controller whose commands the control carries
    ''' out (zoom and page navigation); detaching it disables them.
    ''' </summary>
    Public Class PrintRibbonController
        Inherits RibbonControllerBase

        Private Shared ReadOnly Handled As PrintingSystemCommand() = {
            PrintingSystemCommand.ZoomIn, PrintingSystemCommand.ZoomOut, PrintingSystemCommand.Zoom,
            PrintingSystemCommand.ShowFirstPage, PrintingSystemCommand.ShowPrevPage,
            PrintingSystemCommand.ShowNextPage, PrintingSystemCommand.ShowLastPage}

        Private _printControl As PrintControl

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property PrintControl As PrintControl
            Get
                Return _printControl
            End Get
            Set(value As PrintControl)
                _printControl = value
                If RibbonControl Is Nothing Then Return
                For Each item As DevExpress.XtraBars.BarItem In RibbonControl.Items
                    Dim p As PrintPreviewBarItem = TryCast(item, PrintPreviewBarItem)
                    If p IsNot Nothing AndAlso p.ContextSpecifier Is Me AndAlso Array.IndexOf(Handled, p.Command) >= 0 Then p.Enabled = value IsNot Nothing
                Next
            End Set
        End Property
    End Class

    ''' <summary>Toolbars of a print control, for previews shown without a ribbon.</summary>
    Public Class PrintBarManager
        Inherits Component

        Public Sub New()
            MainMenu = New MenuStrip()
        End Sub

        ''' <summary>The control the toolbars belong to.</summary>
        Public Property Form As System.Windows.Forms.Control
        Public Property AllowCustomization As Boolean = True
        Public ReadOnly Property MainMenu As MenuStrip

        Private _printControl As PrintControl

        ''' <summary>Binds the toolbars' commands to a print control.</summary>
        Public Sub Initialize(printControl As PrintControl)
            ' Initialize only stores the print control in this stub, so no toolbars or bar items
            ' are created and none are bound to it; in DevExpress, PrintBarManager.Initialize also
            ' builds the preview toolbars and their items for the given print control.
            _printControl = printControl
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then MainMenu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A preview button bound to a printing system command; a click runs the command on the print control of its preview controller.</summary>
    Public Class PrintPreviewBarItem
        Inherits DevExpress.XtraBars.BarButtonItem

        Public Property Command As PrintingSystemCommand = PrintingSystemCommand.None
        Public Property ContextSpecifier As RibbonControllerBase

        Protected Overrides Sub OnClick(link As DevExpress.XtraBars.BarItemLink)
            MyBase.OnClick(link)
            Dim controller As PrintRibbonController = TryCast(ContextSpecifier, PrintRibbonController)
            If controller IsNot Nothing AndAlso controller.PrintControl IsNot Nothing Then controller.PrintControl.ExecCommand(Command)
        End Sub
    End Class

    ''' <summary>A status text of the preview; Type names what it shows ("PageOfPages", "ZoomFactorText").</summary>
    Public Class PrintPreviewStaticItem
        Inherits DevExpress.XtraBars.BarStaticItem

        Public Property Type As String = String.Empty
        ''' <summary>Width in pixels, used when AutoSize is None.</summary>
        Public Property Width As Integer
    End Class

    ''' <summary>The preview's zoom slider; Range is the lowest and highest zoom in percent.</summary>
    Public Class ZoomTrackBarEditItem
        Inherits DevExpress.XtraBars.BarEditItem

        Public Property Range As Integer() = New Integer() {10, 500}
        Public Property ContextSpecifier As RibbonControllerBase
    End Class

    ''' <summary>Shows the progress of building the preview's document.</summary>
    Public Class ProgressBarEditItem
        Inherits DevExpress.XtraBars.BarEditItem

        Public Property ContextSpecifier As RibbonControllerBase
    End Class

    Public Class PrintPreviewRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage

        Public Property ContextSpecifier As RibbonControllerBase
    End Class

    Public Enum PrintPreviewRibbonPageGroupKind
        Print
        PageSetup
        Navigation
        Zoom
        Background
        Export
    End Enum

    Public Class PrintPreviewRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup

        Public Property Kind As PrintPreviewRibbonPageGroupKind
        Public Property ContextSpecifier As RibbonControllerBase
    End Class

    ''' <summary>Images of the preview ribbon. Each read gives a new blank image (16 pixels, 32 for the Large ones).</summary>
    Public Class PrintRibbonControllerResources

        Private Shared Function Blank(size As Integer) As Image
            Return New Bitmap(size, size)
        End Function

        Public Shared ReadOnly Property RibbonPrintPreview_ClosePreview As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ClosePreviewLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Customize As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_CustomizeLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Document As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_DocumentMap As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_DocumentMapLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_EditPageHF As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_EditPageHFLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportCsv As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportCsvLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportFile As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportGraphic As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportGraphicLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportHtm As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportHtmLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportMht As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportMhtLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportPdf As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportPdfLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportRtf As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportRtfLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportTxt As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportTxtLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportXls As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportXlsLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportXlsx As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ExportXlsxLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_FillBackground As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_FillBackgroundLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Find As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_FindLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_HandTool As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Magnifier As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_MultiplePages As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_MultiplePagesLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Open As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_OpenLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PageMargins As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PageMarginsLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PageOrientation As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PageOrientationLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PageSetupDialog As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PaperSize As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PaperSizeLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Parameters As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ParametersLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Pointer As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Print As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PrintDirect As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PrintDirectLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_PrintLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Save As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SaveLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Scale As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ScaleLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendCsv As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendCsvLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendFile As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendGraphic As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendGraphicLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendMht As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendMhtLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendPdf As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendPdfLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendRtf As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendRtfLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendTxt As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendTxtLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendXls As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendXlsLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendXlsx As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_SendXlsxLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowFirstPage As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowFirstPageLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowLastPage As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowLastPageLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowNextPage As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowNextPageLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowPrevPage As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ShowPrevPageLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Watermark As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_WatermarkLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_Zoom As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ZoomIn As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ZoomInLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ZoomLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ZoomOut As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonPrintPreview_ZoomOutLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

    End Class

End Namespace
