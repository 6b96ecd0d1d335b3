' Stands in for DevExpress.XtraEditors.Controls (DevExpress WinForms suite), written from the suite's callers:
' editor buttons, list items of combo boxes and radio groups, and the editors' enums.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Ellipsis
        Combo
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum

    Public Enum ProgressViewStyle
        Solid
        Broken
    End Enum

    ' A list that tells its owner when it changes, so the owner's real controls follow it.
    Public Class EditorItemCollection(Of T)
        Inherits Collection(Of T)

        Friend Changed As Action

        Public Sub AddRange(range As T())
            For Each i In range
                Items.Add(i)
            Next
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            Changed?.Invoke()
        End Sub
    End Class

    Public Class ComboBoxItemCollection
        Inherits EditorItemCollection(Of Object)
    End Class

    Public Class ImageComboBoxItem
        Public Sub New()
        End Sub

        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public Property Description As String
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits EditorItemCollection(Of ImageComboBoxItem)
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String
    End Class

    Public Class RadioGroupItemCollection
        Inherits EditorItemCollection(Of RadioGroupItem)
    End Class

    Public Class CheckedListBoxItem
        Private _checkState As CheckState
        Friend Owner As CheckedListBoxControl

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Description As String

        ' The state of the item's real check box once it is in a list.
        Public Property CheckState As CheckState
            Get
                Dim i = If(Owner Is Nothing, -1, Owner.Items.IndexOf(Me))
                Return If(i < 0, _checkState, Owner.GetItemCheckState(i))
            End Get
            Set(value As CheckState)
                _checkState = value
                Dim i = If(Owner Is Nothing, -1, Owner.Items.IndexOf(Me))
                If i >= 0 Then Owner.SetItemCheckState(i, value)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(Description, If(Value Is Nothing, "", Value.ToString()))
        End Function
    End Class

    ' The items of a CheckedListBoxControl, kept in step with its real list.
    Public Class CheckedListBoxItemCollection
        Inherits Collection(Of CheckedListBoxItem)

        Private ReadOnly _owner As CheckedListBoxControl

        Friend Sub New(owner As CheckedListBoxControl)
            _owner = owner
        End Sub

        Public Overloads Function Add(value As Object) As Integer
            Add(New CheckedListBoxItem(value))
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            Dim state = item.CheckState
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.BaseItems.Insert(index, item)
            _owner.SetItemCheckState(index, state)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Release(Items(index))
            MyBase.RemoveItem(index)
            _owner.BaseItems.RemoveAt(index)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each i In Items
                Release(i)
            Next
            MyBase.ClearItems()
            _owner.BaseItems.Clear()
        End Sub

        ' The item keeps its check state when it leaves the list.
        Private Shared Sub Release(item As CheckedListBoxItem)
            Dim state = item.CheckState
            item.Owner = Nothing
            item.CheckState = state
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As CheckedListBoxItem)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub
    End Class

    ' A button beside a button edit's text; each becomes a real Button.
    Public Class EditorButton
        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageAlignment As HorzAlignment, image As Image)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.IsLeft = isLeft
            Me.Image = image
        End Sub

        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property Image As Image
    End Class

    Public Class EditorButtonCollection
        Inherits EditorItemCollection(Of EditorButton)
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

End Namespace
