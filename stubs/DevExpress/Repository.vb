' Stands in for DevExpress.XtraEditors.Repository (DevExpress WinForms suite), written from the suite's callers.
' A repository item holds an editor's settings; once attached to its editor it applies them to it.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _owner As Control
        Private _appearance As New AppearanceObject

        Public Property Name As String
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        ' The editor these settings belong to (Nothing for a repository item not yet in use).
        Public ReadOnly Property OwnerEdit As Control
            Get
                Return _owner
            End Get
        End Property

        Friend Overridable Sub Attach(owner As Control)
            _owner = owner
            _appearance = New AppearanceObject(owner)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _readOnly As Boolean
        Private _passwordChar As Char
        Private _maxLength As Integer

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

End Namespace
