' Stands in for DevExpress.XtraTab (DevExpress WinForms suite), written from the suite's callers:
' a TabControl whose pages are XtraTabPages.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraTab

    <Flags>
    Public Enum TabButtons
        None = 0
        [Default] = 8
    End Enum

    Public Class XtraTabPage
        Inherits TabPage

        ' Kept; tab headers show the text only.
        Public Property Image As Image
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As AppearanceObject
        Public Shadows Property BorderStyle As BorderStyles
        Public Property HeaderButtons As TabButtons = TabButtons.Default
        Public Property PaintStyleName As String

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Private Sub SupportBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub SupportEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
