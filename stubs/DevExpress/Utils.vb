' Stands in for the vendor's small shared types: points, tooltips, appearance settings, alignment and three-state values, look-and-feel settings, a line-spacing editor setting and the tabbed child-window manager's namespace.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    ''' <summary>A point with single-precision coordinates.</summary>
    Public Structure PointFloat

        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub

        Public Property X As Single
        Public Property Y As Single
    End Structure

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseImage As Boolean
    End Class

    ''' <summary>How a part of a control looks; Changed is raised when a value is set.</summary>
    Public Class AppearanceObject

        Private _backColor As Color
        Private _font As Font
        Private _image As Image

        Friend Event Changed As Action

        Public ReadOnly Property Options As New AppearanceOptions()

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                RaiseEvent Changed()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                RaiseEvent Changed()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RaiseEvent Changed()
            End Set
        End Property
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem

        Public Property Image As Image
        Public Property LeftIndent As Integer
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
    End Class

    ''' <summary>A tooltip made of a title and text items.</summary>
    Public Class SuperToolTip
        Public Property FixedTooltipWidth As Boolean
        Public Property MaxWidth As Integer
        Public ReadOnly Property Items As New ToolTipItemCollection()
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String
    End Class

    ''' <summary>The look of every control of the application; holds its settings only.</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit.Design

    Public Class RepositoryItemLineSpacing
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    ''' <summary>Shows a form's child windows as tabs. The program only imports this namespace; this type makes it exist.</summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
    End Class

End Namespace
