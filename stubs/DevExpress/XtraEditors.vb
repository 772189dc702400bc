' Stands in for the vendor's editor controls and the repository items that describe editors inside bars: plain Windows Forms group boxes, panels, labels, buttons and text boxes.
Imports System.ComponentModel
Imports System.Linq

Namespace DevExpress.XtraEditors

    ''' <summary>A group box whose caption can be hidden: with ShowCaption off, Text is kept but not drawn.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private _caption As String = ""
        Private _showCaption As Boolean = True

        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Shadows Property Text As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                MyBase.Text = If(_showCaption, _caption, "")
            End Set
        End Property

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                MyBase.Text = If(_showCaption, _caption, "")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel; BorderStyles.NoBorder draws no border.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A label; its Appearance back color is the label's.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub() If Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
    End Class

    ''' <summary>A text box.</summary>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly _properties As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

        Public Sub New()
            _properties = CreateProperties()
        End Sub

        Protected Overridable Function CreateProperties() As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Return New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        End Function

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property
    End Class

    ''' <summary>A text box with a button for each of its Properties.Buttons; a click on one raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler

        Public Sub New()
            AddHandler Properties.Buttons.Changed, AddressOf ShowButtons
            ShowButtons()
        End Sub

        Protected Overrides Function CreateProperties() As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Return New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            End Get
        End Property

        ''' <summary>Clicks one of the editor's buttons, the way a user's click on it does.</summary>
        Public Sub PerformClick(button As DevExpress.XtraEditors.Controls.EditorButton)
            RaiseEvent ButtonClick(Me, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(button))
        End Sub

        Private Sub ShowButtons()
            For Each old In Controls.OfType(Of EditorButtonControl)().ToArray()
                Controls.Remove(old)
                old.Dispose()
            Next
            For Each editorButton In Properties.Buttons
                Dim shown As New EditorButtonControl With {
                    .Text = If(editorButton.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "v", "..."),
                    .Cursor = Cursors.Default,
                    .BackColor = SystemColors.Control,
                    .ForeColor = SystemColors.ControlText,
                    .FlatStyle = FlatStyle.Flat,
                    .TabStop = False,
                    .Tag = editorButton}
                AddHandler shown.Click, Sub() PerformClick(editorButton)
                Controls.Add(shown)
            Next
            PlaceButtons()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            PlaceButtons()
        End Sub

        Private Sub PlaceButtons()
            Dim right = ClientSize.Width
            For Each shown In Controls.OfType(Of EditorButtonControl)().Reverse()
                right -= 24
                shown.SetBounds(right, 0, 24, ClientSize.Height)
                shown.BringToFront()
            Next
        End Sub

        ''' <summary>An editor's button; draws its own caption, which fits the short height of a text box.</summary>
        Private Class EditorButtonControl
            Inherits Button

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                e.Graphics.FillRectangle(SystemBrushes.Control, 1, 1, Width - 2, Height - 2)
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
            End Sub
        End Class
    End Class

    ''' <summary>Named by the program's imports only.</summary>
    Public NotInheritable Class XtraMessageBox
        ''' <summary>
        ''' Nothing can be shown with this stub, which has only a private constructor and no Show
        ''' methods, unlike DevExpress, whose XtraMessageBox displays a message box through shared
        ''' Show overloads.
        ''' </summary>
        Private Sub New()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>
    ''' This stub has only two border styles, while the DevExpress enum also has styles such as
    ''' Simple, Flat, HotFlat, UltraFlat and Style3D; any other style set in code will not compile
    ''' against the stub.
    ''' </summary>
    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Enum CheckStyles
        Standard
    End Enum

    ''' <summary>
    ''' Only Ellipsis and Combo exist in this stub, while DevExpress defines many more predefined
    ''' button kinds, such as Close, Delete, OK, Plus, Minus and Glyph.
    ''' </summary>
    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum

    Public Class EditorButton

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Friend Event Changed As Action

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            MyBase.SetItem(index, item)
            RaiseEvent Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed()
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class RadioGroupItem

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)

        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum ScrollThumbStyle
        [Default]
        ArrowDownRight
    End Enum

    ''' <summary>The settings of an editor, shared by the bar items that show it.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection()
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Property Caption As String
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment
        Public Property CheckStyle As DevExpress.XtraEditors.Controls.CheckStyles
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public ReadOnly Property Items As New DevExpress.XtraEditors.Controls.RadioGroupItemCollection()
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem

        Public Property AllowFocused As Boolean = True
        Public Property Maximum As Integer
        Public Property Middle As Integer
        Public Property ScrollThumbStyle As ScrollThumbStyle
    End Class

    ''' <summary>
    ''' This stub progress bar item has no settings of its own, unlike DevExpress, where
    ''' RepositoryItemProgressBar carries properties such as Minimum, Maximum and Step.
    ''' </summary>
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemButtonEdit
    End Class

End Namespace
