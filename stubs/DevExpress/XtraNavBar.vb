' Stands in for DevExpress.XtraNavBar (DevExpress WinForms suite), written from the suite's callers.
' The navigation bar is a scrolling panel: each group a header button (a click folds it) over its
' links, each link a flat button whose click raises its item's LinkClicked; a group in
' ControlContainer style shows its container instead of links.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraNavBar

    Public Enum NavBarGroupStyle
        [Default]
        LargeIconsText
        ControlContainer
    End Enum

    Public Enum SkinExplorerBarViewScrollStyle
        [Default]
        ScrollButtons
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarItem
        Inherits Component

        Private _caption As String = ""
        Private _smallImage As Image
        Friend ReadOnly Views As New List(Of Button)

        Public Event LinkClicked As NavBarLinkEventHandler

        Public Property Name As String

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                For Each v In Views
                    v.Text = _caption
                Next
            End Set
        End Property

        Public Property SmallImage As Image
            Get
                Return _smallImage
            End Get
            Set(value As Image)
                _smallImage = value
                For Each v In Views
                    v.Image = value
                Next
            End Set
        End Property

        Friend Sub RaiseLinkClicked()
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs())
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class

    Public Class NavBarGroupControlContainer
        Inherits Panel
    End Class

    Public Class NavBarGroup
        Inherits Component

        Private _expanded As Boolean
        Friend Owner As NavBarControl

        Public Sub New()
            ItemLinks.Changed = Sub() Owner?.Rebuild()
        End Sub

        Public Property Name As String
        Public Property Caption As String = ""
        Public Property GroupStyle As NavBarGroupStyle
        Public Property GroupClientHeight As Integer
        Public Property ControlContainer As NavBarGroupControlContainer
        Public ReadOnly Property ItemLinks As New EditorItemCollection(Of NavBarItemLink)

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Owner?.Rebuild()
            End Set
        End Property
    End Class

    Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
    End Class

    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private _initializing As Boolean
        Private _borderStyle As BorderStyles
        Private ReadOnly _made As New List(Of Control)

        Public Sub New()
            AutoScroll = True
            Groups.Changed = Sub()
                                 For Each g In Groups
                                     g.Owner = Me
                                 Next
                                 Rebuild()
                             End Sub
        End Sub

        Public ReadOnly Property Groups As New EditorItemCollection(Of NavBarGroup)
        Public ReadOnly Property Items As New EditorItemCollection(Of NavBarItem)
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        Public Property ActiveGroup As NavBarGroup
        Public Property ContentButtonHint As String
        Public Property LinkInterval As Integer
        Public Property SkinExplorerBarViewScrollStyle As SkinExplorerBarViewScrollStyle
        Public Property View As ViewInfo.BaseViewInfoRegistrator

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub

        ' Lays the groups out again, top to bottom (a control docked later lies higher up).
        Friend Sub Rebuild()
            If _initializing Then Return
            SuspendLayout()
            For Each c In _made
                If TypeOf c.Tag Is NavBarItemLink Then DirectCast(c.Tag, NavBarItemLink).Item.Views.Remove(DirectCast(c, Button))
                Controls.Remove(c)
                c.Dispose()
            Next
            _made.Clear()
            For Each c In Controls.OfType(Of NavBarGroupControlContainer)().ToArray()
                c.Visible = False
            Next
            For i = Groups.Count - 1 To 0 Step -1
                Dim g = Groups(i)
                If g.Expanded Then
                    If g.GroupStyle = NavBarGroupStyle.ControlContainer AndAlso g.ControlContainer IsNot Nothing Then
                        Dim cc = g.ControlContainer
                        If cc.Parent IsNot Me Then Controls.Add(cc)
                        cc.Dock = DockStyle.Top
                        If g.GroupClientHeight > 0 Then cc.Height = g.GroupClientHeight
                        cc.Visible = True
                        cc.BringToFront()
                    Else
                        Dim links As New Panel With {.Dock = DockStyle.Top, .Height = g.ItemLinks.Count * (24 + LinkInterval) + 4}
                        For j = g.ItemLinks.Count - 1 To 0 Step -1
                            links.Controls.Add(MakeLinkButton(g.ItemLinks(j)))
                        Next
                        Add(links)
                    End If
                End If
                Dim group = g
                Dim header As New Button With {.Text = g.Caption, .Dock = DockStyle.Top, .Height = 26, .TextAlign = ContentAlignment.MiddleLeft, .FlatStyle = FlatStyle.Flat}
                AddHandler header.Click, Sub() group.Expanded = Not group.Expanded
                Add(header)
            Next
            ResumeLayout()
        End Sub

        Private Sub Add(c As Control)
            _made.Add(c)
            Controls.Add(c)
            c.BringToFront()
        End Sub

        Private Function MakeLinkButton(link As NavBarItemLink) As Button
            Dim b As New Button With {.Text = link.Caption, .Image = link.Item.SmallImage, .Dock = DockStyle.Top, .Height = 24 + LinkInterval,
                .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft,
                .TextImageRelation = TextImageRelation.ImageBeforeText, .Tag = link, .Cursor = Cursors.Hand}
            b.FlatAppearance.BorderSize = 0
            AddHandler b.Click, Sub() link.Item.RaiseLinkClicked()
            link.Item.Views.Add(b)
            _made.Add(b)
            Return b
        End Function

        ' Which groups are open, kept under <path>\NavBar (HKEY_CURRENT_USER unless the path names its hive).
        Public Sub SaveToRegistry(path As String)
            Using key = LayoutRegistry.OpenKey(path & "\NavBar", True)
                For Each g In Groups
                    key.SetValue(If(g.Name, g.Caption) & ".Expanded", If(g.Expanded, 1, 0))
                Next
            End Using
        End Sub

        Public Sub RestoreFromRegistry(path As String)
            Using key = LayoutRegistry.OpenKey(path & "\NavBar", False)
                If key Is Nothing Then Return
                For Each g In Groups
                    Dim v = key.GetValue(If(g.Name, g.Caption) & ".Expanded")
                    If v IsNot Nothing Then g.Expanded = CInt(v) <> 0
                Next
            End Using
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo

    Public Class BaseViewInfoRegistrator
    End Class

    Public Class SkinExplorerBarViewInfoRegistrator
        Inherits BaseViewInfoRegistrator
    End Class

End Namespace
