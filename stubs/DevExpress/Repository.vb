' Stands in for DevExpress.XtraEditors.Repository (DevExpress WinForms suite), written from the suite's callers.
' A repository item holds an editor's settings. Once attached to its editor (the editor's
' Properties) it applies them to that real control; a bar edit item asks it for a new editor.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _owner As Control
        Private _appearance As New AppearanceObject
        Private _borderStyle As BorderStyles

        Public Property Name As String
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        ' The editor these settings belong to (Nothing for an item kept in a repository).
        Public ReadOnly Property OwnerEdit As Control
            Get
                Return _owner
            End Get
        End Property

        ' NoBorder takes the border off the editor; any other style gives it one.
        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                Dim bs = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
                If TypeOf _owner Is TextBoxBase Then DirectCast(_owner, TextBoxBase).BorderStyle = If(value = BorderStyles.NoBorder, bs, System.Windows.Forms.BorderStyle.Fixed3D)
                If TypeOf _owner Is PictureBox Then DirectCast(_owner, PictureBox).BorderStyle = bs
                If TypeOf _owner Is Panel Then DirectCast(_owner, Panel).BorderStyle = bs
            End Set
        End Property

        Friend Sub Attach(owner As Control)
            _owner = owner
            _appearance = New AppearanceObject(owner)
            OnAttached()
        End Sub

        Protected Overridable Sub OnAttached()
        End Sub

        ' A new real control for a bar edit item.
        Friend Overridable Function CreateEditor() As Control
            Return New TextBox
        End Function

        Friend Shared Function GetEditorValue(editor As Control) As Object
            If TypeOf editor Is ProgressBar Then Return DirectCast(editor, ProgressBar).Value
            If TypeOf editor Is TrackBar Then Return DirectCast(editor, TrackBar).Value
            If TypeOf editor Is NumericUpDown Then Return DirectCast(editor, NumericUpDown).Value
            Return editor.Text
        End Function

        Friend Shared Sub SetEditorValue(editor As Control, value As Object)
            If TypeOf editor Is ProgressBar Then
                Dim bar = DirectCast(editor, ProgressBar)
                bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, CInt(value)))
            ElseIf TypeOf editor Is TrackBar Then
                Dim bar = DirectCast(editor, TrackBar)
                bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, CInt(value)))
            ElseIf TypeOf editor Is NumericUpDown Then
                Dim spin = DirectCast(editor, NumericUpDown)
                spin.Value = Math.Max(spin.Minimum, Math.Min(spin.Maximum, CDec(value)))
            Else
                editor.Text = If(value Is Nothing, "", value.ToString())
            End If
        End Sub

        ' True from BeginInit to EndInit, while the designer sets the properties.
        Public ReadOnly Property IsLoading As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _IsLoading = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _IsLoading = False
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _readOnly As Boolean
        Private _passwordChar As Char
        Private _maxLength As Integer

        Public ReadOnly Property Mask As New MaskProperties

        Private ReadOnly Property Box As TextBoxBase
            Get
                Return TryCast(OwnerEdit, TextBoxBase)
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If Box IsNot Nothing Then Box.ReadOnly = value
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                If TypeOf OwnerEdit Is TextBox Then DirectCast(OwnerEdit, TextBox).PasswordChar = value
            End Set
        End Property

        ' 0 means no limit.
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                If Box IsNot Nothing Then Box.MaxLength = If(value <= 0, 32767, value)
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _textEditStyle As TextEditStyles

        Public ReadOnly Property Buttons As New EditorButtonCollection

        ' On a combo box anything but Standard allows only picking from the list.
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                If TypeOf OwnerEdit Is ComboBox Then DirectCast(OwnerEdit, ComboBox).DropDownStyle = If(value = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New ComboBoxItemCollection
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New ImageComboBoxItemCollection
        ' An ImageCollection or ImageList; kept, not drawn.
        Public Property SmallImages As Object
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String

        Public Property Caption As String
            Get
                Return If(OwnerEdit IsNot Nothing, OwnerEdit.Text, _caption)
            End Get
            Set(value As String)
                _caption = value
                If OwnerEdit IsNot Nothing Then OwnerEdit.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public ReadOnly Property Items As New RadioGroupItemCollection
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private _minimum As Integer
        Private _maximum As Integer = 100

        Public Property ShowTitle As Boolean

        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(value As Integer)
                _minimum = value
                If TypeOf OwnerEdit Is ProgressBar Then DirectCast(OwnerEdit, ProgressBar).Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                If TypeOf OwnerEdit Is ProgressBar Then DirectCast(OwnerEdit, ProgressBar).Maximum = value
            End Set
        End Property

        Friend Overrides Function CreateEditor() As Control
            Return New ProgressBar With {.Minimum = Minimum, .Maximum = Maximum}
        End Function
    End Class

    ' Stopped halts the marquee; the speed is in milliseconds per step.
    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem

        Private _speed As Integer = 100
        Private _stopped As Boolean

        Public Property ProgressAnimationMode As DevExpress.Utils.Drawing.ProgressAnimationMode
        Public Property ProgressViewStyle As ProgressViewStyle

        Public Property MarqueeAnimationSpeed As Integer
            Get
                Return _speed
            End Get
            Set(value As Integer)
                _speed = value
                Apply()
            End Set
        End Property

        Public Property Stopped As Boolean
            Get
                Return _stopped
            End Get
            Set(value As Boolean)
                _stopped = value
                Apply()
            End Set
        End Property

        Protected Overrides Sub OnAttached()
            Apply()
        End Sub

        Private Sub Apply()
            Dim bar = TryCast(OwnerEdit, ProgressBar)
            If bar Is Nothing Then Return
            bar.Style = If(_stopped, ProgressBarStyle.Blocks, ProgressBarStyle.Marquee)
            bar.MarqueeAnimationSpeed = If(_stopped, 0, _speed)
        End Sub
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal

        Friend Overrides Function CreateEditor() As Control
            Dim spin As New NumericUpDown With {.Minimum = MinValue}
            spin.Maximum = If(MaxValue > MinValue, MaxValue, Decimal.MaxValue)
            Return spin
        End Function
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem

        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode

        Friend Overrides Function CreateEditor() As Control
            Return New TrackBar With {.Minimum = Minimum, .Maximum = Maximum, .AutoSize = False, .Height = 22}
        End Function
    End Class

End Namespace
