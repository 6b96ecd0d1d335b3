' Stands in for DevExpress.LookAndFeel (DevExpress WinForms suite), written from the suite's callers.
' A skin is only a name: the look-and-feel records it, nothing is painted differently.
Imports System.ComponentModel

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        Skin
    End Enum

    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel() With {.UseDefaultLookAndFeel = False}

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property

        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin

        Public Property SkinName As String = "Caramel"

        Public ReadOnly Property ActiveSkinName As String
            Get
                If UseDefaultLookAndFeel AndAlso Me IsNot _default Then Return _default.ActiveSkinName
                Return SkinName
            End Get
        End Property

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            Style = LookAndFeelStyle.Skin
            UseDefaultLookAndFeel = False
        End Sub
    End Class

    ' The application-wide look-and-feel: its LookAndFeel is UserLookAndFeel.Default.
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class

End Namespace
