Imports DCS_Updater_GUI_Utility.Classes
Imports DCS_Updater_GUI_Utility.Classes.Language
Imports DCS_Updater_GUI_Utility.Funcs
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Child
Imports System.Security.Permissions

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses. Assigning a new
    ''' control to a field moves those handlers to it, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents MetroSetCheckBox_AV8BNA As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_AJS37 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_A10Cv2 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_A10C As MetroSet_UI.Controls.MetroSetCheckBox
    ''' <summary>
    ''' Each item gets one checkbox and four buttons (shop, manual, uninstall, install) that share a
    ''' suffix. When adding an item, keep that suffix identical across all five fields so the set
    ''' stays matched.
    ''' </summary>
    Friend WithEvents MetroSetCheckBox_SU33 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_SU33 As Button
    Friend WithEvents Button_MANUAL_SU33 As Button
    Friend WithEvents Button_UNINSTALL_SU33 As Button
    Friend WithEvents Button_INSTALL_SU33 As Button
    Friend WithEvents MetroSetLabel_SERV_VRRENDER As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_SERV_MODE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_SERV_3DRENDER As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_SERV_WRITEFOLDER As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_ADV_UPD_EXTRA_SETTINGS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_OM As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_EXT_APPS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_MINIMIZED As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_HIDE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_NOTIFICATIONS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_UPDATE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_PROMPT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_USERPROFILE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_OM_MODE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_OM_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_APPSETTINGS_OM_STREAM As MetroSet_UI.Controls.MetroSetLabel
    ''' <summary>
    ''' The LOG_MENU fields are Friend, like the rest, so any code in this assembly can reach them,
    ''' not only this form.
    ''' </summary>
    Friend WithEvents ContextMenuStrip_LOGS As ContextMenuStrip
    Friend WithEvents LOG_MENU_SEPARATOR01 As ToolStripSeparator
    Friend WithEvents LOG_MENU_SEPARATOR02 As ToolStripSeparator
    Friend WithEvents MetroSetLabel_USER_PROFILE_PATH As MetroSet_UI.Controls.MetroSetLabel

    ''' <summary>
    ''' Campaign entries put CPN_ before the aircraft suffix. This lets them follow the same
    ''' five-control pattern as aircraft modules without name clashes.
    ''' </summary>
    Friend WithEvents MetroSetCheckBox_CPN_SU27_TUA As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_SU27_TUA As Button
    Friend WithEvents Button_MANUAL_CPN_SU27_TUA As Button
    Friend WithEvents Button_UNINSTALL_CPN_SU27_TUA As Button
    Friend WithEvents Button_INSTALL_CPN_SU27_TUA As Button
    Friend WithEvents MetroSetCheckBox_CPN_KA50_TR As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_CPN_KA50_TR As Button
    Friend WithEvents Button_MANUAL_CPN_KA50_TR As Button
    Friend WithEvents Button_UNINSTALL_CPN_KA50_TR As Button
    Friend WithEvents Button_INSTALL_CPN_KA50_TR As Button
End Class
