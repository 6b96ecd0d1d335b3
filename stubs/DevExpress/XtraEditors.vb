' Stands in for DevExpress.XtraEditors (DevExpress WinForms suite), written from the suite's callers.
' Each editor is the matching Windows Forms control; its Properties object applies its settings to it.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Class TextEdit
        Inherits TextBox
        Implements ISupportInitialize

        Private ReadOnly _properties As RepositoryItemTextEdit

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

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum LabelLineOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Enum LineLocation
        [Default]
        Top
        Center
        Bottom
        Left
        Right
    End Enum

    Public Class LabelControl
        Inherits Label

        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
            Appearance.TextOptions.Changed = AddressOf ApplyTextOptions
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property LineColor As Color
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property LineVisible As Boolean

        ' None and Vertical keep the size the caller gives; the others size to the text.
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Private Sub ApplyTextOptions()
            Dim t = Appearance.TextOptions
            Dim row = If(t.VAlignment = VertAlignment.Center, 1, If(t.VAlignment = VertAlignment.Bottom, 2, 0))
            Dim col = If(t.HAlignment = HorzAlignment.Center, 1, If(t.HAlignment = HorzAlignment.Far, 2, 0))
            TextAlign = CType(CInt(Math.Pow(2, row * 4 + col)), ContentAlignment)
        End Sub
    End Class

End Namespace
