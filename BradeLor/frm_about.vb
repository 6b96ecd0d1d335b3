''' <summary>
''' Presents the program's about and registration dialog, shown modally through DisplayAbout. On
''' load it reads the stored order id and key from the settings file and passes both to
''' register.isREGISTEREDFull. A valid pair locks the fields and hides the trial and purchase
''' controls; otherwise the activation controls stay live. Activating normalizes the typed key and
''' checks it the same way, and on success writes both values back to the settings file and closes
''' with OK. The link and picture handlers open pages under VALDETIA.Functions.Domain("") or show
''' help text.
''' </summary>
Public Class frm_about
    Inherits DevExpress.XtraEditors.XtraForm
    Private storedOrderId As String
    Private storedKey As String
    Public isregistered As Boolean
    Public regorderid As String
    Public regkey As String
    Public ini As New IniFile

    ' Where the registration is kept: the section and keys of the settings file next to the programs.
    Public Const settingfile As String = "settings.ini"
    Public Const registration As String = "main"
    Public Const registration_orderid As String = "regid"
    Public Const registration_key As String = "regkey"
    ''' <summary>
    ''' Title and body pairs for the two message boxes raised by btn_activate_Click.
    ''' </summary>
    Public Const registration_wellcome As String = "Registration Successful"
    Public Const registration_success As String = "Thank you for registering. All features are now unlocked."
    Public Const registration_trouble As String = "Registration Failed"
    Public Const registration_failure As String = "The order email and registration key do not match." & vbNewLine & vbNewLine & "Would you like to visit the purchase page?"
    Public Const page_purchase As String = "order.html"
    Public Const page_recover As String = "recover.html"
    Public Const page_upgrade As String = "upgrade.html"

    ''' <summary>
    ''' Shows p modally and returns its result. The settings are read through its ini field.
    ''' </summary>
    Public Shared Function DisplayAbout(ByVal p As frm_about) As DialogResult
        Return p.ShowDialog
    End Function

    ''' <summary>
    ''' Returns whatever the loaded ini holds for the section and key as an Object; callers turn it
    ''' into a string with CStr.
    ''' </summary>
    Function GetINISetting(ByVal sSection As String, ByVal sKey As String) As Object
        Return ini.GetKeyValue(sSection, sKey)
    End Function
    Sub SaveINISetting(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String)
        ' Booleans passed as text are stored as digits, so "True" is written as "1" and "False" as
        ' "0"; any other value is written unchanged.
        If (sValue = "False") Then sValue = CStr(0)
        If (sValue = "True") Then sValue = CStr(1)
        ini.SetKeyValue(sSection, sKey, sValue)
    End Sub

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The ini must be loaded before the two reads below. Its path is AppPath() followed
        ' directly by settings.ini, with nothing inserted between them.
        ini.Load(VALDETIA.Functions.AppPath() & settingfile, False)
        Dim orderid As String = CStr(GetINISetting(registration, registration_orderid))
        Dim regkey As String = CStr(GetINISetting(registration, registration_key))

        Dim keyValid As Boolean
        ' The stored pair is checked again on every load, using the same test as activation.
        keyValid = register.isREGISTEREDFull(orderid, regkey)

        ' Registered case: both fields become read-only, the key is masked, and the purchase,
        ' recovery, defer and trial controls are hidden.
        If keyValid = True Then

            text_orderid.Properties.ReadOnly = True
            text_orderid.Text = orderid
            text_registration.Properties.ReadOnly = True
            text_registration.Text = regkey
            text_registration.Properties.PasswordChar = "*"c
            link_purchase.Visible = False
            btn_activate.Enabled = False
            btn_activate.Text = "Registered"
            link_recover.Visible = False
            link_decidelater.Visible = False
            label_trial_days.Visible = False
            label_trial_text.Visible = False
            label_orderid.Text = "Registered To:"
            Me.ControlBox = True

        Else

            ' Unregistered case: the update-email link and the close button are hidden, and the
            ' activation controls remain usable.
            link_updateemail.Visible = False
            btn_close.Visible = False
        End If

        ' Runs in both branches.
        label_version.Text = "Version: " & VALDETIA.Functions.AppVersion()

    End Sub

    Private Sub btn_activate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_activate.Click
        ' Set first so that every path which does not reach the success branch leaves the dialog
        ' result as Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Dim intI As Integer
        On Error Resume Next
        Do
            intI = intI + 1
        Loop While intI < 10000

        'activation
        Dim orderid As String = text_orderid.Text
        Dim regkey As String = text_registration.Text
        ' Strips dashes and spaces and reads the letter o in either case as zero. For example,
        ' "AB-O1 o2" becomes "AB0102".
        regkey = Replace(regkey, "-", "")
        regkey = Replace(regkey, "o", "0")
        regkey = Replace(regkey, "O", "0")
        regkey = Replace(regkey, " ", "")


        If register.isREGISTEREDFull(orderid, regkey) Then
            ' The normalized key is what gets saved, so the check in about_Load sees the same form
            ' that passed here.
            SaveINISetting(registration, registration_orderid, orderid)
            SaveINISetting(registration, registration_key, regkey)
            ' Writes to the same file that about_Load reads, so the next load finds the new pair.
            ini.Save(VALDETIA.Functions.AppPath() & settingfile)
            MsgBox(registration_success, MsgBoxStyle.Information, registration_wellcome)

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            Dim answer As MsgBoxResult = MsgBox(registration_failure, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, registration_trouble)

            ' Only a Yes answer falls through to open the purchase page; No, Cancel or any other
            ' answer leaves the handler.
            If answer = MsgBoxResult.Yes Then
            ElseIf answer = MsgBoxResult.No Then
                Exit Sub
            ElseIf answer = MsgBoxResult.Cancel Then
                Exit Sub
            Else
                Exit Sub
            End If


            ' The page address is Domain("") with the page name appended.
            VALDETIA.Functions.Browse(VALDETIA.Functions.Domain("") & page_purchase, "")
        End If


    End Sub

    Private Sub link_recover_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_recover.LinkClicked
        ' Opens the key recovery page.
        VALDETIA.Functions.Browse(VALDETIA.Functions.Domain("") & page_recover, "")
    End Sub

    Private Sub link_purchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_purchase.LinkClicked
        ' Opens the upgrade page, not page_purchase.
        VALDETIA.Functions.Browse(VALDETIA.Functions.Domain("") & page_upgrade, "")
    End Sub

    Private Sub link_decidelater_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_decidelater.LinkClicked
        ' Closes the dialog so that DisplayAbout returns Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Explains what to type into the order field.
        MsgBox("Enter the email address that you used when placing your order for XP Repair Pro.", MsgBoxStyle.Information, "What is my Order Email?")
    End Sub

    ''' <summary>
    ''' Despite its name, this handles clicks on PictureBox2. On Yes it opens order.html, the same
    ''' page as page_purchase.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim answer As MsgBoxResult = MsgBox("Registration key not working?" & vbNewLine & vbNewLine & "Keys for older versions of XP Repair Pro will not work for version 6, and you will need to contact our support for a new key." & vbNewLine & vbNewLine & "Would you like to visit our order upgrade page?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Registration Key")
        If answer = MsgBoxResult.Yes Then
            VALDETIA.Functions.Browse(VALDETIA.Functions.Domain("") & "order.html", "")
        End If

    End Sub

End Class
