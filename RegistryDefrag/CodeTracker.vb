' The marker the form's Dispose resets; nothing reads it.
Friend Enum ExecutionMarker
    None
End Enum

Friend Class CodeTracker
    Friend Class StartupConfig
        Public Shared ActiveForm As ExecutionMarker
    End Class
End Class
