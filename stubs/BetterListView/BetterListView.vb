' Stand-in for ComponentOwl.BetterListView, written from the suite's caller (SysRestore frm_restore): a
' Windows Forms ListView in Details view whose columns, groups and items are BetterListView's own
' types. A group is shown through a Windows Forms group with its Header; its Font, Image and image
' alignment are recorded only, and so are GroupItemCheck and ShowDefaultGroupHeader.
Imports System.ComponentModel
Imports WF = System.Windows.Forms

Namespace ComponentOwl.BetterListView

    Public Class BetterListView
        Inherits WF.ListView
        Implements ISupportInitialize

        Public Property GroupItemCheck As Boolean = True
        Public Property ShowDefaultGroupHeader As Boolean = True
        Public Shadows ReadOnly Property Columns As BetterListViewColumnHeaderCollection
        Public Shadows ReadOnly Property Groups As BetterListViewGroupCollection

        Public Sub New()
            Columns = New BetterListViewColumnHeaderCollection(Me)
            Groups = New BetterListViewGroupCollection(Me)
            View = WF.View.Details
            FullRowSelect = True
            HideSelection = False
        End Sub

        ''' <summary>The images that items show by their ImageIndex.</summary>
        Public Property ImageList As WF.ImageList
            Get
                Return SmallImageList
            End Get
            Set(ByVal value As WF.ImageList)
                SmallImageList = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

    Public Class BetterListViewColumnHeader
        Inherits WF.ColumnHeader
    End Class

    Public Class BetterListViewColumnHeaderCollection
        Private ReadOnly _owner As BetterListView

        Friend Sub New(ByVal owner As BetterListView)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal columns As Object())
            For Each c As BetterListViewColumnHeader In columns
                DirectCast(_owner, WF.ListView).Columns.Add(c)
            Next
        End Sub
    End Class

    Public Enum BetterListViewImageAlignmentHorizontal
        ' The designer gives the value as a number.
        None = 0
    End Enum

    Public Class BetterListViewGroup
        Friend ReadOnly Twin As New WF.ListViewGroup()
        Public Property Name As String
        Public Property Font As System.Drawing.Font
        Public Property Image As System.Drawing.Image
        Public Property HeaderAlignmentHorizontalImage As BetterListViewImageAlignmentHorizontal

        Public Property Header As String
            Get
                Return Twin.Header
            End Get
            Set(ByVal value As String)
                Twin.Header = value
            End Set
        End Property
    End Class

    Public Class BetterListViewGroupCollection
        Inherits List(Of BetterListViewGroup)
        Private ReadOnly _owner As BetterListView

        Friend Sub New(ByVal owner As BetterListView)
            _owner = owner
        End Sub

        Public Shadows Sub AddRange(ByVal groups As Object())
            For Each g As BetterListViewGroup In groups
                Add(g)
                DirectCast(_owner, WF.ListView).Groups.Add(g.Twin)
            Next
        End Sub
    End Class

    Public Class BetterListViewItem
        Inherits WF.ListViewItem
        Private _group As BetterListViewGroup

        Public Shadows Property Group As BetterListViewGroup
            Get
                Return _group
            End Get
            Set(ByVal value As BetterListViewGroup)
                _group = value
                MyBase.Group = If(value Is Nothing, Nothing, value.Twin)
            End Set
        End Property
    End Class

End Namespace
