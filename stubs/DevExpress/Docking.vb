' Stands in for DevExpress.XtraBars.Docking (DevExpress WinForms suite), written from the suite's callers.
' A dock panel is a panel docked to a side of the form, with its caption in a header; its
' ControlContainer fills the rest.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraBars.Docking

    Public Enum DockingStyle
        Float
        Right
    End Enum

    Public Class ControlContainer
        Inherits Panel
    End Class

    Public Class DockPanel
        Inherits Panel

        Private ReadOnly _header As New Label With {.Dock = System.Windows.Forms.DockStyle.Top, .Height = 20,
            .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText, .TextAlign = ContentAlignment.MiddleLeft}
        Private _dock As DockingStyle = DockingStyle.Float

        Public Sub New()
            Controls.Add(_header)
        End Sub

        Public Property ID As Guid
        Public Property OriginalSize As Size

        Public Overrides Property Text As String
            Get
                Return _header.Text
            End Get
            Set(value As String)
                _header.Text = value
            End Set
        End Property

        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                MyBase.Dock = If(value = DockingStyle.Right, System.Windows.Forms.DockStyle.Right, System.Windows.Forms.DockStyle.None)
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is ControlContainer Then
                e.Control.Dock = System.Windows.Forms.DockStyle.Fill
                e.Control.BringToFront()
            End If
        End Sub
    End Class

    Public Class DockPanelCollection
        Inherits Collection(Of DockPanel)

        Public Sub AddRange(panels As DockPanel())
            For Each p In panels
                Add(p)
            Next
        End Sub
    End Class

    ' Puts its root panels on its form (those not placed there already).
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Private _form As ContainerControl
        Private _initializing As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property RootPanels As New DockPanelCollection

        Public Property Form As ContainerControl
            Get
                Return _form
            End Get
            Set(value As ContainerControl)
                _form = value
                If Not _initializing Then PlacePanels()
            End Set
        End Property

        Private Sub PlacePanels()
            If _form Is Nothing Then Return
            For Each p In RootPanels
                If p.Parent Is Nothing Then _form.Controls.Add(p)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            PlacePanels()
        End Sub
    End Class

End Namespace
