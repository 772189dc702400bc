' Stands in for the vendor's bar and ribbon controls: bar items, their links, the ribbon with its pages and groups, shown as plain Windows Forms buttons.
Imports System.ComponentModel
Imports System.Linq

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInRuntime
        OnlyInCustomizing
    End Enum

    Public Enum BarButtonStyle
        [Default]
        DropDown
        Check
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarStaticItemSize
        None
    End Enum

    Public Enum BarItemPaintStyle
        Standard
    End Enum

    Public Enum BarLinkUserDefines
        None
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>A key combination that runs an item.</summary>
    Public Class BarShortcut

        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    ''' <summary>A command of the bars and the ribbon. Changes of what it shows tell the ribbon to show it again.</summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always

        Public Event ItemClick As ItemClickEventHandler

        ''' <summary>What the item shows changed (caption, enabled, visibility, checked state, value).</summary>
        Friend Event Changed As EventHandler
        ''' <summary>The links the item holds changed.</summary>
        Friend Event LinksChanged As EventHandler

        Public Property Id As Integer
        Public Property Name As String
        Public Property Tag As Object
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property Description As String
        Public Property Hint As String
        ''' <summary>
        ''' Stored only: the stub's ribbon shows no tooltip for the item, unlike the library, which
        ''' shows this tooltip when the pointer rests on the item.
        ''' </summary>
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        ''' <summary>
        ''' Stored only: no key press runs the item in this stub, unlike the library, where pressing
        ''' the shortcut clicks the item.
        ''' </summary>
        Public Property ItemShortcut As BarShortcut
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles
        Public Property Alignment As BarItemLinkAlignment

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                OnChanged()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Clicks the item the way a user's click on its button does: a disabled item does nothing.</summary>
        Public Sub PerformClick()
            PerformClick(Nothing)
        End Sub

        Friend Sub PerformClick(link As BarItemLink)
            If Not Enabled Then Return
            OnClick(link)
        End Sub

        Protected Overridable Sub OnClick(link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Sub OnLinksChanged()
            RaiseEvent LinksChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Whether the item is shown at run time.</summary>
        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>The text the item's button shows.</summary>
        Friend ReadOnly Property DisplayText As String
            Get
                If Not String.IsNullOrEmpty(_caption) Then Return _caption
                ' Unlike the library, where Hint is only tooltip text, this stub uses Hint (and
                ' after it Name) as the button's text when Caption is empty. For example, an item
                ' with no caption and Hint "Zoom" shows a button labelled "Zoom".
                If Not String.IsNullOrEmpty(Hint) Then Return Hint
                Return If(Name, "")
            End Get
        End Property
    End Class

    ''' <summary>A button; with the Check style a click toggles Down.</summary>
    Public Class BarButtonItem
        Inherits BarItem

        Private _down As Boolean

        Public Property ButtonStyle As BarButtonStyle
        ''' <summary>
        ''' GroupIndex is ignored here. A Check-style button toggles only its own Down. In the
        ''' library, pressing one Check-style button releases the other buttons that share the same
        ''' nonzero GroupIndex.
        ''' </summary>
        Public Property GroupIndex As Integer

        Public Property Down As Boolean
            Get
                Return _down
            End Get
            Set(value As Boolean)
                _down = value
                OnChanged()
            End Set
        End Property

        Protected Overrides Sub OnClick(link As BarItemLink)
            If ButtonStyle = BarButtonStyle.Check Then Down = Not Down
            MyBase.OnClick(link)
        End Sub
    End Class

    ''' <summary>A button that stays pressed; a click toggles Checked, raising CheckedChanged, then ItemClick.</summary>
    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                OnChanged()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Protected Overrides Sub OnClick(link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub
    End Class

    ''' <summary>An editor inside a bar. A press raises ItemPress while EditValue still holds the value from before the press; a check editor then toggles the value.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object

        Public Event ItemPress As ItemClickEventHandler

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer
        Public Property EditHeight As Integer
        Public Property CaptionAlignment As DevExpress.Utils.HorzAlignment

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                OnChanged()
            End Set
        End Property

        Protected Overrides Sub OnClick(link As BarItemLink)
            RaiseEvent ItemPress(Me, New ItemClickEventArgs(Me, link))
            MyBase.OnClick(link)
            If TypeOf Edit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit Then
                EditValue = Not (TypeOf _editValue Is Boolean AndAlso CBool(_editValue))
            End If
        End Sub
    End Class

    ''' <summary>A text shown in a bar.</summary>
    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment
        Public Property AutoSize As BarStaticItemSize
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
    End Class

    ''' <summary>An item that holds links of other items, shown as a drop-down menu.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(AddressOf OnLinksChanged)
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
    End Class

    ''' <summary>Items shown side by side inside a ribbon group.</summary>
    Public Class BarButtonGroup
        Inherits BarItem

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(AddressOf OnLinksChanged)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
    End Class

    ''' <summary>One showing of an item in a group, a menu or a button group.</summary>
    Public Class BarItemLink

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    ''' <summary>A stored link: the item and whether it starts a group.</summary>
    Public Class LinkPersistInfo

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        ''' <summary>
        ''' Only the item and beginGroup are kept. The key tips, visibility, width, glyph, paint
        ''' style and caption passed here are dropped. The library applies them to the link.
        ''' </summary>
        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean, visible As Boolean, mostRecentlyUsed As Boolean, width As Integer, glyph As Image, paintStyle As BarItemPaintStyle, caption As String, dropDownKeyTip As String)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    ''' <summary>Stored links; adding one adds its link to the owner's ItemLinks.</summary>
    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)

        Private ReadOnly _links As BarItemLinkCollection

        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub

        Public Sub AddRange(infos As LinkPersistInfo())
            For Each info In infos
                Add(info)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item)
            _links.Add(item.Item, item.BeginGroup)
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)

        Private ReadOnly _changed As Action

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item) With {.BeginGroup = beginGroup}
            MyBase.Add(link)
            Return link
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean, keyTip As String, dropDownKeyTip As String, visible As Boolean) As BarItemLink
            ' The key tips and visible are dropped, so a link added with visible False still shows
            ' in this stub. The library hides such a link.
            Return Add(item, beginGroup)
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            _changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _changed?.Invoke()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As BarItemLink)
            MyBase.SetItem(index, item)
            _changed?.Invoke()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _changed?.Invoke()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonItemStyles
        [Default]
        SmallWithoutText
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2010
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Hidden
    End Enum

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    ''' <summary>A status bar under a ribbon; nothing is shown in it.</summary>
    Public Class RibbonStatusBar
        Inherits Control
    End Class

    ''' <summary>A titled set of item links on a ribbon page.</summary>
    Public Class RibbonPageGroup
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(AddressOf OnChanged)
        End Sub

        Friend Event Changed As EventHandler

        Public Property Name As String
        ''' <summary>
        ''' Stored only: no caption button is drawn in the group. The library shows one in the
        ''' group's caption while this is True.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean = True
        Public Property AllowMinimize As Boolean = True
        Public Property Glyph As Image
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public ReadOnly Property ItemLinks As BarItemLinkCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                OnChanged()
            End Set
        End Property

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A ribbon tab holding groups.</summary>
    Public Class RibbonPage
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True

        Public Sub New()
            Groups = New RibbonCollection(Of RibbonPageGroup)(AddressOf OnChanged)
        End Sub

        Friend Event Changed As EventHandler

        Public Property Name As String
        Public Property Image As Image
        Public ReadOnly Property Groups As RibbonCollection(Of RibbonPageGroup)

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                OnChanged()
            End Set
        End Property

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The ribbon's pages or a page's groups: every change calls back the owner.</summary>
    Public Class RibbonCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly _changed As Action

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Sub AddRange(items As T())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            _changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            _changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _changed()
        End Sub
    End Class

    Public Class RibbonBarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The ribbon, docked at the top of its form: a row of headers for the visible pages, and under it the
    ''' groups of the selected page, each a box of buttons for its item links. Built again when pages, groups,
    ''' links or the selection change; a button follows its item's caption, enabled state, visibility and
    ''' checked state as they change. Buttons show captions only, no images.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private Const ButtonsPerColumn As Integer = 3

        Private ReadOnly _headers As FlowLayoutPanel
        Private ReadOnly _body As FlowLayoutPanel
        Private _selectedPage As RibbonPage
        Private _initializing As Integer
        Private _building As Boolean

        ' Watched while shown: pages, the selected page's groups and the items on it.
        Private ReadOnly _watchedPages As New List(Of RibbonPage)
        Private ReadOnly _watchedGroups As New List(Of RibbonPageGroup)
        Private ReadOnly _views As New Dictionary(Of BarItem, List(Of Action))

        Public Sub New()
            Pages = New RibbonCollection(Of RibbonPage)(AddressOf Rebuild)
            Items = New RibbonBarItems()
            RepositoryItems = New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
            ExpandCollapseItem = New BarButtonItem()
            Toolbar = New RibbonQuickAccessToolbar()

            ' Own colors, so that the ribbon's BackColor and ForeColor (set alike by the form) do not hide the captions.
            _body = New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True, .Name = "Groups", .BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText}
            _headers = New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 28, .WrapContents = False, .Name = "PageHeaders", .BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText}
            Controls.Add(_body)
            Controls.Add(_headers)
            AddHandler _body.Layout, Sub() FitHeight()
            Dock = DockStyle.Top
            Height = 140
        End Sub

        Public ReadOnly Property Pages As RibbonCollection(Of RibbonPage)
        Public ReadOnly Property Items As RibbonBarItems
        Public ReadOnly Property RepositoryItems As DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
        Public ReadOnly Property Toolbar As RibbonQuickAccessToolbar
        ''' <summary>
        ''' These settings are only stored. The stub's ribbon draws no application button and no
        ''' quick access toolbar, and it ignores the header and style options that the library's
        ''' ribbon applies.
        ''' </summary>
        Public Property ApplicationButtonText As String
        Public Property Images As Object
        Public Property MaxItemId As Integer
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowCategoryInCaption As Boolean
        Public Property ShowExpandCollapseButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowToolbarCustomizeItem As Boolean
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property TransparentEditors As Boolean

        ''' <summary>The page whose groups are shown. A hidden or missing page gives way to the first visible page.</summary>
        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(value As RibbonPage)
                If _selectedPage Is value Then Return
                _selectedPage = value
                Rebuild()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initializing > 0 Then _initializing -= 1
            Rebuild()
        End Sub

        Private Sub Rebuild()
            If _initializing > 0 OrElse _building Then Return
            _building = True
            SuspendLayout()
            Try
                Unwatch()
                ClearControls(_headers)
                ClearControls(_body)

                If _selectedPage Is Nothing OrElse Not _selectedPage.Visible OrElse Not Pages.Contains(_selectedPage) Then
                    _selectedPage = Pages.FirstOrDefault(Function(p) p.Visible)
                End If

                For Each page In Pages
                    AddHandler page.Changed, AddressOf Structure_Changed
                    _watchedPages.Add(page)
                    If page.Visible Then _headers.Controls.Add(CreateHeader(page))
                Next

                If _selectedPage IsNot Nothing Then
                    For Each group In _selectedPage.Groups
                        AddHandler group.Changed, AddressOf Structure_Changed
                        _watchedGroups.Add(group)
                        If group.Visible Then _body.Controls.Add(CreateGroup(group))
                    Next
                End If
            Finally
                ResumeLayout(True)
                _building = False
            End Try
            FitHeight()
        End Sub

        ''' <summary>Makes the ribbon as tall as its headers and its tallest group, with room for a horizontal scroll bar; run again whenever the groups are laid out.</summary>
        Private Sub FitHeight()
            If _building Then Return
            Dim groupsHeight = _body.Controls.Cast(Of Control)().Select(Function(c) c.GetPreferredSize(Size.Empty).Height + c.Margin.Vertical).DefaultIfEmpty(0).Max()
            Dim wanted = _headers.Height + _body.Padding.Vertical + Math.Max(groupsHeight, 40) + SystemInformation.HorizontalScrollBarHeight + 2
            If Height <> wanted Then Height = wanted
        End Sub

        Private Sub Structure_Changed(sender As Object, e As EventArgs)
            Rebuild()
        End Sub

        Private Sub Item_Changed(sender As Object, e As EventArgs)
            Dim updates As List(Of Action) = Nothing
            If _views.TryGetValue(DirectCast(sender, BarItem), updates) Then
                For Each apply As Action In updates.ToArray()
                    apply()
                Next
            End If
        End Sub

        Private Sub Unwatch()
            For Each page In _watchedPages
                RemoveHandler page.Changed, AddressOf Structure_Changed
            Next
            _watchedPages.Clear()
            For Each group In _watchedGroups
                RemoveHandler group.Changed, AddressOf Structure_Changed
            Next
            _watchedGroups.Clear()
            For Each item In _views.Keys
                RemoveHandler item.Changed, AddressOf Item_Changed
                RemoveHandler item.LinksChanged, AddressOf Structure_Changed
            Next
            _views.Clear()
        End Sub

        ''' <summary>
        ''' Takes the old controls out at once; disposes of them once the current event is over, since the
        ''' click that changed the ribbon may come from one of them.
        ''' </summary>
        Private Sub ClearControls(panel As Control)
            Dim old = panel.Controls.Cast(Of Control)().ToArray()
            panel.Controls.Clear()
            Dim disposeOld As Action = Sub()
                                        For Each c In old
                                            c.Dispose()
                                        Next
                                    End Sub
            If IsHandleCreated AndAlso Not IsDisposed Then
                BeginInvoke(disposeOld)
            Else
                disposeOld()
            End If
        End Sub

        Private Sub Watch(item As BarItem, update As Action)
            Dim updates As List(Of Action) = Nothing
            If Not _views.TryGetValue(item, updates) Then
                updates = New List(Of Action)
                _views.Add(item, updates)
                AddHandler item.Changed, AddressOf Item_Changed
                AddHandler item.LinksChanged, AddressOf Structure_Changed
            End If
            updates.Add(update)
            update()
        End Sub

        Private Function CreateHeader(page As RibbonPage) As Control
            Dim header As New RadioButton With {
                .Appearance = Appearance.Button,
                .AutoCheck = False,
                .AutoSize = True,
                .Text = If(String.IsNullOrEmpty(page.Text), page.Name, page.Text),
                .Name = "Header_" & page.Name,
                .Checked = page Is _selectedPage,
                .Tag = page}
            If header.Checked Then header.Font = New Font(header.Font, FontStyle.Bold)
            AddHandler header.Click, Sub() SelectedPage = page
            Return header
        End Function

        ''' <summary>A framed box: the group's links in columns of a few buttons, and its caption under them.</summary>
        Private Function CreateGroup(group As RibbonPageGroup) As Control
            Dim box As New FlowLayoutPanel With {
                .Name = "Group_" & group.Name,
                .AutoSize = True,
                .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                .WrapContents = False,
                .FlowDirection = FlowDirection.TopDown,
                .BorderStyle = BorderStyle.FixedSingle,
                .Tag = group}
            Dim columns As New FlowLayoutPanel With {
                .AutoSize = True,
                .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                .WrapContents = False,
                .FlowDirection = FlowDirection.LeftToRight,
                .Margin = New Padding(0)}
            Dim column As FlowLayoutPanel = Nothing
            For Each link In group.ItemLinks
                If column Is Nothing OrElse column.Controls.Count >= ButtonsPerColumn OrElse link.BeginGroup Then
                    column = New FlowLayoutPanel With {
                        .AutoSize = True,
                        .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                        .WrapContents = False,
                        .FlowDirection = FlowDirection.TopDown,
                        .Margin = New Padding(0)}
                    columns.Controls.Add(column)
                End If
                column.Controls.Add(CreateLink(link))
            Next
            box.Controls.Add(columns)
            box.Controls.Add(New Label With {.Text = group.Text, .AutoSize = True, .ForeColor = SystemColors.GrayText, .Margin = New Padding(3, 0, 3, 2)})
            Return box
        End Function

        ''' <summary>The control for one link: a button, a check button, a menu button, a row of buttons, an editor or a text.</summary>
        Private Function CreateLink(link As BarItemLink) As Control
            Dim item = link.Item
            Dim name = "Item_" & item.Name

            If TypeOf item Is BarButtonGroup Then
                Dim row As New FlowLayoutPanel With {
                    .Name = name,
                    .AutoSize = True,
                    .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                    .WrapContents = False,
                    .Margin = New Padding(0),
                    .Tag = item}
                For Each inner In DirectCast(item, BarButtonGroup).ItemLinks
                    row.Controls.Add(CreateLink(inner))
                Next
                Watch(item, Sub()
                                row.Visible = item.IsShown
                                row.Enabled = item.Enabled
                            End Sub)
                Return row
            End If

            If TypeOf item Is BarStaticItem Then
                Dim label As New Label With {.Name = name, .AutoSize = True, .Tag = item, .Margin = New Padding(3, 6, 3, 3)}
                Watch(item, Sub()
                                label.Text = item.Caption
                                label.Visible = item.IsShown
                                label.Enabled = item.Enabled
                            End Sub)
                Return label
            End If

            If TypeOf item Is BarEditItem Then
                Return CreateEditor(link, DirectCast(item, BarEditItem), name)
            End If

            Dim check = TryCast(item, BarCheckItem)
            Dim button = TryCast(item, BarButtonItem)
            If check IsNot Nothing OrElse (button IsNot Nothing AndAlso button.ButtonStyle = BarButtonStyle.Check) Then
                Dim toggle As New CheckBox With {
                    .Name = name,
                    .Appearance = Appearance.Button,
                    .AutoCheck = False,
                    .AutoSize = True,
                    .Tag = item}
                AddHandler toggle.Click, Sub() item.PerformClick(link)
                Watch(item, Sub()
                                toggle.Text = item.DisplayText
                                toggle.Visible = item.IsShown
                                toggle.Enabled = item.Enabled
                                toggle.Checked = If(check IsNot Nothing, check.Checked, button.Down)
                            End Sub)
                Return toggle
            End If

            Dim plain As New Button With {
                .Name = name,
                .AutoSize = True,
                .TextImageRelation = TextImageRelation.ImageBeforeText,
                .Tag = item}
            Dim subItem = TryCast(item, BarSubItem)
            If subItem IsNot Nothing Then
                AddHandler plain.Click, Sub()
                                            item.PerformClick(link)
                                            ShowMenu(subItem, plain)
                                        End Sub
            Else
                AddHandler plain.Click, Sub() item.PerformClick(link)
            End If
            Watch(item, Sub()
                            plain.Text = item.DisplayText & If(subItem IsNot Nothing, " ▾", "")
                            plain.Visible = item.IsShown
                            plain.Enabled = item.Enabled
                        End Sub)
            Return plain
        End Function

        Private Function CreateEditor(link As BarItemLink, item As BarEditItem, name As String) As Control
            If TypeOf item.Edit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit Then
                Dim box As New CheckBox With {.Name = name, .AutoCheck = False, .AutoSize = True, .Tag = item}
                AddHandler box.Click, Sub() item.PerformClick(link)
                Watch(item, Sub()
                                box.Text = item.Caption
                                box.Checked = TypeOf item.EditValue Is Boolean AndAlso CBool(item.EditValue)
                                box.Visible = item.IsShown
                                box.Enabled = item.Enabled
                            End Sub)
                Return box
            End If

            Dim row As New FlowLayoutPanel With {
                .Name = name,
                .AutoSize = True,
                .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                .WrapContents = False,
                .Margin = New Padding(0),
                .Tag = item}
            Dim caption As New Label With {.AutoSize = True, .Margin = New Padding(3, 6, 3, 3)}
            ' The library shows the repository item's own editor here. This stub shows the value
            ' as the button's text instead. A click only raises ItemPress and then ItemClick, so
            ' no value can be typed or picked. Width, when positive, sets the button's minimum
            ' width; otherwise the minimum is 60 pixels.
            Dim value As New Button With {.AutoSize = True, .MinimumSize = New Size(If(item.Width > 0, item.Width, 60), 0)}
            AddHandler value.Click, Sub() item.PerformClick(link)
            row.Controls.Add(caption)
            row.Controls.Add(value)
            Watch(item, Sub()
                            caption.Text = item.Caption
                            caption.Visible = Not String.IsNullOrEmpty(item.Caption)
                            value.Text = If(item.EditValue Is Nothing, "", item.EditValue.ToString())
                            row.Visible = item.IsShown
                            row.Enabled = item.Enabled
                        End Sub)
            Return row
        End Function

        Private Shared Sub ShowMenu(subItem As BarSubItem, owner As Control)
            Dim menu As New ContextMenuStrip()
            AddMenuLinks(menu.Items, subItem.ItemLinks)
            AddHandler menu.Closed, Sub() owner.BeginInvoke(New Action(AddressOf menu.Dispose))
            menu.Show(owner, New Point(0, owner.Height))
        End Sub

        Private Shared Sub AddMenuLinks(target As ToolStripItemCollection, links As BarItemLinkCollection)
            For Each link In links
                Dim item = link.Item
                If Not item.IsShown Then Continue For
                If link.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                Dim entry As New ToolStripMenuItem(item.DisplayText) With {.Enabled = item.Enabled, .Name = "Item_" & item.Name, .Tag = item}
                Dim nested = TryCast(item, BarSubItem)
                If nested IsNot Nothing Then
                    AddMenuLinks(entry.DropDownItems, nested.ItemLinks)
                Else
                    entry.Checked = (TypeOf item Is BarCheckItem AndAlso DirectCast(item, BarCheckItem).Checked)
                    AddHandler entry.Click, Sub() item.PerformClick(link)
                End If
                target.Add(entry)
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Unwatch()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
