' Snaps the form to the edges of the screen's working area while it is being moved, when a toolbar
' check item is on. WndProc catches the position-changing message and passes its WINDOWPOS pointer
' to SnapToDesktopBorder. That method reads the proposed position and moves any edge within
' mSnapOffset pixels onto the working-area edge. It then writes the structure back before the
' default handler applies it.
Imports System.Runtime.InteropServices
Imports DevExpress.Utils
Imports System.Security.Permissions
Imports System.Drawing
Imports System.Drawing.Drawing2D
Partial Public Class start
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_WINDOWPOSCHANGING
                If BarCheckItem7.Checked Then
                    SnapToDesktopBorder(Me, CType(m.LParam, IntPtr))
                End If
        End Select
        ' The base call comes after snapping so Windows applies the edited WINDOWPOS.
        MyBase.WndProc(m)
    End Sub

    Public Sub SnapToDesktopBorder(ByVal clientForm As Form, ByVal LParam As IntPtr, Optional ByVal widthAdjustment As Integer = 0)
        If clientForm Is Nothing Then Throw New ArgumentNullException("clientForm")
        Try
            Dim lParamClone As New WINDOWPOS
            ' This is a managed copy, so edits take effect only once it is written back at the
            ' end.
            lParamClone = CType(Marshal.PtrToStructure(LParam, GetType(WINDOWPOS)), WINDOWPOS)
            If lParamClone.y = 0 OrElse lParamClone.x = 0 Then Exit Sub
            Dim rf As Rectangle = clientForm.RectangleToScreen(clientForm.ClientRectangle)
            'Adjust the size of the form since its including its border
            rf.Width += (SystemInformation.FrameBorderSize.Width - widthAdjustment)
            rf.Height += (SystemInformation.FrameBorderSize.Height + SystemInformation.CaptionHeight)

            Dim r As Rectangle = Screen.GetWorkingArea(rf)

            If lParamClone.x >= r.X - mSnapOffset AndAlso lParamClone.x <= r.X + mSnapOffset Then
                lParamClone.x = r.X
            End If

            Dim taskBarBounds As Rectangle = Screen.GetBounds(Screen.PrimaryScreen.Bounds)
            ' Primary-screen height minus working-area height, e.g. 1080 - 1040 = 40 pixels.
            Dim taskBarHeight As Integer = taskBarBounds.Height - r.Height
            ' Top snap applies when the working area starts below zero and y lies from
            ' -mSnapOffset to taskBarHeight + mSnapOffset, or otherwise when y is within
            ' mSnapOffset of zero.
            If (lParamClone.y >= 0 - mSnapOffset AndAlso r.Y > 0 AndAlso lParamClone.y <= taskBarHeight + mSnapOffset) OrElse (r.Y <= 0 AndAlso lParamClone.y >= 0 - mSnapOffset AndAlso lParamClone.y <= mSnapOffset) Then
                If taskBarHeight > 0 Then
                    lParamClone.y = r.Y
                Else
                    lParamClone.y = 0
                End If
            End If

            If lParamClone.x + rf.Width <= r.Right + mSnapOffset AndAlso lParamClone.x + rf.Width >= r.Right - mSnapOffset Then
                lParamClone.x = r.Right - (rf.Width + SystemInformation.FrameBorderSize.Width) + 2
            End If

            ' Bottom snap uses the same tolerance band as the right-edge check, applied to the
            ' height.
            If lParamClone.y + rf.Height <= r.Bottom + mSnapOffset AndAlso lParamClone.y + rf.Height >= r.Bottom - mSnapOffset Then
                lParamClone.y = r.Bottom - (rf.Height + SystemInformation.FrameBorderSize.Height) + 2
            End If
            'pass the snapped pixel values back to the originating message
            Marshal.StructureToPtr(lParamClone, LParam, True)
        Catch ex As ArgumentException
        End Try
    End Sub

End Class
