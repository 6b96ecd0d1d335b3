' Stands in for LidorSystems.IntegralUI.Lists.ListView, written from the suite's callers (DiskDefrag,
' RecoveryCenter, RegistryEditor, RegistryRepair, StartupMgr): only the members they use. It is a control holding a Windows Forms ListView in
' Details view inside ContentPanel; the IntegralUI columns, items, sub-items and groups
' (ListObjects.vb) are shown through Windows Forms twins. Style properties are recorded only.

Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports WF = System.Windows.Forms

Namespace LidorSystems.IntegralUI.Lists

    Public Class ListView
        Inherits WF.Control
        Implements ISupportInitialize

        Private ReadOnly _panel As New WF.Panel()
        Private ReadOnly _list As New WF.ListView()
        Private ReadOnly _columns As ListViewColumnCollection
        Private ReadOnly _items As ListViewItemCollection
        Private ReadOnly _groups As ListViewGroupCollection
        Private _imageList As WF.ImageList
        Private _ownImages As WF.ImageList
        Private ReadOnly _ownImageIndex As New Dictionary(Of System.Drawing.Image, Integer)
        Private _focused As ListViewItem
        ' Set while this class changes the Windows Forms list, so its events are not taken as
        ' the user's.
        Private _syncing As Boolean
        Private _batching As Boolean

        ''' <summary>An item was selected, by a click or from code; Object is the item.</summary>
        Public Event AfterSelect As ObjectEventHandler
        ''' <summary>An item's check box changed, by a click or from code; Object is the item.</summary>
        Public Event AfterCheck As ObjectEventHandler
        ''' <summary>A link in a sub-item's content was clicked; Object is a LinkLabel whose
        ''' Links(0).LinkData is the link's href.</summary>
        Public Event ItemObjectClicked As ObjectClickEventHandler
        ''' <summary>The user changed a column's width; Object is the column.</summary>
        Public Event ColumnResized As ObjectEventHandler

        Public Sub New()
            _columns = New ListViewColumnCollection(Me)
            _items = New ListViewItemCollection(Me)
            _groups = New ListViewGroupCollection(Me)
            _list.View = WF.View.Details
            _list.FullRowSelect = True
            _list.HideSelection = False
            _list.MultiSelect = False
            _list.ShowGroups = False
            _list.Dock = WF.DockStyle.Fill
            _panel.Dock = WF.DockStyle.Fill
            _panel.Controls.Add(_list)
            Controls.Add(_panel)
            AddHandler _list.ItemChecked, AddressOf OnListItemChecked
            AddHandler _list.ItemSelectionChanged, AddressOf OnListItemSelectionChanged
            AddHandler _list.ColumnWidthChanged, AddressOf OnListColumnWidthChanged
            AddHandler _list.MouseClick, AddressOf OnListMouseClick
            AddHandler _list.DoubleClick, Sub(sender, e) OnDoubleClick(e)
        End Sub

        ' ------------------------------------------------------------ properties

        Public ReadOnly Property Columns As ListViewColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Items As ListViewItemCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property Groups As ListViewGroupCollection
            Get
                Return _groups
            End Get
        End Property

        ''' <summary>The panel that holds the rows (the Windows Forms ListView).</summary>
        Public ReadOnly Property ContentPanel As WF.Panel
            Get
                Return _panel
            End Get
        End Property

        Public Property CheckBoxes As Boolean
            Get
                Return _list.CheckBoxes
            End Get
            Set(ByVal value As Boolean)
                _list.CheckBoxes = value
                SyncAllItems()
            End Set
        End Property

        Public Property ShowGroups As Boolean
            Get
                Return _list.ShowGroups
            End Get
            Set(ByVal value As Boolean)
                _list.ShowGroups = value
            End Set
        End Property

        Public Property ImageList As WF.ImageList
            Get
                Return _imageList
            End Get
            Set(ByVal value As WF.ImageList)
                _imageList = value
                _list.SmallImageList = If(value, _ownImages)
                SyncAllItems()
            End Set
        End Property

        ''' <summary>The first selected item, or Nothing.</summary>
        Public ReadOnly Property SelectedItem As ListViewItem
            Get
                Dim selected As SelectedListViewItemCollection = SelectedItems
                If selected.Count = 0 Then Return Nothing
                Return selected(0)
            End Get
        End Property

        Public ReadOnly Property SelectedItems As SelectedListViewItemCollection
            Get
                Dim selected As New List(Of ListViewItem)
                For Each item As ListViewItem In _items
                    If item.Twin.Selected Then selected.Add(item)
                Next
                Return New SelectedListViewItemCollection(selected)
            End Get
        End Property

        Public ReadOnly Property CheckedItems As ObjectModel.ReadOnlyCollection(Of ListViewItem)
            Get
                Dim checkedList As New List(Of ListViewItem)
                For Each item As ListViewItem In _items
                    If item.Checked Then checkedList.Add(item)
                Next
                Return checkedList.AsReadOnly()
            End Get
        End Property

        ''' <summary>The item selected last (by a click or from code) while it is still in the
        ''' list, else the first selected item.</summary>
        Public ReadOnly Property FocusedItem As ListViewItem
            Get
                If _focused IsNot Nothing AndAlso _focused.Owner Is Me Then Return _focused
                Return SelectedItem
            End Get
        End Property

        ''' <summary>The area the rows are drawn in.</summary>
        Public Function GetClientRect() As System.Drawing.Rectangle
            Return _list.ClientRectangle
        End Function

        ' Recorded only.
        Public Property ColumnSpacing As Integer
        Public Property GroupSpacing As Integer
        Public Property Footer As Boolean
        Public Property ShowHorizontalScroll As Boolean = True
        Public Property ScrollBarUseTheme As Boolean
        Public Property ColumnFormatStyle As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Public Property FormatStyle As LidorSystems.IntegralUI.Style.ControlFormatStyle
        Public Property GroupFormatStyle As LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Public Property SubItemFormatStyle As LidorSystems.IntegralUI.Lists.Style.ListItemFormatStyle

        ' ------------------------------------------------------------ layout

        ''' <summary>Holds the row drawing until ResumeLayout, so long fills stay quick. Not counted:
        ''' one ResumeLayout ends any number of SuspendLayout calls.</summary>
        Public Overloads Sub SuspendLayout()
            If _batching Then Return
            _list.BeginUpdate()
            _batching = True
        End Sub

        Public Overloads Sub ResumeLayout()
            ResumeLayout(True)
        End Sub

        Public Overloads Sub ResumeLayout(ByVal performLayout As Boolean)
            If _batching Then
                _batching = False
                _list.EndUpdate()
            End If
            If performLayout Then MyBase.PerformLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            _list.Focus()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            _list.ContextMenuStrip = ContextMenuStrip
        End Sub

        ' ------------------------------------------------------------ clicks

        ''' <summary>Does what a mouse click on the item's cell in the given column does: selects
        ''' the item and, when the sub-item's content holds a link, raises ItemObjectClicked with
        ''' a LinkLabel for that link. For clicks made from code, such as a test's.</summary>
        Public Sub ClickSubItem(ByVal item As ListViewItem, ByVal columnIndex As Integer)
            item.Selected = True
            If columnIndex < 0 OrElse columnIndex >= item.SubItems.Count Then Return
            Dim subItem As ListViewSubItem = item.SubItems(columnIndex)
            If Not subItem.Visible Then Return
            Dim link As Match = FindLink(subItem.Content)
            If Not link.Success Then Return
            Dim label As New WF.LinkLabel()
            label.Text = PlainText(link.Groups(2).Value)
            label.Links.Clear()
            label.Links.Add(0, label.Text.Length, link.Groups(1).Value)
            RaiseEvent ItemObjectClicked(Me, New ObjectClickEventArgs(label))
        End Sub

        Private Sub OnListMouseClick(ByVal sender As Object, ByVal e As WF.MouseEventArgs)
            Dim hit As WF.ListViewHitTestInfo = _list.HitTest(e.Location)
            If hit.Item Is Nothing OrElse hit.SubItem Is Nothing Then Return
            ClickSubItem(DirectCast(hit.Item.Tag, ListViewItem), hit.Item.SubItems.IndexOf(hit.SubItem))
        End Sub

        ' ------------------------------------------------------------ events of the Windows Forms list

        Private Sub OnListItemChecked(ByVal sender As Object, ByVal e As WF.ItemCheckedEventArgs)
            If _syncing Then Return
            Dim item As ListViewItem = TryCast(e.Item.Tag, ListViewItem)
            If item Is Nothing OrElse item.Owner IsNot Me OrElse item.Checked = e.Item.Checked Then Return
            If Not item.CheckBoxVisible Then
                SyncItem(item)
                Return
            End If
            item.SetCheckedFromList(e.Item.Checked)
            RaiseAfterCheck(item)
        End Sub

        Private Sub OnListItemSelectionChanged(ByVal sender As Object, ByVal e As WF.ListViewItemSelectionChangedEventArgs)
            If _syncing OrElse Not e.IsSelected Then Return
            Dim item As ListViewItem = TryCast(e.Item.Tag, ListViewItem)
            If item Is Nothing OrElse item.Owner IsNot Me Then Return
            _focused = item
            RaiseEvent AfterSelect(Me, New ObjectEventArgs(item))
        End Sub

        Private Sub OnListColumnWidthChanged(ByVal sender As Object, ByVal e As WF.ColumnWidthChangedEventArgs)
            If _syncing OrElse e.ColumnIndex >= _columns.Count Then Return
            Dim column As ListViewColumn = _columns(e.ColumnIndex)
            Dim width As Integer = _list.Columns(e.ColumnIndex).Width
            If Not column.Visible Then
                SyncColumn(column)
            ElseIf width <> column.Width Then
                column.SetWidthFromList(width)
                RaiseEvent ColumnResized(Me, New ObjectEventArgs(column))
            End If
        End Sub

        Friend Sub RaiseAfterCheck(ByVal item As ListBaseItem)
            RaiseEvent AfterCheck(Me, New ObjectEventArgs(item))
        End Sub

        ' ------------------------------------------------------------ keeping the twins in step

        Friend Sub AddColumn(ByVal column As ListViewColumn)
            column.Owner = Me
            _list.Columns.Add(New WF.ColumnHeader())
            SyncColumn(column)
            SyncAllItems()
        End Sub

        Friend Sub SyncColumn(ByVal column As ListBaseColumn)
            Dim i As Integer = _columns.IndexOf(DirectCast(column, ListViewColumn))
            If i < 0 Then Return
            Dim header As WF.ColumnHeader = _list.Columns(i)
            Dim width As Integer = If(column.Visible, column.Width, 0)
            _syncing = True
            Try
                If header.Text <> column.HeaderText Then header.Text = column.HeaderText
                If header.Width <> width Then header.Width = width
            Finally
                _syncing = False
            End Try
        End Sub

        Friend Sub AddGroup(ByVal group As ListViewGroup)
            group.Owner = Me
            _list.Groups.Add(group.Twin)
        End Sub

        Friend Sub AddItem(ByVal item As ListViewItem)
            Dim selected As Boolean = item.Selected
            item.Owner = Me
            item.Twin = New WF.ListViewItem()
            item.Twin.Tag = item
            SyncItem(item)
            _syncing = True
            Try
                _list.Items.Add(item.Twin)
                If selected Then SelectOnly(item)
            Finally
                _syncing = False
            End Try
        End Sub

        Friend Sub RemoveItem(ByVal item As ListViewItem)
            _syncing = True
            Try
                _list.Items.Remove(item.Twin)
            Finally
                _syncing = False
            End Try
            item.Owner = Nothing
            item.Twin = Nothing
        End Sub

        Friend Sub ClearItems(ByVal old As List(Of ListViewItem))
            _syncing = True
            Try
                _list.Items.Clear()
            Finally
                _syncing = False
            End Try
            For Each item As ListViewItem In old
                item.Owner = Nothing
                item.Twin = Nothing
            Next
            If _ownImages IsNot Nothing Then _ownImages.Images.Clear()
            _ownImageIndex.Clear()
        End Sub

        Friend Sub SelectItem(ByVal item As ListBaseItem, ByVal value As Boolean)
            Dim wasSelected As Boolean = item.Twin.Selected
            _syncing = True
            Try
                If value Then
                    SelectOnly(item)
                Else
                    item.Twin.Selected = False
                End If
            Finally
                _syncing = False
            End Try
            If value AndAlso Not wasSelected Then
                _focused = DirectCast(item, ListViewItem)
                RaiseEvent AfterSelect(Me, New ObjectEventArgs(item))
            End If
        End Sub

        ''' <summary>Selects the item's twin and deselects the others (one item is selected at a time;
        ''' Mono's list leaves the others selected when the selection is made from code).</summary>
        Private Sub SelectOnly(ByVal item As ListBaseItem)
            For Each other As ListViewItem In _items
                If other IsNot item AndAlso other.Twin.Selected Then other.Twin.Selected = False
            Next
            item.Twin.Selected = True
        End Sub

        Friend Sub SyncAllItems()
            For Each item As ListViewItem In _items
                SyncItem(item)
            Next
        End Sub

        ''' <summary>Shows the item's cells, image, check mark and group on its twin.</summary>
        Friend Sub SyncItem(ByVal baseItem As ListBaseItem)
            Dim item As ListViewItem = DirectCast(baseItem, ListViewItem)
            Dim twin As WF.ListViewItem = item.Twin
            If item.Owner IsNot Me OrElse twin Is Nothing Then Return
            Dim cells As Integer = Math.Max(_columns.Count, 1)
            _syncing = True
            Try
                While twin.SubItems.Count < cells
                    twin.SubItems.Add("")
                End While
                While twin.SubItems.Count > cells
                    twin.SubItems.RemoveAt(twin.SubItems.Count - 1)
                End While
                twin.UseItemStyleForSubItems = False
                For c As Integer = 0 To cells - 1
                    Dim text As String = CellText(item, c)
                    If twin.SubItems(c).Text <> text Then twin.SubItems(c).Text = text
                    ' A cell with a link shows in the link colour.
                    Dim linked As Boolean = c < item.SubItems.Count AndAlso FindLink(item.SubItems(c).Content).Success
                    twin.SubItems(c).ForeColor = If(linked, System.Drawing.SystemColors.HotTrack, _list.ForeColor)
                Next
                Dim image As Integer = ImageIndexOf(item)
                If twin.ImageIndex <> image Then twin.ImageIndex = image
                If twin.Checked <> item.Checked Then twin.Checked = item.Checked
                Dim group As WF.ListViewGroup = Nothing
                If item.Group IsNot Nothing AndAlso item.Group.Owner Is Me Then group = item.Group.Twin
                If twin.Group IsNot group Then twin.Group = group
            Finally
                _syncing = False
            End Try
        End Sub

        Private Function CellText(ByVal item As ListViewItem, ByVal column As Integer) As String
            If column >= item.SubItems.Count Then
                Return If(column = 0, item.Text, "")
            End If
            Dim subItem As ListViewSubItem = item.SubItems(column)
            If Not subItem.Visible Then Return ""
            If column < _columns.Count AndAlso _columns(column).ContentType = ColumnContentType.ProgressBar Then
                Return subItem.Value & "%"
            End If
            If subItem.Content <> "" Then Return PlainText(subItem.Content)
            Return subItem.Text
        End Function

        Private Function ImageIndexOf(ByVal item As ListViewItem) As Integer
            If item.Image IsNot Nothing AndAlso _imageList Is Nothing Then
                Dim index As Integer
                If Not _ownImageIndex.TryGetValue(item.Image, index) Then
                    If _ownImages Is Nothing Then
                        _ownImages = New WF.ImageList()
                        _ownImages.ColorDepth = WF.ColorDepth.Depth32Bit
                        _ownImages.ImageSize = New System.Drawing.Size(16, 16)
                        _list.SmallImageList = _ownImages
                    End If
                    _ownImages.Images.Add(item.Image)
                    index = _ownImages.Images.Count - 1
                    _ownImageIndex(item.Image) = index
                End If
                Return index
            End If
            If item.ImageIndex >= 0 Then Return item.ImageIndex
            If item.SubItems.Count > 0 Then Return item.SubItems(0).ImageIndex
            Return -1
        End Function

        ''' <summary>The first link (&lt;a href="..."&gt;text&lt;/a&gt;) in HTML-like content.</summary>
        Private Shared Function FindLink(ByVal content As String) As Match
            Return Regex.Match(content, "<a\b[^>]*\bhref\s*=\s*[""']([^""']*)[""'][^>]*>(.*?)</a>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        End Function

        ''' <summary>The text of HTML-like content without its tags.</summary>
        Private Shared Function PlainText(ByVal content As String) As String
            Dim text As String = Regex.Replace(content, "<\s*(br|/p|/div)\b[^>]*>", " ", RegexOptions.IgnoreCase)
            text = Regex.Replace(text, "<[^>]*>", "")
            text = System.Net.WebUtility.HtmlDecode(text)
            Return Regex.Replace(text, "\s+", " ").Trim()
        End Function

    End Class

End Namespace
