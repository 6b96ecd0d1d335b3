' Stands in for LidorSystems.IntegralUI style classes, written from the suite's callers (the
' designers of DiskDefrag, RecoveryCenter, RegistryEditor, RegistryRepair). Styles are recorded only; the list draws as Windows Forms does.

Namespace LidorSystems.IntegralUI.Style

    Public Enum CornerShape
        Square = 0
        Rounded = 1
        Round = 2
    End Enum

    Public Class BorderCornerShape
        Public Property TopLeft As CornerShape
        Public Property TopRight As CornerShape
        Public Property BottomLeft As CornerShape
        Public Property BottomRight As CornerShape
    End Class

    Public Class ControlFormatStyle
        Public Property BorderCornerShape As BorderCornerShape
    End Class

End Namespace

Namespace LidorSystems.IntegralUI.Lists.Style

    Public Class ListColumnFormatStyle
        Public Property BorderCornerRadius As Integer
        Public Property BorderCornerShape As LidorSystems.IntegralUI.Style.BorderCornerShape
        Public Property HeaderBorderCornerShape As LidorSystems.IntegralUI.Style.BorderCornerShape
        Public Property HeaderFont As System.Drawing.Font
        Public Property FooterFont As System.Drawing.Font
    End Class

    Public Class ListViewGroupFormatStyle
        Public Property BorderCornerRadius As Integer
        Public Property BorderCornerShape As LidorSystems.IntegralUI.Style.BorderCornerShape
    End Class

    Public Class ListViewGroupColorStyle
    End Class

    Public Class ListItemColorStyle
    End Class

    Public Class ListItemFormatStyle
        Public Property ImageSize As System.Drawing.Size
        Public Property TextRendering As System.Drawing.Text.TextRenderingHint
    End Class

End Namespace
