' Stands in for LidorSystems.IntegralUI (base objects and event arguments), written from the
' suite's callers (DiskDefrag, RecoveryCenter, RegistryEditor, RegistryRepair, StartupMgr): only the members they use.

Namespace LidorSystems.IntegralUI

    ''' <summary>Base of list columns, items and sub-items: a tag, a text and a visible flag.
    ''' A change is passed on to the list that shows the object.</summary>
    Public MustInherit Class ObjectBase
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Property Tag As Object

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Called after a shown property changed.</summary>
        Protected Friend MustOverride Sub OnChanged()
    End Class

    Public Class ObjectEventArgs
        Inherits EventArgs

        Private ReadOnly _object As Object

        Public Sub New(ByVal obj As Object)
            _object = obj
        End Sub

        ''' <summary>The item, column or embedded control the event is about.</summary>
        Public ReadOnly Property [Object] As Object
            Get
                Return _object
            End Get
        End Property
    End Class

    ''' <summary>Raised for a click on an object inside an item, such as a link in a sub-item's
    ''' content (then Object is a LinkLabel whose Links(0).LinkData is the link's href).</summary>
    Public Class ObjectClickEventArgs
        Inherits ObjectEventArgs

        Public Sub New(ByVal obj As Object)
            MyBase.New(obj)
        End Sub
    End Class

    Public Delegate Sub ObjectEventHandler(ByVal sender As Object, ByVal e As ObjectEventArgs)
    Public Delegate Sub ObjectClickEventHandler(ByVal sender As Object, ByVal e As ObjectClickEventArgs)

    ''' <summary>Whether an embedded control is drawn as a captured image; recorded only.</summary>
    Public Enum ControlImageCaptured
        None
    End Enum

End Namespace
