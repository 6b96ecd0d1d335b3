Imports BradeLor

''' <summary>
''' The checks MainForm makes before it offers its gated jobs.
''' </summary>
Public Module OsHelper

    ''' <summary>
    ''' True when this process does not run with administrator rights.
    ''' </summary>
    Public Function NeedsAdministrator() As Boolean
        Return Not New Security.Principal.WindowsPrincipal(Security.Principal.WindowsIdentity.GetCurrent()).IsInRole(Security.Principal.WindowsBuiltInRole.Administrator)
    End Function

    ''' <summary>
    ''' True when the suite is registered: the order id and key that frm_about keeps in the settings
    ''' file next to the programs validate.
    ''' </summary>
    Public Function IsSupported() As Boolean
        Dim ini As New IniFile
        ini.Load(DDX.Functions.AppPath() & frm_about.settingfile, False)
        Return register.isREGISTEREDFull(ini.GetKeyValue(frm_about.registration, frm_about.registration_orderid), ini.GetKeyValue(frm_about.registration, frm_about.registration_key))
    End Function

End Module
