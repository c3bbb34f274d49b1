' TEMPORARY: methods that the job issues fill in; each helper moves its method out of this list into its own piece. This file is removed when the list is empty.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Public Sub BUILD_SELECT()
    End Sub
    Public Sub BUILD_SELECT_MULTI_THREAD()
    End Sub
    Public Sub CHECKSZSVERSIONS()
    End Sub
    Public Sub CHECK_AND_UPDATE_ALL_SCHEDULED()
    End Sub
    Public Sub CHECK_DCS_RUNNING()
    End Sub
    Public Sub CUS_PROFILE_CHECK()
    End Sub
    Public Sub FOLDER_SCAN_AND_VERIFY()
    End Sub
    Public Sub FOLDER_SCAN_AND_VERIFY_MULTI_THREAD()
    End Sub
    Public Sub FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS()
    End Sub
    Public Sub INITILIZE_INSTALL_MERGED_MULTI_THREAD()
    End Sub
    Public Sub LAUNCHDCSMODELVIEWER_NOW()
    End Sub
    Public Sub LOCAL_SOURCE_SELECT()
    End Sub
    Public Sub MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Public Sub MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub
    Public Sub MASTER_EXTERNAL_APP_SLOT_CHECK()
    End Sub
    Public Sub MODULE_ED_STORE()
    End Sub
    Public Sub MODULE_INSTALL()
    End Sub
    Public Sub MODULE_INSTALL_MULTIPLE()
    End Sub
    Public Sub MODULE_MANUAL()
    End Sub
    Public Sub MODULE_SCAN_AND_VERIFY_DCSWORLD_CHECK()
    End Sub
    Public Sub MODULE_SCAN_AND_VERIFY_MULTI_THREAD()
    End Sub
    Public Sub MODULE_UNINSTALL()
    End Sub
    Public Sub NEW_PATH_CHECK()
    End Sub
    Public Sub PING_ED_CDN()
    End Sub
    Public Sub PING_ED_MASTER()
    End Sub
    Public Sub PING_EXT_NETWORK()
    End Sub
    Public Sub PING_SZS_SERVER()
    End Sub
    Public Sub PING_TELDEVIK_SERVER()
    End Sub
    Public Sub PRESET_EDITOR_COMPARE_NEW_OLD_SETTINGS()
    End Sub
    Public Sub PRESET_EDITOR_IMPORT_SCAN()
    End Sub
    Public Sub PRESET_EDITOR_IMPORT_SETTINGS()
    End Sub
    Public Sub PRESET_EDITOR_LOAD_PRESET()
    End Sub
    Public Sub PRESET_EDITOR_SAVE_PRESET()
    End Sub
    Public Sub PRESET_EDITOR_SCAN_MULTI_THREAD()
    End Sub
    Public Sub SLOT10_BUILD_SELECT()
    End Sub
    Public Sub SLOT1_BUILD_SELECT()
    End Sub
    Public Sub SLOT2_BUILD_SELECT()
    End Sub
    Public Sub SLOT3_BUILD_SELECT()
    End Sub
    Public Sub SLOT4_BUILD_SELECT()
    End Sub
    Public Sub SLOT5_BUILD_SELECT()
    End Sub
    Public Sub SLOT6_BUILD_SELECT()
    End Sub
    Public Sub SLOT7_BUILD_SELECT()
    End Sub
    Public Sub SLOT8_BUILD_SELECT()
    End Sub
    Public Sub SLOT9_BUILD_SELECT()
    End Sub
    Public Sub UPDATER_PATH_CHECK()
    End Sub
End Class
