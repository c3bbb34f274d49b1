Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MetroSetLabel_USER_LIVERIES As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_SG_USERTV_DEL As Button
    Friend WithEvents Button_SG_USERTV_BU As Button
    Friend WithEvents Button_SG_USER_PROFILE_DEL As Button
    Friend WithEvents Button_SG_USER_MAIN_BU As Button
    Friend WithEvents Button_SG_USERSVC_DEL As Button
    Friend WithEvents Button_SG_USERSVC_BU As Button
    Friend WithEvents Button_SG_USERRSC_DEL As Button
    Friend WithEvents Button_SG_USERRSC_BU As Button
    Friend WithEvents Button_SG_USERCPN_DEL As Button
    Friend WithEvents Button_SG_USERCPN_BU As Button
    Friend WithEvents Button_SG_USERTCH_DEL As Button
    Friend WithEvents Button_SG_USERTCH_BU As Button
    Friend WithEvents Button_SG_USERTRN_DEL As Button
    Friend WithEvents Button_SG_USERTRN_BU As Button
    Friend WithEvents Button_SG_USERAC_DEL As Button
    Friend WithEvents Button_SG_USERAC_BU As Button
    Friend WithEvents Button_SG_USERMODS_DEL As Button
    Friend WithEvents Button_SG_USERMODS_BU As Button
    Friend WithEvents Button_SG_TRACKS_DEL As Button
    Friend WithEvents Button_SG_TRACKS_BU As Button
    Friend WithEvents Button_SG_SCREENSHOTS_DEL As Button
    Friend WithEvents Button_SG_SCREENSHOTS_BU As Button
    Friend WithEvents Button_SG_MISSIONS_DEL As Button
    Friend WithEvents Button_SG_MISSIONS_BU As Button
    Friend WithEvents Button_SG_LOGS_DEL As Button
    Friend WithEvents Button_SG_LOGS_BU As Button
    Friend WithEvents Button_SG_METASHADER_DEL As Button
    Friend WithEvents Button_SG_SHADERS2_BU As Button
    Friend WithEvents Button_SG_FXO_DEL As Button
    Friend WithEvents Button_SG_SHADERS_BU As Button
    Friend WithEvents Button_SG_CONFIG_DEL As Button
    Friend WithEvents Button_SG_CONFIG_BU As Button
    Friend WithEvents Button_SCANSG_BACKUP_FOLDER As Button
    Friend WithEvents Button_SCANSG_DETAILS As Button
    Friend WithEvents MetroSetLabel_SCANSG_STATUS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_SAVEDGAMES_STATS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetDivider_BUILD_MANAGEMENT_002 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MetroSetLabel_PERCENT_USERSVCMOD As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_SAVEDGAMES_SERVICE As MetroSet_UI.Controls.MetroSetLabel
End Class
