' Stands in for LidorSystems.IntegralUI.Lists columns, items, sub-items, groups and their
' collections, written from the suite's callers (DiskDefrag, RecoveryCenter, RegistryEditor, RegistryRepair, StartupMgr): only the members they use.
' Each object passes its changes on to the ListView that shows it (ListView.vb).

Imports System.Collections.ObjectModel
Imports LidorSystems.IntegralUI.Lists.Style

Namespace LidorSystems.IntegralUI.Lists

    ''' <summary>What a column's cells show. Only ProgressBar changes the display (the sub-item's
    ''' Value as a percentage); the others show the sub-item's text or content. RegistryRepair's frm_errors
    ''' designer sets the values 3 and 5 as numbers, which show text.</summary>
    Public Enum ColumnContentType
        [Default] = 0
        Text = 1
        ColoredText = 2
        ProgressBar = 4
        FileSystemLocation = 6
    End Enum

    Public Enum ColumnFixedType
        None
        Fixed
    End Enum

    Public Enum ContentControlVisibility
        None
        Hidden
    End Enum

    ' ---------------------------------------------------------------- columns

    Public MustInherit Class ListBaseColumn
        Inherits ObjectBase

        Private _headerText As String = ""
        Private _width As Integer = 100
        Private _contentType As ColumnContentType = ColumnContentType.Default

        Friend Owner As ListView

        Public Property HeaderText As String
            Get
                Return _headerText
            End Get
            Set(ByVal value As String)
                _headerText = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                If value = _width Then Return
                _width = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Set by the list when the user drags the column's edge.</summary>
        Friend Sub SetWidthFromList(ByVal value As Integer)
            _width = value
        End Sub

        Public Property ContentType As ColumnContentType
            Get
                Return _contentType
            End Get
            Set(ByVal value As ColumnContentType)
                _contentType = value
                If Owner IsNot Nothing Then Owner.SyncAllItems()
            End Set
        End Property

        Public Property FooterText As String
        Public Property FixedWidth As Boolean
        Public Property Fixed As ColumnFixedType
        Public Property ContentControlVisibility As ContentControlVisibility
        Public Property FormatStyle As ListColumnFormatStyle
        Public Property Selected As Boolean

        Protected Friend Overrides Sub OnChanged()
            If Owner IsNot Nothing Then Owner.SyncColumn(Me)
        End Sub
    End Class

    Public Class ListViewColumn
        Inherits ListBaseColumn
    End Class

    ' ---------------------------------------------------------------- sub-items

    Public MustInherit Class ListBaseSubItem
        Inherits ObjectBase

        Private _content As String = ""
        Private _value As Integer
        Private _imageIndex As Integer = -1

        Friend Item As ListBaseItem

        ''' <summary>HTML-like text; shown without its tags. A link in it (&lt;a href="..."&gt;)
        ''' raises the list's ItemObjectClicked when the cell is clicked.</summary>
        Public Property Content As String
            Get
                Return _content
            End Get
            Set(ByVal value As String)
                _content = If(value, "")
                OnChanged()
            End Set
        End Property

        ''' <summary>The progress shown in a ProgressBar column (0 to 100).</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(ByVal value As Integer)
                _value = value
                OnChanged()
            End Set
        End Property

        Public Property ImageIndex As Integer
            Get
                Return _imageIndex
            End Get
            Set(ByVal value As Integer)
                _imageIndex = value
                OnChanged()
            End Set
        End Property

        Public Property FocusedStyle As ListItemColorStyle
        Public Property ControlImageCaptured As ControlImageCaptured
        Public Property Selected As Boolean

        Protected Friend Overrides Sub OnChanged()
            If Item IsNot Nothing Then Item.OnChanged()
        End Sub
    End Class

    Public Class ListViewSubItem
        Inherits ListBaseSubItem
    End Class

    ' ---------------------------------------------------------------- items

    Public MustInherit Class ListBaseItem
        Inherits ObjectBase

        Private _checked As Boolean
        Private _checkState As CheckState = CheckState.Unchecked
        Private _selected As Boolean
        Private _imageIndex As Integer = -1
        Private _image As System.Drawing.Image

        Friend Owner As ListView
        ''' <summary>The Windows Forms item that shows this item while it is in a list.</summary>
        Friend Twin As System.Windows.Forms.ListViewItem

        ''' <summary>Checking from code raises the list's AfterCheck, as a click does.</summary>
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If value = _checked Then Return
                _checked = value
                _checkState = If(value, CheckState.Checked, CheckState.Unchecked)
                If Owner IsNot Nothing Then
                    Owner.SyncItem(Me)
                    Owner.RaiseAfterCheck(Me)
                End If
            End Set
        End Property

        ''' <summary>Set by the list when the user clicks the check box; AfterCheck follows.</summary>
        Friend Sub SetCheckedFromList(ByVal value As Boolean)
            _checked = value
            _checkState = If(value, CheckState.Checked, CheckState.Unchecked)
        End Sub

        Public Property CheckState As CheckState
            Get
                Return _checkState
            End Get
            Set(ByVal value As CheckState)
                Checked = (value = CheckState.Checked)
                _checkState = value
            End Set
        End Property

        ''' <summary>False keeps the user from changing this item's check box.</summary>
        Public Property CheckBoxVisible As Boolean = True

        ''' <summary>Selecting from code raises the list's AfterSelect, as a click does.</summary>
        Public Property Selected As Boolean
            Get
                If Twin IsNot Nothing Then Return Twin.Selected
                Return _selected
            End Get
            Set(ByVal value As Boolean)
                If Owner IsNot Nothing Then
                    Owner.SelectItem(Me, value)
                Else
                    _selected = value
                End If
            End Set
        End Property

        Public Property ImageIndex As Integer
            Get
                Return _imageIndex
            End Get
            Set(ByVal value As Integer)
                _imageIndex = value
                OnChanged()
            End Set
        End Property

        ''' <summary>An image of the item's own, shown when the list has no ImageList.</summary>
        Public Property Image As System.Drawing.Image
            Get
                Return _image
            End Get
            Set(ByVal value As System.Drawing.Image)
                _image = value
                OnChanged()
            End Set
        End Property

        Public Property SelectedImageIndex As Integer = -1
        Public Property SelectedImage As System.Drawing.Image

        ''' <summary>The item's position in its list, or -1.</summary>
        Public ReadOnly Property Index As Integer
            Get
                If Owner Is Nothing Then Return -1
                Return Owner.Items.IndexOf(DirectCast(Me, ListViewItem))
            End Get
        End Property

        Protected Friend Overrides Sub OnChanged()
            If Owner IsNot Nothing Then Owner.SyncItem(Me)
        End Sub
    End Class

    ''' <summary>A row. SubItems(0) is the first column; Text shows there only when the item
    ''' has no sub-items.</summary>
    Public Class ListViewItem
        Inherits ListBaseItem

        Private ReadOnly _subItems As ListViewSubItemCollection
        Private _group As ListViewGroup

        Public Sub New()
            _subItems = New ListViewSubItemCollection(Me)
        End Sub

        Public ReadOnly Property SubItems As ListViewSubItemCollection
            Get
                Return _subItems
            End Get
        End Property

        Public Property Group As ListViewGroup
            Get
                Return _group
            End Get
            Set(ByVal value As ListViewGroup)
                _group = value
                OnChanged()
            End Set
        End Property
    End Class

    ' ---------------------------------------------------------------- groups

    Public Class ListViewGroup
        Inherits ObjectBase

        Private _headerText As String = ""
        Private _name As String = ""

        Friend Owner As ListView
        Friend ReadOnly Twin As New System.Windows.Forms.ListViewGroup()

        Public Property HeaderText As String
            Get
                Return _headerText
            End Get
            Set(ByVal value As String)
                _headerText = If(value, "")
                Twin.Header = _headerText
            End Set
        End Property

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
                Twin.Name = _name
            End Set
        End Property

        Public Property FormatStyle As ListViewGroupFormatStyle
        Public Property HoverStyle As ListViewGroupColorStyle
        Public Property NormalStyle As ListViewGroupColorStyle

        Protected Friend Overrides Sub OnChanged()
        End Sub
    End Class

    ' ---------------------------------------------------------------- collections

    Public Class ListViewColumnCollection
        Inherits ReadOnlyCollection(Of ListViewColumn)

        Private ReadOnly _owner As ListView

        Friend Sub New(ByVal owner As ListView)
            MyBase.New(New List(Of ListViewColumn))
            _owner = owner
        End Sub

        Public Sub Add(ByVal column As ListViewColumn)
            Items.Add(column)
            _owner.AddColumn(column)
        End Sub

        Public Sub AddRange(ByVal columns As Object())
            For Each column As ListViewColumn In columns
                Add(column)
            Next
        End Sub
    End Class

    Public Class ListViewItemCollection
        Inherits ReadOnlyCollection(Of ListViewItem)

        Private ReadOnly _owner As ListView

        Friend Sub New(ByVal owner As ListView)
            MyBase.New(New List(Of ListViewItem))
            _owner = owner
        End Sub

        Public Function Add(ByVal item As ListViewItem) As ListViewItem
            Items.Add(item)
            _owner.AddItem(item)
            Return item
        End Function

        ''' <summary>Adds an item whose Text shows in the first column: its first sub-item holds
        ''' the text, so sub-items added to it after that fill the next columns.</summary>
        Public Function Add(ByVal text As String) As ListViewItem
            Dim item As New ListViewItem
            item.Text = text
            item.SubItems.Add(text)
            Return Add(item)
        End Function

        Public Sub AddRange(ByVal newItems As Object())
            For Each item As ListViewItem In newItems
                Add(item)
            Next
        End Sub

        Public Sub Remove(ByVal item As ListViewItem)
            Dim i As Integer = IndexOf(item)
            If i >= 0 Then RemoveAt(i)
        End Sub

        Public Sub RemoveAt(ByVal index As Integer)
            Dim item As ListViewItem = Items(index)
            Items.RemoveAt(index)
            _owner.RemoveItem(item)
        End Sub

        Public Sub Clear()
            Dim old As New List(Of ListViewItem)(Items)
            Items.Clear()
            _owner.ClearItems(old)
        End Sub
    End Class

    Public Class ListViewSubItemCollection
        Inherits ReadOnlyCollection(Of ListViewSubItem)

        Private ReadOnly _item As ListViewItem

        Friend Sub New(ByVal item As ListViewItem)
            MyBase.New(New List(Of ListViewSubItem))
            _item = item
        End Sub

        Public Sub Add(ByVal subItem As ListViewSubItem)
            Items.Add(subItem)
            subItem.Item = _item
            _item.OnChanged()
        End Sub

        ''' <summary>Adds a sub-item showing Text (RegistryEditor's search results add theirs by late binding).</summary>
        Public Sub Add(ByVal text As String)
            Add(New ListViewSubItem With {.Text = text})
        End Sub

        Public Sub AddRange(ByVal subItems As Object())
            For Each subItem As ListViewSubItem In subItems
                Add(subItem)
            Next
        End Sub
    End Class

    Public Class ListViewGroupCollection
        Inherits ReadOnlyCollection(Of ListViewGroup)

        Private ReadOnly _owner As ListView

        Friend Sub New(ByVal owner As ListView)
            MyBase.New(New List(Of ListViewGroup))
            _owner = owner
        End Sub

        Public Sub Add(ByVal group As ListViewGroup)
            Items.Add(group)
            _owner.AddGroup(group)
        End Sub

        Public Sub AddRange(ByVal groups As Object())
            For Each group As ListViewGroup In groups
                Add(group)
            Next
        End Sub
    End Class

    ''' <summary>The selected items, in list order; Clear deselects them.</summary>
    Public Class SelectedListViewItemCollection
        Inherits ReadOnlyCollection(Of ListViewItem)

        Friend Sub New(ByVal selected As IList(Of ListViewItem))
            MyBase.New(selected)
        End Sub

        Public Sub Clear()
            For Each item As ListViewItem In New List(Of ListViewItem)(Items)
                item.Selected = False
            Next
        End Sub
    End Class

End Namespace
