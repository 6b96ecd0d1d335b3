' Stands in for DevExpress.Utils (DevExpress WinForms suite), written from the suite's callers:
' appearance settings that are applied to the real Windows Forms control, alignments, image collections.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    ' Recorded only.
    Public Class TextOptions
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    ' Font and colours go straight onto the owning control, so they show and can be read back there.
    Public Class AppearanceObject
        Private ReadOnly _owner As Control
        Private _font As Font
        Private _fore As Color = Color.Empty
        Private _back As Color = Color.Empty

        Public Sub New()
        End Sub

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Property Font As Font
            Get
                If _font Is Nothing AndAlso _owner IsNot Nothing Then Return _owner.Font
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If _owner IsNot Nothing AndAlso value IsNot Nothing Then _owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If _fore.IsEmpty AndAlso _owner IsNot Nothing Then Return _owner.ForeColor
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                If _owner IsNot Nothing AndAlso Not value.IsEmpty Then _owner.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                If _back.IsEmpty AndAlso _owner IsNot Nothing Then Return _owner.BackColor
                Return _back
            End Get
            Set(value As Color)
                _back = value
                If _owner Is Nothing OrElse value.IsEmpty Then Return
                Try
                    _owner.BackColor = value
                Catch ex As ArgumentException
                    ' A control that cannot be transparent keeps its colour.
                End Try
            End Set
        End Property
    End Class

    ' Image data a designer stores for an ImageCollection.
    <Serializable>
    Public Class ImageCollectionStreamer
        Public ReadOnly Property Images As New List(Of Image)
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private _stream As ImageCollectionStreamer

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As New List(Of Image)

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return _stream
            End Get
            Set(value As ImageCollectionStreamer)
                _stream = value
                Images.Clear()
                If value IsNot Nothing Then Images.AddRange(value.Images)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    Public Enum ProgressAnimationMode
        [Default]
        Cycle
        PingPong
    End Enum

End Namespace
