' Stands in for the vendor's designer ribbon images (blank placeholders).

Namespace DevExpress.XtraReports.UserDesigner

    ''' <summary>Images of the designer ribbon. Each read gives a new blank image (16 pixels, 32 for the Large ones).</summary>
    Public Class XRDesignRibbonControllerResources

        ''' <summary>
        ''' Every pixel of a new Bitmap starts fully transparent (its default format is 32-bit
        ''' ARGB), so each image here draws nothing, whereas the library's properties give the
        ''' designer's actual ribbon icons.
        ''' </summary>
        Private Shared Function Blank(size As Integer) As Image
            Return New Bitmap(size, size)
        End Function

        Public Shared ReadOnly Property RibbonUserDesigner_AlignBottom As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_AlignHorizontalCenters As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_AlignLeft As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_AlignRight As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_AlignToGrid As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_AlignTop As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_AlignVerticalCenters As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_BringToFront As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_CenterHorizontally As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_CenterVertically As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Copy As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_CopyLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Cut As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_CutLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Edit As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Font As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_FontBold As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_FontItalic As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_FontUnderline As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HorizSpaceConcatenate As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HorizSpaceDecrease As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HorizSpaceIncrease As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HorizSpaceMakeEqual As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlBackward As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlBackwardLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlFind As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlFindLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlForward As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlForwardLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlHome As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlHomeLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlRefresh As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_HtmlRefreshLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_JustifyCenter As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_JustifyJustify As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_JustifyLeft As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_JustifyRight As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_NewReport As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_NewReportLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_NewReportWizard As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_NewReportWizardLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Paste As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_PasteLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Redo As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_RedoLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Report As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SaveFile As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SaveFileAs As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SaveFileAsLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SaveFileLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Scripts As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SendToBack As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SizeToControl As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SizeToControlHeight As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SizeToControlWidth As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_SizeToGrid As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Undo As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_UndoLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_VertSpaceConcatenate As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_VertSpaceDecrease As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_VertSpaceIncrease As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_VertSpaceMakeEqual As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Windows As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_WindowsLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_Zoom As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_ZoomIn As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_ZoomInLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_ZoomLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_ZoomOut As Image
            Get
                Return Blank(16)
            End Get
        End Property

        Public Shared ReadOnly Property RibbonUserDesigner_ZoomOutLarge As Image
            Get
                Return Blank(32)
            End Get
        End Property

    End Class

End Namespace
