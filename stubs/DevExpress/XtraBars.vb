' Stands in for DevExpress.XtraBars (DevExpress WinForms suite), written from the suite's callers.
' BarManager turns its bars into real strips on its form: the main menu into a MenuStrip, the status
' bar into a StatusStrip, other bars into ToolStrips. Sub items become drop-down menus, the other
' items menu items, buttons or labels. Using such an item (or calling BarItem.PerformClick) raises
' ItemClick; a check item first toggles Checked, which raises CheckedChanged.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        Top
        Bottom
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        Bottom = 16
        All = 63
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionGlyph
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarStaticItemSize
        Content
        Spring
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Width = 4
    End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ' Where a link is shown: a top-level menu, a drop-down, a toolbar or a status bar.
    Friend Enum ViewPlace
        Menu
        DropDown
        Tool
        Status
    End Enum

    ' One place on a bar, sub menu or popup menu where an item is shown.
    Public Class BarItemLink
        Friend Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Width As Integer

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class

    Public Class BarItemLinkCollection
        Inherits EditorItemCollection(Of BarItemLink)

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            Add(link)
            Return link
        End Function
    End Class

    ' How the designer lists the links of a bar or menu; each entry becomes a link at once.
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Sub New(userDefines As BarLinkUserDefines, mostRecentlyUsed As Boolean, item As BarItem, beginGroup As Boolean)
            Me.New(item, beginGroup)
            Me.UserDefines = userDefines
        End Sub

        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, caption As String, beginGroup As Boolean, mostRecentlyUsed As Boolean, visible As Boolean, width As Integer)
            Me.New(item, beginGroup)
            Me.UserDefines = userDefines
            Me.Width = width
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
        Public ReadOnly Property UserDefines As BarLinkUserDefines
        Public ReadOnly Property Width As Integer
    End Class

    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)

        Private ReadOnly _links As BarItemLinkCollection

        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub

        Public Sub AddRange(infos As LinkPersistInfo())
            For Each info In infos
                Add(info)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, info As LinkPersistInfo)
            MyBase.InsertItem(index, info)
            Dim link As New BarItemLink(info.Item, info.BeginGroup)
            If (info.UserDefines And BarLinkUserDefines.Width) <> 0 Then link.Width = info.Width
            _links.Add(link)
        End Sub
    End Class

    ' Keeps the strips that show a list of links (a bar, a sub menu's drop-downs, a popup menu) in
    ' step with that list.
    Friend Class LinkViews
        Private ReadOnly _links As BarItemLinkCollection
        Private ReadOnly _targets As New List(Of KeyValuePair(Of ToolStripItemCollection, ViewPlace))

        Friend Sub New(links As BarItemLinkCollection)
            _links = links
            _links.Changed = AddressOf RefreshAll
        End Sub

        Friend Sub AddTarget(target As ToolStripItemCollection, place As ViewPlace)
            _targets.Add(New KeyValuePair(Of ToolStripItemCollection, ViewPlace)(target, place))
            Fill(target, place)
        End Sub

        Friend Sub RemoveTarget(target As ToolStripItemCollection)
            _targets.RemoveAll(Function(t) t.Key Is target)
            Clear(target)
        End Sub

        Private Sub RefreshAll()
            For Each t In _targets.ToArray()
                Fill(t.Key, t.Value)
            Next
        End Sub

        Private Sub Fill(target As ToolStripItemCollection, place As ViewPlace)
            Clear(target)
            For Each link In _links
                If link.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                target.Add(link.Item.CreateView(link, place))
            Next
        End Sub

        Private Shared Sub Clear(target As ToolStripItemCollection)
            For Each view As ToolStripItem In target.Cast(Of ToolStripItem)().ToArray()
                Dim link = TryCast(view.Tag, BarItemLink)
                If link IsNot Nothing Then link.Item.RemoveView(view)
            Next
            target.Clear()
        End Sub
    End Class

    Public MustInherit Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _glyph As Image
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _paintStyle As BarItemPaintStyle
        Private _alignment As BarItemLinkAlignment
        Private _shortcut As BarShortcut
        Private _ownFont As Font
        Private _useOwnFont As Boolean
        Friend ReadOnly Views As New List(Of ToolStripItem)

        Public Event ItemClick As ItemClickEventHandler

        Public Property Manager As BarManager
        Public Property Id As Integer
        Public Property Name As String
        Public Property Tag As Object

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                UpdateViews()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return _glyph
            End Get
            Set(value As Image)
                _glyph = value
                UpdateViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateViews()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                UpdateViews()
            End Set
        End Property

        Public Property PaintStyle As BarItemPaintStyle
            Get
                Return _paintStyle
            End Get
            Set(value As BarItemPaintStyle)
                _paintStyle = value
                UpdateViews()
            End Set
        End Property

        Public Property Alignment As BarItemLinkAlignment
            Get
                Return _alignment
            End Get
            Set(value As BarItemLinkAlignment)
                _alignment = value
                UpdateViews()
            End Set
        End Property

        Public Property ItemShortcut As BarShortcut
            Get
                Return _shortcut
            End Get
            Set(value As BarShortcut)
                _shortcut = value
                UpdateViews()
            End Set
        End Property

        Public Property OwnFont As Font
            Get
                Return _ownFont
            End Get
            Set(value As Font)
                _ownFont = value
                UpdateViews()
            End Set
        End Property

        Public Property UseOwnFont As Boolean
            Get
                Return _useOwnFont
            End Get
            Set(value As Boolean)
                _useOwnFont = value
                UpdateViews()
            End Set
        End Property

        ' Does what a user's click on the item does (nothing while the item is disabled).
        Public Sub PerformClick()
            OnClick()
        End Sub

        Protected Overridable Sub OnClick()
            If Not Enabled Then Return
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ' The real strip item for one link; it is kept in step with this item's properties.
        Friend Function CreateView(link As BarItemLink, place As ViewPlace) As ToolStripItem
            Dim view = NewView(place)
            view.Tag = link
            AddHandler view.Click, Sub() OnClick()
            Views.Add(view)
            ApplyTo(view)
            Return view
        End Function

        Friend Overridable Sub RemoveView(view As ToolStripItem)
            Views.Remove(view)
        End Sub

        Friend Overridable Function NewView(place As ViewPlace) As ToolStripItem
            If place = ViewPlace.Menu OrElse place = ViewPlace.DropDown Then Return New ToolStripMenuItem
            Return New ToolStripButton
        End Function

        Friend Sub UpdateViews()
            For Each view In Views
                ApplyTo(view)
            Next
        End Sub

        Protected Overridable Sub ApplyTo(view As ToolStripItem)
            Dim link = DirectCast(view.Tag, BarItemLink)
            view.Enabled = Enabled
            view.Available = (Visibility = BarItemVisibility.Always)
            view.Alignment = If(Alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            If link.Width > 0 Then view.AutoSize = False : view.Width = link.Width
            ' An edit item's editor keeps its own text.
            If TypeOf view Is ToolStripControlHost Then Return
            view.Text = link.Caption
            view.Image = Glyph
            If UseOwnFont AndAlso OwnFont IsNot Nothing Then view.Font = OwnFont
            If TypeOf view Is ToolStripMenuItem OrElse Glyph Is Nothing OrElse PaintStyle = BarItemPaintStyle.CaptionGlyph Then
                view.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Else
                view.DisplayStyle = ToolStripItemDisplayStyle.Image
            End If
            Dim menuItem = TryCast(view, ToolStripMenuItem)
            If menuItem IsNot Nothing AndAlso ItemShortcut IsNot Nothing Then
                Try
                    menuItem.ShortcutKeys = ItemShortcut.Key
                Catch ex As InvalidEnumArgumentException
                    menuItem.ShortcutKeyDisplayString = ItemShortcut.Key.ToString()
                End Try
            End If
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Sub New()
        End Sub

        Public Sub New(manager As BarManager, checked As Boolean)
            If manager IsNot Nothing Then manager.Items.Add(Me)
            _checked = checked
        End Sub

        ' Within a group (GroupIndex not 0) checking one item unchecks the others; AllowAllUp
        ' lets a click uncheck the checked item of a group.
        Public Property GroupIndex As Integer
        Public Property AllowAllUp As Boolean

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                If value AndAlso GroupIndex <> 0 AndAlso Manager IsNot Nothing Then
                    For Each other In Manager.Items.OfType(Of BarCheckItem)().ToArray()
                        If other IsNot Me AndAlso other.GroupIndex = GroupIndex Then other.Checked = False
                    Next
                End If
                UpdateViews()
                ' The designer's values (set while the manager initializes) raise no event.
                If Manager Is Nothing OrElse Not Manager.IsLoading Then RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me))
            End Set
        End Property

        Protected Overrides Sub OnClick()
            If Not Enabled Then Return
            If Not (Checked AndAlso GroupIndex <> 0 AndAlso Not AllowAllUp) Then Checked = Not Checked
            MyBase.OnClick()
        End Sub

        Protected Overrides Sub ApplyTo(view As ToolStripItem)
            MyBase.ApplyTo(view)
            If TypeOf view Is ToolStripMenuItem Then DirectCast(view, ToolStripMenuItem).Checked = Checked
            If TypeOf view Is ToolStripButton Then DirectCast(view, ToolStripButton).Checked = Checked
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Private _autoSize As BarStaticItemSize = BarStaticItemSize.Content
        Private _border As BorderStyles
        Private _textAlignment As StringAlignment

        Public Property AutoSize As BarStaticItemSize
            Get
                Return _autoSize
            End Get
            Set(value As BarStaticItemSize)
                _autoSize = value
                UpdateViews()
            End Set
        End Property

        ' Recorded only: the item sizes to its content or springs.
        Public Property Width As Integer

        Public Property Border As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                UpdateViews()
            End Set
        End Property

        Public Property TextAlignment As StringAlignment
            Get
                Return _textAlignment
            End Get
            Set(value As StringAlignment)
                _textAlignment = value
                UpdateViews()
            End Set
        End Property

        Friend Overrides Function NewView(place As ViewPlace) As ToolStripItem
            If place = ViewPlace.Status Then Return New ToolStripStatusLabel
            Return New ToolStripLabel
        End Function

        Protected Overrides Sub ApplyTo(view As ToolStripItem)
            MyBase.ApplyTo(view)
            view.TextAlign = If(TextAlignment = StringAlignment.Far, ContentAlignment.MiddleRight,
                                If(TextAlignment = StringAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            Dim status = TryCast(view, ToolStripStatusLabel)
            If status IsNot Nothing Then
                status.Spring = (AutoSize = BarStaticItemSize.Spring)
                status.BorderSides = If(Border = BorderStyles.NoBorder OrElse Border = BorderStyles.Default, ToolStripStatusLabelBorderSides.None, ToolStripStatusLabelBorderSides.All)
            End If
        End Sub
    End Class

    ' A drop-down menu of links: a sub menu in menus, a drop-down button on tool and status bars.
    Public Class BarSubItem
        Inherits BarItem

        Private ReadOnly _views As LinkViews

        Public Event Popup As EventHandler

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
            _views = New LinkViews(ItemLinks)
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function

        Friend Overrides Function NewView(place As ViewPlace) As ToolStripItem
            Dim view As ToolStripDropDownItem
            If place = ViewPlace.Menu OrElse place = ViewPlace.DropDown Then
                view = New ToolStripMenuItem
            Else
                view = New ToolStripDropDownButton
            End If
            AddHandler view.DropDownOpening, Sub() RaiseEvent Popup(Me, EventArgs.Empty)
            _views.AddTarget(view.DropDownItems, ViewPlace.DropDown)
            Return view
        End Function

        Friend Overrides Sub RemoveView(view As ToolStripItem)
            MyBase.RemoveView(view)
            _views.RemoveTarget(DirectCast(view, ToolStripDropDownItem).DropDownItems)
        End Sub
    End Class

    ' Shows its repository item's editor (progress bar, spin box, track bar, text box) on the bar.
    Public Class BarEditItem
        Inherits BarItem

        Private _edit As RepositoryItem
        Private _editValue As Object

        Public Property Edit As RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As RepositoryItem)
                _edit = value
                UpdateViews()
            End Set
        End Property

        Public Property EditValue As Object
            Get
                For Each view As ToolStripControlHost In Views
                    Return RepositoryItem.GetEditorValue(view.Control)
                Next
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                For Each view As ToolStripControlHost In Views
                    RepositoryItem.SetEditorValue(view.Control, value)
                Next
            End Set
        End Property

        Friend Overrides Function NewView(place As ViewPlace) As ToolStripItem
            Dim editor = If(_edit Is Nothing, New TextBox, _edit.CreateEditor())
            If _editValue IsNot Nothing Then RepositoryItem.SetEditorValue(editor, _editValue)
            Return New ToolStripControlHost(editor)
        End Function
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
        Public Property DrawSizeGrip As Boolean
        Public Property MultiLine As Boolean
        Public Property DisableClose As Boolean
        Public Property DisableCustomization As Boolean
    End Class

    ' A menu bar, toolbar or status bar; shown as a strip once its manager has a form.
    Public Class Bar
        Inherits Component

        Private _visible As Boolean = True
        Private _dockStyle As BarDockStyle = BarDockStyle.Top
        Private ReadOnly _views As LinkViews
        Friend Strip As ToolStrip

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
            _views = New LinkViews(ItemLinks)
        End Sub

        Public Property Manager As BarManager
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property FloatLocation As Point
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Strip IsNot Nothing Then Strip.Visible = value
            End Set
        End Property

        Public Property DockStyle As BarDockStyle
            Get
                Return _dockStyle
            End Get
            Set(value As BarDockStyle)
                _dockStyle = value
                If Strip IsNot Nothing Then Strip.Dock = ToDock(value)
            End Set
        End Property

        Private Shared Function ToDock(style As BarDockStyle) As DockStyle
            Return If(style = BarDockStyle.Bottom, System.Windows.Forms.DockStyle.Bottom, System.Windows.Forms.DockStyle.Top)
        End Function

        Friend Sub Realize(host As Control)
            If Strip IsNot Nothing Then Return
            Dim place As ViewPlace
            If Manager IsNot Nothing AndAlso Me Is Manager.MainMenu Then
                Strip = New MenuStrip : place = ViewPlace.Menu
                If TypeOf host Is Form Then DirectCast(host, Form).MainMenuStrip = Strip
            ElseIf Manager IsNot Nothing AndAlso Me Is Manager.StatusBar Then
                Strip = New StatusStrip With {.SizingGrip = OptionsBar.DrawSizeGrip} : place = ViewPlace.Status
            Else
                Strip = New ToolStrip : place = ViewPlace.Tool
            End If
            Strip.Name = BarName
            Strip.Text = Text
            Strip.Dock = ToDock(DockStyle)
            ' A back colour the strip can't show (alpha below 255, which Mono paints black) leaves its own.
            If Appearance.Options.UseBackColor AndAlso Appearance.BackColor.A = 255 Then Strip.BackColor = Appearance.BackColor
            Strip.Visible = _visible
            _views.AddTarget(Strip.Items, place)
            host.Controls.Add(Strip)
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
    End Class

    Public Class BarCollection
        Inherits Collection(Of Bar)

        Private ReadOnly _manager As BarManager

        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub

        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, bar As Bar)
            MyBase.InsertItem(index, bar)
            bar.Manager = _manager
            _manager.BarAdded(bar)
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)

        Private ReadOnly _manager As BarManager

        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            item.Manager = _manager
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private _form As Control
        Private _initializing As Boolean
        Private _built As Boolean

        Public Sub New()
            Bars = New BarCollection(Me)
            Items = New BarItems(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As BarCollection
        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property DockControls As New Collection(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If Not _initializing Then Build()
            End Set
        End Property

        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _initializing
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Build()
        End Sub

        Friend Sub BarAdded(bar As Bar)
            If _built Then bar.Realize(_form)
        End Sub

        ' Adds the strips to the form. A docked control added later lies further out, so the main
        ' menu goes in after the other top bars and the status bar after the other bottom bars.
        Private Sub Build()
            If _built OrElse _form Is Nothing Then Return
            _built = True
            For Each dc In DockControls
                dc.Visible = False
            Next
            Dim order = Bars.OrderBy(Function(b) If(b Is MainMenu OrElse b Is StatusBar, 1, 0)).ThenByDescending(Function(b) b.DockRow)
            For Each b In order.ToArray()
                b.Realize(_form)
            Next
        End Sub

        ' The bars' visibility and dock side, kept under <path>\BarManager (HKEY_CURRENT_USER unless
        ' the path names its hive).
        Public Sub SaveLayoutToRegistry(path As String)
            Using key = LayoutRegistry.OpenKey(path & "\BarManager", True)
                For Each b In Bars
                    key.SetValue(b.BarName & ".Visible", If(b.Visible, 1, 0))
                    key.SetValue(b.BarName & ".DockStyle", CInt(b.DockStyle))
                Next
            End Using
        End Sub

        Public Sub RestoreLayoutFromRegistry(path As String)
            Using key = LayoutRegistry.OpenKey(path & "\BarManager", False)
                If key Is Nothing Then Return
                For Each b In Bars
                    Dim v = key.GetValue(b.BarName & ".Visible")
                    If v IsNot Nothing Then b.Visible = CInt(v) <> 0
                    Dim d = key.GetValue(b.BarName & ".DockStyle")
                    If d IsNot Nothing Then b.DockStyle = CType(CInt(d), BarDockStyle)
                Next
            End Using
        End Sub
    End Class

    ' A context menu of links; the suite never shows it, so its links are only kept.
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property Name As String
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Friend Module LayoutRegistry
        ' Opens a key named with or without its hive (HKEY_CURRENT_USER when none is named).
        Friend Function OpenKey(path As String, writable As Boolean) As Microsoft.Win32.RegistryKey
            Dim parts = path.Split(New Char() {"\"c}, StringSplitOptions.RemoveEmptyEntries).ToList()
            Dim root = Microsoft.Win32.Registry.CurrentUser
            If parts.Count > 0 AndAlso parts(0).StartsWith("HKEY_", StringComparison.OrdinalIgnoreCase) Then
                If parts(0).Equals("HKEY_LOCAL_MACHINE", StringComparison.OrdinalIgnoreCase) Then root = Microsoft.Win32.Registry.LocalMachine
                parts.RemoveAt(0)
            End If
            Dim name = String.Join("\", parts)
            If writable Then Return root.CreateSubKey(name)
            Return root.OpenSubKey(name)
        End Function
    End Module

End Namespace
