' Stands in for DevExpress.XtraEditors (DevExpress WinForms suite), written from the suite's callers.
' Each editor is the matching Windows Forms control; its Properties object applies its settings to it.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        ''' <summary>The skin name of the form's look-and-feel (RegistryEditor binds it to a setting).</summary>
        Public Property SkinName As String
            Get
                Return LookAndFeel.SkinName
            End Get
            Set(ByVal value As String)
                LookAndFeel.SkinName = value
            End Set
        End Property

        ' Mono raises Load again each time it recreates the window's handle (a taskbar setting, for
        ' example); the real form raises it only when the form is shown.
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If Not RecreatingHandle Then MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Class TextEdit
        Inherits TextBox
        Implements ISupportInitialize

        Private ReadOnly _properties As RepositoryItemTextEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties = CreateProperties()
            _properties.Attach(Me)
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ' A RegEx mask refuses a typed character that would leave text the expression does not match.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim mask = _properties.Mask
            If mask.MaskType = MaskType.RegEx AndAlso Not String.IsNullOrEmpty(mask.EditMask) AndAlso Not Char.IsControl(e.KeyChar) Then
                Dim after = Text.Substring(0, SelectionStart) & e.KeyChar & Text.Substring(SelectionStart + SelectionLength)
                If Not Regex.IsMatch(after, "^(?:" & mask.EditMask & ")$") Then e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A text edit with buttons (real Buttons docked inside the text box) that raise ButtonClick.
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly _buttons As New List(Of Button)

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            Properties.Buttons.Changed = AddressOf MakeButtons
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Private Sub MakeButtons()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For Each eb In Properties.Buttons
                If Not eb.Visible Then Continue For
                Dim caption = If(eb.Caption <> "", eb.Caption, If(eb.Kind = ButtonPredefines.Combo, "v", "..."))
                Dim b As New Button With {.Text = If(eb.Image Is Nothing, caption, ""), .Image = eb.Image, .Enabled = eb.Enabled,
                    .Width = If(eb.Width > 0, eb.Width, 20), .Dock = If(eb.IsLeft, DockStyle.Left, DockStyle.Right), .Tag = eb, .Cursor = Cursors.Default}
                Dim pressed = eb
                AddHandler b.Click, Sub() RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(pressed))
                _buttons.Add(b)
                Controls.Add(b)
            Next
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub New()
            Properties.Attach(Me)
            Properties.Items.Changed = Sub()
                                           Items.Clear()
                                           Items.AddRange(Properties.Items.ToArray())
                                       End Sub
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemComboBox

        Public Property EditValue As Object
            Get
                Return If(SelectedItem, CObj(Text))
            End Get
            Set(value As Object)
                If value IsNot Nothing AndAlso Items.Contains(value) Then
                    SelectedItem = value
                Else
                    Text = If(value Is Nothing, "", value.ToString())
                End If
            End Set
        End Property

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A drop-down list of ImageComboBoxItem; EditValue is the selected item's Value.
    Public Class ImageComboBoxEdit
        Inherits ComboBox
        Implements ISupportInitialize

        Private _pending As Object

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties.Attach(Me)
            Properties.Items.Changed = Sub()
                                           Items.Clear()
                                           Items.AddRange(Properties.Items.ToArray())
                                           If _pending IsNot Nothing Then EditValue = _pending
                                       End Sub
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemImageComboBox

        Public Property EditValue As Object
            Get
                Dim item = TryCast(SelectedItem, ImageComboBoxItem)
                Return If(item Is Nothing, _pending, item.Value)
            End Get
            Set(value As Object)
                _pending = value
                For i = 0 To Items.Count - 1
                    If Object.Equals(DirectCast(Items(i), ImageComboBoxItem).Value, value) Then SelectedIndex = i : Return
                Next
            End Set
        End Property

        ' No SelectedIndexChanged while the Properties load (the designer's initial value).
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not Properties.IsLoading Then MyBase.OnSelectedIndexChanged(e)
        End Sub

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Implements ISupportInitialize

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties.Attach(Me)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemCheckEdit

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso value IsNot DBNull.Value AndAlso CBool(value)
            End Set
        End Property

        Public Sub Toggle()
            Checked = Not Checked
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' One real RadioButton per item, top to bottom.
    Public Class RadioGroup
        Inherits Panel
        Implements ISupportInitialize

        Private _selectedIndex As Integer = -1
        Private ReadOnly _radios As New List(Of RadioButton)

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Properties.Attach(Me)
            Properties.Items.Changed = AddressOf MakeRadios
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemRadioGroup

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _radios.Count Then
                    _radios(value).Checked = True
                ElseIf value = -1 Then
                    For Each r In _radios
                        r.Checked = False
                    Next
                    SetIndex(-1)
                End If
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return If(_selectedIndex < 0, Nothing, Properties.Items(_selectedIndex).Value)
            End Get
            Set(value As Object)
                For i = 0 To Properties.Items.Count - 1
                    If Object.Equals(Properties.Items(i).Value, value) Then SelectedIndex = i : Return
                Next
            End Set
        End Property

        Private Sub SetIndex(index As Integer)
            If index = _selectedIndex Then Return
            _selectedIndex = index
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub MakeRadios()
            For Each r In _radios
                Controls.Remove(r)
                r.Dispose()
            Next
            _radios.Clear()
            For i = 0 To Properties.Items.Count - 1
                Dim index = i
                Dim r As New RadioButton With {.Text = Properties.Items(i).Description, .Dock = DockStyle.Top, .Height = 20}
                AddHandler r.CheckedChanged, Sub(s, e) If r.Checked Then SetIndex(index)
                _radios.Add(r)
            Next
            For i = _radios.Count - 1 To 0 Step -1
                Controls.Add(_radios(i))
            Next
            _selectedIndex = -1
        End Sub

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A CheckedListBox whose Items are CheckedListBoxItems (value, description, check state).
    Public Class CheckedListBoxControl
        Inherits CheckedListBox

        Public Sub New()
            CheckOnClick = True
            Items = New CheckedListBoxItemCollection(Me)
        End Sub

        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection

        Friend ReadOnly Property BaseItems As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property
    End Class

    Public Class PictureEdit
        Inherits PictureBox
        Implements ISupportInitialize

        Public Sub New()
            Properties.Attach(Me)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemPictureEdit

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Position is the bar's value, kept between Properties.Minimum and Properties.Maximum.
    Public Class ProgressBarControl
        Inherits ProgressBar
        Implements ISupportInitialize

        Public Sub New()
            Properties.Attach(Me)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemProgressBar

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(v As Integer)
                Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Position
            End Get
            Set(v As Object)
                Position = If(v Is Nothing, 0, CInt(v))
            End Set
        End Property

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar
        Implements ISupportInitialize

        Public Sub New()
            Properties.Attach(Me)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemMarqueeProgressBar
        ' A marquee shows no value; what is set is kept.
        Public Property EditValue As Object

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Vertical
    End Enum

    Public Enum LabelLineOrientation
        [Default]
        Horizontal
    End Enum

    Public Enum LineLocation
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Class LabelControl
        Inherits Label

        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property LineColor As Color
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property LineVisible As Boolean

        ' None and Vertical keep the size the caller gives; Default sizes to the text.
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default)
            End Set
        End Property
    End Class

    ' NoBorder takes the border off; ContentImage is drawn in the middle of the panel.
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As BorderStyles
        Private _contentImage As Image

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property ContentImage As Image
            Get
                Return _contentImage
            End Get
            Set(value As Image)
                _contentImage = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _contentImage IsNot Nothing Then
                e.Graphics.DrawImage(_contentImage, (ClientSize.Width - _contentImage.Width) \ 2, (ClientSize.Height - _contentImage.Height) \ 2, _contentImage.Width, _contentImage.Height)
            End If
        End Sub

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' One side of a SplitContainerControl: a panel filling the real splitter panel.
    Public Class SplitGroupPanel
        Inherits Panel

        Private _borderStyle As BorderStyles

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize

        Public Sub New()
            ' DevExpress's split container is no container control: the form's ActiveControl is
            ' the focused control inside it.
            SetStyle(ControlStyles.ContainerControl, False)
            Panel1 = New SplitGroupPanel With {.Dock = DockStyle.Fill}
            Panel2 = New SplitGroupPanel With {.Dock = DockStyle.Fill}
            MyBase.Panel1.Controls.Add(Panel1)
            MyBase.Panel2.Controls.Add(Panel2)
        End Sub

        Public Shadows ReadOnly Property Panel1 As SplitGroupPanel
        Public Shadows ReadOnly Property Panel2 As SplitGroupPanel

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                Try
                    SplitterDistance = value
                Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException
                End Try
            End Set
        End Property

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        RegEx
        Simple
    End Enum

    ' Only RegEx masks are enforced (on typing); the other settings are kept.
    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property PlaceHolder As Char = "_"c
        Public Property ShowPlaceHolders As Boolean = True
    End Class

End Namespace
