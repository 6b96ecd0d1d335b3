' Code-behind for the main form's menu and list handlers: managing the favorites stored as values
' under a current-user registry key, opening a double-clicked search result, showing the about
' dialog, browsing the website and launching external tools. Each handler first resets
' AppContext.TraceState.LastResult to ResultKind.None. The favorites dialog is filled from the
' registry. Checked entries that it returns are removed from both SecondSubMenu and the registry.
Imports CrackSoft.RegExplore
Imports CrackSoft.RegExplore.Registry
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports LidorSystems.IntegralUI.LookAndFeel
Imports LidorSystems.IntegralUI.Lists
Imports BradeLor
Imports BradeLor.VALDETIA
Imports DevExpress.Data
Imports Microsoft.Win32

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The numbers match the Windows registry value type codes, which is why they are not in
    ''' sequence.
    ''' </summary>
    Public Enum NewValueKind As Integer
        REG_SZ = 1           ' Variable length string
        REG_EXPAND_SZ = 2    ' Variable length string with variables
        REG_DWORD = 4
        REG_BINARY = 3       ' Binary data in any form
        REG_MULTI_SZ = 7     ' Array of null-terminated strings 

    End Enum

    ''' <summary>
    ''' Value names under the favorites key are shown as dialog items, with a count caption. On OK,
    ''' each checked name that matches a SecondSubMenu caption loses both its menu link and its
    ''' registry value.
    ''' </summary>
    Private Sub ManageItemsClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles TenthButton.ItemClick
        Dim values() As String

        AppContext.TraceState.LastResult = ResultKind.None
        My.Forms.ManageFavoritesForm.ItemsList.Items.Clear()
        Dim i, j As Integer
        ' When GetAllValues returns False, the list stays empty and the caption reports 0.
        If BradeLor.VALDETIA.Registry.GetAllValues(Microsoft.Win32.Registry.CurrentUser, BradeLor.VALDETIA.Registry.SevenFixRegistry(False) & UiStrings.FavoritesKey, values) Then
            For i = 0 To values.GetUpperBound(0)
                My.Forms.ManageFavoritesForm.ItemsList.Items.Add(values(i))
            Next
        End If
        My.Forms.ManageFavoritesForm.StatusLabel.Caption = My.Forms.ManageFavoritesForm.ItemsList.Items.Count & UiStrings.KeysInFavoritesText
        Dim result As DialogResult = My.Forms.ManageFavoritesForm.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            ' RemoveAt shifts later links, so after each removal the scan restarts from the top;
            ' Exit Do runs only after a full pass finds no match. With checked A and B: pass one
            ' removes A, pass two removes B, pass three exits.
            Do Until 0 > 1
                For i = 0 To My.Forms.ManageFavoritesForm.ItemsList.Items.Count - 1
                    If My.Forms.ManageFavoritesForm.ItemsList.Items(i).CheckState = CheckState.Checked Then
                        For j = 0 To SecondSubMenu.ItemLinks.Count - 1
                            If SecondSubMenu.ItemLinks(j).Caption = My.Forms.ManageFavoritesForm.ItemsList.Items(i).Value Then
                                SecondSubMenu.ItemLinks.RemoveAt(j)
                                ' DeleteValue takes a full path string, so the root name is
                                ' prefixed here, unlike the key object GetAllValues receives.
                                Call RegUtility.DeleteValue(Microsoft.Win32.Registry.CurrentUser.Name & "\" & BradeLor.VALDETIA.Registry.SevenFixRegistry(False) & UiStrings.FavoritesKey, My.Forms.ManageFavoritesForm.ItemsList.Items(i).Value)
                                Continue Do
                            End If
                        Next
                    End If
                Next
                Exit Do
            Loop

        End If
    End Sub

    Private Sub OpenFocusedItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultsList.DoubleClick
        AppContext.TraceState.LastResult = ResultKind.None
        ' With no focused item, reading Text raises an error; this suppresses it, so the
        ' double-click does nothing.
        On Error Resume Next
        CopyAndShowKey(ResultsList.FocusedItem.Text)
    End Sub

    Private Sub AboutItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonItemSeven.ItemClick
        AppContext.TraceState.LastResult = ResultKind.None
        ShowAboutDialog()
    End Sub

    Private Sub BrowseWebsiteClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonItemFour.ItemClick
        AppContext.TraceState.LastResult = ResultKind.None
        DDX.Functions.Browse(DDX.Functions.Domain("") + UiStrings.s_website_page, "")
    End Sub

    Private Sub RunExecutableSevenClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        AppContext.TraceState.LastResult = ResultKind.None
        Call DDX.Functions.Execute(Declares.Executable.Regedit, "")
    End Sub


    ''' <summary>
    ''' Starts the registry backup executable with empty arguments.
    ''' </summary>
    Private Sub RunExecutableEightClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ExitItem.ItemClick
        AppContext.TraceState.LastResult = ResultKind.None
        Call DDX.Functions.Execute(Declares.Executable.RegistryBackup, "")
    End Sub



    Private Sub ResetSettingsClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstCheckItem.CheckedChanged
        AppContext.TraceState.LastResult = ResultKind.None
    End Sub


End Class
