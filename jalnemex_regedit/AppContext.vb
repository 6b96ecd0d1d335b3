''' <summary>
''' The trace marker the menu handlers reset before they act: the result of the last action.
''' </summary>
Friend NotInheritable Class AppContext
    Friend Shared ReadOnly TraceState As New AppContext
    Friend LastResult As ResultKind
End Class

Friend Enum ResultKind
    None
End Enum
