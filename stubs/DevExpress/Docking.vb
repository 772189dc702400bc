' Stands in for the vendor's docking panels: a manager that docks panels in a form, and panels that show or hide.
Imports System.ComponentModel

Namespace DevExpress.XtraBars.Docking

    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum

    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Class DockingOptions
        Public Property CloseActiveTabOnly As Boolean = True
        Public Property FloatOnDblClick As Boolean = True
        Public Property ShowCloseButton As Boolean = True
    End Class

    Public Class DockPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of DockPanel)

        Public Sub AddRange(panels As DockPanel())
            For Each p In panels
                Add(p)
            Next
        End Sub
    End Class

    ''' <summary>Docks its root panels in its form, each per its Dock setting.</summary>
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Private _form As Control
        Private _initializing As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property DockingOptions As New DockingOptions()
        Public ReadOnly Property RootPanels As New DockPanelCollection()
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public Property ValidateFloatFormChildrenOnDeactivate As Boolean

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If Not _initializing Then DockPanels()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            DockPanels()
        End Sub

        Private Sub DockPanels()
            If _form Is Nothing Then Return
            For Each panel In RootPanels
                If panel.Parent Is Nothing Then _form.Controls.Add(panel)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A panel with a caption. Visibility Visible shows it; Hidden and AutoHide take it out of sight. Changing
    ''' Visibility raises VisibilityChanged.
    ''' </summary>
    Public Class DockPanel
        Inherits Panel

        Private Const CaptionHeight As Integer = 20

        Private _visibility As DockVisibility = DockVisibility.Visible
        Private _dock As DockingStyle = DockingStyle.Float
        Private _activeChild As DockPanel

        Public Event VisibilityChanged As EventHandler

        Public Sub New()
            Padding = New Padding(0, CaptionHeight, 0, 0)
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property FloatVertical As Boolean
        Public Property FloatSize As Size
        Public Property ID As Guid
        Public Property OriginalSize As Size
        ''' <summary>
        ''' Tabbed is only stored in this stub. The vendor's Tabbed shows the child panels as tabs,
        ''' while here they stay plain children and ActiveChild is brought to the front.
        ''' </summary>
        Public Property Tabbed As Boolean

        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                If _visibility = value Then Return
                _visibility = value
                ' AutoHide only hides the panel in this stub, exactly as Hidden does. The vendor's
                ' AutoHide keeps a tab on the form's edge that slides the panel out.
                Visible = value = DockVisibility.Visible
                RaiseEvent VisibilityChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                Select Case value
                    Case DockingStyle.Top : MyBase.Dock = DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = DockStyle.Bottom
                    Case DockingStyle.Left : MyBase.Dock = DockStyle.Left
                    Case DockingStyle.Right : MyBase.Dock = DockStyle.Right
                    Case DockingStyle.Fill : MyBase.Dock = DockStyle.Fill
                    ' Float, the default, leaves the panel undocked inside its parent here
                    ' (DockStyle.None). The vendor's Float moves the panel into a separate
                    ' floating window.
                    Case Else : MyBase.Dock = DockStyle.None
                End Select
            End Set
        End Property

        ''' <summary>The child panel shown in front of the others.</summary>
        Public Property ActiveChild As DockPanel
            Get
                Return _activeChild
            End Get
            Set(value As DockPanel)
                _activeChild = value
                If value IsNot Nothing AndAlso value.Parent Is Me Then value.BringToFront()
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _activeChild IsNot Nothing AndAlso e.Control Is _activeChild Then _activeChild.BringToFront()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim bar As New Rectangle(0, 0, Width, CaptionHeight)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, bar)
            TextRenderer.DrawText(e.Graphics, Text, Font, bar, SystemColors.ActiveCaptionText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>Holds the controls of a dock panel, filling it.</summary>
    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            MyBase.Dock = DockStyle.Fill
        End Sub
    End Class

End Namespace
