' Stands in for the vendor's end-user report designer: the design panel (band tree, layout view, property grid, preview), its dock manager, the designer ribbon controller with its bar items, pages and groups.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Linq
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
    ''' The surface a report is designed on. OpenReport lists the report's bands and controls in a
    ''' tree on the left, draws the bands with their controls in the middle (a click selects) and
    ''' shows the selected element's editable values in a property grid on the right; an edit there
    ''' marks the report Changed. ShowPreviewTab shows the built document instead, ShowDesignerTab
    ''' goes back. SaveReport writes the layout to FileName.
    ''' </summary>
    Public Class XRDesignPanel
        Inherits System.Windows.Forms.Control

        Private ReadOnly _visibility As New Dictionary(Of ReportCommand, CommandVisibility)()
        Private _report As XtraReport
        Private ReadOnly _design As New SplitContainer()
        Private ReadOnly _right As New SplitContainer()
        Private ReadOnly _tree As New TreeView()
        Private ReadOnly _surface As New DesignSurface()
        Private ReadOnly _grid As New PropertyGrid()
        Private ReadOnly _preview As New DevExpress.XtraPrinting.Control.PrintControl()
        Private ReadOnly _nodes As New Dictionary(Of XRControl, TreeNode)()

        Public Sub New()
            BackColor = SystemColors.AppWorkspace
            _tree.Dock = DockStyle.Fill
            _tree.HideSelection = False
            _surface.Dock = DockStyle.Fill
            _grid.Dock = DockStyle.Fill
            _grid.ToolbarVisible = False
            _design.Dock = DockStyle.Fill
            _design.FixedPanel = FixedPanel.Panel1
            _design.Panel1.Controls.Add(_tree)
            _design.Panel2.Controls.Add(_right)
            _right.Dock = DockStyle.Fill
            _right.FixedPanel = FixedPanel.Panel2
            _right.Panel1.Controls.Add(_surface)
            _right.Panel2.Controls.Add(_grid)
            _preview.Dock = DockStyle.Fill
            _preview.Visible = False
            Controls.Add(_preview)
            Controls.Add(_design)
            AddHandler _tree.AfterSelect, AddressOf OnNodeSelected
            AddHandler _grid.PropertyValueChanged, AddressOf OnPropertyValueChanged
            AddHandler _surface.ControlClicked, AddressOf OnSurfaceClicked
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
            ShowDesigner()
            FillTree()
        End Sub

        Public Sub CloseReport()
            _report = Nothing
            ReportState = ReportState.None
            ShowDesigner()
            FillTree()
        End Sub

        ''' <summary>Writes the open report's layout to FileName.</summary>
        Public Sub SaveReport()
            If _report Is Nothing OrElse String.IsNullOrEmpty(FileName) Then Return
            _report.SaveLayout(FileName)
            ReportState = ReportState.Saved
        End Sub

        ''' <summary>
        ''' Runs a designer command: ShowPreviewTab builds the report and shows its pages,
        ''' ShowDesignerTab shows the layout again, SaveFile saves. Other commands do nothing here,
        ''' nor does a command whose visibility was set to None.
        ''' </summary>
        Public Sub ExecCommand(command As ReportCommand)
            If GetCommandVisibility(command) = CommandVisibility.None Then Return
            ' Only these three commands do anything in this stub. The vendor's panel also carries
            ' out the clipboard, undo, font, alignment, sizing and zoom commands, which here
            ' return with no effect.
            Select Case command
                Case ReportCommand.ShowPreviewTab
                    If _report Is Nothing Then Return
                    _report.CreateDocument()
                    _preview.PrintingSystem = _report.PrintingSystem
                    _design.Visible = False
                    _preview.Visible = True
                Case ReportCommand.ShowDesignerTab
                    ShowDesigner()
                Case ReportCommand.SaveFile
                    SaveReport()
            End Select
        End Sub

        Public Function GetCommandVisibility(command As ReportCommand) As CommandVisibility
            Dim v As CommandVisibility
            If _visibility.TryGetValue(command, v) Then Return v
            Return CommandVisibility.All
        End Function

        Public Sub SetCommandVisibility(command As ReportCommand, visibility As CommandVisibility)
            _visibility(command) = visibility
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Try
                If _design.Width > 500 AndAlso _design.SplitterDistance <> 220 Then _design.SplitterDistance = 220
                If _right.Width > 500 AndAlso _right.SplitterDistance <> _right.Width - 280 Then _right.SplitterDistance = _right.Width - 280
            Catch ex As InvalidOperationException
            End Try
        End Sub

        Private Sub ShowDesigner()
            _preview.Visible = False
            _preview.PrintingSystem = Nothing
            _design.Visible = True
        End Sub

        ' ---- tree, surface, property grid ----

        Friend Shared Function BandOrder(b As Band) As Integer
            ' Any band not matched here, group headers and footers and the report footer among
            ' them, gets 4. It is therefore listed and drawn after the detail band (3) and before
            ' the page footer (5), so a group header lands below Detail, while the vendor's
            ' designer shows group headers above it.
            If TypeOf b Is TopMarginBand Then Return 0
            If TypeOf b Is ReportHeaderBand Then Return 1
            If TypeOf b Is PageHeaderBand Then Return 2
            If TypeOf b Is DetailBand Then Return 3
            If TypeOf b Is PageFooterBand Then Return 5
            If TypeOf b Is BottomMarginBand Then Return 6
            Return 4
        End Function

        Private Shared Function NodeText(c As XRControl) As String
            Dim name As String = c.Name
            If String.IsNullOrEmpty(name) Then name = If(TypeOf c Is XtraReport, c.GetType().Name, "(sin nombre)")
            Return name & " (" & c.GetType().Name & ")"
        End Function

        Private Sub FillTree()
            _tree.BeginUpdate()
            _tree.Nodes.Clear()
            _nodes.Clear()
            _grid.SelectedObject = Nothing
            _surface.Report = _report
            _surface.Selected = Nothing
            If _report IsNot Nothing Then
                Dim root As TreeNode = AddNode(_tree.Nodes, _report)
                For Each b As Band In _report.Bands.OrderBy(Function(x) BandOrder(x))
                    AddTree(root.Nodes, b)
                Next
                root.Expand()
                _tree.SelectedNode = root
            End If
            _tree.EndUpdate()
        End Sub

        Private Function AddNode(nodes As TreeNodeCollection, c As XRControl) As TreeNode
            Dim node As TreeNode = nodes.Add(NodeText(c))
            node.Tag = c
            _nodes(c) = node
            Return node
        End Function

        Private Sub AddTree(nodes As TreeNodeCollection, c As XRControl)
            Dim node As TreeNode = AddNode(nodes, c)
            For Each child As XRControl In ReportRenderer.ChildrenOf(c)
                AddTree(node.Nodes, child)
            Next
        End Sub

        Private Sub OnNodeSelected(sender As Object, e As TreeViewEventArgs)
            Dim c As XRControl = TryCast(e.Node.Tag, XRControl)
            ' The grid gets a wrapper with a handful of properties rather than the element itself,
            ' so only those can be edited in this stub. The vendor's designer grid shows the
            ' selected element's own full property set.
            If TypeOf c Is XtraReport Then
                _grid.SelectedObject = New ReportProperties(DirectCast(c, XtraReport))
            ElseIf TypeOf c Is Band Then
                _grid.SelectedObject = New BandProperties(DirectCast(c, Band))
            ElseIf c IsNot Nothing Then
                _grid.SelectedObject = New ControlProperties(c)
            End If
            _surface.Selected = c
        End Sub

        Private Sub OnSurfaceClicked(c As XRControl)
            Dim node As TreeNode = Nothing
            If c IsNot Nothing AndAlso _nodes.TryGetValue(c, node) Then _tree.SelectedNode = node
        End Sub

        Private Sub OnPropertyValueChanged(s As Object, e As PropertyValueChangedEventArgs)
            ReportState = ReportState.Changed
            For Each pair As KeyValuePair(Of XRControl, TreeNode) In _nodes
                pair.Value.Text = NodeText(pair.Key)
            Next
            _surface.Invalidate()
        End Sub

        ''' <summary>Draws the bands one below the other, each under a caption strip, with their controls.</summary>
        Private Class DesignSurface
            Inherits ScrollableControl

            Private Const Caption As Integer = 18
            Private Const Gap As Integer = 10
            Private _report As XtraReport
            Private _selected As XRControl

            Public Event ControlClicked(c As XRControl)

            Public Sub New()
                BackColor = SystemColors.ControlDark
                AutoScroll = True
                DoubleBuffered = True
            End Sub

            Public Property Report As XtraReport
                Get
                    Return _report
                End Get
                Set(value As XtraReport)
                    _report = value
                    AutoScrollPosition = Point.Empty
                    If _report Is Nothing Then
                        AutoScrollMinSize = Size.Empty
                    Else
                        Dim h As Single = _report.Bands.Sum(Function(b) b.HeightF + Caption)
                        AutoScrollMinSize = New Size(CInt(ContentWidth()) + 2 * Gap, CInt(h) + 2 * Gap)
                    End If
                    Invalidate()
                End Set
            End Property

            Public Property Selected As XRControl
                Get
                    Return _selected
                End Get
                Set(value As XRControl)
                    _selected = value
                    Invalidate()
                End Set
            End Property

            Private Function ContentWidth() As Single
                Dim w As Single = _report.PageWidth
                If _report.Landscape AndAlso _report.PageWidth < _report.PageHeight Then w = _report.PageHeight
                Return Math.Max(100, w - _report.Margins.Left - _report.Margins.Right)
            End Function

            ''' <summary>Each band's area and each control's area, in drawing order.</summary>
            Private Function Areas() As List(Of KeyValuePair(Of XRControl, RectangleF))
                Dim list As New List(Of KeyValuePair(Of XRControl, RectangleF))
                If _report Is Nothing Then Return list
                Dim y As Single = Gap + AutoScrollPosition.Y
                Dim x As Single = Gap + AutoScrollPosition.X
                For Each b As Band In _report.Bands.OrderBy(Function(band) BandOrder(band))
                    list.Add(New KeyValuePair(Of XRControl, RectangleF)(b, New RectangleF(x, y, ContentWidth(), Caption + b.HeightF)))
                    AddAreas(list, b, x, y + Caption)
                    y += Caption + b.HeightF
                Next
                Return list
            End Function

            Private Shared Sub AddAreas(list As List(Of KeyValuePair(Of XRControl, RectangleF)), parent As XRControl, x As Single, y As Single)
                If TypeOf parent Is XRTable Then
                    Dim t As XRTable = DirectCast(parent, XRTable)
                    Dim rowWeights As Double = t.Rows.Sum(Function(r) r.Weight)
                    Dim top As Single = y
                    For Each r As XRTableRow In t.Rows
                        Dim h As Single = If(rowWeights > 0, CSng(t.SizeF.Height * r.Weight / rowWeights), 0)
                        Dim cellWeights As Double = r.Cells.Sum(Function(c) c.Weight)
                        Dim left As Single = x
                        For Each cell As XRTableCell In r.Cells
                            Dim w As Single = If(cellWeights > 0, CSng(t.SizeF.Width * cell.Weight / cellWeights), 0)
                            list.Add(New KeyValuePair(Of XRControl, RectangleF)(cell, New RectangleF(left, top, w, h)))
                            left += w
                        Next
                        top += h
                    Next
                    Return
                End If
                For Each c As XRControl In parent.Controls
                    Dim r As New RectangleF(x + c.LocationFloat.X, y + c.LocationFloat.Y, c.SizeF.Width, c.SizeF.Height)
                    list.Add(New KeyValuePair(Of XRControl, RectangleF)(c, r))
                    AddAreas(list, c, r.X, r.Y)
                Next
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim g As Graphics = e.Graphics
                Using small As New Font("Arial", 7.5F), format As New StringFormat(StringFormatFlags.NoWrap)
                    format.Trimming = StringTrimming.EllipsisCharacter
                    For Each pair In Areas()
                        Dim c As XRControl = pair.Key
                        Dim r As RectangleF = pair.Value
                        If TypeOf c Is Band Then
                            g.FillRectangle(Brushes.White, r)
                            g.FillRectangle(Brushes.LightSteelBlue, r.X, r.Y, r.Width, Caption)
                            g.DrawString(NodeText(c), small, Brushes.Black, r.X + 4, r.Y + 3)
                            g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
                        ElseIf TypeOf c Is XRLine Then
                            Dim l As XRLine = DirectCast(c, XRLine)
                            If l.LineDirection = LineDirection.Vertical Then
                                g.DrawLine(Pens.Black, r.X + r.Width / 2, r.Y, r.X + r.Width / 2, r.Bottom)
                            Else
                                g.DrawLine(Pens.Black, r.X, r.Y + r.Height / 2, r.Right, r.Y + r.Height / 2)
                            End If
                        ElseIf Not TypeOf c Is XRTable AndAlso Not TypeOf c Is XRTableRow Then
                            Dim binding As XRBinding = c.DataBindings.FirstOrDefault()
                            Dim text As String = If(binding IsNot Nothing, "[" & binding.DataMember.Split("."c).Last() & "]", c.Text)
                            If TypeOf c Is XRPageInfo Then text = "[Página]"
                            If TypeOf c Is XRPictureBox AndAlso binding Is Nothing Then text = "[Imagen]"
                            g.DrawRectangle(Pens.Silver, r.X, r.Y, r.Width, r.Height)
                            g.DrawString(text, c.Font, If(binding IsNot Nothing, Brushes.DarkBlue, Brushes.Black), r, format)
                        End If
                        If c Is _selected Then
                            Using pen As New Pen(Color.OrangeRed, 2)
                                g.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height)
                            End Using
                        End If
                    Next
                End Using
            End Sub

            ''' <summary>
            ''' A click here only selects, and the innermost area under the pointer wins because the
            ''' loop keeps the last hit. Unlike the vendor's designer, controls cannot be dragged or
            ''' resized on this surface.
            ''' </summary>
            Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
                MyBase.OnMouseDown(e)
                Focus()
                Dim hit As XRControl = Nothing
                For Each pair In Areas()
                    If pair.Value.Contains(e.X, e.Y) Then hit = pair.Key
                Next
                If hit IsNot Nothing Then RaiseEvent ControlClicked(hit)
            End Sub
        End Class

        ''' <summary>What the property grid offers for the report itself.</summary>
        Private Class ReportProperties
            Private ReadOnly _r As XtraReport

            Public Sub New(r As XtraReport)
                _r = r
            End Sub

            <Category("Reporte")> Public Property Name As String
                Get
                    Return _r.Name
                End Get
                Set(value As String)
                    _r.Name = value
                End Set
            End Property

            <Category("Datos"), Description("Tabla de los datos que recorre la banda de detalle.")>
            Public Property DataMember As String
                Get
                    Return _r.DataMember
                End Get
                Set(value As String)
                    _r.DataMember = If(value, String.Empty)
                End Set
            End Property

            <Category("Página")> Public Property Landscape As Boolean
                Get
                    Return _r.Landscape
                End Get
                Set(value As Boolean)
                    _r.Landscape = value
                End Set
            End Property

            <Category("Página")> Public Property PageWidth As Integer
                Get
                    Return _r.PageWidth
                End Get
                Set(value As Integer)
                    _r.PageWidth = value
                End Set
            End Property

            <Category("Página")> Public Property PageHeight As Integer
                Get
                    Return _r.PageHeight
                End Get
                Set(value As Integer)
                    _r.PageHeight = value
                End Set
            End Property

            <Category("Página")> Public Property Margins As System.Drawing.Printing.Margins
                Get
                    Return _r.Margins
                End Get
                Set(value As System.Drawing.Printing.Margins)
                    _r.Margins = value
                End Set
            End Property
        End Class

        ''' <summary>What the property grid offers for a band.</summary>
        Private Class BandProperties
            Private ReadOnly _b As Band

            Public Sub New(b As Band)
                _b = b
            End Sub

            <Category("Banda")> Public Property Name As String
                Get
                    Return _b.Name
                End Get
                Set(value As String)
                    _b.Name = value
                End Set
            End Property

            <Category("Banda")> Public Property Height As Single
                Get
                    Return _b.HeightF
                End Get
                Set(value As Single)
                    _b.HeightF = Math.Max(0, value)
                End Set
            End Property

            <Category("Banda")> Public Property PageBreak As PageBreak
                Get
                    Return _b.PageBreak
                End Get
                Set(value As PageBreak)
                    _b.PageBreak = value
                End Set
            End Property
        End Class

        ''' <summary>What the property grid offers for a control: text, Text binding, place and size, font.</summary>
        Private Class ControlProperties
            Private ReadOnly _c As XRControl

            Public Sub New(c As XRControl)
                _c = c
            End Sub

            Private Function TextBinding() As XRBinding
                Return _c.DataBindings.FirstOrDefault(Function(b) String.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase))
            End Function

            <Category("Diseño")> Public Property Name As String
                Get
                    Return _c.Name
                End Get
                Set(value As String)
                    _c.Name = value
                End Set
            End Property

            <Category("Apariencia"), Description("Texto que se imprime cuando el control no está enlazado a datos.")>
            Public Property Text As String
                Get
                    Return _c.Text
                End Get
                Set(value As String)
                    _c.Text = value
                End Set
            End Property

            <Category("Apariencia")> Public Property Font As Font
                Get
                    Return _c.Font
                End Get
                Set(value As Font)
                    _c.Font = value
                End Set
            End Property

            <Category("Apariencia")> Public Property TextAlignment As DevExpress.XtraPrinting.TextAlignment
                Get
                    Return _c.TextAlignment
                End Get
                Set(value As DevExpress.XtraPrinting.TextAlignment)
                    _c.TextAlignment = value
                End Set
            End Property

            <Category("Apariencia")> Public Property Borders As DevExpress.XtraPrinting.BorderSide
                Get
                    Return _c.Borders
                End Get
                Set(value As DevExpress.XtraPrinting.BorderSide)
                    _c.Borders = value
                End Set
            End Property

            <Category("Datos"), Description("Campo que da el texto, p. ej. GENERADOR.CANTIDAD; vacío quita el enlace.")>
            Public Property DataMember As String
                Get
                    Dim b As XRBinding = TextBinding()
                    Return If(b Is Nothing, String.Empty, b.DataMember)
                End Get
                Set(value As String)
                    Dim b As XRBinding = TextBinding()
                    If String.IsNullOrEmpty(value) Then
                        If b IsNot Nothing Then _c.DataBindings.Remove(b)
                    ElseIf b Is Nothing Then
                        _c.DataBindings.Add(New XRBinding("Text", Nothing, value))
                    Else
                        b.DataMember = value
                    End If
                End Set
            End Property

            <Category("Datos"), Description("Formato del valor enlazado, p. ej. {0:n2}.")>
            Public Property FormatString As String
                Get
                    Dim b As XRBinding = TextBinding()
                    Return If(b Is Nothing, String.Empty, b.FormatString)
                End Get
                Set(value As String)
                    Dim b As XRBinding = TextBinding()
                    If b IsNot Nothing Then b.FormatString = If(value, String.Empty)
                End Set
            End Property

            <Category("Diseño")> Public Property X As Single
                Get
                    Return _c.LocationFloat.X
                End Get
                Set(value As Single)
                    _c.LocationFloat = New DevExpress.Utils.PointFloat(value, _c.LocationFloat.Y)
                End Set
            End Property

            <Category("Diseño")> Public Property Y As Single
                Get
                    Return _c.LocationFloat.Y
                End Get
                Set(value As Single)
                    _c.LocationFloat = New DevExpress.Utils.PointFloat(_c.LocationFloat.X, value)
                End Set
            End Property

            <Category("Diseño")> Public Property Width As Single
                Get
                    Return _c.SizeF.Width
                End Get
                Set(value As Single)
                    _c.SizeF = New SizeF(Math.Max(0, value), _c.SizeF.Height)
                End Set
            End Property

            <Category("Diseño")> Public Property Height As Single
                Get
                    Return _c.SizeF.Height
                End Get
                Set(value As Single)
                    _c.SizeF = New SizeF(_c.SizeF.Width, Math.Max(0, value))
                End Set
            End Property
        End Class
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

        ''' <summary>
        ''' This class only keeps these references and adds no command handling, so clicking a
        ''' CommandBarItem runs nothing through it. The vendor's controller executes each item's
        ''' command on the bound design panel.
        ''' </summary>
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
