' Stands in for the vendor's report model: the report, its bands, the report controls placed on them and their data bindings.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>Where a band forces a new page.</summary>
    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
    End Enum

    ''' <summary>The way a line control crosses its bounds.</summary>
    Public Enum LineDirection
        Horizontal
        Vertical
        Slant
        BackSlant
    End Enum

    ''' <summary>Band edges a control keeps its distance to when the band grows.</summary>
    <Flags>
    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = Top Or Bottom
    End Enum

    ''' <summary>Which of a control's own appearance values win over those of a style.</summary>
    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    ''' <summary>
    ''' Binds a property of a report control (for example "Text") to a column of the report's data.
    ''' DataMember is "Table.Column"; DataSource Nothing means the report's own data source.
    ''' FormatString is a composite format such as "F1 {0}".
    ''' </summary>
    Public Class XRBinding

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, String.Empty)
        End Sub

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        Public ReadOnly Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String

        ''' <summary>The control the binding belongs to.</summary>
        Public Property Control As XRControl
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)

        Private ReadOnly _owner As XRControl

        Public Sub New(owner As XRControl)
            _owner = owner
        End Sub

        Public Sub AddRange(bindings As XRBinding())
            For Each b As XRBinding In bindings
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XRBinding)
            item.Control = _owner
            MyBase.InsertItem(index, item)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As XRBinding)
            item.Control = _owner
            MyBase.SetItem(index, item)
        End Sub
    End Class

    ''' <summary>Children of a report element; adding a child makes the owner its parent.</summary>
    Public MustInherit Class XRControlCollectionBase(Of T As XRControl)
        Inherits Collection(Of T)

        Private ReadOnly _owner As XRControl

        Protected Sub New(owner As XRControl)
            _owner = owner
        End Sub

        Public ReadOnly Property Owner As XRControl
            Get
                Return _owner
            End Get
        End Property

        Public Sub AddRange(children As T())
            For Each child As T In children
                Add(child)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            If MyBase.Items(index).Parent Is _owner Then MyBase.Items(index).Parent = Nothing
            MyBase.SetItem(index, item)
            item.Parent = _owner
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            If MyBase.Items(index).Parent Is _owner Then MyBase.Items(index).Parent = Nothing
            MyBase.RemoveItem(index)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each child As T In Me
                If child.Parent Is _owner Then child.Parent = Nothing
            Next
            MyBase.ClearItems()
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits XRControlCollectionBase(Of XRControl)

        Public Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>
    ''' An element of a report: the report itself, a band, or a control on a band.
    ''' Position and size are in report units (hundredths of an inch) relative to the parent.
    ''' Font and the other appearance values left unset are taken from the parent.
    ''' </summary>
    Public Class XRControl
        Inherits Component

        Private _font As Font
        Private _text As String = String.Empty
        Private _location As DevExpress.Utils.PointFloat
        Private _size As SizeF

        Public Sub New()
            DataBindings = New XRBindingCollection(Me)
            Controls = New XRControlCollection(Me)
            StylePriority = New StylePriority()
        End Sub

        ''' <summary>Raised before the control is put into the document; the handler may change it.</summary>
        Public Event BeforePrint As PrintEventHandler

        Public Property Name As String

        ''' <summary>The font set on this element itself, or Nothing when it takes its parent's.</summary>
        Friend ReadOnly Property OwnFont As Font
            Get
                Return _font
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, String.Empty)
            End Set
        End Property

        ''' <summary>The control's font, or the parent's when none was set.</summary>
        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                Return DefaultFont
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Private Shared ReadOnly DefaultFont As New Font("Times New Roman", 9.75F)

        Public Property BackColor As Color = Color.Empty
        Public Property Borders As BorderSide = BorderSide.None
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property CanGrow As Boolean = True
        Public Property AnchorVertical As VerticalAnchorStyles = VerticalAnchorStyles.None

        Public Property LocationFloat As DevExpress.Utils.PointFloat
            Get
                Return _location
            End Get
            Set(value As DevExpress.Utils.PointFloat)
                _location = value
            End Set
        End Property

        Public Property SizeF As SizeF
            Get
                Return _size
            End Get
            Set(value As SizeF)
                _size = value
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return _size.Height
            End Get
            Set(value As Single)
                _size = New SizeF(_size.Width, value)
            End Set
        End Property

        Public ReadOnly Property StylePriority As StylePriority
        Public ReadOnly Property DataBindings As XRBindingCollection
        Public ReadOnly Property Controls As XRControlCollection

        ''' <summary>The element this one was added to, or Nothing.</summary>
        Public Property Parent As XRControl

        Protected Overridable Sub OnBeforePrint(e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        Friend Sub RaiseBeforePrint(e As PrintEventArgs)
            OnBeforePrint(e)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        ''' <summary>Rotation of the text in degrees, counter-clockwise.</summary>
        Public Property Angle As Single
    End Class

    ''' <summary>Shows the number of the page it is printed on.</summary>
    Public Class XRPageInfo
        Inherits XRLabel
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineDirection As LineDirection = LineDirection.Horizontal
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
        ''' <summary>Path or address of the picture shown.</summary>
        Public Property ImageUrl As String = String.Empty
    End Class

    ''' <summary>A cell of a table row; its width is its Weight's share of the row.</summary>
    Public Class XRTableCell
        Inherits XRLabel

        Public Property Weight As Double = 1.0
    End Class

    Public Class XRTableCellCollection
        Inherits XRControlCollectionBase(Of XRTableCell)

        Public Sub New(owner As XRTableRow)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>A row of a table; its height is its Weight's share of the table.</summary>
    Public Class XRTableRow
        Inherits XRControl

        Public Sub New()
            Cells = New XRTableCellCollection(Me)
        End Sub

        Public Property Weight As Double = 1.0
        Public ReadOnly Property Cells As XRTableCellCollection
    End Class

    Public Class XRTableRowCollection
        Inherits XRControlCollectionBase(Of XRTableRow)

        Public Sub New(owner As XRTable)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public Sub New()
            Rows = New XRTableRowCollection(Me)
        End Sub

        Public ReadOnly Property Rows As XRTableRowCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A horizontal strip of the report; HeightF is its height, Controls its contents.</summary>
    Public Class Band
        Inherits XRControl

        Public Property PageBreak As PageBreak = PageBreak.None
    End Class

    ''' <summary>Printed once for each row of the report's data.</summary>
    Public Class DetailBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits XRControlCollectionBase(Of Band)

        Public Sub New(owner As XtraReport)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>
    ''' A report: page settings, data source and bands. The program's report classes inherit it.
    ''' Sizes are in hundredths of an inch. CreateDocument, SaveLayout and FromFile are carried out
    ''' by ReportRenderer (XtraReportsRender.vb) and ReportLayout (XtraReportsLayout.vb).
    ''' </summary>
    Public Class XtraReport
        Inherits XRControl
        Implements ISupportInitialize

        Private _printingSystem As PrintingSystemBase

        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As BandCollection

        Public Property DataSource As Object
        Public Property DataMember As String = String.Empty

        Public Property Landscape As Boolean
        Public Property Margins As Margins = New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property PrinterName As String = String.Empty
        ''' <summary>Version of the layout format the report was saved with.</summary>
        Public Property Version As String = String.Empty

        ''' <summary>Holds the document CreateDocument builds.</summary>
        Public ReadOnly Property PrintingSystem As PrintingSystemBase
            Get
                If _printingSystem Is Nothing Then
                    _printingSystem = New PrintingSystemBase()
                    _printingSystem.Owner = Me
                End If
                Return _printingSystem
            End Get
        End Property

        ''' <summary>
        ''' Builds the report's pages into PrintingSystem: the bands' texts, the detail band once
        ''' per row of DataSource (DataMember names the table; a view's RowFilter is honoured).
        ''' </summary>
        Public Sub CreateDocument()
            ReportRenderer.Render(Me, PrintingSystem)
        End Sub

        ''' <summary>Writes the report's layout (settings, bands, controls, bindings) to an XML file.</summary>
        Public Sub SaveLayout(fileName As String)
            ReportLayout.Save(Me, fileName)
        End Sub

        ''' <summary>Reads a report layout written by SaveLayout.</summary>
        Public Shared Function FromFile(path As String, loadState As Boolean) As XtraReport
            Return ReportLayout.Load(path)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _printingSystem IsNot Nothing Then
                _printingSystem.Dispose()
                _printingSystem = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
