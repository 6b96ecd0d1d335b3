''' <summary>
''' The main window's images and icon, read by name from ImageResources.resx (blank placeholders).
''' </summary>
Friend Module ImageResources
    Private ReadOnly Images As New Global.System.Resources.ResourceManager("ImageResources", GetType(ImageResources).Assembly)

    Friend ReadOnly Property IconSmall As Icon = CType(Images.GetObject("IconSmall"), Icon)
    Friend ReadOnly Property ERR_EXCLAMATION_PNG As Bitmap = CType(Images.GetObject("ERR_EXCLAMATION_PNG"), Bitmap)
    Friend ReadOnly Property MAIN_CENTER_LOGO_PNG As Bitmap = CType(Images.GetObject("MAIN_CENTER_LOGO_PNG"), Bitmap)
    Friend ReadOnly Property MENU_DEFRAG_AUTO_PNG As Bitmap = CType(Images.GetObject("MENU_DEFRAG_AUTO_PNG"), Bitmap)
    Friend ReadOnly Property MENU_DEFRAG_BACKUP_PNG As Bitmap = CType(Images.GetObject("MENU_DEFRAG_BACKUP_PNG"), Bitmap)
    Friend ReadOnly Property MENU_DEFRAG_DELETE_PNG As Bitmap = CType(Images.GetObject("MENU_DEFRAG_DELETE_PNG"), Bitmap)
    Friend ReadOnly Property MENU_DEFRAG_LOG_PNG As Bitmap = CType(Images.GetObject("MENU_DEFRAG_LOG_PNG"), Bitmap)
    Friend ReadOnly Property MENU_DEFRAG_OPTIONS_PNG As Bitmap = CType(Images.GetObject("MENU_DEFRAG_OPTIONS_PNG"), Bitmap)
    Friend ReadOnly Property MENU_DEFRAG_REPAIR_PNG As Bitmap = CType(Images.GetObject("MENU_DEFRAG_REPAIR_PNG"), Bitmap)
    Friend ReadOnly Property MENU_DEFRAG_RESTORE_PNG As Bitmap = CType(Images.GetObject("MENU_DEFRAG_RESTORE_PNG"), Bitmap)
    Friend ReadOnly Property MENU_FILE_EXIT_PNG As Bitmap = CType(Images.GetObject("MENU_FILE_EXIT_PNG"), Bitmap)
    Friend ReadOnly Property MENU_FILE_EXPORT_PNG As Bitmap = CType(Images.GetObject("MENU_FILE_EXPORT_PNG"), Bitmap)
    Friend ReadOnly Property MENU_FILE_REFRESH_PNG As Bitmap = CType(Images.GetObject("MENU_FILE_REFRESH_PNG"), Bitmap)
    Friend ReadOnly Property MENU_FILE_REPORT_PNG As Bitmap = CType(Images.GetObject("MENU_FILE_REPORT_PNG"), Bitmap)
    Friend ReadOnly Property MENU_HELP_HELP_PNG As Bitmap = CType(Images.GetObject("MENU_HELP_HELP_PNG"), Bitmap)
    Friend ReadOnly Property MENU_TOOLS_DEFRAG_PNG As Bitmap = CType(Images.GetObject("MENU_TOOLS_DEFRAG_PNG"), Bitmap)
    Friend ReadOnly Property PanelHover As Bitmap = CType(Images.GetObject("PanelHover"), Bitmap)
    Friend ReadOnly Property WIN_MAIN_TOP_BKG_IMG_PNG As Bitmap = CType(Images.GetObject("WIN_MAIN_TOP_BKG_IMG_PNG"), Bitmap)
    Friend ReadOnly Property WIN_REGISTRY_SETTINGS_PNG As Bitmap = CType(Images.GetObject("WIN_REGISTRY_SETTINGS_PNG"), Bitmap)
    Friend ReadOnly Property WIN_SETUP_PNG As Bitmap = CType(Images.GetObject("WIN_SETUP_PNG"), Bitmap)
End Module
