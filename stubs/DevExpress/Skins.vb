' Stands in for DevExpress.Skins (DevExpress WinForms suite), written from the suite's callers.
' A skin is only a name; SkinManager lists the names a look-and-feel can record.
Namespace DevExpress.Skins

    Public Class SkinContainer
        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub

        Public ReadOnly Property SkinName As String
    End Class

    Public Class SkinManager
        Private Shared ReadOnly _default As New SkinManager

        Private Sub New()
            For Each name In {"Caramel", "Money Twins", "Lilian", "The Asphalt World", "iMaginary", "Black", "Blue",
                              "Office 2007 Blue", "Office 2007 Black", "Office 2007 Silver", "Office 2007 Green",
                              "Office 2007 Pink", "Coffee", "Liquid Sky", "London Liquid Sky", "Glass Oceans",
                              "Stardust", "Darkroom", "Foggy"}
                Skins.Add(New SkinContainer(name))
            Next
        End Sub

        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return _default
            End Get
        End Property

        Public ReadOnly Property Skins As New List(Of SkinContainer)

        ' Form skins are a painting matter; nothing to switch on here.
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace
